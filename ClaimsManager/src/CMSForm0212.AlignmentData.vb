' Fills report controls with placeholder text so that a printed test page shows where each field
' lands on the form. PopulateAlignmentData chooses the filler from the control's Name. Check boxes
' get a single X and qualifier boxes get a fixed run of X's. Text fields are left-padded with X to
' a set width, and dates, signatures and amounts get fixed sample strings. Every control then goes
' through CheckCustomOffset, including controls that match no case.
Imports System.IO
Imports System.Xml.Serialization

Partial Public Class CMSForm0212
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' sender is typed Object, so Name and Text are resolved late at run time. A sender without
    ''' those members fails when the code runs, not when it compiles.
    ''' </summary>
    Private Sub PopulateAlignmentData(ByVal sender As Object)
        Select Case sender.Name

            Case "bxPayerInfo"
                ' PadLeft adds X's only when the text is shorter than 41 characters. For example,
                ' "ABC" becomes 38 X's followed by ABC. That padded line is repeated four times,
                ' joined by CRLF, to fill the multi-line payer block.
                sender.Text = sender.Text.ToString.PadLeft(41, "X"c) & vbCrLf & sender.Text.ToString.PadLeft(41, "X"c) & vbCrLf & sender.Text.ToString.PadLeft(41, "X"c) & vbCrLf & sender.Text.ToString.PadLeft(41, "X"c)


#Region " X "
#Region " 1 "
            Case "bxInsTypeMedicare", "bxInsTypeMedicaid", "bxInsTypeTricare", "bxInsTypeGroupHealthPlan", "bxInsTypeFECA", "bxInsTypeChampVA", "bxInsTypeOther"
                sender.Text = "X"
#End Region
#Region " 6 "
            Case "XrLabel17", "XrLabel18"
                sender.Text = "X"
            Case "bx6SELF", "bx6SPOUSE", "bx6CHILD", "bx6OTHER"
                sender.Text = "X"
#End Region
#Region " 10 "
            Case "bx10aY", "bx10aN", "bx10bY", "bx10bN", "bx10cY", "bx10cN"
                sender.Text = "X"
#End Region
            Case "bx11dY", "bx11dN"
                sender.Text = "X"
#Region " 20 "
            Case "bx20Y", "bx20N"
                sender.Text = "X"
#End Region
#Region " 25 "
            Case "bx25EIN", "bx25SSN"
                sender.Text = "X"
#End Region
#Region " 27 "
            Case "bx27Y", "bx27N"
                sender.Text = "X"

#End Region

#End Region
            ' These boxes are overwritten with fixed X runs whatever they held before.
            Case "bx11bQualifier", "bx17Qualifier", "bx17aIDType"
                sender.Text = "XX"
            Case "bx15Qualifier"
                sender.Text = "XXX"
            Case "bx19"
                ' Box 19 is one wide line, so it is padded to 83 characters.
                sender.Text = sender.Text.ToString.PadLeft(83, "X"c)
#Region " right alignment "
            ' PadLeft keeps the existing text at the right end and fills to the field width. An
            ' empty bx1a becomes 29 X's, and text already at or over the width is left unchanged.
            Case "bx1a", "bx4", "bx7Address", "bx11", "bx11c", "bx23", "bx33Name", "bx33Addr", "bx33CSZ"
                sender.Text = sender.Text.ToString.PadLeft(29, "X"c)
            Case "bx2", "bx5Address", "txtbx9", "bx9a", "bx9d", "bx11b"
                sender.Text = sender.Text.ToString.PadLeft(28, "X"c)
            Case "bx32Name", "bx32Addr", "bx32CSZ"
                sender.Text = sender.Text.ToString.PadLeft(26, "X"c)
            Case "bx5City", "bx17"
                sender.Text = sender.Text.ToString.PadLeft(24, "X"c)
            Case "XrLabel5bx7City"
                sender.Text = sender.Text.ToString.PadLeft(23, "X"c)
            Case "bx10d"
                sender.Text = sender.Text.ToString.PadLeft(19, "X"c)
            Case "bx22RefNo"
                sender.Text = sender.Text.ToString.PadLeft(18, "X"c)
            Case "bx17aID"
                sender.Text = sender.Text.ToString.PadLeft(17, "X"c)
            Case "XrLabel16"
                sender.Text = sender.Text.ToString.PadLeft(15, "X"c)
            Case "bx26", "bx32bFacID", "bx33bBillID"
                sender.Text = sender.Text.ToString.PadLeft(14, "X"c)
            Case "bx5Zip", "bx7Zip", "bx33BillPhone"
                sender.Text = sender.Text.ToString.PadLeft(12, "X"c)
            Case "bx22Code"
                sender.Text = sender.Text.ToString.PadLeft(11, "X"c)
            Case "bx5Phone", "bx7Phone", "bx17b", "bx32aFacNPI", "bx33aBillNPI"
                sender.Text = sender.Text.ToString.PadLeft(10, "X"c)
#End Region
#Region " right alignment "
            Case "bx5State", "bx14Qualifier", "bx15Qualifier"
                sender.Text = sender.Text.ToString.PadLeft(3, "X"c)
#End Region
#Region " right alignment "
            Case "bx21Diag1L", "bx21Diag2L", "bx21Diag3L", "bx21Diag4L", "bx21Diag5L", "bx21Diag6L", "bx21Diag7L", "bx21Diag8L", "bx21Diag9L", "bx21Diag10L", "bx21Diag11L", "bx21Diag12L"
                ' Diagnosis boxes are replaced outright with a code-shaped sample, whatever text
                ' they held.
                sender.Text = "XXXX.XX"
            Case "bx7State"
                sender.Text = sender.Text.ToString.PadLeft(4, "X"c)
#End Region
#Region " fixed sample values "
            Case "bx3DOB", "bx11aDOB", "bx14", "bx15", "bx16FromDate", "bx16ToDate", "bx18FromDate", "bx18ToDate"
                ' All these date boxes share one fixed sample value, spaces included.
                sender.Text = " 02 28 56 "
            Case "bx12PatSign", "bx13ProvSign"
                sender.Text = "SIGNATURE ON FILE"
            Case "bx12PatSignDate"
                sender.Text = "01/01/14"
            Case "bx20LabCharges", "bx28"
                sender.Text = "1000 00"
            Case "bx29"
                sender.Text = "100 00"
            Case "bx30"
                sender.Text = ""
#End Region

            ' Unlisted controls keep their current text but still reach the offset step below.
            Case Else
        End Select
        ' This runs after the Select for every control, whichever case matched.
        CheckCustomOffset(sender)

    End Sub
End Class
