' Lets the user choose either an Access database file or a SQL Server database, then writes the
' connection string and database type into Common's shared fields and closes. The radio group
' enables only the layout group for the chosen type. Refreshing fills the server combo. Picking a
' server reconnects _sm to it and fills the database combo. Cancel closes without setting Common.
Imports System.Windows.Forms
Imports DevExpress.XtraEditors.Controls

Public Class frmConnectionString
    ''' <summary>
    ''' One ServerManager serves both listings; ResetConnection re-points it at each server the user
    ''' picks.
    ''' </summary>
    Dim _sm As New DTI.Database.SQL.ServerManager
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Index 0 is the Access choice, matching radGrpDBType_SelectedIndexChanged.
        If radGrpDBType.SelectedIndex = 0 Then
            ' OleDb's own builder is not implemented under Mono; this one quotes values the same way.
            Dim csb As New System.Data.Common.DbConnectionStringBuilder()
            csb("Provider") = "Microsoft.Jet.OLEDB.4.0"
            csb("Data Source") = txtDatabaseConnection.Text
            csb("Persist Security Info") = True
            csb("Jet OLEDB:Database Password") = txtPassword.Text
            Common.ConnectionString = csb.ConnectionString
            Common.DBType = DBTypes.Access
        Else
            ' Server and database come from the combos' Text, so typed names are used as well as
            ' listed ones.
            Common.ConnectionString = "Provider=SQLOLEDB;Server=" & cmbServerList.Text & ";Database=" & cmbDatabaseList.Text & ";Uid=<sql-user>; Pwd=<sql-password>;"
            Common.DBType = DBTypes.SQLServer
        End If
        Me.Close()

    End Sub

    Private Sub txtDatabaseConnection_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtDatabaseConnection.ButtonClick
        Dim fd As New OpenFileDialog

        If fd.ShowDialog = Windows.Forms.DialogResult.OK Then
            txtDatabaseConnection.Text = fd.FileName
        End If
    End Sub

    Private Sub btnRefreshServerList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefreshServerList.Click
        cmbServerList.Properties.Items.Clear()
        Me.Cursor = Cursors.WaitCursor
        For Each svr As String In _sm.GetServerList(False)
            cmbServerList.Properties.Items.Add(svr)
        Next
        If cmbServerList.Properties.Items.Count > 0 Then
            ' Leaves no server selected, so the database list is only loaded once the user picks a
            ' server.
            cmbServerList.SelectedIndex = -1
        End If
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub cmbServerList_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbServerList.SelectedIndexChanged
        cmbDatabaseList.Properties.Items.Clear()

        Me.Cursor = Cursors.WaitCursor
        ' The login passed here is the same one placed in the SQL connection string in
        ' btnOK_Click.
        _sm.ResetConnection(False, "<sql-user>", "<sql-password>", cmbServerList.Text)
        For Each db As String In _sm.GetDatabaseListByLogin()
            cmbDatabaseList.Properties.Items.Add(db)
        Next
        If cmbDatabaseList.Properties.Items.Count > 0 Then
            ' Defaults to the first listed database, so OK has a database name without a further
            ' pick.
            cmbDatabaseList.Text = cmbDatabaseList.Properties.Items(0).ToString
        End If
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub radGrpDBType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radGrpDBType.SelectedIndexChanged
        ' Keeps only the group for the chosen type editable.
        If radGrpDBType.SelectedIndex = 0 Then
            layGrpAccess.Enabled = True
            layGrpSQL.Enabled = False
        Else
            layGrpSQL.Enabled = True
            layGrpAccess.Enabled = False
        End If

    End Sub
End Class
