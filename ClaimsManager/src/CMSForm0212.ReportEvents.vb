' Relays events from the embedded subreport to this report's listeners: field clicks are re-raised
' as ReportFieldClicked, and alignment checks pass the field to CheckCustomOffset. Before
' printing, the report hides pbxCMSImage and then runs CheckGlobalAlignMode.
Imports System.Drawing.Printing

Partial Public Class CMSForm0212
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public Delegate Sub ReportFieldClickedEventHandler(ByVal ReportField As Object)

    Private Sub TestSubReport02121_ReportFieldClicked(ByVal ReportField As Object)
        RaiseEvent ReportFieldClicked(ReportField)
    End Sub

    ''' <summary>
    ''' Pairs a control name with its X and Y position as doubles; the constructor copies its three
    ''' arguments unchanged.
    ''' </summary>
    Public Class ReportControl
        Public Name As String
        Public X As Double
        Public Y As Double

        Public Sub New(ByVal m_Name As String, ByVal m_X As Double, ByVal m_Y As Double)
            Name = m_Name
            X = m_X
            Y = m_Y
        End Sub
    End Class

    Private Sub CMSForm0212_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
        ' Hidden on every print, before the alignment check runs.
        pbxCMSImage.Visible = False
        CheckGlobalAlignMode()
    End Sub

    Private Sub CMSForm0212_DataSourceDemanded(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataSourceDemanded

    End Sub
    Private Sub TestSubReport02122_TestCheckAlignMode(ByVal ReportField As Object) Handles TestSubReport02122.TestCheckAlignMode
        CheckCustomOffset(ReportField)
    End Sub
    Private Sub TestSubReport02122_TestReportFieldClicked(ByVal ReportField As Object) Handles TestSubReport02122.TestReportFieldClicked
        RaiseEvent ReportFieldClicked(ReportField)
    End Sub

End Class
