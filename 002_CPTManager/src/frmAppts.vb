Imports FenneTor

Partial Public Class frmAppts

    Dim otdata As New OTEntities(Common.GetOTEntityConnection())

    Public Sub New()
        InitializeComponent()
        FillDropdowns()
        AddHandler btnUpdateCodes.Click, AddressOf btnUpdateCodes_Click
    End Sub

    Private Sub FillDropdowns()
        ' Projected names TranName and TranId must match the lookups' DisplayMember and
        ' ValueMember settings.
        Dim b = From p In otdata.TransactionCodes _
             Where p.TranType = "C" _
             Order By p.TranName _
             Select TranName = p.TranName, TranId = p.TranId

        ' Both lists offer the same charge codes.
        bsAvailable.DataSource = b
        bsCurrent.DataSource = b

    End Sub

End Class
