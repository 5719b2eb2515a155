Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base

''' <summary>
''' Puts a check box column ("CheckMarkSelection") in front of a grid view's columns and keeps which
''' rows are ticked. A ticked row is kept by its list source row index, so GetSelectedRowHandle
''' gives the index that GetListSourceRowCellValue takes, whatever the view's sort order.
''' Setting View (again) starts with no row ticked.
''' </summary>
Public Class GridCheckMarksSelection
    Private WithEvents _view As GridView
    Private _column As GridColumn
    Private _selection As New ArrayList

    Public Property View() As GridView
        Get
            Return _view
        End Get
        Set(ByVal value As GridView)
            If Not _view Is value Then
                If Not _view Is Nothing AndAlso Not _column Is Nothing Then _view.Columns.Remove(_column)
                _view = value
                _column = Nothing
                If Not _view Is Nothing Then
                    _column = New GridColumn()
                    _column.FieldName = "CheckMarkSelection"
                    _column.Caption = "Mark"
                    _column.UnboundType = DevExpress.Data.UnboundColumnType.Boolean
                    _column.Width = 40
                    _view.Columns.Add(_column)
                    _column.VisibleIndex = 0
                End If
            End If
            _selection.Clear()
            Invalidate()
        End Set
    End Property

    Public ReadOnly Property CheckMarkColumn() As GridColumn
        Get
            Return _column
        End Get
    End Property

    Public ReadOnly Property SelectedCount() As Integer
        Get
            Return _selection.Count
        End Get
    End Property

    ''' <summary>
    ''' True when the view has rows and every one of them is ticked.
    ''' </summary>
    Public ReadOnly Property IsAllSelected() As Boolean
        Get
            Return Not _view Is Nothing AndAlso _view.DataRowCount > 0 AndAlso _selection.Count = _view.DataRowCount
        End Get
    End Property

    ''' <summary>
    ''' The list source row index of the index-th ticked row, in the order they were ticked.
    ''' </summary>
    Public Function GetSelectedRowHandle(ByVal index As Integer) As Integer
        Return CInt(_selection(index))
    End Function

    Public Sub SelectAll()
        _selection.Clear()
        For i As Integer = 0 To _view.DataRowCount - 1
            _selection.Add(_view.GetDataSourceRowIndex(i))
        Next
        Invalidate()
    End Sub

    ''' <summary>
    ''' Ticks or clears the row with this row handle.
    ''' </summary>
    Public Sub SelectRow(ByVal rowHandle As Integer, ByVal [select] As Boolean)
        SetSelected(_view.GetDataSourceRowIndex(rowHandle), [select])
        Invalidate()
    End Sub

    Private Sub SetSelected(ByVal listIndex As Integer, ByVal [select] As Boolean)
        If [select] Then
            If Not _selection.Contains(listIndex) Then _selection.Add(listIndex)
        Else
            _selection.Remove(listIndex)
        End If
    End Sub

    Private Sub Invalidate()
        If Not _view Is Nothing AndAlso Not _view.GridControl Is Nothing Then _view.GridControl.Invalidate(True)
    End Sub

    Private Sub View_CustomUnboundColumnData(ByVal sender As Object, ByVal e As CustomColumnDataEventArgs) Handles _view.CustomUnboundColumnData
        If Not e.Column Is _column Then Return
        If e.IsGetData Then
            e.Value = _selection.Contains(e.ListSourceRowIndex)
        ElseIf e.IsSetData Then
            SetSelected(e.ListSourceRowIndex, CBool(e.Value))
        End If
    End Sub
End Class
