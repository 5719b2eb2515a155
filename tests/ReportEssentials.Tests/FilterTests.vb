Imports System.Collections.ObjectModel
Imports Microsoft.VisualBasic.ApplicationServices
Imports ReportEssentials
Imports Xunit

''' <summary>
''' The "Practice" collection gives this class the same PracticeDatabase as the other classes marked
''' with it, and xUnit runs those classes one after another. The tests therefore read the seeded
''' rows and the Common settings the fixture set.
''' </summary>
<Collection("Practice")>
Public Class FilterTests

    ''' <summary>
    ''' Taking the fixture as a parameter makes xUnit build the seeded database before the first
    ''' test runs; the body needs nothing from it.
    ''' </summary>
    Public Sub New(ByVal practice As PracticeDatabase)
    End Sub

    <Fact>
    Public Sub DalFillsTheClientFilterList()
        Dim ds As New FilterListDS
        Dim myDAL As New DAL
        myDAL.GetClientFilterList(ds, 1)
        ' The expected list holds all three seeded clients, in "Last, First" order by last name.
        ' Evans is included even though she is seeded inactive.
        Assert.Equal({"Carter, Cathy", "Dunn, David", "Evans, Eve"}, ds.Clients.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("Client Full Name"))).ToArray())
    End Sub

    <Fact>
    Public Sub EmptyClientSelectionKeepsTheDialogOpenWithItsMessage()
        Dim rpt As New ClientNotesByClientReport
        Dim frm As frmReportFilter = Nothing
        ' Option 3 is the one the next test shows means AllSelectedClients. With no client
        ' checked, OK raises a message captioned "Filter Information". CloseMessages closes it
        ' from its timer so PerformClick can return. frm is assigned inside the lambda so the test
        ' can inspect it afterwards.
        Dim captions As List(Of String) = Filter.CloseMessages(Sub() frm = Filter.Apply(rpt, Today, Today, Sub(f) f.radClientsIncluded.SelectedIndex = 3))
        Assert.Equal({"Filter Information"}, captions.ToArray())
        ' After the message the dialog stays open without DialogResult.OK, so the report gets no
        ' where-clause values from it.
        Assert.NotEqual(DialogResult.OK, frm.DialogResult)
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub CheckedClientsAndDatesReachTheReport()
        Dim rpt As New InsPaymentTrackingByClient
        Using frm As frmReportFilter = Filter.Apply(rpt, #3/1/2026#, #3/31/2026#,
                Sub(f)
                    f.radClientsIncluded.SelectedIndex = 3
                    ' Checks list item 1. With the clients listed as Carter, Dunn, Evans, that is
                    ' Dunn, who was inserted second, and so ColClientID must hold only "2".
                    f.chkLstClients.SetItemChecked(1, True)
                End Sub)
            Assert.Equal(DialogResult.OK, frm.DialogResult)
        End Using
        Assert.Equal(Report.ClientOptions.AllSelectedClients, rpt.SelectedClients)
        Assert.Equal({"2"}, rpt.ColClientID.ToArray())
        ' The dates come back as short date text in en-US form because PracticeDatabase set the
        ' thread culture.
        Assert.Equal("3/1/2026", rpt.DateFrom)
        Assert.Equal("3/31/2026", rpt.DateTo)
    End Sub

End Class

<Collection("Practice")>
Public Class StartupTests

    Private Shared Sub StartWith(ParamArray args() As String)
        Dim app As New ReportEssentials.My.MyApplication()
        Dim e As New StartupEventArgs(New ReadOnlyCollection(Of String)(args))
        Dim flags As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        ' MyApplication_Startup is non-public, so it is found by reflection with NonPublic Or
        ' Instance and invoked with the application itself as sender. The handler may set
        ' e.Cancel, which the assert below checks.
        GetType(ReportEssentials.My.MyApplication).GetMethod("MyApplication_Startup", flags).Invoke(app, New Object() {app, e})
        ' HideSplashScreen is looked up on WindowsFormsApplicationBase because that base type
        ' declares it.
        GetType(WindowsFormsApplicationBase).GetMethod("HideSplashScreen", flags).Invoke(app, Nothing)
        Assert.False(e.Cancel)
    End Sub

    <Fact>
    Public Sub SwitchesSetTheConnectionAndDatabaseType()
        ' The switches overwrite the shared Common settings that every later test in the
        ' collection relies on. The connection string is saved so the Finally block can put it
        ' back.
        Dim strConnection As String = Common.ConnectionString
        Try
            StartWith("-a", "OT", "-c", "Data Source=localhost,1433;Initial Catalog=Practice", "-db", "access")
            Assert.Equal("OT", Common.ApplicationName)
            ' Only the prefix is checked, because Common.ConnectionString may carry more after the
            ' semicolon that follows the given text.
            Assert.StartsWith("Data Source=localhost,1433;Initial Catalog=Practice;", Common.ConnectionString)
            Assert.Equal(CInt(DBTypes.Access), Common.DBType)
        Finally
            Common.ConnectionString = strConnection
            ' The database type is reset to SQLServer, the value PracticeDatabase set, rather than
            ' to a saved value.
            Common.DBType = DBTypes.SQLServer
        End Try
    End Sub

End Class
