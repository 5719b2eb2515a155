' Extends an XtraReport partial class, wiring the bx10bState control's BeforePrint and Draw events
' to handlers that take no action.
Partial Class CMSForm0212
    Inherits DevExpress.XtraReports.UI.XtraReport

    Private Sub bx10bState_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles bx10bState.BeforePrint

    End Sub

    Private Sub bx10bState_Draw(sender As Object, e As DevExpress.XtraReports.UI.DrawEventArgs) Handles bx10bState.Draw

    End Sub

End Class
