''' <summary>
''' The ClientTransactions.ClaimSubmStatus value set by Mark As Filed: paper claims are Printed,
''' electronic claims UnPrinted.
''' </summary>
Public Enum ePaperStatus As Short
    UnPrinted = 0
    Printed = 1
End Enum
