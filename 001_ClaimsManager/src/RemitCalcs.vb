Imports TorteDex

Public Class RemitCalcs
    ''' <summary>
    ''' Finds another CCDiType 1 distribution on the same client transaction as intCCDiID. Example:
    ''' 10 and 12 on transaction 5 gives 12. Returns 0 when none matches or on any exception.
    ''' </summary>
    Public Shared Function FindSecondaryIns(ByVal intCCDiID As Integer) As Integer
        Dim intSecondaryCCDiID As Integer = 0
        Dim intCtrnID As Integer = 0
        Try
            Dim OTE As New FenneTor.OTEntities(Common.GetEntityConnection("OTEntities"))
            Dim PE As New TorteDex.PaymentEntities(Common.GetEntityConnection("PaymentEntities"))

            Dim CtrnId As Integer = (From t In OTE.Distributions
                        Where t.CCDiId = intCCDiID
                        Select TransId = t.ClientTransaction.CtrnId).FirstOrDefault
            If CtrnId <> Nothing Then
                intCtrnID = CtrnId
            End If

            If intCtrnID > 0 Then
                ' With several matches no ordering is applied, so the one returned is not fixed.
                Dim CCDiId As Integer = (From s In PE.CtrnChargeDistributions
                                    Where s.CtrnId = intCtrnID And s.CCDiType = 1 And s.CCDiId <> intCCDiID
                                    Select DistId = s.CCDiId).FirstOrDefault

                If CCDiId <> Nothing Then
                    intSecondaryCCDiID = CCDiId
                End If
            End If

        Catch ex As Exception
            intSecondaryCCDiID = 0
        End Try
        Return intSecondaryCCDiID
    End Function


    Public Shared Sub SetAlert(ByVal ChargeID As String, ByVal PatFirstName As String, ByVal PatLastName As String, ByVal ErrorGroup As String)

        ' Common.AlertError must be a string, not Nothing, before the first call; the first entry
        ' also writes the header.
        If Common.AlertError.Length > 0 Then
            Common.AlertError = Common.AlertError & "ID: " & ChargeID & " -- " & PatFirstName & " " & PatLastName & " : " & ErrorGroup & vbCrLf
        Else
            Common.AlertError = "There has been an error in the payment processing.  Please enter the payments manually in SelvaNo for the clients below:" & vbCrLf & vbCrLf
            Common.AlertError = Common.AlertError & "ID: " & ChargeID & " -- " & PatFirstName & " " & PatLastName & " : " & ErrorGroup & vbCrLf
        End If
    End Sub

End Class
