Public Class frmRemitCompare

    Private Paymentdata As TorteDex.PaymentEntities
    Private Remitdata As TorteDex.RemitsEntities
    Private p_intCCDid As Integer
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
        Dim objfrmOTUpdate As New frmOTUpdate(p_intCCDid)
        objfrmOTUpdate.ShowDialog()
        ' Reloads only after the modal edit dialog closes, so its changes are read back.
        Load835Info(p_intServiceLineKey)
    End Sub
    Private Sub lnkRefresh_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkRefresh.LinkClicked
        Load835Info(p_intServiceLineKey)
    End Sub

#End Region


End Class
