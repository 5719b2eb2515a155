' Edits how a single charge is split among its paying parties and keeps the charge totals in step
' with that split. The constructor passes a distribution ID to FindClient. FindClient records the
' charge ID in intCtrnID, which PopulateGrid and the standard-fee link both read later, so it must
' run first. Edits to the fee boxes or the grid set bUpdated, which decides whether cancel asks
' for confirmation and whether save does any work. Saving checks that the allowed fee equals the
' grid's fixed-due total. ProcessChanges then rewrites each distribution, updates the charge and
' recalculates the client's balances.
Imports FenneTor
Imports DevExpress.XtraEditors
Public Class frmOTUpdate
    ''' <summary>
    ''' Grid row for one paying party; CCDiID holds the distribution ID as text, and ProcessChanges
    ''' reads it back through grid column 0.
    ''' </summary>
    Private Class ChargeInformation
        Property BillingName As String
        Property Role As String
        Property FixedDue As Decimal
        Property NetCharge As Decimal
        Property Adjustment As Decimal
        Property AmountPaid As Decimal
        Property CCDiID As String
    End Class
    ''' <summary>
    ''' All reads and writes in this form go through otdata; it tracks the entities loaded by
    ''' FindClient and PopulateGrid, so each SaveChanges call persists edits made to them.
    ''' </summary>
    Private otdata As New OTEntities(Common.GetOTEntityConnection)
    Private Paymentdata As New TorteDex.PaymentEntities(GetEntityConnection("PaymentEntities"))
    Private ClientChargedata As New FenneTor.ClientChargeDistEntities(GetEntityConnection("ClientChargeEntities"))

    ''' <summary>
    ''' Bound to the grid through bsResults, so FixedDue edits in the grid are written back into
    ''' these objects.
    ''' </summary>
    Dim Selectdata As List(Of ChargeInformation)
    Dim bUpdated As Boolean
    ''' <summary>
    ''' True once the allowed-fee text has been selected during the current focus, so only the first
    ''' click after entering the box selects everything.
    ''' </summary>
    Dim bAlreadyFocused As Boolean
    Public Sub New(ByVal intCCDiID As Long)

        InitializeComponent()

        Dim ClientID As Long
        ' Returns 0 when no charge is found; the grid is then left empty and only the message is
        ' shown.
        ClientID = FindClient(intCCDiID)
        If ClientID > 0 Then
            PopulateGrid(ClientID)
        Else
            XtraMessageBox.Show("This payment cannot be associated with an Office Therapy charge.  Please post this payment manually.", "Charge Search")
        End If
        ' Reset here because filling the text boxes in PopulateGrid fires their TextChanged
        ' handlers, which set the flag.
        bUpdated = False

        ' Wired in code rather than with a Handles clause; this is the only route to
        ' lnkSetStandard_LinkClicked.
        AddHandler lnkSetStandard.LinkClicked, AddressOf lnkSetStandard_LinkClicked
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Asks before discarding edits; answering No keeps the form open with the edits intact.
        If bUpdated = True Then
            Dim MsgBoxResult As DialogResult = MessageBox.Show("You have changed dollar amounts.  Would you still like to close this screen without saving?", "Save Changes", MessageBoxButtons.YesNo)
            If MsgBoxResult = Windows.Forms.DialogResult.Yes Then
                Me.Close()
            End If
        Else
            Me.Close()
        End If

    End Sub


    Private Sub txtProviderFee_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtProviderFee.TextChanged
        CalculateAllowed()
        bUpdated = True

    End Sub
    Private Sub CalculateAllowed()
        ' Recalculates only when all three boxes are numeric; reduction is provider fee minus
        ' allowed fee, so a 120.00 fee and 95.00 allowed give 25.00.
        If IsNumeric(txtFeeReduction.Text) And IsNumeric(txtProviderFee.Text) And IsNumeric(txtAllowedFee.Text) Then

            txtFeeReduction.Text = FormatNumber(CDbl(txtProviderFee.Text) - CDbl(txtAllowedFee.Text), 2)
        End If
    End Sub

    Private Sub GridView1_CellValueChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanged
        ' Commits the edit at once so RowUpdated marks the form changed and the FixedDue summary
        ' checked by cmdSave includes the new value.
        GridView1.UpdateCurrentRow()
    End Sub
    Private Sub GridView1_CustomUnboundColumnData(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs) Handles GridView1.CustomUnboundColumnData
        Dim locCharge As ChargeInformation
        Dim strError As String = ""
        Dim strSuccess1 As String = ""

        locCharge = sender.GetRow(e.ListSourceRowIndex)


    End Sub

    Private Sub GridView1_RowUpdated(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles GridView1.RowUpdated
        bUpdated = True
    End Sub

    Private Sub GridView1_ShowingEditor(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles GridView1.ShowingEditor
        ' Any column other than FixedDue is read-only.
        If GridView1.FocusedColumn.FieldName <> "FixedDue" Then
            e.Cancel = True
        End If
    End Sub


    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        If bUpdated = True Then
            ' For example, allowed 95.00 with parties at 60.00 and 35.00 saves; 60.00 and 30.00 is
            ' refused and the form stays open.
            If Not IsNumeric(txtAllowedFee.Text) OrElse CDec(txtAllowedFee.Text) <> CDec(GridView1.Columns("FixedDue").SummaryItem.SummaryValue) Then
                XtraMessageBox.Show("The allowed amount must equal the total fixed amount due.", "Save Changes")
            Else
                ProcessChanges()
                Me.Close()
            End If
        Else
            Me.Close()
        End If
    End Sub

    Private Sub ProcessChanges()
        Dim intResult As Integer
        ' Columns are found by position: column 0 is the distribution ID and column 3 is the fixed
        ' amount, so reordering grid columns changes what is saved.
        Dim DGV As DevExpress.XtraGrid.Views.Base.ColumnView = DirectCast(grdResults.MainView, DevExpress.XtraGrid.Views.Base.ColumnView)
        Dim idColumn As DevExpress.XtraGrid.Columns.GridColumn = DGV.Columns(0)
        Dim FixedDueColumn As DevExpress.XtraGrid.Columns.GridColumn = DGV.Columns(3)
        Dim decFixedAmount As Decimal
        Dim intCCDiId As Integer
        Dim intClientId As Integer
        Dim decExistingAdjustment As Decimal
        Dim decAmountPaid As Decimal
        Dim decTotAdjustment As Decimal
        Dim decTotAmountPaid As Decimal
        Dim decFixedSum As Decimal
        Dim intChargeID As Integer
        ' Per row, net due is fixed plus existing adjustment and amount due is net minus paid;
        ' fixed 60, adjustment -5 and paid 20 give net 55 and due 35. Percent due is zeroed
        ' because the split is now fixed.
        For intQTLoop = 0 To GridView1.RowCount - 1
            intCCDiId = DGV.GetRowCellValue(intQTLoop, idColumn)
            decFixedAmount = CDec(DGV.GetRowCellValue(intQTLoop, FixedDueColumn))
            Dim oRow As FenneTor.Distributions = (From c In otdata.Distributions
                                  Where c.CCDiId = intCCDiId
                                  Select c).FirstOrDefault
            If oRow IsNot Nothing Then
                oRow.CCDiFixedAmount = decFixedAmount
                decExistingAdjustment = CType(oRow.CCDiAdjustment, Decimal)
                oRow.CCDiNetDue = decFixedAmount + decExistingAdjustment
                decAmountPaid = oRow.CCDiAmountPaid
                oRow.CCDiAmountDue = decFixedAmount + decExistingAdjustment - decAmountPaid
                oRow.UserIdLastModified = OTUser
                oRow.LastModifiedDate = Date.Now
                intChargeID = oRow.CtrnId
                oRow.CCDiPercentDue = 0
            End If

            ' Running totals across all rows feed the charge's summary fields below.
            decTotAdjustment += decExistingAdjustment
            decTotAmountPaid += decAmountPaid
            decFixedSum += decFixedAmount

            otdata.SaveChanges()
        Next

        Dim oTransaction As FenneTor.ClientTransaction = (From t In otdata.ClientTransactions
                              Where t.CtrnId = intChargeID
                              Select t).FirstOrDefault

        If oTransaction IsNot Nothing Then
            oTransaction.CtrnAmount = txtProviderFee.Text
            ' Stored negated, matching PopulateGrid, which shows the negated adjustment; a 25.00
            ' reduction is stored as -25.00.
            oTransaction.CtrnFeeAdjustment = CType(txtFeeReduction.Text * -1, Decimal)
            ' Because save requires the allowed fee to equal the fixed total, this equals the sum
            ' of the rows' amount-due values computed above.
            oTransaction.CtrnSumOfCCDIAmountDue = CDec(txtAllowedFee.Text) + decTotAdjustment - decTotAmountPaid
            oTransaction.CtrnSumOfCCDINetDue = decFixedSum + decTotAdjustment
            oTransaction.LastModifiedDate = Date.Now
            oTransaction.UserIdLastModified = OTUser
            intClientId = CType(oTransaction.ClntId, Integer)

        End If

        otdata.SaveChanges()
        ' Balances are recalculated only after the charge and distributions are saved; the client
        ' ID comes from the charge found above.
        intResult = otdata.CalcPartyBalances(intClientId, OTUser)

    End Sub
    Private Sub txtAllowedFee_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAllowedFee.GotFocus
        ' Selects everything only when the box is entered from the keyboard; entry by mouse is
        ' handled in MouseUp, because the click would otherwise clear the selection.
        If System.Windows.Forms.Control.MouseButtons = MouseButtons.None Then
            txtAllowedFee.SelectAll()
            bAlreadyFocused = True
        End If
    End Sub

    Private Sub txtAllowedFee_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAllowedFee.KeyPress
        Const DecimalPoint As Char = "."c
        ' Accepts digits, backspace and at most one decimal point; pasted text bypasses this
        ' filter, so the IsNumeric checks elsewhere still apply.
        If e.KeyChar = DecimalPoint And txtAllowedFee.Text.IndexOf(DecimalPoint) <> -1 Then
            e.Handled = True
        ElseIf Not Char.IsDigit(e.KeyChar) Then
            If Not e.KeyChar = DecimalPoint And Not e.KeyChar = Convert.ToChar(Keys.Back) Then
                e.Handled = True
            Else
            End If
        Else
        End If

    End Sub


    Private Sub txtAllowedFee_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAllowedFee.Leave
        ' Cleared so the next mouse entry selects all the text again.
        bAlreadyFocused = False
    End Sub

    Private Sub txtAllowedFee_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtAllowedFee.MouseUp
        ' Skipped when the user has dragged a selection, so that selection is kept.
        If Not bAlreadyFocused And txtAllowedFee.SelectionLength = 0 Then
            bAlreadyFocused = True
            txtAllowedFee.SelectAll()
        End If
    End Sub


    Private Sub txtAllowedFee_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAllowedFee.TextChanged
        CalculateAllowed()
        bUpdated = True
    End Sub

    Private intCtrnID As Integer

    ''' <summary>
    ''' Finds the charge of the distribution the ERA line pays; returns its client (0 if none).
    ''' </summary>
    Private Function FindClient(ByVal intCCDiID As Long) As Long
        Dim charge As FenneTor.ClientTransaction = (From d In otdata.Distributions
                                                    Where d.CCDiId = intCCDiID
                                                    Select d.ClientTransaction).FirstOrDefault
        If charge Is Nothing Then Return 0
        ' Stored for PopulateGrid and the standard-fee link, which look the charge up again by
        ' this ID.
        intCtrnID = charge.CtrnId
        Return charge.ClntId
    End Function

    ''' <summary>
    ''' Shows the charge's fee, reduction and allowed fee and its split among the paying parties
    ''' (sp_ERACharges); only the fixed amounts are edited.
    ''' </summary>
    Private Sub PopulateGrid(ByVal ClientID As Long)
        ' Uses First, so a missing charge would throw; this is reached only after FindClient has
        ' found one.
        Dim charge As FenneTor.ClientTransaction = (From t In otdata.ClientTransactions Where t.CtrnId = intCtrnID).First
        lblClientName.Text = charge.Client.ClntFirstName & " " & charge.Client.ClntLastName & "  " & Format(charge.CtrnDate, "MM/dd/yyyy")
        txtProviderFee.Text = FormatNumber(charge.CtrnAmount.GetValueOrDefault, 2)
        ' The stored adjustment is negated for display, so -25.00 shows as a 25.00 reduction.
        txtFeeReduction.Text = FormatNumber(-charge.CtrnFeeAdjustment.GetValueOrDefault, 2)
        ' Allowed fee is amount plus adjustment; 120.00 and -25.00 give 95.00.
        txtAllowedFee.Text = FormatNumber(charge.CtrnAmount.GetValueOrDefault + charge.CtrnFeeAdjustment.GetValueOrDefault, 2)
        Selectdata = (From c In otdata.ERACharges(intCtrnID)
                      Select New ChargeInformation With {.BillingName = c.BillingName, .Role = c.RoleType,
                                                         .FixedDue = c.CCDiFixedAmount.GetValueOrDefault,
                                                         .NetCharge = c.CCDiNetDue.GetValueOrDefault,
                                                         .Adjustment = c.CCDiAdjustment.GetValueOrDefault,
                                                         .AmountPaid = c.CCDiAmountPaid.GetValueOrDefault,
                                                         .CCDiID = CStr(c.CCDiId)}).ToList
        ' Rebinding here replaces any earlier rows; only the FixedDue field can be changed from
        ' the grid.
        bsResults.DataSource = Selectdata
    End Sub

    ''' <summary>
    ''' Makes the provider fee and fee reduction shown the client's usual fee and fee adjustment.
    ''' </summary>
    Private Sub lnkSetStandard_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        Dim charge As FenneTor.ClientTransaction = (From t In otdata.ClientTransactions Where t.CtrnId = intCtrnID).FirstOrDefault
        If charge Is Nothing OrElse Not IsNumeric(txtProviderFee.Text) OrElse Not IsNumeric(txtFeeReduction.Text) Then Exit Sub
        ' Takes the values on screen, not the saved charge; the reduction is negated back to the
        ' adjustment's sign, so 25.00 becomes -25.00.
        charge.Client.ClntUsualFee = CDec(txtProviderFee.Text)
        charge.Client.ClntFeeAdjustment = -CDec(txtFeeReduction.Text)
        charge.Client.UserIdLastModified = OTUser
        charge.Client.LastModifiedDate = Now
        ' Saves at once, separately from cmdSave, so the client's standard fee stays changed even
        ' if the form is later closed without saving.
        otdata.SaveChanges()
        XtraMessageBox.Show("The standard charge for this client has been updated.", "Standard Charge")
    End Sub

End Class
