Namespace Global.FenneTor
    ''' <summary>
    ''' A charge read for the ICD code checks (Common.usingOldICD9Codes).
    ''' </summary>
    Public Class ChargeAudit
        Inherits ClientTransaction
    End Class
End Namespace
