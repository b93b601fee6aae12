' Stand-in for DevExpress, written from the project's calls.
' DevExpress.XtraEditors.Repository (the editors' Properties), .Controls and .Mask: settings holders.
' Settings that a Windows Forms control has (ReadOnly, PasswordChar, CharacterCasing, Caption,
' Maximum...) are passed on to the editor that owns the settings.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraEditors.Mask

    Public Enum MaskType
        None
        DateTime
        DateTimeAdvancingCaret
        Numeric
        RegEx
        Regular
        Simple
        Custom
    End Enum

    ' Held here; TextEdit keeps the focus while typed text does not fit a RegEx or Numeric mask.
    Public Class MaskProperties
        Public Property EditMask As String = ""
        Public Property MaskType As MaskType = MaskType.None
        Public Property ShowPlaceHolders As Boolean = True
        Public Property UseMaskAsDisplayFormat As Boolean
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Controls

    Public Enum ButtonPredefines
        Ellipsis
        Close
        Right
        Left
        Up
        Down
        OK
        Plus
        Minus
        Undo
        Redo
        Delete
        Combo
        DropDown
        SpinUp
        SpinDown
        SpinRight
        SpinLeft
        Glyph
    End Enum

    Public Enum BorderStyles
        [Default]
        NoBorder
        Simple
        Flat
        HotFlat
        UltraFlat
        Style3D
        Office2003
    End Enum

    Public Enum StyleIndeterminate
        Gray
        Inactive
        Unchecked
    End Enum

    Public Enum SearchMode
        OnlyInPopup
        AutoComplete
        AutoFilter
    End Enum

    Public Enum TextEditStyles
        Standard
        DisableTextEditor
        HideTextEditor
    End Enum

    Public Enum PictureSizeMode
        Clip
        Stretch
        Zoom
        Squeeze
        StretchHorizontal
        StretchVertical
    End Enum

    Public Class EditorButton
        Public Sub New()
            Me.New(ButtonPredefines.Ellipsis)
        End Sub

        Public Sub New(ByVal kind As ButtonPredefines)
            Me.Kind = kind
        End Sub

        ''' <summary>
        ''' imageAlignment is accepted but not stored, and no property keeps it; the DevExpress
        ''' button keeps it and places its image by it.
        ''' </summary>
        Public Sub New(ByVal kind As ButtonPredefines, ByVal caption As String, ByVal width As Integer, ByVal enabled As Boolean,
                       ByVal visible As Boolean, ByVal isLeft As Boolean, ByVal imageAlignment As HorzAlignment, ByVal image As Image)
            Me.Kind = kind
            Me.Caption = caption
            Me.Width = width
            Me.Enabled = enabled
            Me.Visible = visible
            Me.IsLeft = isLeft
            Me.Image = image
        End Sub

        Public Property Kind As ButtonPredefines
        Public Property Caption As String = ""
        Public Property Width As Integer = -1
        Public Property Enabled As Boolean = True
        Public Property Visible As Boolean = True
        Public Property IsLeft As Boolean
        Public Property Image As Image

        ' The text shown on the Windows Forms button that stands for this one.
        Friend ReadOnly Property DisplayText As String
            Get
                If Caption <> "" Then Return Caption
                Select Case Kind
                    Case ButtonPredefines.Combo, ButtonPredefines.DropDown, ButtonPredefines.Down : Return "v"
                    Case ButtonPredefines.Delete, ButtonPredefines.Close : Return "X"
                    Case ButtonPredefines.Plus : Return "+"
                    Case ButtonPredefines.Minus : Return "-"
                    Case ButtonPredefines.OK : Return "OK"
                    Case Else : Return "..."
                End Select
            End Get
        End Property
    End Class

    Public Class EditorButtonCollection
        Inherits System.Collections.ObjectModel.Collection(Of EditorButton)

        Friend Event Changed As EventHandler

        Public Sub AddRange(ByVal buttons() As EditorButton)
            For Each b As EditorButton In buttons
                Add(b)
            Next
        End Sub

        ''' <summary>
        ''' Only adding and clearing raise Changed here, while removing or replacing a button does
        ''' not; DevExpress refreshes the editor's buttons on those changes too.
        ''' </summary>
        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As EditorButton)
            MyBase.InsertItem(index, item)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class ButtonPressedEventArgs
        Inherits EventArgs

        Public Sub New(ByVal button As EditorButton)
            Me.Button = button
        End Sub

        Public ReadOnly Property Button As EditorButton
    End Class

    Public Delegate Sub ButtonPressedEventHandler(ByVal sender As Object, ByVal e As ButtonPressedEventArgs)

    Public Class LookUpColumnInfo
        Public Sub New()
        End Sub

        Public Sub New(ByVal fieldName As String, ByVal caption As String, ByVal width As Integer)
            Me.FieldName = fieldName
            Me.Caption = caption
            Me.Width = width
        End Sub

        Public Sub New(ByVal fieldName As String, ByVal caption As String, ByVal width As Integer, ByVal formatType As FormatType,
                       ByVal formatString As String, ByVal visible As Boolean, ByVal alignment As HorzAlignment,
                       ByVal sortOrder As DevExpress.Data.ColumnSortOrder)
            Me.New(fieldName, caption, width)
            Me.FormatType = formatType
            Me.FormatString = formatString
            Me.Visible = visible
            Me.Alignment = alignment
            Me.SortOrder = sortOrder
        End Sub

        Public Property FieldName As String = ""
        Public Property Caption As String = ""
        Public Property Width As Integer = 20
        Public Property FormatType As FormatType
        Public Property FormatString As String = ""
        Public Property Visible As Boolean = True
        Public Property Alignment As HorzAlignment
        Public Property SortOrder As DevExpress.Data.ColumnSortOrder
    End Class

    Public Class LookUpColumnInfoCollection
        Inherits System.Collections.ObjectModel.Collection(Of LookUpColumnInfo)

        Public Sub AddRange(ByVal columns() As LookUpColumnInfo)
            For Each c As LookUpColumnInfo In columns
                Add(c)
            Next
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Repository

    ' Base of every editor's settings. Owner is the editor control the settings belong to
    ' (Nothing for settings used by grid columns).
    Public Class RepositoryItem
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize

        Private _owner As Control
        Private _readOnly As Boolean

        Public Sub New()
            Appearance = New AppearanceObject()
            AppearanceDisabled = New AppearanceObject()
        End Sub

        Public Property Name As String = ""
        Public Property AutoHeight As Boolean = True
        Public Property AllowFocused As Boolean = True
        Public Property BorderStyle As BorderStyles
        Public ReadOnly Property Appearance As AppearanceObject
        Public ReadOnly Property AppearanceDisabled As AppearanceObject

        Friend Property Owner As Control
            Get
                Return _owner
            End Get
            Set(ByVal value As Control)
                _owner = value
                Appearance.Owner = value
            End Set
        End Property

        Public Property [ReadOnly] As Boolean
            Get
                Return _readOnly
            End Get
            Set(ByVal value As Boolean)
                ' Only an owner that is a TextBoxBase is made read-only here; for other owners,
                ' and for settings with no owner, the value is just stored, whereas every
                ' DevExpress editor honours it.
                _readOnly = value
                If TypeOf _owner Is TextBoxBase Then CType(_owner, TextBoxBase).ReadOnly = value
            End Set
        End Property

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Overridable Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem

        Private _password As Char
        Private _casing As CharacterCasing = CharacterCasing.Normal

        Public ReadOnly Property Mask As New DevExpress.XtraEditors.Mask.MaskProperties()
        Public Property NullText As String = ""

        Public Property PasswordChar As Char
            Get
                Return _password
            End Get
            Set(ByVal value As Char)
                _password = value
                If TypeOf Owner Is TextBox Then CType(Owner, TextBox).PasswordChar = value
            End Set
        End Property

        Public Property CharacterCasing As CharacterCasing
            Get
                Return _casing
            End Get
            Set(ByVal value As CharacterCasing)
                _casing = value
                If TypeOf Owner Is TextBox Then CType(Owner, TextBox).CharacterCasing = value
            End Set
        End Property
    End Class

    Public Class RepositoryItemMemoEdit
        Inherits RepositoryItemTextEdit

        Private _scroll As ScrollBars = ScrollBars.Vertical

        Public Property ScrollBars As ScrollBars
            Get
                Return _scroll
            End Get
            Set(ByVal value As ScrollBars)
                _scroll = value
                If TypeOf Owner Is TextBox Then CType(Owner, TextBox).ScrollBars = value
            End Set
        End Property
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit

        Public ReadOnly Property Buttons As New EditorButtonCollection()
        Public Property TextEditStyle As TextEditStyles = TextEditStyles.Standard
    End Class

    Public Class RepositoryItemComboBox
        Inherits RepositoryItemButtonEdit

        ' The items of the owning ComboBoxEdit (its ComboBox's own item list).
        Public ReadOnly Property Items As ComboBox.ObjectCollection
            Get
                ' The items live in the owning control here, so they exist only when Owner is a
                ' ComboBox; DevExpress keeps its own item collection in the settings, so it also
                ' serves settings with no owner, such as grid columns.
                Return CType(Owner, ComboBox).Items
            End Get
        End Property

        Public Overrides Sub EndInit()
            CType(Owner, ComboBoxEdit).PropertiesReady()
        End Sub
    End Class

    Public Class RepositoryItemLookUpEdit
        Inherits RepositoryItemButtonEdit

        Private _dataSource As Object
        Private _display As String = ""
        Private _valueMember As String = ""

        Public ReadOnly Property Columns As New LookUpColumnInfoCollection()
        Public Property SearchMode As SearchMode = SearchMode.AutoFilter
        Public Property AutoSearchColumnIndex As Integer

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(ByVal value As Object)
                _dataSource = value
                Refresh()
            End Set
        End Property

        Public Property DisplayMember As String
            Get
                Return _display
            End Get
            Set(ByVal value As String)
                _display = value
                Refresh()
            End Set
        End Property

        Public Property ValueMember As String
            Get
                Return _valueMember
            End Get
            Set(ByVal value As String)
                _valueMember = value
                Refresh()
            End Set
        End Property

        ' The rows of the data source as a DataView (DataTable, DataView, DataSet's first table).
        Friend Function Rows() As DataView
            ' Only DataTable, DataView and DataSet sources give rows here, and a list,
            ' BindingSource or other IList source gives Nothing; DevExpress binds those sources
            ' too.
            If TypeOf _dataSource Is DataTable Then Return CType(_dataSource, DataTable).DefaultView
            If TypeOf _dataSource Is DataView Then Return CType(_dataSource, DataView)
            If TypeOf _dataSource Is DataSet AndAlso CType(_dataSource, DataSet).Tables.Count > 0 Then Return CType(_dataSource, DataSet).Tables(0).DefaultView
            Return Nothing
        End Function

        Private Sub Refresh()
            If TypeOf Owner Is LookUpEdit Then CType(Owner, LookUpEdit).RefreshText()
        End Sub
    End Class

    Public Class RepositoryItemPopupContainerEdit
        Inherits RepositoryItemButtonEdit

        Public Property PopupControl As PopupContainerControl
    End Class

    Public Class RepositoryItemSpinEdit
        Inherits RepositoryItemButtonEdit
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem

        Private _caption As String = ""

        Public Property NullStyle As StyleIndeterminate
        Public Property ValueChecked As Object = True
        Public Property ValueUnchecked As Object = False
        Public Property ValueGrayed As Object

        ' Whether a cell's value is ValueChecked.
        Friend Function IsChecked(ByVal value As Object) As Boolean
            Return Convert.ToString(value) = Convert.ToString(ValueChecked)
        End Function

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(ByVal value As String)
                _caption = value
                If Owner IsNot Nothing Then Owner.Text = value
            End Set
        End Property
    End Class

    Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem

        Private _sizeMode As PictureSizeMode

        Public Property SizeMode As PictureSizeMode
            Get
                Return _sizeMode
            End Get
            Set(ByVal value As PictureSizeMode)
                _sizeMode = value
                If TypeOf Owner Is PictureBox Then
                    ' Clip, StretchHorizontal and StretchVertical all draw the image at its own
                    ' size here, and Squeeze enlarges small images as Zoom does; the DevExpress
                    ' Squeeze only shrinks images that are larger than the editor.
                    Dim m As PictureBoxSizeMode = PictureBoxSizeMode.Normal
                    If value = PictureSizeMode.Stretch Then m = PictureBoxSizeMode.StretchImage
                    If value = PictureSizeMode.Zoom OrElse value = PictureSizeMode.Squeeze Then m = PictureBoxSizeMode.Zoom
                    CType(Owner, PictureBox).SizeMode = m
                End If
            End Set
        End Property
    End Class

    Public Class RepositoryItemProgressBar
        Inherits RepositoryItem

        ''' <summary>
        ''' PercentView is only stored here, because the Windows Forms ProgressBar draws no
        ''' percentage text; DevExpress shows that text when this is True.
        ''' </summary>
        Public Property PercentView As Boolean = True

        Private ReadOnly Property Bar As ProgressBar
            Get
                ' Minimum, Maximum and Step live in the owning ProgressBar, so settings with no
                ' owner cannot hold them; DevExpress stores them in the settings themselves.
                Return CType(Owner, ProgressBar)
            End Get
        End Property

        Public Property Minimum As Integer
            Get
                Return Bar.Minimum
            End Get
            Set(ByVal value As Integer)
                Bar.Minimum = value
            End Set
        End Property

        Public Property Maximum As Integer
            Get
                Return Bar.Maximum
            End Get
            Set(ByVal value As Integer)
                Bar.Maximum = value
            End Set
        End Property

        Public Property [Step] As Integer
            Get
                Return Bar.Step
            End Get
            Set(ByVal value As Integer)
                Bar.Step = value
            End Set
        End Property
    End Class

End Namespace
