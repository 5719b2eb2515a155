' Configures the Windows Forms application and, at startup, turns command-line switches into
' shared settings on Common before the main form opens. The constructor fixes single-instance,
' visual-style, settings-saving and shutdown behaviour, and the two overrides supply frmMain and
' frmSplash. The Startup handler reads switch/value pairs, fills a default login and password when
' those switches are absent, then dispatches on the action value. With no arguments, or on any
' exception, it cancels startup so the main form never opens.
Namespace My
Partial Friend Class MyApplication

    <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Sub New()
        MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
        Me.IsSingleInstance = True
        Me.EnableVisualStyles = True
        Me.SaveMySettingsOnExit = True
        ' The process ends when frmMain closes, even if other forms are still open.
        Me.ShutDownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
    End Sub

    <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
    Protected Overrides Sub OnCreateMainForm()
        Me.MainForm = My.Forms.frmMain
    End Sub

    <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
    Protected Overrides Sub OnCreateSplashScreen()
        Me.SplashScreen = My.Forms.frmSplash
    End Sub

    Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
        ' Runs before the main form is created, so frmMain is skinned.
        DevExpress.Skins.SkinManager.EnableFormSkins()
        Dim myCommandLine As System.Collections.ObjectModel.ReadOnlyCollection(Of String) = e.CommandLine
        Dim sArg As String = String.Empty

        Dim i As Integer = 0
        Dim sArg2 As String = ""
        Dim jetdbpath As String = ""
        Dim loginGiven As Boolean = False
        Dim passwordGiven As Boolean = False
        Try
            If myCommandLine.Count > 0 Then
                While i < myCommandLine.Count
                    ' Only the switch is lowercased, so "-S" equals "-s", while values are kept as
                    ' typed; e.g. "-s SRV -m P" sets SqlServerName to "SRV" and FilingMode to P.
                    sArg = myCommandLine.Item(i).ToLower
                    If sArg = "-s" Or sArg = "-sqlserver" Then
                        ' Each value switch moves i onto its value, and the step at the end of the
                        ' loop moves past it; a switch given last makes Item(i) throw, which the
                        ' Catch turns into a cancelled startup.
                        i += 1
                        Common.SqlServerName = myCommandLine.Item(i)
                    ElseIf sArg = "-d" Or sArg = "-sqldb" Then
                        i += 1
                            Common.SqlDatabaseName = myCommandLine.Item(i)
                    ElseIf sArg = "-u" Or sArg = "-sqluser" Then
                        i += 1
                            Common.SqlServerLogin = myCommandLine.Item(i)
                            loginGiven = True
                    ElseIf sArg = "-p" Or sArg = "-sqlpassword" Then
                        i += 1
                            Common.SqlServerPassword = myCommandLine.Item(i)
                            passwordGiven = True
                    ElseIf sArg = "-a" Or sArg = "-action" Then
                        i += 1
                            sArg2 = myCommandLine.Item(i)
                    ElseIf sArg = "-otu" Then
                        i += 1
                            Common.OTUser = myCommandLine.Item(i)
                    ElseIf sArg = "-m" Or sArg = "-mode" Then
                        i += 1
                        ' This comparison is case-sensitive, so any value other than exactly "P",
                        ' including "p", selects T.
                        If myCommandLine.Item(i) = "P" Then
                                Common.FilingMode = ClaimMode.P
                        Else
                                Common.FilingMode = ClaimMode.T
                        End If
                    Else
                        ' One unknown switch aborts the whole startup through the Catch.
                        Throw New System.Exception("Invalid command line arguments.")
                    End If
                    i += 1
                End While
                ' Defaults apply only when the matching switch never appeared, so an explicit
                ' value always wins.
                If Not loginGiven Then
                    Common.SqlServerLogin = "OTMaster"
                End If
                If Not passwordGiven Then
                    Common.SqlServerPassword = "<SQL_PASSWORD>"
                End If

                ' Matched case-sensitively; any other or empty action falls through and the main
                ' form opens normally.
                Select Case sArg2
                    Case "wizard", "wiz"
                        LaunchWizard(jetdbpath)
                    Case Else

                End Select
            Else
                ' The splash is hidden first so the message box is not left behind it.
                My.Application.HideSplashScreen()
                MessageBox.Show("ClaimsManager cannot be launched as a standalone application.", "Application Startup Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
                e.Cancel = True
            End If
        Catch ex As Exception
            ' The error is shown and startup is cancelled, so the main form does not open.
            MessageBox.Show(ex.ToString, "Application Startup Error", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, CType(&H40000, System.Windows.Forms.MessageBoxOptions))
            e.Cancel = True
            If ex.InnerException Is Nothing Then
            Else

            End If
        End Try
    End Sub
    Private Sub LaunchWizard(ByVal jetdbpath As String)
        End Sub
End Class
End Namespace
