Imports DevExpress.Skins
Imports System.Environment


Namespace My
    
    Partial Friend Class MyApplication
        
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = false
            Me.EnableVisualStyles = true
            Me.SaveMySettingsOnExit = true
            Me.ShutDownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub
        
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.ReportEssentials.frmMDIMain
        End Sub
        
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
        Protected Overrides Sub OnCreateSplashScreen()
            Me.SplashScreen = Global.ReportEssentials.frmSplash
        End Sub

        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup

            Dim cmdLine As System.Collections.ObjectModel.ReadOnlyCollection(Of String)

            Try

                cmdLine = e.CommandLine

                Dim i As Integer = 0

                If (cmdLine.Count > 0) Then
                    While i < cmdLine.Count
                        Select Case cmdLine(i)
                            Case "-a" 'application name
                                i = i + 1
                                Common.ApplicationName = cmdLine(i)
                            Case "-c" 'database connection string
                                i = i + 1
                                Common.ConnectionString = cmdLine(i) + ";Uid=DB_USER_PLACEHOLDER; Pwd=DB_PASSWORD_PLACEHOLDER;"
                            Case "-db" 'db type
                                i = i + 1
                                Select Case cmdLine(i).ToUpper
                                    Case "ACCESS"
                                        Common.DBType = DBTypes.Access
                                    Case "SQLSERVER"
                                        Common.DBType = DBTypes.SQLServer
                                End Select
                            Case "-debug"
                                Common.IsDebugMode() = True
                            Case "-rep"
                                    i = i + 1
                            Case Else
                                'Alert the user for invalid command line input
                                Me.HideSplashScreen()
                                MessageBox.Show("Invalid command line arguments.", "Application Startup Information", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                e.Cancel = True
                        End Select
                        i = i + 1
                    End While
                Else
                    'Let the user know they cannot launch the application as a standalone 
                    Me.HideSplashScreen()
                    MessageBox.Show("Report Essentials cannot be launched as a standalone application.", "Application Startup Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    e.Cancel = True
                End If

                If e.Cancel = False Then
                    Me.ShowSplashScreen()
                    'Activate DXTheme
                    SkinManager.EnableFormSkins()
                End If



            Catch ex As Exception
                Me.HideSplashScreen()
                e.Cancel = True
                MessageBox.Show(ex.Message, "Application Startup Information", MessageBoxButtons.OK, MessageBoxIcon.Error)
                If ex.InnerException Is Nothing Then
                    Me.Log.WriteEntry(ex.Message + NewLine + NewLine + "Error occurred in method: " + ex.TargetSite.ToString(), TraceEventType.Critical)
                Else
                    Me.Log.WriteEntry(ex.Message + NewLine + NewLine + _
                                            "Error occurred in method: " + _
                                            ex.TargetSite.ToString() + NewLine + NewLine + "Details:" + NewLine + NewLine + _
                                            ex.InnerException.ToString(), TraceEventType.Critical)
                End If
            End Try

        End Sub
    End Class
End Namespace
