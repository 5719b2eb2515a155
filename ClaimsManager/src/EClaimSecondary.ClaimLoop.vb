Imports Edidev.FrameworkEDI
Imports TorteDex

Partial Public Class EClaimSecondary

    ''' <summary>
    ''' Writes one claim with its service lines, as EClaim does (its 2320/2330 loops carry the
    ''' other payer).
    ''' </summary>
    Private Sub ProcessClaimLoop(ByVal ts As ediTransactionSet, ByVal claim As ClaimDetail, ByVal billing As BillingInfo, ByVal payerName As String)
        EClaim.ProcessClaimLoop(ts, claim, billing, payerName)
    End Sub

End Class
