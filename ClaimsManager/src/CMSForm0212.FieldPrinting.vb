' Prepares the fields of a claim form report for printing, in one of two modes chosen by
' isAlignMode. In normal mode the BeforePrint handlers format values from the current
' PaperClaimBilling row: phone numbers get a gap after the first three digits, money totals have
' the decimal separator turned into a space, and diagnosis codes lose their dots. Those handlers
' then call CheckAlignMode, which moves the control to any position saved for its name in
' mySettingsDT. In align mode the handlers put filler or sample text in place. CheckAlignMode then
' blanks the control's formatting-rule conditions and passes it to PopulateAlignmentData instead
' of moving it. Preview clicks on the fields are passed on through the ReportFieldClicked event.
Imports DevExpress.XtraReports.UI

Partial Public Class CMSForm0212
    Inherits DevExpress.XtraReports.UI.XtraReport

    Private WithEvents TestSubReport02121 As TestSubReport0212
    Private WithEvents TestSubReport02122 As TestSubReport0212

    ''' <summary>
    ''' False fills fields from claim data and applies saved offsets; True prints layout text for
    ''' aligning fields. Most BeforePrint handlers below branch on it.
    ''' </summary>
    Friend isAlignMode As Boolean = False
    ''' <summary>
    ''' Position overrides keyed by CtlName with Xpos and YPos. A row named GlobalOffset sets the
    ''' page margins rather than a control position. It starts empty, so until it is filled no
    ''' control moves.
    ''' </summary>
    Friend mySettingsDT As New Tutor5010Dataset.CMS15000212DataTable

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' The background image is hidden from the start; pbxCMSImage_BeforePrint hides it again
        ' when that handler is attached.
        Me.pbxCMSImage.Visible = False
    End Sub

    ''' <summary>
    ''' Looks up the control's Name in mySettingsDT and, if a row exists, moves the control's
    ''' top-left corner to (Xpos, YPos). With several matching rows only the first counts; with none
    ''' the designer position stays. sender is used late-bound, so it must expose Name and
    ''' LocationF.
    ''' </summary>
    Private Function CheckCustomOffset(ByVal sender As Object) As Boolean
        ' The name is quoted inside the filter expression, so a control named bx4 gives the filter
        ' CtlName = 'bx4'.
        Dim customDR() As Tutor5010Dataset.CMS15000212Row = mySettingsDT.Select("CtlName = '" & sender.Name & "'")
        If customDR.Count() > 0 Then
            sender.LocationF = New PointF(Convert.ToSingle(customDR(0).Xpos), Convert.ToSingle(customDR(0).YPos))
        End If
    End Function

    Private Sub bx7Phone_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles bx7Phone.BeforePrint
        If Not isAlignMode Then
            ' Inserts two spaces after the first three characters, so 5551234567 becomes "555
            ' 1234567". Text of three characters or fewer just gains two trailing spaces, because
            ' Mid from position 4 returns an empty string.
            Me.bx7Phone.Text = Mid(Me.bx7Phone.Text, 1, 3) & "  " & Mid(Me.bx7Phone.Text, 4)
            CheckAlignMode(sender, e)
        Else
            ' This label is not in CheckAlignMode's Handles list, so both branches call it here.
            CheckAlignMode(sender, e)
        End If
    End Sub

    Private Sub bx5Phone_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles bx5Phone.BeforePrint
        If Not isAlignMode Then
            ' Same split as box 7's phone: the first three characters, two spaces, then the rest.
            Me.bx5Phone.Text = Mid(Me.bx5Phone.Text, 1, 3) & "  " & Mid(Me.bx5Phone.Text, 4)
            CheckAlignMode(sender, e)
        Else
            CheckAlignMode(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' In align mode this handler does nothing and never reaches CheckAlignMode, so the label keeps
    ''' its designed text and position.
    ''' </summary>
    Private Sub bx20LabCharges_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles bx20LabCharges.BeforePrint
        If Not isAlignMode Then
            ' Formats with at least one integer digit and exactly two decimals, then swaps the
            ' current culture's decimal separator for a space: 125.5 becomes "125.50" and prints
            ' as "125 50". A DBNull column value makes CDec throw InvalidCastException.
            Me.bx20LabCharges.Text = CDec(GetCurrentColumnValue("bx20LabCharges")).ToString("#####0.00").Replace(System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator, " ")
            CheckAlignMode(sender, e)
        End If
    End Sub

    Private Sub bx33BillPhone_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles bx33BillPhone.BeforePrint
        If Not isAlignMode Then
            Me.bx33BillPhone.Text = Mid(Me.bx33BillPhone.Text, 1, 3) & "  " & Mid(Me.bx33BillPhone.Text, 4)
            CheckAlignMode(sender, e)
        Else
            ' Twelve X characters show the full width a phone number takes. After the split below
            ' it prints as "XXX", two spaces, then nine X.
            Me.bx33BillPhone.Text = "XXXXXXXXXXXX"
            Me.bx33BillPhone.Text = Mid(Me.bx33BillPhone.Text, 1, 3) & "  " & Mid(Me.bx33BillPhone.Text, 4)
            CheckAlignMode(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' It has no Handles clause, so it runs only where the event is attached in code. It holds the
    ''' same diagnosis logic as Detail_BeforePrint but without the isAlignMode check.
    ''' </summary>
    Private Sub PageHeader_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs)
        Dim PaperBill As TorteDex.PaperClaimBilling
        ' GetCurrentRow returns Object and the assignment converts late. No current row gives
        ' Nothing, and a row of another type throws InvalidCastException.
        PaperBill = GetCurrentRow()
        If PaperBill IsNot Nothing Then
            ' Each of the twelve codes loses every dot, so A12.3 prints as A123. A Nothing code
            ' sets its label to empty text, so no value from an earlier row stays on the label.
            If PaperBill.bx21Diag1 IsNot Nothing Then bx21Diag1L.Text = PaperBill.bx21Diag1.Replace(".", "") Else bx21Diag1L.Text = ""
            If PaperBill.bx21Diag2 IsNot Nothing Then bx21Diag2L.Text = PaperBill.bx21Diag2.Replace(".", "") Else bx21Diag2L.Text = ""
            If PaperBill.bx21Diag3 IsNot Nothing Then bx21Diag3L.Text = PaperBill.bx21Diag3.Replace(".", "") Else bx21Diag3L.Text = ""
            If PaperBill.bx21Diag4 IsNot Nothing Then bx21Diag4L.Text = PaperBill.bx21Diag4.Replace(".", "") Else bx21Diag4L.Text = ""
            If PaperBill.bx21Diag5 IsNot Nothing Then bx21Diag5L.Text = PaperBill.bx21Diag5.Replace(".", "") Else bx21Diag5L.Text = ""
            If PaperBill.bx21Diag6 IsNot Nothing Then bx21Diag6L.Text = PaperBill.bx21Diag6.Replace(".", "") Else bx21Diag6L.Text = ""
            If PaperBill.bx21Diag7 IsNot Nothing Then bx21Diag7L.Text = PaperBill.bx21Diag7.Replace(".", "") Else bx21Diag7L.Text = ""
            If PaperBill.bx21Diag8 IsNot Nothing Then bx21Diag8L.Text = PaperBill.bx21Diag8.Replace(".", "") Else bx21Diag8L.Text = ""
            If PaperBill.bx21Diag9 IsNot Nothing Then bx21Diag9L.Text = PaperBill.bx21Diag9.Replace(".", "") Else bx21Diag9L.Text = ""
            If PaperBill.bx21Diag10 IsNot Nothing Then bx21Diag10L.Text = PaperBill.bx21Diag10.Replace(".", "") Else bx21Diag10L.Text = ""
            If PaperBill.bx21Diag11 IsNot Nothing Then bx21Diag11L.Text = PaperBill.bx21Diag11.Replace(".", "") Else bx21Diag11L.Text = ""
            If PaperBill.bx21Diag12 IsNot Nothing Then bx21Diag12L.Text = PaperBill.bx21Diag12.Replace(".", "") Else bx21Diag12L.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Feeds the service-line subreport. In normal mode it gets this claim's PaperClaimServiceLines
    ''' as data and the current BillingKey as its BillID parameter. In align mode only the two
    ''' service-date labels get text.
    ''' </summary>
    Private Sub XrSubreport1_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles XrSubreport1.BeforePrint
        Dim PaperBill As TorteDex.PaperClaimBilling = GetCurrentRow()
        If Not isAlignMode Then
            CType(CType(sender, DevExpress.XtraReports.UI.XRSubreport).ReportSource, TestSubReport0212).DataSource = PaperBill.PaperClaimServiceLines
            ' Convert.ToInt32 rounds a fractional key to the nearest integer and throws
            ' InvalidCastException for DBNull.
            CType(CType(sender, DevExpress.XtraReports.UI.XRSubreport).ReportSource, TestSubReport0212).BillID.Value = Convert.ToInt32(GetCurrentColumnValue("BillingKey"))
        Else
            ' Fixed sample dates fill the from and to columns so the alignment print shows where
            ' service dates fall.
            CType(CType(sender, DevExpress.XtraReports.UI.XRSubreport).ReportSource, TestSubReport0212).xr24aServiceFrom.Text = "01/01/2014"
            CType(CType(sender, DevExpress.XtraReports.UI.XRSubreport).ReportSource, TestSubReport0212).xr24aServiceTo.Text = "01/01/2014"
        End If
    End Sub

    ''' <summary>
    ''' It has no Handles clause; when attached it keeps the background image from printing, as the
    ''' constructor does.
    ''' </summary>
    Private Sub pbxCMSImage_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs)
        Me.pbxCMSImage.Visible = False
    End Sub


    ''' <summary>
    ''' In align mode nothing happens here, and bx28 is not in CheckAlignMode's Handles list, so it
    ''' gets neither an offset nor alignment data.
    ''' </summary>
    Private Sub bx28_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles bx28.BeforePrint
        If Not isAlignMode Then
            Dim PaperBill As TorteDex.PaperClaimBilling = GetCurrentRow()
            ' Totals ChargeAmount over the service lines. Sum over nullable values skips Nothing
            ' entries and gives 0 for an empty list, so .Value still has a number. Lines of 100
            ' and 25.5 give "125.50", printed as "125 50".
            bx28.Text = PaperBill.PaperClaimServiceLines.Sum(Function(x) x.ChargeAmount).Value.ToString("0.00").Replace(System.Globalization.CultureInfo.CurrentUICulture.NumberFormat.NumberDecimalSeparator, " ")
            CheckAlignMode(sender, e)
        End If
    End Sub


    Private Sub bx29_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles bx29.BeforePrint
        If Not isAlignMode Then

            ' printBox29 decides whether the paid total is written. When it is False the box keeps
            ' its existing text but is still offset below.
            If printBox29 Then
                Dim PaperBill As TorteDex.PaperClaimBilling = GetCurrentRow()
                ' Same totalling and separator swap as box 28, but over AmountPaid.
                Me.bx29.Text = PaperBill.PaperClaimServiceLines.Sum(Function(x) x.AmountPaid).Value.ToString("0.00").Replace(System.Globalization.CultureInfo.CurrentUICulture.NumberFormat.NumberDecimalSeparator, " ")
            End If
            CheckAlignMode(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Picks box 30's amount in priority order. The box 28 charge total wins when bx30Copy28Ind is
    ''' 1, then bx30Override if present, then the box 29 paid total.
    ''' </summary>
    Private Sub bx30_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles bx30.BeforePrint
        If Not isAlignMode Then
            Dim PaperBill As TorteDex.PaperClaimBilling = GetCurrentRow()
            ' Both totals are formatted before the choice, and only one is used. Example: with
            ' bx30Copy28Ind = 1 and charges of 200, the text becomes "200.00".
            Dim box29PaidValue As String = PaperBill.PaperClaimServiceLines.Sum(Function(x) x.AmountPaid).Value.ToString("0.00")
            Dim Box28ChargeValue As String = PaperBill.PaperClaimServiceLines.Sum(Function(x) x.ChargeAmount).Value.ToString("0.00")
            If (PaperBill.bx30Copy28Ind IsNot Nothing AndAlso PaperBill.bx30Copy28Ind = 1) Then
                Me.bx30.Text = Box28ChargeValue
            Else
                If PaperBill.bx30Override IsNot Nothing Then
                    Me.bx30.Text = PaperBill.bx30Override
                Else
                    Me.bx30.Text = box29PaidValue
                End If
            End If
            ' The swap runs on whichever text won, an override included. With a period as
            ' separator, "200.00" prints as "200 00" and an override of "45.00" as "45 00".
            Me.bx30.Text = Me.bx30.Text.Replace(System.Globalization.CultureInfo.CurrentUICulture.NumberFormat.NumberDecimalSeparator, " ")
            CheckAlignMode(sender, e)
        Else
            CheckAlignMode(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Same dot stripping as PageHeader_BeforePrint, but only outside align mode. Alignment prints
    ''' keep whatever text the diagnosis labels already hold.
    ''' </summary>
    Private Sub Detail_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint
        Dim PaperBill As TorteDex.PaperClaimBilling = GetCurrentRow()
        If Not isAlignMode Then
            If PaperBill IsNot Nothing Then
                If PaperBill.bx21Diag1 IsNot Nothing Then bx21Diag1L.Text = PaperBill.bx21Diag1.Replace(".", "") Else bx21Diag1L.Text = ""
                If PaperBill.bx21Diag2 IsNot Nothing Then bx21Diag2L.Text = PaperBill.bx21Diag2.Replace(".", "") Else bx21Diag2L.Text = ""
                If PaperBill.bx21Diag3 IsNot Nothing Then bx21Diag3L.Text = PaperBill.bx21Diag3.Replace(".", "") Else bx21Diag3L.Text = ""
                If PaperBill.bx21Diag4 IsNot Nothing Then bx21Diag4L.Text = PaperBill.bx21Diag4.Replace(".", "") Else bx21Diag4L.Text = ""
                If PaperBill.bx21Diag5 IsNot Nothing Then bx21Diag5L.Text = PaperBill.bx21Diag5.Replace(".", "") Else bx21Diag5L.Text = ""
                If PaperBill.bx21Diag6 IsNot Nothing Then bx21Diag6L.Text = PaperBill.bx21Diag6.Replace(".", "") Else bx21Diag6L.Text = ""
                If PaperBill.bx21Diag7 IsNot Nothing Then bx21Diag7L.Text = PaperBill.bx21Diag7.Replace(".", "") Else bx21Diag7L.Text = ""
                If PaperBill.bx21Diag8 IsNot Nothing Then bx21Diag8L.Text = PaperBill.bx21Diag8.Replace(".", "") Else bx21Diag8L.Text = ""
                If PaperBill.bx21Diag9 IsNot Nothing Then bx21Diag9L.Text = PaperBill.bx21Diag9.Replace(".", "") Else bx21Diag9L.Text = ""
                If PaperBill.bx21Diag10 IsNot Nothing Then bx21Diag10L.Text = PaperBill.bx21Diag10.Replace(".", "") Else bx21Diag10L.Text = ""
                If PaperBill.bx21Diag11 IsNot Nothing Then bx21Diag11L.Text = PaperBill.bx21Diag11.Replace(".", "") Else bx21Diag11L.Text = ""
                If PaperBill.bx21Diag12 IsNot Nothing Then bx21Diag12L.Text = PaperBill.bx21Diag12.Replace(".", "") Else bx21Diag12L.Text = ""
            End If
        End If
    End Sub

    ''' <summary>
    ''' bx2 is not in CheckAlignMode's Handles list, and this handler calls it only in normal mode.
    ''' In align mode bx2 is therefore neither offset nor given alignment data.
    ''' </summary>
    Private Sub bx2_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles bx2.BeforePrint
        If isAlignMode Then
        Else
            CheckAlignMode(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Each listed field, and the background image, forwards its preview click through
    ''' ReportFieldClicked with the clicked control as the argument. A listener can then tell which
    ''' field was clicked.
    ''' </summary>
    Private Sub ReportField_PreviewClick(sender As Object, e As PreviewMouseEventArgs) Handles bx3DOB.PreviewClick, bx5Address.PreviewClick, bx2.PreviewClick, bx1a.PreviewClick, bx4.PreviewClick, bx5City.PreviewClick, bx5State.PreviewClick, bx5Phone.PreviewClick, bx7Phone.PreviewClick, bx7Zip.PreviewClick, bx7State.PreviewClick, XrLabel5bx7City.PreviewClick, bx7Address.PreviewClick, bx5Zip.PreviewClick, txtbx9.PreviewClick, bx9a.PreviewClick, bx9bDOB.PreviewClick, bx10d.PreviewClick, bx11c.PreviewClick, bx11b.PreviewClick, bx11aDOB.PreviewClick, bx11.PreviewClick, bx9d.PreviewClick, bx9c.PreviewClick, bx12PatSignDate.PreviewClick, bx12PatSign.PreviewClick, bx13ProvSign.PreviewClick, bxPayerInfo.PreviewClick, XrLabel16.PreviewClick, XrLabel18.PreviewClick, XrLabel17.PreviewClick, bxInsTypeOther.PreviewClick, bxInsTypeFECA.PreviewClick, bxInsTypeGroupHealthPlan.PreviewClick, bxInsTypeChampVA.PreviewClick, bxInsTypeTricare.PreviewClick, bxInsTypeMedicaid.PreviewClick, bxInsTypeMedicare.PreviewClick, bx20LabCharges.PreviewClick, bx20N.PreviewClick, bx20Y.PreviewClick, bx19.PreviewClick, bx17b.PreviewClick, bx17aID.PreviewClick, bx17aIDType.PreviewClick, bx17.PreviewClick, bx18ToDate.PreviewClick, bx18FromDate.PreviewClick, bx16FromDate.PreviewClick, bx15.PreviewClick, bx14.PreviewClick, bx16ToDate.PreviewClick, bx6OTHER.PreviewClick, bx6CHILD.PreviewClick, bx6SPOUSE.PreviewClick, bx6SELF.PreviewClick, bx21Diag4L.PreviewClick, bx21Diag3L.PreviewClick, bx21Diag2L.PreviewClick, bx21Diag1L.PreviewClick, bx23.PreviewClick, bx22RefNo.PreviewClick, bx22Code.PreviewClick, bx11dN.PreviewClick, bx11dY.PreviewClick, bx10bState.PreviewClick, bx10cN.PreviewClick, bx10cY.PreviewClick, bx10bN.PreviewClick, bx10bY.PreviewClick, bx10aN.PreviewClick, bx10aY.PreviewClick, bx11aSexF.PreviewClick, bx11aSexM.PreviewClick, bx9bSexF.PreviewClick, bx9bSexM.PreviewClick, bx33Addr.PreviewClick, bx33Name.PreviewClick, bx33CSZ.PreviewClick, bx32CSZ.PreviewClick, bx32Addr.PreviewClick, bx32Name.PreviewClick, bx27N.PreviewClick, bx27Y.PreviewClick, bx26.PreviewClick, bx33BillPhone.PreviewClick, bx25EIN.PreviewClick, bx25SSN.PreviewClick, bx28.PreviewClick, bx29.PreviewClick, bx30.PreviewClick, bx31ProvSignDate.PreviewClick, bx31ProvSig.PreviewClick, bx33bBillID.PreviewClick, bx33aBillNPI.PreviewClick, bx32bFacID.PreviewClick, bx32aFacNPI.PreviewClick, bx21Diag6L.PreviewClick, bx21Diag5L.PreviewClick, bx21Diag7L.PreviewClick, bx21Diag8L.PreviewClick, bx21Diag10L.PreviewClick, bx21Diag9L.PreviewClick, bx21Diag11L.PreviewClick, bx21Diag12L.PreviewClick, bx21ICDInd.PreviewClick, pbxCMSImage.PreviewClick, bx14Qualifier.PreviewClick, bx15Qualifier.PreviewClick, bx17Qualifier.PreviewClick
        RaiseEvent ReportFieldClicked(sender)
    End Sub

    ''' <summary>
    ''' Shared step for the fields in its Handles list, and by direct call for the phone, charge,
    ''' box 29, box 30 and bx2 handlers. In align mode a control is never moved by its saved offset;
    ''' in normal mode it never goes to PopulateAlignmentData.
    ''' </summary>
    Private Sub CheckAlignMode(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles bx3DOB.BeforePrint, bx5Address.BeforePrint, bx1a.BeforePrint, bx4.BeforePrint, bx5City.BeforePrint, bx5State.BeforePrint, bx7Zip.BeforePrint, bx7State.BeforePrint, XrLabel5bx7City.BeforePrint, bx7Address.BeforePrint, bx5Zip.BeforePrint, txtbx9.BeforePrint, bx9a.BeforePrint, bx9bDOB.BeforePrint, bx10d.BeforePrint, bx11c.BeforePrint, bx11b.BeforePrint, bx11aDOB.BeforePrint, bx11.BeforePrint, bx9d.BeforePrint, bx9c.BeforePrint, bx12PatSignDate.BeforePrint, bx12PatSign.BeforePrint, bx13ProvSign.BeforePrint, bxPayerInfo.BeforePrint, XrLabel16.BeforePrint, XrLabel18.BeforePrint, XrLabel17.BeforePrint, bxInsTypeOther.BeforePrint, bxInsTypeFECA.BeforePrint, bxInsTypeGroupHealthPlan.BeforePrint, bxInsTypeChampVA.BeforePrint, bxInsTypeTricare.BeforePrint, bxInsTypeMedicaid.BeforePrint, bxInsTypeMedicare.BeforePrint, bx20N.BeforePrint, bx20Y.BeforePrint, bx19.BeforePrint, bx17b.BeforePrint, bx17aID.BeforePrint, bx17aIDType.BeforePrint, bx17.BeforePrint, bx18ToDate.BeforePrint, bx18FromDate.BeforePrint, bx16FromDate.BeforePrint, bx15.BeforePrint, bx14.BeforePrint, bx16ToDate.BeforePrint, bx6OTHER.BeforePrint, bx6CHILD.BeforePrint, bx6SPOUSE.BeforePrint, bx6SELF.BeforePrint, bx21Diag4L.BeforePrint, bx21Diag3L.BeforePrint, bx21Diag2L.BeforePrint, bx21Diag1L.BeforePrint, bx23.BeforePrint, bx22RefNo.BeforePrint, bx22Code.BeforePrint, bx11dN.BeforePrint, bx11dY.BeforePrint, bx10cN.BeforePrint, bx10cY.BeforePrint, bx10bN.BeforePrint, bx10bY.BeforePrint, bx10aN.BeforePrint, bx10aY.BeforePrint, bx11aSexF.BeforePrint, bx11aSexM.BeforePrint, bx9bSexF.BeforePrint, bx9bSexM.BeforePrint, bx33Addr.BeforePrint, bx33Name.BeforePrint, bx33CSZ.BeforePrint, bx32CSZ.BeforePrint, bx32Addr.BeforePrint, bx32Name.BeforePrint, bx27N.BeforePrint, bx27Y.BeforePrint, bx26.BeforePrint, bx25EIN.BeforePrint, bx25SSN.BeforePrint, bx31ProvSignDate.BeforePrint, bx31ProvSig.BeforePrint, bx33bBillID.BeforePrint, bx33aBillNPI.BeforePrint, bx32bFacID.BeforePrint, bx32aFacNPI.BeforePrint, bx21Diag6L.BeforePrint, bx21Diag5L.BeforePrint, bx21Diag7L.BeforePrint, bx21Diag8L.BeforePrint, bx21Diag10L.BeforePrint, bx21Diag9L.BeforePrint, bx21Diag11L.BeforePrint, bx21Diag12L.BeforePrint, bx21ICDInd.BeforePrint, bx14Qualifier.BeforePrint, bx15Qualifier.BeforePrint, bx17Qualifier.BeforePrint

        If isAlignMode Then
            ' The loop reads FormattingRules late-bound and blanks the Condition on the rule
            ' objects themselves. The change therefore persists for later prints of this report
            ' instance.
            For Each formatrule As FormattingRule In sender.FormattingRules
                formatrule.Condition = ""
            Next
            PopulateAlignmentData(sender)
        Else
            CheckCustomOffset(sender)
        End If
        ' Runs in both modes for each control that calls this method. Whenever
        ' isProcessedUsingICD10 is set, bx21ICDInd shows "0", the integer being converted to text.
        If isProcessedUsingICD10 Then
            Me.bx21ICDInd.Text = 0
        End If
    End Sub
    ''' <summary>
    ''' Applies the GlobalOffset row as page margins: Xpos becomes the left margin, YPos the top,
    ''' and right and bottom are set to 0. Without that row the margins stay as they are. For
    ''' fractional values Convert.ToInt32 rounds half to even, so 12.5 gives 12 and 13.5 gives 14.
    ''' </summary>
    Private Sub CheckGlobalAlignMode()
        Dim GlobaloffsetDR() As Tutor5010Dataset.CMS15000212Row = mySettingsDT.Select("CtlName = 'GlobalOffset'")
        If GlobaloffsetDR.Count() > 0 Then
            Me.Margins = New System.Drawing.Printing.Margins(Convert.ToInt32(GlobaloffsetDR(0).Xpos), 0, Convert.ToInt32(GlobaloffsetDR(0).YPos), 0)
        End If
    End Sub


End Class
