''' <summary>
''' Shows one remittance service line beside the matching practice charge for comparison and lets
''' the user open that charge in a modal edit dialog. The constructor opens the payment and remit
''' data contexts, builds the form, fills the fields through Load835Info, then resolves the charge
''' id from the line's control number. The refresh link and the View Charges link both reload
''' through Load835Info using the key kept in p_intServiceLineKey. p_intCCDid is worked out only in
''' the constructor and is not recomputed on refresh.
''' </summary>
Public Class frmRemitCompare

    Private Paymentdata As TorteDex.PaymentEntities
    Private Remitdata As TorteDex.RemitsEntities
    Private p_intCCDid As Integer
    ''' <summary>
    ''' Kept so both link handlers can reload the same line after construction.
    ''' </summary>
    Private p_intServiceLineKey As Integer

    Sub New(ByVal intServiceLineKey As Integer)
        p_intServiceLineKey = intServiceLineKey

        ' Both contexts must exist before Load835Info and FindCCDiID run below.
        Paymentdata = New TorteDex.PaymentEntities(Common.GetEntityConnection("PaymentEntities"))
        Remitdata = New TorteDex.RemitsEntities(Common.GetEntityConnection("RemitsEntities"))

        InitializeComponent()

        Load835Info(intServiceLineKey)
        FindCCDiID(intServiceLineKey)
    End Sub
    Private Sub FindCCDiID(ByVal intServiceLineKey As Integer)
        ' With no matching row, FirstOrDefault gives Nothing, which the empty check below treats
        ' like a blank control number.
        Dim LineItemControlNumber As String = Remitdata.RemitServiceLineDetails.Where(Function(c) c.ServiceLineKey = intServiceLineKey).Select(Function(c) c.LineItemControlNum_2110_REF02).FirstOrDefault
        If Not String.IsNullOrEmpty(LineItemControlNumber) Then
            ' p_intCCDid stays 0 when the line has no control number or it is not numeric, so View
            ' Charge then opens frmOTUpdate with 0.
            If IsNumeric(LineItemControlNumber) Then p_intCCDid = CInt(LineItemControlNumber)
        End If
    End Sub

#Region "Form Level Events"

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
    Private Sub lnkViewCharges_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkViewCharges.LinkClicked
        ' Using disposes the dialog once ShowDialog returns, and because p_intCCDid is fixed, the
        ' same charge opens every time.
        Using objfrmOTUpdate As New frmOTUpdate(p_intCCDid)
            objfrmOTUpdate.ShowDialog()
        End Using
        ' Reloads only after the modal edit dialog closes, so its changes are read back.
        Load835Info(p_intServiceLineKey)
    End Sub
    Private Sub lnkRefresh_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkRefresh.LinkClicked
        Load835Info(p_intServiceLineKey)
    End Sub

#End Region

    ''' <summary>
    ''' Shows the 835 line beside the practice's charge (sp_835Details) and the validity notes.
    ''' </summary>
    Private Sub Load835Info(ByVal intServiceLineKey As Integer)
        ' Only the first row from the procedure is used, and when it returns none, the text boxes
        ' keep whatever they already held.
        Dim details As TorteDex.sp_835Details_Result = Paymentdata.sp_835Details(intServiceLineKey).FirstOrDefault
        If details IsNot Nothing Then
            With details
                txt835Date.Text = Format(.ServiceDate835, "MM/dd/yyyy")
                txt835ProcedureCode.Text = .ProcedureCode835
                txt835PatientName.Text = .PatientName835
                ' Missing 835 amounts show as 0.00; for example, a null AdjustAmt835 displays
                ' 0.00.
                txt835ChargeAmt.Text = FormatNumber(.ChargeAmt835.GetValueOrDefault, 2)
                txt835AdjustmentAmt.Text = FormatNumber(.AdjustAmt835.GetValueOrDefault, 2)
                txt835PaymentAmt.Text = FormatNumber(.LinePayAmt835.GetValueOrDefault, 2)
                txt835AllowedAmt.Text = FormatNumber(.AllowedAmt835.GetValueOrDefault, 2)
                txt835PatientResponse.Text = FormatNumber(.PatResp835.GetValueOrDefault, 2)
                txtOTDate.Text = Format(.ServiceDateOT, "MM/dd/yyyy")
                txtOTProcedureCode.Text = .ProcedureCodeOT
                txtOTPatientName.Text = .PatientNameOT
                txtOTAllowedFee.Text = FormatNumber(.AllowedFeeOT, 2)
                txtOTPatientResponse.Text = FormatNumber(.PatRespOT, 2)
                txtOTPrimary.Text = FormatNumber(.PrimaryInsOT, 2)
                txtOTSecondary.Text = FormatNumber(.SecondaryInsOT, 2)
                txtOTOtherParty.Text = FormatNumber(.OtherPartyOT, 2)
            End With
        End If
        ' The alert label is updated even when no details row was found.
        lblShowAlerts.Text = RemitCalcs.ClaimValidityCheck(intServiceLineKey).sError
    End Sub

End Class
