' Shared helpers for posting insurance remittances. FindSecondaryIns goes from one charge
' distribution to its client transaction in one data context, then looks up another distribution
' of that transaction in a second context. SetAlert builds one cumulative message in the shared
' Common.AlertError. ClaimValidityCheck turns a stored-procedure result into a status and a list
' of messages.
Imports TorteDex

Public Class RemitCalcs
    Public Shared Function FindSecondaryIns(ByVal intCCDiID As Integer) As Integer
        Dim intSecondaryCCDiID As Integer = 0
        Dim intCtrnID As Integer = 0
        Try
            Using OTE As New FenneTor.OTEntities(Common.GetEntityConnection("OTEntities")), _
                  PE As New TorteDex.PaymentEntities(Common.GetEntityConnection("PaymentEntities"))

            Dim CtrnId As Integer = (From t In OTE.Distributions
                        Where t.CCDiId = intCCDiID
                        Select TransId = t.ClientTransaction.CtrnId).FirstOrDefault
            ' For an Integer, Nothing is 0, so this tests for a nonzero id; FirstOrDefault yields
            ' 0 when no distribution matches.
            If CtrnId <> Nothing Then
                intCtrnID = CtrnId
            End If

            If intCtrnID > 0 Then
                ' Looks for a type 1 distribution on the same transaction, excluding the
                ' distribution passed in; only the first match is used.
                Dim CCDiId As Integer = (From s In PE.CtrnChargeDistributions
                                    Where s.CtrnId = intCtrnID And s.CCDiType = 1 And s.CCDiId <> intCCDiID
                                    Select DistId = s.CCDiId).FirstOrDefault

                If CCDiId <> Nothing Then
                    intSecondaryCCDiID = CCDiId
                End If
            End If
            End Using

        Catch ex As Exception
            ' Any failure returns 0, the same value as "no match", so callers cannot tell the two
            ' apart.
            intSecondaryCCDiID = 0
        End Try
        Return intSecondaryCCDiID
    End Function


    Public Shared Sub SetAlert(ByVal ChargeID As String, ByVal PatFirstName As String, ByVal PatLastName As String, ByVal ErrorGroup As String)

        ' An empty AlertError marks the first alert, so the header and a blank line are written
        ' only once. Each later call appends one CRLF-terminated entry.
        If Common.AlertError.Length > 0 Then
            Common.AlertError = Common.AlertError & "ID: " & ChargeID & " -- " & PatFirstName & " " & PatLastName & " : " & ErrorGroup & vbCrLf
        Else
            Common.AlertError = "There has been an error in the payment processing.  Please enter the payments manually in SelvaNo for the clients below:" & vbCrLf & vbCrLf
            Common.AlertError = Common.AlertError & "ID: " & ChargeID & " -- " & PatFirstName & " " & PatLastName & " : " & ErrorGroup & vbCrLf
        End If
    End Sub

    ''' <summary>
    ''' Checks one 835 service line against the practice's charge through sp_835ValidityChecks.
    ''' "Alert": the line cannot be posted (no charge carries its control number, or no Payment
    ''' transaction code exists). "Warning": it can be posted but differs from the charge (allowed
    ''' amount, patient responsibility, or a payment above the amount due). Otherwise "OK".
    ''' </summary>
    Public Shared Function ClaimValidityCheck(ByVal ServiceLineKey As Integer) As Common.strucValidityCheck
        ' Starts as "OK" with no messages; the checks below only move the status away from OK.
        Dim result As New Common.strucValidityCheck
        result.sText = New ArrayList
        result.sStatus = "OK"
        Try
            Dim PE As New TorteDex.PaymentEntities(Common.GetEntityConnection("PaymentEntities"))
            Dim check As TorteDex.sp_835ValidityChecks_Result = PE.sp_835ValidityChecks(ServiceLineKey).FirstOrDefault
            ' OrElse keeps CtrnID from being read when the procedure returned no row.
            If check Is Nothing OrElse check.CtrnID Is Nothing Then
                result.sStatus = "Alert"
                result.sText.Add("The line control number does not match any charge.")
            ElseIf check.TranID Is Nothing Then
                result.sStatus = "Alert"
                result.sText.Add("There is no transaction code named 'Payment'.")
            Else
                ' Only compared when the 835 carries an allowed amount; a missing charge value
                ' counts as 0. For example, 80.00 against null gives "80.00 differs from 0.00".
                If check.AllowedAmt835.HasValue AndAlso check.AllowedAmt835 <> check.OTAllowedAmt.GetValueOrDefault Then
                    result.sStatus = "Warning"
                    result.sText.Add(String.Format("The allowed amount {0:n2} differs from the charge's allowed fee {1:n2}.", check.AllowedAmt835, check.OTAllowedAmt.GetValueOrDefault))
                End If
                ' Both sides default to 0, so two missing values pass, while 20.00 against null
                ' warns.
                If check.AdjAmount.GetValueOrDefault <> check.CCDiIDNetDue.GetValueOrDefault Then
                    result.sStatus = "Warning"
                    result.sText.Add(String.Format("The patient responsibility {0:n2} differs from the client's portion {1:n2}.", check.AdjAmount.GetValueOrDefault, check.CCDiIDNetDue.GetValueOrDefault))
                End If
                ' A CPolType of "S" checks against the secondary amount; anything else, including
                ' Nothing, uses the primary amount. A null amount becomes 0, so any positive
                ' payment then warns. For example, a payment of 50.00 against 40.00 due warns.
                Dim due As Decimal = If(check.CPolType = "S", check.SecondaryIns, check.PrimaryInsOT).GetValueOrDefault
                If check.LinePaymentAmount.GetValueOrDefault > due Then
                    result.sStatus = "Warning"
                    result.sText.Add(String.Format("The payment {0:n2} is more than the insurance amount due {1:n2}.", check.LinePaymentAmount.GetValueOrDefault, due))
                End If
            End If
        Catch ex As Exception
            ' An exception sets Alert even after earlier warnings; its message follows any already
            ' added.
            result.sStatus = "Alert"
            result.sText.Add(ex.Message)
        End Try
        ' Joins every message with CRLF; an OK result gets an empty string.
        result.sError = String.Join(vbCrLf, result.sText.ToArray)
        Return result
    End Function

End Class
