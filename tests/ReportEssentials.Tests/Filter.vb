Imports ReportEssentials

''' <summary>
''' Runs a report's filter dialog the way the main window does and presses OK, so the report gets
''' the dialog's own where-clause values.
''' </summary>
Friend Module Filter

    Friend Function Apply(ByVal rpt As Report, ByVal dateFrom As Date, ByVal dateTo As Date, Optional ByVal choose As Action(Of frmReportFilter) = Nothing) As frmReportFilter
        rpt.LoadProperties()
        Dim frm As New frmReportFilter(rpt)
        frm.Show()
        If rpt.ShowGrpDateRangeSelection Then
            frm.dateFrom.DateTime = dateFrom
            frm.dateTo.DateTime = dateTo
        End If
        If choose IsNot Nothing Then choose(frm)
        frm.btnOK.PerformClick()
        Application.DoEvents()
        Return frm
    End Function

    ''' <summary>
    ''' Closes the message boxes that open while the action runs and returns their captions.
    ''' </summary>
    Friend Function CloseMessages(ByVal action As Action) As List(Of String)
        Dim captions As New List(Of String)
        Dim closer As New Timer With {.Interval = 200}
        AddHandler closer.Tick, Sub()
                                    For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                        If f.Modal AndAlso Not TypeOf f Is frmReportFilter Then
                                            captions.Add(f.Text)
                                            f.Close()
                                        End If
                                    Next
                                End Sub
        closer.Start()
        Try
            action()
        Finally
            closer.Stop()
            closer.Dispose()
        End Try
        Return captions
    End Function

End Module
