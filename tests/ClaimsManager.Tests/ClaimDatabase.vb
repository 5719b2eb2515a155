Imports System.IO
Imports System.Reflection
Imports Xunit

''' <summary>
''' One practice database on the SQL stand-in for the tests of this collection, with ClaimsManager
''' pointed at it the way its start-up switches do.
''' </summary>
Public Class ClaimDatabase
    Implements IDisposable

    Public ReadOnly Db As TestDatabase
    Public ReadOnly ClaimFolder As String

    Public Sub New()
        Globalization.CultureInfo.DefaultThreadCurrentCulture = New Globalization.CultureInfo("en-US")
        Threading.Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.DefaultThreadCurrentCulture
        ' The program reads its SEF files at BaseDirectory & name; the test runner's BaseDirectory
        ' has no trailing separator, so the files are put where that name points.
        Dim strBase As String = AppDomain.CurrentDomain.BaseDirectory
        If Not strBase.EndsWith(Path.DirectorySeparatorChar) Then
            For Each sef As String In Directory.GetFiles(strBase, "*.SEF")
                File.Copy(sef, strBase & Path.GetFileName(sef), True)
            Next
        End If
        Db = New TestDatabase()
        ClaimFolder = Path.Combine(Path.GetTempPath(), "claims-" & Guid.NewGuid().ToString("N")) & Path.DirectorySeparatorChar
        Directory.CreateDirectory(ClaimFolder)
        ClaimsManager.Common.SqlServerName = Db.Server
        ClaimsManager.Common.SqlDatabaseName = Db.Database
        ClaimsManager.Common.SqlServerLogin = "OTMaster"
        ClaimsManager.Common.SqlServerPassword = "x"
        ClaimsManager.Common.OTUser = "1"
    End Sub

    ''' <summary>
    ''' Adds a client with one charge billed to an electronic insurer by a provider with this NPI.
    ''' </summary>
    Public Function AddClaim(ByVal npi As String) As ClaimRows
        Return ClaimRows.Insert(Db.ConnectionString, ClaimFolder, npi)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Db.Dispose()
    End Sub
End Class

<CollectionDefinition("ClaimDatabase")>
Public Class ClaimDatabaseCollection
    Implements ICollectionFixture(Of ClaimDatabase)
End Class

''' <summary>
''' Calls the forms' own handlers, and closes the message boxes they open.
''' </summary>
Friend Module FormDriver

    Friend Function CallPrivate(ByVal target As Object, ByVal name As String, ParamArray args() As Object) As Object
        Dim m As MethodInfo = target.GetType().GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        Return m.Invoke(target, args)
    End Function

    Friend Function GetPrivate(ByVal target As Object, ByVal name As String) As Object
        Return target.GetType().GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(target)
    End Function

    ''' <summary>
    ''' Runs the action, closing every modal window that opens meanwhile; returns their captions.
    ''' </summary>
    Friend Function CloseMessages(ByVal action As Action) As List(Of String)
        Dim captions As New List(Of String)
        Dim closer As New Timer With {.Interval = 200}
        AddHandler closer.Tick, Sub()
                                    For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                        If f.Modal Then
                                            captions.Add(f.Text)
                                            f.Close()
                                        End If
                                    Next
                                End Sub
        closer.Start()
        Try
            action()
        Finally
            closer.Stop()
            closer.Dispose()
        End Try
        Return captions
    End Function
End Module
