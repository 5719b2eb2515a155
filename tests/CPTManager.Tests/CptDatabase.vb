Imports System.Data.SqlClient
Imports System.IO
Imports System.Reflection
Imports Xunit

''' <summary>
''' One practice database on the SQL stand-in for the tests, with CPTManager pointed at it the way
''' its start-up switches do, and a current folder for the code list file.
''' </summary>
Public Class CptDatabase
    Implements IDisposable

    Public ReadOnly Db As TestDatabase
    Public ReadOnly CodeFolder As String

    Public Sub New()
        Globalization.CultureInfo.DefaultThreadCurrentCulture = New Globalization.CultureInfo("en-US")
        Threading.Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.DefaultThreadCurrentCulture
        Db = New TestDatabase()
        CodeFolder = Path.Combine(Path.GetTempPath(), "cptcodes-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(CodeFolder)
        Environment.CurrentDirectory = CodeFolder
        Global.CPTManager.Common.SqlServerName = Db.Server
        Global.CPTManager.Common.SqlDatabaseName = Db.Database
        Global.CPTManager.Common.OTUser = "1"
    End Sub

    ''' <summary>
    ''' Runs one statement with @p0, @p1 ... and returns the new identity, if any.
    ''' </summary>
    Public Function Exec(ByVal sql As String, ByVal ParamArray values() As Object) As Integer
        Using conn As New SqlConnection(Db.ConnectionString)
            conn.Open()
            Using cmd As New SqlCommand(sql & "; SELECT SCOPE_IDENTITY()", conn)
                For i As Integer = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, values(i))
                Next
                Dim id As Object = cmd.ExecuteScalar()
                If id Is Nothing OrElse IsDBNull(id) Then Return 0
                Return CInt(id)
            End Using
        End Using
    End Function

    Public Function Scalar(ByVal sql As String, ByVal ParamArray values() As Object) As Object
        Using conn As New SqlConnection(Db.ConnectionString)
            conn.Open()
            Using cmd As New SqlCommand(sql, conn)
                For i As Integer = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, values(i))
                Next
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Db.Dispose()
        Try
            Directory.Delete(CodeFolder, True)
        Catch ex As IOException
        End Try
    End Sub
End Class

<CollectionDefinition("CptDatabase")>
Public Class CptDatabaseCollection
    Implements ICollectionFixture(Of CptDatabase)
End Class

''' <summary>
''' Reaches the forms' controls and handlers, and closes the message boxes they open.
''' </summary>
Friend Module FormDriver

    Friend Function CallPrivate(ByVal target As Object, ByVal name As String, ParamArray args() As Object) As Object
        Return target.GetType().GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).Invoke(target, args)
    End Function

    ''' <summary>
    ''' A Friend control or property of the form.
    ''' </summary>
    Friend Function Ctl(ByVal target As Object, ByVal name As String) As Object
        Return target.GetType().GetProperty(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(target)
    End Function

    ''' <summary>
    ''' Runs the action, closing every modal window that opens meanwhile; returns "caption: text"
    ''' for each.
    ''' </summary>
    Friend Function CloseMessages(ByVal action As Action) As List(Of String)
        Dim messages As New List(Of String)
        Dim closer As New Timer With {.Interval = 200}
        AddHandler closer.Tick, Sub()
                                    For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                        If f.Modal Then
                                            Dim text As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                                            messages.Add(f.Text & ": " & If(text Is Nothing, "", CStr(text.GetValue(f))))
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
        Return messages
    End Function
End Module
