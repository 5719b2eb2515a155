Imports System.Collections.ObjectModel
Imports System.Reflection
Imports ClaimsManager
Imports Microsoft.VisualBasic.ApplicationServices
Imports Xunit

''' <summary>
''' The start-up switches, through MyApplication's own Startup handler.
''' </summary>
<Collection("ClaimDatabase")>
Public Class StartupTests
    ''' <summary>
    ''' The shared ClaimDatabase fixture. The tests copy its Db.Server and Db.Database back into
    ''' Common after a run has changed them.
    ''' </summary>
    Private ReadOnly fx As ClaimDatabase

    Public Sub New(ByVal fixture As ClaimDatabase)
        fx = fixture
    End Sub

    ''' <summary>
    ''' Builds a new MyApplication and invokes its non-public MyApplication_Startup handler through
    ''' reflection. The app is passed as sender and the switches are wrapped in a read-only
    ''' collection. The captions come back through the ByRef argument, and the event args are
    ''' returned so the caller can read Cancel.
    ''' </summary>
    Private Shared Function StartWith(ByRef captions As List(Of String), ParamArray args() As String) As StartupEventArgs
        Dim app As New Global.ClaimsManager.My.MyApplication
        Dim e As New StartupEventArgs(New ReadOnlyCollection(Of String)(args))
        ' CloseMessages wraps the reflected call. The list it returns is what each test compares
        ' with the expected dialog captions.
        captions = CloseMessages(Sub() GetType(Global.ClaimsManager.My.MyApplication).GetMethod("MyApplication_Startup", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(app, New Object() {app, e}))
        Return e
    End Function

    <Fact>
    Public Sub Startup_WithSwitches_SetsServerDatabaseUserAndMode()
        Dim captions As List(Of String) = Nothing
        ' Each switch is followed by its value: "-s" gives the server, "-d" the database, "-otu"
        ' OTUser and "-m" the filing mode. No switch names a login, yet SqlServerLogin is expected
        ' to be OTMaster afterwards.
        Dim e As StartupEventArgs = StartWith(captions, "-s", "localhost,1433", "-d", "Practice", "-otu", "7", "-m", "P")
        Try
            Assert.Empty(captions)
            Assert.False(e.Cancel)
            Assert.Equal("localhost,1433", Common.SqlServerName)
            Assert.Equal("Practice", Common.SqlDatabaseName)
            Assert.Equal("7", Common.OTUser)
            Assert.Equal("OTMaster", Common.SqlServerLogin)
            Assert.Equal(ClaimMode.P, Common.FilingMode)
        Finally
            ' Common is shared by every test in the collection, so the server and database go back
            ' to the fixture's values. OTUser and FilingMode go back to "1" and ClaimMode.T, or
            ' later tests would run against this test's switches.
            Common.SqlServerName = fx.Db.Server
            Common.SqlDatabaseName = fx.Db.Database
            Common.OTUser = "1"
            Common.FilingMode = ClaimMode.T
        End Try
    End Sub

    <Fact>
    Public Sub Startup_WithoutArguments_SaysItCannotRunStandaloneAndCancels()
        Dim captions As List(Of String) = Nothing
        ' With no switches at all, exactly one information caption is expected and Cancel must be
        ' set.
        Dim e As StartupEventArgs = StartWith(captions)
        Assert.Equal({"Application Startup Information"}, captions)
        Assert.True(e.Cancel)
    End Sub

    <Fact>
    Public Sub Startup_WrongSwitch_ShowsTheErrorAndCancels()
        Dim captions As List(Of String) = Nothing
        ' "-s otherhost" comes before the unknown "-x". The assert on SqlServerName shows that
        ' switches read before the bad one are still applied, which is why the Finally block
        ' restores the server.
        Dim e As StartupEventArgs = StartWith(captions, "-s", "otherhost", "-x", "1")
        Try
            Assert.Equal({"Application Startup Error"}, captions)
            Assert.True(e.Cancel)
            Assert.Equal("otherhost", Common.SqlServerName)
        Finally
            Common.SqlServerName = fx.Db.Server
        End Try
    End Sub

    ''' <summary>
    ''' Each tool bar screen opens as one tab, and opening it again selects that tab.
    ''' </summary>
    <Fact>
    Public Sub MainWindow_OpensEachScreenOncePerType()
        fx.AddClaim("1234567893")
        Dim main As New frmMain
        main.Show()
        ' Lets the shown window handle its pending messages before any screen is loaded into it.
        Application.DoEvents()
        Dim types() As Type = {GetType(frmSearch), GetType(frmClaimHistory), GetType(frmUpload), GetType(frmAckWizard), GetType(frmRemits)}
        For Each t As Type In types
            ' LoadFormType is invoked twice for each type. The second call has to select the
            ' existing tab rather than add another, so the selected page's child is checked only
            ' after both calls.
            CloseMessages(Sub() CallPrivate(main, "LoadFormType", t))
            CloseMessages(Sub() CallPrivate(main, "LoadFormType", t))
            Assert.Equal(t, main.tabManager.SelectedPage.MdiChild.GetType())
        Next
        ' Collects the form type behind every open tab page. Five types giving five pages and five
        ' distinct types means no screen was opened twice and none is missing.
        Dim opened As List(Of Type) = (From p As DevExpress.XtraTabbedMdi.XtraMdiTabPage In main.tabManager.Pages Select CType(p.MdiChild.GetType(), Type)).ToList
        Assert.Equal(types.Length, opened.Count)
        Assert.Equal(types.Length, opened.Distinct.Count)
        main.Close()
    End Sub
End Class
