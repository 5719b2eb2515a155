' Configures the application at startup from its command line: each recognized switch is followed
' by a value, which is stored in a shared setting on Common for the rest of the program. Skinning
' is enabled first, before any form is shown. Startup is cancelled when no arguments are given,
' when a switch is not recognized, or when anything else throws during parsing.
Imports System.Environment
Imports Microsoft.VisualBasic.ApplicationServices
Namespace My
Partial Class MyApplication

    Private  Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup

        'Initialize skin module early on.
        DevExpress.Skins.SkinManager.EnableFormSkins()

        Dim CommandLineArguments As System.Collections.ObjectModel.ReadOnlyCollection(Of String) = e.CommandLine
        Dim CommandLineArgument As String = String.Empty
        Dim SwitchIndex As Integer = 0
        Dim UserCommand As String = ""
        Dim JetFilePath As String = ""
        Try
            If CommandLineArguments.Count > 0 Then
                While (SwitchIndex < CommandLineArguments.Count)
                    ' Only the switch is lowercased, so "-S" matches "-s"; the value read after it
                    ' keeps its original case.
                    CommandLineArgument = CommandLineArguments.Item(SwitchIndex).ToLower
                    Select Case CommandLineArgument
                        Case "-s", "-sqlserver"
                            ' Each switch consumes the next argument as its value. For "-s srv -d
                            ' db", the index goes 0 to 1 to read "srv", then 2 to 3 to read "db",
                            ' then 4, which ends the loop. A switch given last with no value makes
                            ' the read fail, and that failure cancels startup.
                            SwitchIndex += 1
                            Common.SqlServerName = CommandLineArguments.Item(SwitchIndex)
                        Case "-d", "-sqldb"
                            SwitchIndex += 1
                            Common.SqlDatabaseName = CommandLineArguments.Item(SwitchIndex)
                        Case "-u", "-sqluser"
                            SwitchIndex += 1
                            Common.SqlServerLogin = CommandLineArguments.Item(SwitchIndex)
                        Case "-p", "-sqlpassword"
                            SwitchIndex += 1
                            Common.SqlServerPassword = CommandLineArguments.Item(SwitchIndex)
                        Case "-otu"
                            SwitchIndex += 1
                            Common.OTUser = CommandLineArguments.Item(SwitchIndex)
                        Case Else
                            Throw New Exception("Invalid command line arguments.")
                    End Select
                    ' Moves the index past the value just read, on to the next switch.
                    SwitchIndex += 1
                End While

                Select Case UserCommand
                    Case "wiz", "wizard"
                        LaunchWizard(JetFilePath)

                    Case Else
                End Select
            Else
                ' Hides the splash screen so the message box is not covered by it.
                My.Application.HideSplashScreen()
                MessageBox.Show("CPT Manager cannot be launched as a standalone application.", "Application Startup Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
                e.Cancel = True
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "Application Startup Error", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, CType(262144, MessageBoxOptions))
            ' Setting Cancel ends the application without showing the main form.
            e.Cancel = True
            If ex.InnerException Is Nothing Then
            Else
            End If
        End Try
    End Sub


    Private Sub LaunchWizard(ByVal jetdbpath As String)
        Exit Sub


    End Sub
End Class
End Namespace
