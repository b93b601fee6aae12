' Stand-in for DevExpress, written from the project's calls.
' DevExpress.XtraGrid.Columns: a grid column names the source field it shows, its caption, its
' place and width; the grid rebuilds its columns when one of these changes.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid.Columns

    Public Enum FixedStyle
        None
        Left
        Right
    End Enum

    Public Class OptionsColumn
        Public Property AllowEdit As Boolean = True
        ''' <summary>
        ''' AllowFocus and FixedWidth are only held here. In DevExpress, AllowFocus False keeps
        ''' focus out of the column's cells, and FixedWidth keeps the column's width when column
        ''' auto width is on.
        ''' </summary>
        Public Property AllowFocus As Boolean = True
        Public Property FixedWidth As Boolean
    End Class

    Public Class GridColumn
        Inherits Component

        Private _fieldName As String = ""
        Private _caption As String = ""
        Private _visible As Boolean
        Private _visibleIndex As Integer = -1
        Private _width As Integer = 75

        Friend View As ColumnView

        Public Property Name As String = ""
        Public Property CustomizationCaption As String = ""
        Public Property ColumnEdit As DevExpress.XtraEditors.Repository.RepositoryItem
        Public ReadOnly Property DisplayFormat As New FormatInfo
        Public ReadOnly Property OptionsColumn As New OptionsColumn
        ''' <summary>
        ''' Only held here: cell and header appearances are never applied to the drawn grid, while
        ''' DevExpress paints the column with them.
        ''' </summary>
        Public ReadOnly Property AppearanceCell As New AppearanceObject
        Public ReadOnly Property AppearanceHeader As New AppearanceObject

        Public Property FieldName As String
            Get
                Return _fieldName
            End Get
            Set(ByVal value As String)
                _fieldName = If(value, "")
                Changed()
            End Set
        End Property

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(ByVal value As String)
                _caption = If(value, "")
                Changed()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(ByVal value As Boolean)
                _visible = value
                If Not value Then _visibleIndex = -1
                Changed()
            End Set
        End Property

        Public Property VisibleIndex As Integer
            Get
                Return _visibleIndex
            End Get
            Set(ByVal value As Integer)
                _visibleIndex = value
                _visible = value >= 0
                Changed()
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return _width
            End Get
            Set(ByVal value As Integer)
                _width = value
                Changed()
            End Set
        End Property

        Private Sub Changed()
            If View IsNot Nothing Then View.LayoutChanged()
        End Sub
    End Class

    Public Class GridColumnCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridColumn)

        Private ReadOnly _view As ColumnView

        Public Sub New(ByVal view As ColumnView)
            _view = view
        End Sub

        ' A column by its field name, or else by its name; Nothing when there is none.
        Default Public Overloads ReadOnly Property Item(ByVal fieldName As String) As GridColumn
            Get
                Dim col As GridColumn = ColumnByFieldName(fieldName)
                If col IsNot Nothing Then Return col
                For Each c As GridColumn In Me
                    If String.Equals(c.Name, fieldName, StringComparison.OrdinalIgnoreCase) Then Return c
                Next
                Return Nothing
            End Get
        End Property

        Public Function ColumnByFieldName(ByVal fieldName As String) As GridColumn
            For Each c As GridColumn In Me
                If String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase) Then Return c
            Next
            Return Nothing
        End Function

        Public Sub AddRange(ByVal columns() As GridColumn)
            For Each c As GridColumn In columns
                Add(c)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As GridColumn)
            MyBase.InsertItem(index, item)
            item.View = _view
            _view.LayoutChanged()
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            Me(index).View = Nothing
            MyBase.RemoveItem(index)
            _view.LayoutChanged()
        End Sub
    End Class

End Namespace
