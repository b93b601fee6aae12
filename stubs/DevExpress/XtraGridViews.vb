' Stand-in for DevExpress, written from the project's calls.
' DevExpress.XtraGrid.Views: the views answer for the rows their GridControl shows. A row handle
' is the row's index in the shown DataView (its display order); -999999 stands for no row.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns

Namespace DevExpress.XtraGrid.Views.Base

    Public Enum ShowFilterPanelMode
        [Default]
        ShowAlways
        Never
    End Enum

    Public Class FocusedRowChangedEventArgs
        Inherits EventArgs

        Public ReadOnly Property PrevFocusedRowHandle As Integer
        Public ReadOnly Property FocusedRowHandle As Integer

        Public Sub New(ByVal prevFocusedRowHandle As Integer, ByVal focusedRowHandle As Integer)
            Me.PrevFocusedRowHandle = prevFocusedRowHandle
            Me.FocusedRowHandle = focusedRowHandle
        End Sub
    End Class

    Public Delegate Sub FocusedRowChangedEventHandler(ByVal sender As Object, ByVal e As FocusedRowChangedEventArgs)

    Public Class CellValueChangedEventArgs
        Inherits EventArgs

        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property Value As Object

        Public Sub New(ByVal rowHandle As Integer, ByVal column As GridColumn, ByVal value As Object)
            Me.RowHandle = rowHandle
            Me.Column = column
            Me.Value = value
        End Sub
    End Class

    Public Delegate Sub CellValueChangedEventHandler(ByVal sender As Object, ByVal e As CellValueChangedEventArgs)

    Public Class BaseView
        Inherits Component
        Implements ISupportInitialize

        Public Property Name As String = ""
        Public Property GridControl As GridControl

        Public Event Click As EventHandler
        Public Event GotFocus As EventHandler

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Friend Overridable Sub DataReset()
        End Sub

        Friend Overridable Sub DataChanged()
        End Sub

        Friend Sub RaiseClick()
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub

        Friend Sub RaiseGotFocus()
            RaiseEvent GotFocus(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class ColumnView
        Inherits BaseView

        ''' <summary>
        ''' Here no row is -999999. DevExpress marks no row with GridControl.InvalidRowHandle, a
        ''' different number, so a check against that constant will not match handles from this
        ''' stub.
        ''' </summary>
        Friend Const NoRow As Integer = -999999
        Private _focused As Integer = NoRow
        Private _columns As GridColumnCollection

        Public Event FocusedRowChanged As FocusedRowChangedEventHandler
        Public Event CellValueChanged As CellValueChangedEventHandler

        Public Sub New()
            _columns = New GridColumnCollection(Me)
        End Sub

        Public ReadOnly Property Columns As GridColumnCollection
            Get
                Return _columns
            End Get
        End Property

        Private Function Rows() As DataView
            If GridControl Is Nothing Then Return Nothing
            Return GridControl.DataList()
        End Function

        Public ReadOnly Property RowCount As Integer
            Get
                Dim list As DataView = Rows()
                If list Is Nothing Then Return 0
                Return list.Count
            End Get
        End Property

        ' No view groups its rows here, so every shown row is a data row.
        Public ReadOnly Property DataRowCount As Integer
            Get
                Return RowCount
            End Get
        End Property

        Public Property FocusedRowHandle As Integer
            Get
                Return _focused
            End Get
            Set(ByVal value As Integer)
                If value < 0 OrElse value >= RowCount Then value = NoRow
                Focus(value, False)
                If GridControl IsNot Nothing Then GridControl.ShowFocusedRow(value)
            End Set
        End Property

        Private Sub Focus(ByVal handle As Integer, ByVal always As Boolean)
            Dim prev As Integer = _focused
            _focused = handle
            If always OrElse prev <> handle Then RaiseEvent FocusedRowChanged(Me, New FocusedRowChangedEventArgs(prev, handle))
        End Sub

        ' New rows are shown: the first row is focused, and FocusedRowChanged tells so.
        Friend Overrides Sub DataReset()
            Dim handle As Integer = If(RowCount > 0, 0, NoRow)
            Focus(handle, handle <> NoRow)
        End Sub

        ' Rows were added, removed or reordered: the focus stays in range.
        Friend Overrides Sub DataChanged()
            Dim count As Integer = RowCount
            If count = 0 Then
                Focus(NoRow, False)
            ElseIf _focused < 0 Then
                Focus(0, False)
            ElseIf _focused >= count Then
                Focus(count - 1, False)
            End If
        End Sub

        Private Function RowView(ByVal rowHandle As Integer) As DataRowView
            Dim list As DataView = Rows()
            If list Is Nothing OrElse rowHandle < 0 OrElse rowHandle >= list.Count Then Return Nothing
            Return list(rowHandle)
        End Function

        Private Shared Function FieldOf(ByVal column As Object) As String
            If TypeOf column Is GridColumn Then Return CType(column, GridColumn).FieldName
            Return CStr(column)
        End Function

        ' The value of a cell; column is a GridColumn or a field name. Nothing when there is no
        ' such row or field.
        Public Function GetRowCellValue(ByVal rowHandle As Integer, ByVal column As Object) As Object
            Dim r As DataRowView = RowView(rowHandle)
            Dim field As String = FieldOf(column)
            If r Is Nothing OrElse Not r.DataView.Table.Columns.Contains(field) Then Return Nothing
            Return r(field)
        End Function

        Public Function GetFocusedRowCellValue(ByVal column As Object) As Object
            Return GetRowCellValue(_focused, column)
        End Function

        Public Sub SetRowCellValue(ByVal rowHandle As Integer, ByVal column As Object, ByVal value As Object)
            Dim r As DataRowView = RowView(rowHandle)
            If r Is Nothing Then Return
            Dim field As String = FieldOf(column)
            r(field) = If(value, DBNull.Value)
            RaiseCellValueChanged(rowHandle, Columns.ColumnByFieldName(field), value)
        End Sub

        Public Function GetDataRow(ByVal rowHandle As Integer) As DataRow
            Dim r As DataRowView = RowView(rowHandle)
            If r Is Nothing Then Return Nothing
            Return r.Row
        End Function

        Public Function GetDataSourceRowIndex(ByVal rowHandle As Integer) As Integer
            Dim r As DataRowView = RowView(rowHandle)
            If r Is Nothing Then Return NoRow
            Return r.Row.Table.Rows.IndexOf(r.Row)
        End Function

        ' The first row from startRowHandle on whose cell shows the value, or -999999.
        Public Function LocateByValue(ByVal startRowHandle As Integer, ByVal column As GridColumn, ByVal value As Object) As Integer
            Dim count As Integer = RowCount
            For i As Integer = Math.Max(startRowHandle, 0) To count - 1
                If Convert.ToString(GetRowCellValue(i, column)) = Convert.ToString(value) Then Return i
            Next
            Return NoRow
        End Function

        Public Function GetSelectedRows() As Integer()
            Dim rows As List(Of Integer) = Nothing
            If GridControl IsNot Nothing Then rows = GridControl.SelectedGridRows(RowCount)
            If rows IsNot Nothing Then Return rows.ToArray()
            If _focused >= 0 Then Return New Integer() {_focused}
            Return New Integer() {}
        End Function

        Public ReadOnly Property SelectedRowsCount As Integer
            Get
                Return GetSelectedRows().Length
            End Get
        End Property

        ' Writes the shown columns and rows as an HTML table, which Excel opens.
        Public Sub ExportToXls(ByVal fileName As String)
            Dim cols As List(Of GridColumn) = ShownColumns()
            Dim list As DataView = Rows()
            Dim fields As New List(Of String)
            Dim captions As New List(Of String)
            If cols Is Nothing AndAlso list IsNot Nothing Then
                For Each c As DataColumn In list.Table.Columns
                    fields.Add(c.ColumnName)
                    captions.Add(c.ColumnName)
                Next
            ElseIf cols IsNot Nothing Then
                For Each c As GridColumn In cols
                    fields.Add(c.FieldName)
                    captions.Add(c.Caption)
                Next
            End If
            Dim html As New System.Text.StringBuilder
            html.AppendLine("<html><head><meta http-equiv=""Content-Type"" content=""text/html; charset=utf-8""></head><body><table border=""1"">")
            html.Append("<tr>")
            For Each c As String In captions
                html.Append("<th>" & System.Net.WebUtility.HtmlEncode(c) & "</th>")
            Next
            html.AppendLine("</tr>")
            For i As Integer = 0 To RowCount - 1
                html.Append("<tr>")
                For j As Integer = 0 To fields.Count - 1
                    html.Append("<td>" & System.Net.WebUtility.HtmlEncode(CellText(i, fields(j), If(cols Is Nothing, Nothing, cols(j)))) & "</td>")
                Next
                html.AppendLine("</tr>")
            Next
            html.AppendLine("</table></body></html>")
            System.IO.File.WriteAllText(fileName, html.ToString(), System.Text.Encoding.UTF8)
        End Sub

        Private Function CellText(ByVal rowHandle As Integer, ByVal field As String, ByVal col As GridColumn) As String
            Dim v As Object = GetRowCellValue(rowHandle, field)
            If v Is Nothing OrElse IsDBNull(v) Then Return ""
            If col IsNot Nothing AndAlso col.DisplayFormat.FormatType <> FormatType.None AndAlso TypeOf v Is IFormattable Then
                Return CType(v, IFormattable).ToString(col.DisplayFormat.FormatString, Nothing)
            End If
            Return v.ToString()
        End Function

        Friend Sub RaiseCellValueChanged(ByVal rowHandle As Integer, ByVal column As GridColumn, ByVal value As Object)
            RaiseEvent CellValueChanged(Me, New CellValueChangedEventArgs(rowHandle, column, value))
        End Sub

        ' The columns the grid shows, in order; Nothing when the view defines none.
        Friend Overridable Function ShownColumns() As List(Of GridColumn)
            If Columns.Count = 0 Then Return Nothing
            Dim shown As List(Of GridColumn) = Columns.Where(Function(c) c.Visible).ToList()
            Return shown.OrderBy(Function(c) If(c.VisibleIndex < 0, Integer.MaxValue, c.VisibleIndex)).ToList()
        End Function

        Friend Overridable Function CanEdit(ByVal column As GridColumn) As Boolean
            Return column Is Nothing OrElse column.OptionsColumn.AllowEdit
        End Function

        Friend Overridable Sub ApplyOptions(ByVal grid As DataGridView)
        End Sub

        Friend Sub LayoutChanged()
            If GridControl IsNot Nothing AndAlso GridControl.MainView Is Me AndAlso GridControl.IsHandleCreated Then GridControl.RefreshLayout()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid

    Public Class GridOptionsView
        ''' <summary>
        ''' Only ShowIndicator is applied here, by ApplyOptions to the row headers. The group panel,
        ''' auto filter row, filter panel, detail buttons, preview lines and column auto width are
        ''' held only, while DevExpress draws or applies each of them.
        ''' </summary>
        Public Property ShowGroupPanel As Boolean = True
        Public Property ShowIndicator As Boolean = True
        Public Property ShowDetailButtons As Boolean = True
        Public Property ShowPreviewLines As Boolean = True
        Public Property ColumnAutoWidth As Boolean = True
        Public Property ShowAutoFilterRow As Boolean
        Public Property ShowFilterPanelMode As Base.ShowFilterPanelMode
    End Class

    Public Class GridOptionsBehavior
        Public Property Editable As Boolean = True
    End Class

    Public Class GridOptionsCustomization
        ''' <summary>
        ''' AllowFilter and AllowGroup are held only, because this stub has no filtering or
        ''' grouping. In DevExpress they let the user filter and group rows from the column headers.
        ''' </summary>
        Public Property AllowColumnMoving As Boolean = True
        Public Property AllowColumnResizing As Boolean = True
        Public Property AllowFilter As Boolean = True
        Public Property AllowGroup As Boolean = True
    End Class

    Public Class GridOptionsSelection
        Public Property MultiSelect As Boolean
        Public Property EnableAppearanceFocusedCell As Boolean = True
    End Class

    Public Class GridOptionsPrint
        Public Property ExpandAllDetails As Boolean
        Public Property AutoWidth As Boolean = True
    End Class

    Public Class GridOptionsNavigation
        Public Property EnterMoveNextColumn As Boolean
    End Class

    ''' <summary>
    ''' HeaderPanel is held only here, while DevExpress paints the column headers with it.
    ''' </summary>
    Public Class GridViewAppearances
        Public ReadOnly Property HeaderPanel As New AppearanceObject
    End Class

    Public Class GridView
        Inherits Base.ColumnView

        Public ReadOnly Property OptionsView As New GridOptionsView
        Public ReadOnly Property OptionsBehavior As New GridOptionsBehavior
        Public ReadOnly Property OptionsCustomization As New GridOptionsCustomization
        Public ReadOnly Property OptionsSelection As New GridOptionsSelection
        Public ReadOnly Property OptionsPrint As New GridOptionsPrint
        Public ReadOnly Property OptionsNavigation As New GridOptionsNavigation
        Public ReadOnly Property Appearance As New GridViewAppearances

        Friend Overrides Function CanEdit(ByVal column As GridColumn) As Boolean
            Return OptionsBehavior.Editable AndAlso MyBase.CanEdit(column)
        End Function

        Friend Overrides Sub ApplyOptions(ByVal grid As DataGridView)
            grid.RowHeadersVisible = OptionsView.ShowIndicator
            grid.MultiSelect = OptionsSelection.MultiSelect
            grid.AllowUserToOrderColumns = OptionsCustomization.AllowColumnMoving
            grid.AllowUserToResizeColumns = OptionsCustomization.AllowColumnResizing
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.BandedGrid

    Public Class BandedGridColumn
        Inherits GridColumn
    End Class

    ' A band heads a group of columns; the grid shows the bands' columns in band order.
    Public Class GridBand
        Inherits Component

        Public Property Name As String = ""
        Public Property Caption As String = ""
        Public Property Width As Integer
        Public Property Fixed As FixedStyle
        Public ReadOnly Property Columns As New List(Of BandedGridColumn)
        Public ReadOnly Property AppearanceHeader As New AppearanceObject
    End Class

    Public Class BandedGridView
        Inherits Grid.GridView

        Public ReadOnly Property Bands As New List(Of GridBand)

        Friend Overrides Function ShownColumns() As List(Of GridColumn)
            If Bands.Count = 0 Then Return MyBase.ShownColumns()
            Dim shown As New List(Of GridColumn)
            For Each b As GridBand In Bands
                shown.AddRange(b.Columns.Where(Function(c) c.Visible AndAlso Columns.Contains(c)))
            Next
            Return If(Columns.Count = 0, Nothing, shown)
        End Function
    End Class

    ''' <summary>
    ''' This view behaves exactly like BandedGridView here, with each band's columns in a single
    ''' row. In DevExpress, an advanced banded view can lay out a band's columns over several rows.
    ''' </summary>
    Public Class AdvBandedGridView
        Inherits BandedGridView
    End Class

End Namespace
