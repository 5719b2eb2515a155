''' <summary>
''' Builds a printable log report titled from the constructor's report type and bound to the given
''' distribution list; the three public fields must be set before printing, when each one fills in
''' and shows its label.
''' </summary>
Public Class ClaimLogReport
    Public FilePath As String
    Public ClaimRefNum As String
    Public AckRefNum As String
    Sub New(ByVal reporttype As String, ByVal list As List(Of FenneTor.InsuranceDistribution))

        ' This call is required by the designer.
        InitializeComponent()
        Me.lblReportTitle.Text = reporttype + " Log"
        Me.lblClaimCount.Text = "Total " + reporttype
        Me.BindingSource1.DataSource = list

    End Sub

    ''' <summary>
    ''' Runs at print time, so field values assigned after construction still appear; a null or
    ''' empty value hides its label instead of printing an empty caption.
    ''' </summary>
    Private Sub ClaimLogReport_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
        If String.IsNullOrEmpty(FilePath) Then
            Me.lblFilePath.Visible = False
        Else
            Me.lblFilePath.Text = "Claim File : " + FilePath
            Me.lblFilePath.Visible = True
        End If
        If String.IsNullOrEmpty(AckRefNum) Then
            Me.lblAckRefNum.Visible = False
        Else
            Me.lblAckRefNum.Text = "Ack Ref No: " + AckRefNum
            Me.lblAckRefNum.Visible = True
        End If
        If String.IsNullOrEmpty(ClaimRefNum) Then
            Me.lblClaimRefNum.Visible = False
        Else
            Me.lblClaimRefNum.Text = " Claim Ref No: " + ClaimRefNum
            Me.lblClaimRefNum.Visible = True
        End If
    End Sub
End Class
