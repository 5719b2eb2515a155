' Fills in a printed claim form report by rewriting each control's text in its BeforePrint
' handler, just before that control renders. Phone boxes get a gap after the first three
' characters. Money boxes have the culture's decimal separator replaced by a space, so dollars and
' cents print as separate groups. Totals are summed from the current row's service lines, and
' diagnosis codes are split into left and right boxes. The nested subreport is handed the same
' row's service lines and billing key. Most handlers cast GetCurrentRow() to
' TorteDex.PaperClaimBilling, so they depend on the report being bound to that type.
Imports DevExpress.XtraReports.UI

Partial Public Class CMSForm
    Inherits DevExpress.XtraReports.UI.XtraReport

    Private WithEvents TestSubReport1 As TestSubReport

    Private Sub bx10bState_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles bx10bState.BeforePrint

    End Sub

    Private Sub bx10bState_Draw(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.DrawEventArgs) Handles bx10bState.Draw

    End Sub

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
    End Sub

    Private Sub bx7Phone_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles bx7Phone.BeforePrint
        ' Inserts two spaces after the first three characters, e.g. "5551234567" becomes "555
        ' 1234567"; when the text has three characters or fewer, Mid(...,4) adds nothing after the
        ' gap.
        bx7Phone.Text = Mid(bx7Phone.Text, 1, 3) & "  " & Mid(bx7Phone.Text, 4)
    End Sub

    Private Sub bx5Phone_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles bx5Phone.BeforePrint
        bx5Phone.Text = Mid(bx5Phone.Text, 1, 3) & "  " & Mid(bx5Phone.Text, 4)
    End Sub

    Private Sub bx20LabCharges_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles bx20LabCharges.BeforePrint
        ' The value is read from the data column rather than from the control's text. It always
        ' has at least one integer digit and two decimals, e.g. 125.5 gives "125.50" and then "125
        ' 50".
        bx20LabCharges.Text = CDec(GetCurrentColumnValue("bx20LabCharges")).ToString("#####0.00").Replace(Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator, " ")
    End Sub

    Private Sub bx33BillPhone_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles bx33BillPhone.BeforePrint
        bx33BillPhone.Text = Mid(bx33BillPhone.Text, 1, 3) & "  " & Mid(bx33BillPhone.Text, 4)
    End Sub

    Private Sub PageHeader_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs)

    End Sub

    ''' <summary>
    ''' Runs each time the subreport is about to print, so every claim row feeds the subreport only
    ''' its own service lines and its own BillingKey as the BillID parameter.
    ''' </summary>
    Private Sub XrSubreport1_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles XrSubreport1.BeforePrint

        With CType(GetCurrentRow(), TorteDex.PaperClaimBilling)
            CType(CType(sender, XRSubreport).ReportSource, TestSubReport).DataSource = .PaperClaimServiceLines
            CType(CType(sender, XRSubreport).ReportSource, TestSubReport).BillID.Value = Convert.ToInt32(GetCurrentColumnValue("BillingKey"))

        End With
    End Sub

    Private Sub pbxCMSImage_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles pbxCMSImage.BeforePrint
        ' Hidden on every print pass, so the picture never appears in the output.
        pbxCMSImage.Visible = False
    End Sub

    Private Sub bx28_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles bx28.BeforePrint
        ' REMOVE CENTS SEPARATOR
        Dim separator As String
        With CType(GetCurrentRow(), TorteDex.PaperClaimBilling)
            ' Box 28 totals ChargeAmount over all service lines, e.g. 100 and 25.5 give "125.50",
            ' which is printed as "125 50".
            Dim total = .PaperClaimServiceLines.Sum(Function(a) a.ChargeAmount).Value.ToString("0.00")
            separator = Globalization.CultureInfo.CurrentUICulture.NumberFormat.NumberDecimalSeparator
            bx28.Text = total.Replace(separator, " ")
        End With
    End Sub
    Private Sub bx29_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles bx29.BeforePrint
        ' REMOVE CENTS SEPARATOR
        Dim separator As String
        With CType(GetCurrentRow(), TorteDex.PaperClaimBilling)
            ' Same pattern as box 28, but totals AmountPaid.
            Dim total = .PaperClaimServiceLines.Sum(Function(a) a.AmountPaid).Value.ToString("0.00")
            separator = Globalization.CultureInfo.CurrentUICulture.NumberFormat.NumberDecimalSeparator
            bx29.Text = total.Replace(separator, " ")
        End With
    End Sub

    Private Sub bx30_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles bx30.BeforePrint
        With CType(GetCurrentRow(), TorteDex.PaperClaimBilling)
            Dim totalDue = .PaperClaimServiceLines.Sum(Function(a) a.AmountDue).Value.ToString("0.00")
            Dim totalCharge = .PaperClaimServiceLines.Sum(Function(a) a.ChargeAmount).Value.ToString("0.00")
            Dim separator As String

            ' Precedence is: a flag of 1 copies the box 28 charge total, else a non-null override
            ' string is used as given, else the AmountDue total is used. The separator replacement
            ' below applies to whichever value was chosen, the override included.
            If (.bx30Copy28Ind = 1) Then
                bx30.Text = totalCharge
            ElseIf (Not .bx30Override Is Nothing) Then
                bx30.Text = .bx30Override
            Else
                bx30.Text = totalDue
            End If
            separator = Globalization.CultureInfo.CurrentUICulture.NumberFormat.NumberDecimalSeparator
            bx30.Text = bx30.Text.Replace(separator, " ")

        End With
    End Sub

    ''' <summary>
    ''' Splits each of the four diagnosis codes across a left and a right box. When the row is
    ''' Nothing, all eight boxes keep their previous text.
    ''' </summary>
    Private Sub Detail_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint
        Dim row = CType(GetCurrentRow(), TorteDex.PaperClaimBilling)
        With row
            If (Not row Is Nothing) Then
                If (Not .bx21Diag1 Is Nothing) Then
                    ' The left box takes up to three characters. The right box starts at index 4,
                    ' skipping the fourth character, e.g. "250.01" gives "250" and "01". A code of
                    ' exactly four characters leaves the right box empty.
                    bx21Diag1L.Text = Mid(.bx21Diag1, 1, 3)
                    If (.bx21Diag1.Length > 3) Then
                        bx21Diag1R.Text = .bx21Diag1.Substring(4)
                    Else
                        bx21Diag1R.Text = ""
                    End If
                Else
                    ' A null code clears both boxes, so text from an earlier row does not carry
                    ' over.
                    bx21Diag1L.Text = ""
                    bx21Diag1R.Text = ""
                End If
                If (Not .bx21Diag2 Is Nothing) Then
                    bx21Diag2L.Text = Mid(.bx21Diag2, 1, 3)
                    If (.bx21Diag2.Length > 3) Then
                        bx21Diag2R.Text = .bx21Diag2.Substring(4)
                    Else
                        bx21Diag2R.Text = ""
                    End If
                Else
                    bx21Diag2L.Text = ""
                    bx21Diag2R.Text = ""
                End If
                If (Not .bx21Diag3 Is Nothing) Then
                    bx21Diag3L.Text = Mid(.bx21Diag3, 1, 3)
                    If (.bx21Diag3.Length > 3) Then
                        bx21Diag3R.Text = .bx21Diag3.Substring(4)
                    Else
                        bx21Diag3R.Text = ""
                    End If
                Else
                    bx21Diag3L.Text = ""
                    bx21Diag3R.Text = ""
                End If
                If (Not .bx21Diag4 Is Nothing) Then
                    bx21Diag4L.Text = Mid(.bx21Diag4, 1, 3)
                    If (.bx21Diag4.Length > 3) Then
                        bx21Diag4R.Text = .bx21Diag4.Substring(4)
                    Else
                        bx21Diag4R.Text = ""
                    End If
                Else
                    bx21Diag4L.Text = ""
                    bx21Diag4R.Text = ""
                End If

            End If
        End With

    End Sub
End Class
''' <summary>
''' Format provider whose GetFormat hands back itself for every requested type, so Format receives
''' every format call made with this provider.
''' </summary>
Friend Class CustomFormatter
    Implements IFormatProvider, ICustomFormatter

    Public Function Format(ByVal formatString As String, ByVal arg As Object, ByVal formatProvider As System.IFormatProvider) As String Implements System.ICustomFormatter.Format
        Dim val As String = arg.ToString()
        ' "PH" inserts a single space after the third character, e.g. "5551234567" becomes "555
        ' 1234567"; this is one space, unlike the two added by the phone handlers above.
        If (formatString = "PH") Then
            Return Mid(val, 1, 3) & " " & Mid(val, 4)
        End If
        If (formatString = "CUR") Then
            ' "CUR" only lowercases the argument's text. Any other format string returns that text
            ' unchanged.
            Return val.ToLower()
        End If
        Return val
    End Function

    Public Function GetFormat(ByVal formatType As System.Type) As Object Implements System.IFormatProvider.GetFormat
        Return Me
    End Function
End Class
