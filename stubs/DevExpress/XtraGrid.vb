' Stand-in for DevExpress, written from the project's calls.
' DevExpress.XtraGrid.GridControl: a UserControl holding a DataGridView that shows the rows of
' DataSource (a DataTable, a DataView, or a DataSet with DataMember) through its MainView.
Imports System.ComponentModel
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid

    Public Class GridControl
        Inherits UserControl
        Implements ISupportInitialize

        Friend WithEvents Grid As New DataGridView
        Private _mainView As BaseView
        Private _dataSource As Object
        Private _dataMember As String = ""
        Private _bound As DataView
        Private _initializing As Boolean
        Private _syncing As Boolean

        Public ReadOnly Property ViewCollection As New List(Of BaseView)
        Public ReadOnly Property RepositoryItems As New List(Of DevExpress.XtraEditors.Repository.RepositoryItem)
        Public ReadOnly Property EmbeddedNavigator As New GridNavigator
        ''' <summary>
        ''' Only held here: setting UseEmbeddedNavigator shows no navigator bar, and the button
        ''' settings under EmbeddedNavigator change nothing on screen, while DevExpress shows its
        ''' record navigator under the grid when this is True.
        ''' </summary>
        Public Property UseEmbeddedNavigator As Boolean

        Public Sub New()
            Grid.Dock = DockStyle.Fill
            Grid.AllowUserToAddRows = False
            Grid.AllowUserToDeleteRows = False
            Grid.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            Grid.MultiSelect = False
            Controls.Add(Grid)
        End Sub

        Public Property MainView As BaseView
            Get
                Return _mainView
            End Get
            Set(ByVal value As BaseView)
                _mainView = value
                If value IsNot Nothing Then value.GridControl = Me
                Bind()
            End Set
        End Property

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(ByVal value As Object)
                _dataSource = value
                Bind()
            End Set
        End Property

        Public Property DataMember As String
            Get
                Return _dataMember
            End Get
            Set(ByVal value As String)
                _dataMember = If(value, "")
                Bind()
            End Set
        End Property

        Public ReadOnly Property IsFocused As Boolean
            Get
                Return ContainsFocus
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            Bind()
        End Sub

        ' The rows the grid shows: the DataView behind DataSource and DataMember. A DataSet table
        ' that appears after DataMember was set is bound when first asked for.
        Friend Function DataList() As DataView
            Dim list As DataView = FindList()
            If list IsNot _bound AndAlso Not _initializing Then Bind()
            Return list
        End Function

        ''' <summary>
        ''' Only a DataView, a DataTable or a DataSet gives rows here. Any other source, such as an
        ''' IList or a BindingSource, shows an empty grid, while DevExpress binds those too.
        ''' </summary>
        Private Function FindList() As DataView
            If TypeOf _dataSource Is DataView Then Return _dataSource
            If TypeOf _dataSource Is DataTable Then Return CType(_dataSource, DataTable).DefaultView
            If TypeOf _dataSource Is DataSet Then
                Dim ds As DataSet = _dataSource
                If _dataMember <> "" AndAlso ds.Tables.Contains(_dataMember) Then Return ds.Tables(_dataMember).DefaultView
                If _dataMember = "" AndAlso ds.Tables.Count > 0 Then Return ds.Tables(0).DefaultView
            End If
            Return Nothing
        End Function

        Private Sub Bind()
            If _initializing Then Return
            If _bound IsNot Nothing Then RemoveHandler _bound.ListChanged, AddressOf List_Changed
            _bound = FindList()
            If _bound IsNot Nothing Then AddHandler _bound.ListChanged, AddressOf List_Changed
            RefreshLayout()
            If _mainView IsNot Nothing Then _mainView.DataReset()
        End Sub

        Private Sub List_Changed(ByVal sender As Object, ByVal e As ListChangedEventArgs)
            If _mainView IsNot Nothing Then _mainView.DataChanged()
        End Sub

        ' Rebuilds the DataGridView columns from the main view's columns (the source's own columns
        ' when the view defines none) and binds it to the rows.
        Friend Sub RefreshLayout()
            If _initializing Then Return
            Dim view As ColumnView = TryCast(_mainView, ColumnView)
            _syncing = True
            Try
                Grid.DataSource = Nothing
                Grid.Columns.Clear()
                Dim cols As List(Of GridColumn) = Nothing
                If view IsNot Nothing Then cols = view.ShownColumns()
                Grid.AutoGenerateColumns = cols Is Nothing OrElse view.Columns.Count = 0
                If Not Grid.AutoGenerateColumns Then
                    For Each col As GridColumn In cols
                        ' A check edit column shows check boxes (Grid_CellPainting), which a click toggles (Grid_CellClick).
                        Dim c As New DataGridViewTextBoxColumn With {.ReadOnly = TypeOf col.ColumnEdit Is RepositoryItemCheckEdit}
                        c.Tag = col
                        c.Name = col.Name
                        c.DataPropertyName = col.FieldName
                        c.HeaderText = col.Caption
                        If col.Width > 0 Then c.Width = col.Width
                        If col.DisplayFormat.FormatType <> DevExpress.Utils.FormatType.None Then c.DefaultCellStyle.Format = col.DisplayFormat.FormatString
                        Grid.Columns.Add(c)
                    Next
                End If
                If view IsNot Nothing Then view.ApplyOptions(Grid)
                Grid.DataSource = _bound
            Finally
                _syncing = False
            End Try
            If view IsNot Nothing Then ShowFocusedRow(view.FocusedRowHandle)
        End Sub

        ' Moves the DataGridView's current row to the view's focused row.
        Friend Sub ShowFocusedRow(ByVal handle As Integer)
            If _syncing OrElse handle < 0 OrElse handle >= Grid.Rows.Count Then Return
            Dim cell As DataGridViewCell = Nothing
            For Each c As DataGridViewCell In Grid.Rows(handle).Cells
                If c.Visible Then
                    cell = c
                    Exit For
                End If
            Next
            If cell Is Nothing OrElse cell Is Grid.CurrentCell Then Return
            _syncing = True
            Try
                Grid.CurrentCell = cell
            Catch ex As Exception
            Finally
                _syncing = False
            End Try
        End Sub

        ' The rows selected in the DataGridView, when it shows the view's rows.
        Friend Function SelectedGridRows(ByVal rowCount As Integer) As List(Of Integer)
            If Grid.Rows.Count <> rowCount OrElse Grid.SelectedRows.Count = 0 Then Return Nothing
            Dim rows As New List(Of Integer)
            For Each r As DataGridViewRow In Grid.SelectedRows
                rows.Add(r.Index)
            Next
            rows.Sort()
            Return rows
        End Function

        Protected Overrides Sub OnHandleCreated(ByVal e As EventArgs)
            MyBase.OnHandleCreated(e)
            If FindList() IsNot _bound Then Bind() Else RefreshLayout()
        End Sub

        Private Sub Grid_CurrentCellChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Grid.CurrentCellChanged
            If _syncing OrElse Grid.CurrentCell Is Nothing OrElse _mainView Is Nothing Then Return
            _syncing = True
            Try
                CType(_mainView, ColumnView).FocusedRowHandle = Grid.CurrentCell.RowIndex
            Finally
                _syncing = False
            End Try
        End Sub

        Private Sub Grid_CellBeginEdit(ByVal sender As Object, ByVal e As DataGridViewCellCancelEventArgs) Handles Grid.CellBeginEdit
            Dim view As ColumnView = TryCast(_mainView, ColumnView)
            Dim col As GridColumn = TryCast(Grid.Columns(e.ColumnIndex).Tag, GridColumn)
            If view Is Nothing OrElse Not view.CanEdit(col) Then e.Cancel = True
        End Sub

        Private Sub Grid_CellValueChanged(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles Grid.CellValueChanged
            If _syncing OrElse e.RowIndex < 0 OrElse e.ColumnIndex < 0 OrElse _mainView Is Nothing Then Return
            Dim col As GridColumn = TryCast(Grid.Columns(e.ColumnIndex).Tag, GridColumn)
            CType(_mainView, ColumnView).RaiseCellValueChanged(e.RowIndex, col, Grid.Rows(e.RowIndex).Cells(e.ColumnIndex).Value)
        End Sub

        ' The check edit of the cell's column, or Nothing.
        Private Function CheckEditAt(ByVal columnIndex As Integer) As RepositoryItemCheckEdit
            If columnIndex < 0 Then Return Nothing
            Dim col As GridColumn = TryCast(Grid.Columns(columnIndex).Tag, GridColumn)
            Return If(col Is Nothing, Nothing, TryCast(col.ColumnEdit, RepositoryItemCheckEdit))
        End Function

        ' Mono's own check box cells show only Boolean values, so the box is drawn here.
        Private Sub Grid_CellPainting(ByVal sender As Object, ByVal e As DataGridViewCellPaintingEventArgs) Handles Grid.CellPainting
            Dim check As RepositoryItemCheckEdit = CheckEditAt(e.ColumnIndex)
            If check Is Nothing OrElse e.RowIndex < 0 Then Return
            e.PaintBackground(e.CellBounds, True)
            Dim box As New Rectangle(e.CellBounds.X + (e.CellBounds.Width - 13) \ 2, e.CellBounds.Y + (e.CellBounds.Height - 13) \ 2, 13, 13)
            ControlPaint.DrawCheckBox(e.Graphics, box, If(check.IsChecked(e.Value), ButtonState.Checked, ButtonState.Normal))
            e.Handled = True
        End Sub

        ' A click in a check box cell sets the row's value to the edit's ValueChecked or ValueUnchecked.
        Private Sub Grid_CellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles Grid.CellClick
            Dim check As RepositoryItemCheckEdit = CheckEditAt(e.ColumnIndex)
            Dim view As ColumnView = TryCast(_mainView, ColumnView)
            If check Is Nothing OrElse e.RowIndex < 0 OrElse view Is Nothing Then Return
            Dim col As GridColumn = CType(Grid.Columns(e.ColumnIndex).Tag, GridColumn)
            If Not view.CanEdit(col) Then Return
            view.SetRowCellValue(e.RowIndex, col, If(check.IsChecked(view.GetRowCellValue(e.RowIndex, col)), check.ValueUnchecked, check.ValueChecked))
        End Sub

        Private Sub Grid_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Grid.Click
            If _mainView IsNot Nothing Then _mainView.RaiseClick()
        End Sub

        Private Sub Grid_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles Grid.GotFocus
            If _mainView IsNot Nothing Then _mainView.RaiseGotFocus()
        End Sub
    End Class

    ' The navigator bar under the grid: its settings are held only.
    Public Class GridNavigator
        Public Property Name As String = ""
        Public ReadOnly Property Buttons As New GridNavigatorButtons
    End Class

    Public Class GridNavigatorButtons
        Public ReadOnly Property First As New GridNavigatorButton
        Public ReadOnly Property Prev As New GridNavigatorButton
        Public ReadOnly Property [Next] As New GridNavigatorButton
        Public ReadOnly Property Last As New GridNavigatorButton
        Public ReadOnly Property PrevPage As New GridNavigatorButton
        Public ReadOnly Property NextPage As New GridNavigatorButton
        Public ReadOnly Property Append As New GridNavigatorButton
        Public ReadOnly Property Edit As New GridNavigatorButton
        Public ReadOnly Property EndEdit As New GridNavigatorButton
        Public ReadOnly Property CancelEdit As New GridNavigatorButton
    End Class

    Public Class GridNavigatorButton
        Public Property Visible As Boolean = True
    End Class

End Namespace
