' Forwards preview clicks and pre-print notifications from the report's service-line fields to
' shared events, passing the clicked or printing control as the argument. A few fields also
' reformat their text just before printing: one box turns dots into spaces, and the modifier codes
' are split into pairs. Because the events are Shared, handlers attached once hear from every
' instance of this report.
Imports DevExpress.XtraReports.UI

Public Class TestSubReport0212
    ''' <summary>
    ''' Shared, so one subscription covers clicks from all instances; the argument is the control
    ''' that was clicked.
    ''' </summary>
    Public Shared Event TestReportFieldClicked(ByVal ReportField As Object)
    Public Shared Event TestCheckAlignMode(ByVal ReportField As Object)
    Friend isAlignMode As Boolean = False

    Private Sub bx24F_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles bx24F.BeforePrint
        ' Each dot becomes a space, so "12.50" prints as "12 50".
        bx24F.Text = bx24F.Text.Replace(".", " ")
    End Sub

    Private Sub BindingSource1_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub XrLabel8_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs)

    End Sub

    Private Sub ReportField_PreviewClick(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PreviewMouseEventArgs) Handles xr24hEPSDT.PreviewClick, xr24jRenderingProviderBottom.PreviewClick, xr24aServiceFrom.PreviewClick, xr24cEMG.PreviewClick, xr24gUnits.PreviewClick, bx24F.PreviewClick, XrLabel12.PreviewClick, xr24aServiceTo.PreviewClick, XrLabel3.PreviewClick, bx24DiagPointer.PreviewClick, xr24bPlaceofService.PreviewClick, xr24dModifiers.PreviewClick, xr24dProcedures.PreviewClick
        RaiseEvent TestReportFieldClicked(sender)
    End Sub

    Private Sub ReportField_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles _
    xr24hEPSDT.BeforePrint, xr24jRenderingProviderBottom.BeforePrint, xr24aServiceFrom.BeforePrint, xr24cEMG.BeforePrint, xr24gUnits.BeforePrint, bx24F.BeforePrint, XrLabel12.BeforePrint, xr24aServiceTo.BeforePrint, xr24jRenderingProviderTop.BeforePrint, bx24DiagPointer.BeforePrint, xr24bPlaceofService.BeforePrint, xr24dProcedures.BeforePrint
        ' Passes the control that is about to print, so subscribers can act on each field
        ' separately.
        RaiseEvent TestCheckAlignMode(sender)
    End Sub

    Private Sub TestSubReport0212_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint

    End Sub

    Private Sub xr24dModifiers_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xr24dModifiers.BeforePrint
        If Not IsNothing(xr24dModifiers.Text) Then
            Dim ss As String = xr24dModifiers.Text
            Dim s As String = ""
            Dim count As Byte
            If Not IsNothing(ss) Then
                ' Walks the text one character at a time and adds two spaces after every second
                ' character; "25GT" builds "25  GT  ", and the final Trim leaves "25  GT".
                For I As Integer = 0 To ss.Length - 1
                    count += 1
                    s += ss.Substring(I, 1)
                    If count = 2 Then
                        s += "  "
                        ' Assigning Nothing to the Byte counter resets it to zero for the next
                        ' pair.
                        count = Nothing
                    End If
                Next
                xr24dModifiers.Text = s.Trim
            End If
        End If
        ' Raised here, after the text has been regrouped, because this field is not in the shared
        ' BeforePrint handler's list.
        RaiseEvent TestCheckAlignMode(sender)

    End Sub
End Class
