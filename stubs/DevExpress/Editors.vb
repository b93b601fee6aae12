' Stand-in for DevExpress, written from the project's calls.
' DevExpress.XtraEditors: each editor is the nearest Windows Forms control, with the DevExpress
' members the project uses (EditValue kept in step with Text, Properties, ButtonClick, popups).
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    Public Enum LabelAutoSizeMode
        [Default]
        None
        Horizontal
        Vertical
    End Enum

    ' A one-line text editor on a TextBox. EditValue is the last value set, or the typed text.
    Public Class TextEdit
        Inherits TextBox

        Protected _editValue As Object
        Protected _settingValue As Boolean
        Private ReadOnly _properties As RepositoryItemTextEdit

        Public Event EditValueChanged As EventHandler

        Public Sub New()
            _properties = CreateProperties()
            _properties.Owner = Me
        End Sub

        Protected Overridable Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemTextEdit()
        End Function

        Public ReadOnly Property Properties As RepositoryItemTextEdit
            Get
                Return _properties
            End Get
        End Property

        Public Property EnterMoveNextControl As Boolean
        ''' <summary>
        ''' ToolTip and SuperTip are only stored, so hovering shows nothing, unlike DevExpress,
        ''' which shows them as the editor's tooltip.
        ''' </summary>
        Public Property ToolTip As String = ""
        Public Property SuperTip As SuperToolTip

        Public Overridable Property EditValue As Object
            Get
                Return _editValue
            End Get
            Set(ByVal value As Object)
                _editValue = value
                ShowText(ValueText(value))
                ' Raised on every set, even of an equal value, whereas DevExpress raises
                ' EditValueChanged only when the value actually changes.
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Protected Overridable Function ValueText(ByVal value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            Return value.ToString()
        End Function

        ' Shows a text without taking it as a typed value.
        Protected Sub ShowText(ByVal s As String)
            _settingValue = True
            Text = s
            _settingValue = False
        End Sub

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            If Not _settingValue Then TextTyped()
            MyBase.OnTextChanged(e)
        End Sub

        Protected Overridable Sub TextTyped()
            _editValue = Text
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub

        Private _programText As String = ""

        ' Text that the program sets is taken as it is; only typed text has to fit the mask.
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(ByVal value As String)
                _programText = value
                MyBase.Text = value
            End Set
        End Property

        ' Empty, set by the program, or fitting the mask: RegEx, the whole text matches EditMask;
        ' Numeric, the text is a number.
        Private Function TextFitsMask() As Boolean
            ' No key is ever blocked, unlike a DevExpress masked editor, which refuses input that
            ' breaks the mask; here the whole text is checked only when the editor is left, and
            ' mask types other than RegEx and Numeric let any text through.
            If Text = "" OrElse Text = _programText OrElse Properties.Mask.EditMask = "" Then Return True
            Select Case Properties.Mask.MaskType
                Case Mask.MaskType.RegEx
                    Return System.Text.RegularExpressions.Regex.IsMatch(Text, "\A(?:" & Properties.Mask.EditMask & ")\z")
                Case Mask.MaskType.Numeric
                    Return IsNumeric(Text)
            End Select
            Return True
        End Function

        ' Text that does not fit keeps the focus: Leave (raised before Validating) is held back and
        ' Validating is cancelled, so neither the Leave handlers nor a clicked button act on it.
        Protected Overrides Sub OnLeave(ByVal e As EventArgs)
            If TextFitsMask() Then MyBase.OnLeave(e)
        End Sub

        Protected Overrides Sub OnValidating(ByVal e As CancelEventArgs)
            If Not TextFitsMask() Then e.Cancel = True
            MyBase.OnValidating(e)
        End Sub

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If EnterMoveNextControl AndAlso e.KeyCode = Keys.Enter AndAlso Not e.Handled Then
                Dim f As Form = FindForm()
                If f IsNot Nothing Then f.SelectNextControl(Me, True, True, True, True)
                e.Handled = True
                e.SuppressKeyPress = True
            End If
        End Sub
    End Class

    Public Class MemoEdit
        Inherits TextEdit

        Public Sub New()
            Multiline = True
            ScrollBars = ScrollBars.Vertical
        End Sub

        Protected Overrides Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemMemoEdit()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemMemoEdit
            Get
                Return CType(MyBase.Properties, RepositoryItemMemoEdit)
            End Get
        End Property
    End Class

    ' A TextEdit with buttons (bordered Labels docked at its right side) that raise ButtonClick.
    Public Class ButtonEdit
        Inherits TextEdit

        Private ReadOnly _buttonsPanel As New FlowLayoutPanel()

        Public Event ButtonClick As ButtonPressedEventHandler

        Public Sub New()
            _buttonsPanel.Dock = DockStyle.Right
            _buttonsPanel.AutoSize = True
            _buttonsPanel.AutoSizeMode = AutoSizeMode.GrowAndShrink
            _buttonsPanel.WrapContents = False
            _buttonsPanel.Margin = Padding.Empty
            _buttonsPanel.Padding = Padding.Empty
            Controls.Add(_buttonsPanel)
            AddHandler Properties.Buttons.Changed, AddressOf BuildButtons
        End Sub

        Protected Overrides Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemButtonEdit()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemButtonEdit
            Get
                Return CType(MyBase.Properties, RepositoryItemButtonEdit)
            End Get
        End Property

        Private Sub BuildButtons(ByVal sender As Object, ByVal e As EventArgs)
            _buttonsPanel.Controls.Clear()
            For Each eb As EditorButton In Properties.Buttons
                If Not eb.Visible Then Continue For
                Dim b As New Label()
                b.Text = eb.DisplayText
                b.Enabled = eb.Enabled
                b.Margin = Padding.Empty
                b.BorderStyle = BorderStyle.FixedSingle
                b.TextAlign = ContentAlignment.MiddleCenter
                b.BackColor = SystemColors.Control
                b.ForeColor = SystemColors.ControlText
                b.Height = Math.Max(ClientSize.Height, 16)
                b.Width = If(eb.Width > 0, eb.Width, Math.Max(18, TextRenderer.MeasureText(b.Text, b.Font).Width + 8))
                b.Tag = eb
                b.Cursor = Cursors.Default
                AddHandler b.Click, AddressOf ButtonClicked
                _buttonsPanel.Controls.Add(b)
            Next
        End Sub

        Private Sub ButtonClicked(ByVal sender As Object, ByVal e As EventArgs)
            OnButtonClick(CType(CType(sender, Label).Tag, EditorButton))
        End Sub

        Protected Overridable Sub OnButtonClick(ByVal button As EditorButton)
            RaiseEvent ButtonClick(Me, New ButtonPressedEventArgs(button))
        End Sub

        Protected Overrides Sub OnResize(ByVal e As EventArgs)
            MyBase.OnResize(e)
            For Each b As Control In _buttonsPanel.Controls
                b.Height = Math.Max(ClientSize.Height, 16)
            Next
        End Sub
    End Class

    ' A ButtonEdit whose drop-down button (or F4 / Alt+Down) opens a list of the rows of
    ' Properties.DataSource. EditValue is the ValueMember of the chosen row; Text its DisplayMember.
    Public Class LookUpEdit
        Inherits ButtonEdit

        Private _popup As ToolStripDropDown
        Private _list As ListView

        Protected Overrides Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemLookUpEdit()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemLookUpEdit
            Get
                Return CType(MyBase.Properties, RepositoryItemLookUpEdit)
            End Get
        End Property

        ' The data row whose ValueMember equals value, or Nothing.
        Private Function FindRow(ByVal value As Object) As DataRowView
            Dim view As DataView = Properties.Rows()
            If view Is Nothing OrElse value Is Nothing OrElse IsDBNull(value) Then Return Nothing
            If Not view.Table.Columns.Contains(Properties.ValueMember) Then Return Nothing
            For Each r As DataRowView In view
                Dim v As Object = r(Properties.ValueMember)
                If Not IsDBNull(v) AndAlso (v.Equals(value) OrElse v.ToString() = value.ToString()) Then Return r
            Next
            Return Nothing
        End Function

        Private Function DisplayOf(ByVal r As DataRowView) As String
            If r.DataView.Table.Columns.Contains(Properties.DisplayMember) Then Return r(Properties.DisplayMember).ToString()
            Return r(Properties.ValueMember).ToString()
        End Function

        Protected Overrides Function ValueText(ByVal value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return Properties.NullText
            Dim r As DataRowView = FindRow(value)
            If r Is Nothing Then Return ""
            Return DisplayOf(r)
        End Function

        Friend Sub RefreshText()
            ShowText(ValueText(_editValue))
        End Sub

        ' Typed text is matched against the display texts when the editor is left, before Leave
        ' is raised.
        Protected Overrides Sub TextTyped()
        End Sub

        Protected Overrides Sub OnLeave(ByVal e As EventArgs)
            Dim view As DataView = Properties.Rows()
            If view IsNot Nothing AndAlso Text <> ValueText(_editValue) Then
                Dim found As DataRowView = Nothing
                For Each r As DataRowView In view
                    If String.Equals(DisplayOf(r), Text, StringComparison.OrdinalIgnoreCase) Then found = r : Exit For
                Next
                If found IsNot Nothing Then
                    EditValue = found(Properties.ValueMember)
                Else
                    RefreshText()
                End If
            End If
            MyBase.OnLeave(e)
        End Sub

        ' The field of the row whose ValueMember equals EditValue.
        Public Function GetColumnValue(ByVal fieldName As String) As Object
            Dim r As DataRowView = FindRow(_editValue)
            If r Is Nothing Then Return Nothing
            Return r(fieldName)
        End Function

        Public Sub ClosePopup()
            If _popup IsNot Nothing Then _popup.Close()
        End Sub

        Public Sub ShowPopup()
            Dim view As DataView = Properties.Rows()
            If view Is Nothing Then Return
            _list = New ListView()
            _list.View = System.Windows.Forms.View.Details
            _list.FullRowSelect = True
            _list.MultiSelect = False
            _list.HideSelection = False
            _list.Font = Font
            Dim fields As New List(Of String)
            Dim listWidth As Integer = 24
            For Each c As LookUpColumnInfo In Properties.Columns
                If c.Visible AndAlso view.Table.Columns.Contains(c.FieldName) Then
                    fields.Add(c.FieldName)
                    _list.Columns.Add(If(c.Caption <> "", c.Caption, c.FieldName), Math.Max(c.Width, 40) * 2)
                    listWidth += Math.Max(c.Width, 40) * 2
                End If
            Next
            If fields.Count = 0 Then
                For Each dc As DataColumn In view.Table.Columns
                    fields.Add(dc.ColumnName)
                    _list.Columns.Add(dc.ColumnName, 120)
                    listWidth += 120
                Next
            End If
            Dim current As DataRowView = FindRow(_editValue)
            For Each r As DataRowView In view
                Dim item As New ListViewItem(r(fields(0)).ToString())
                For i As Integer = 1 To fields.Count - 1
                    item.SubItems.Add(r(fields(i)).ToString())
                Next
                item.Tag = r
                _list.Items.Add(item)
                If r Is current OrElse (current IsNot Nothing AndAlso r.Row Is current.Row) Then item.Selected = True
            Next
            AddHandler _list.ItemActivate, AddressOf RowChosen
            AddHandler _list.MouseClick, AddressOf RowChosen
            Dim host As New ToolStripControlHost(_list)
            host.AutoSize = False
            host.Size = New Size(Math.Max(Width, listWidth), Math.Min(300, 28 + 18 * Math.Max(view.Count, 3)))
            host.Margin = Padding.Empty
            _popup = New ToolStripDropDown()
            _popup.Padding = Padding.Empty
            _popup.Items.Add(host)
            _popup.Show(Me, New Point(0, Height))
            _list.Focus()
        End Sub

        Private Sub RowChosen(ByVal sender As Object, ByVal e As EventArgs)
            If _list.SelectedItems.Count = 0 Then Return
            Dim r As DataRowView = CType(_list.SelectedItems(0).Tag, DataRowView)
            ClosePopup()
            EditValue = r(Properties.ValueMember)
            Focus()
        End Sub

        Protected Overrides Sub OnButtonClick(ByVal button As EditorButton)
            If button.Kind = ButtonPredefines.Combo OrElse button.Kind = ButtonPredefines.DropDown Then ShowPopup()
            MyBase.OnButtonClick(button)
        End Sub

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            If e.KeyCode = Keys.F4 OrElse (e.Alt AndAlso e.KeyCode = Keys.Down) Then
                ShowPopup()
                e.Handled = True
                Return
            End If
            MyBase.OnKeyDown(e)
        End Sub
    End Class

    ' A ButtonEdit whose drop-down button shows or hides Properties.PopupControl under it.
    Public Class PopupContainerEdit
        Inherits ButtonEdit

        Protected Overrides Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemPopupContainerEdit()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemPopupContainerEdit
            Get
                Return CType(MyBase.Properties, RepositoryItemPopupContainerEdit)
            End Get
        End Property

        Public Sub ShowPopup()
            Dim p As PopupContainerControl = Properties.PopupControl
            If p Is Nothing Then Return
            ' The panel is moved within its own parent to sit under the editor, so that parent can
            ' clip it, and it is not moved at all when either has no parent; DevExpress opens it
            ' in a separate drop-down window instead.
            If p.Parent IsNot Nothing AndAlso Parent IsNot Nothing Then
                Dim pt As Point = p.Parent.PointToClient(Parent.PointToScreen(New Point(Left, Bottom)))
                p.Location = pt
            End If
            p.Visible = True
            p.BringToFront()
        End Sub

        Public Sub ClosePopup()
            If Properties.PopupControl IsNot Nothing Then Properties.PopupControl.Visible = False
        End Sub

        Protected Overrides Sub OnButtonClick(ByVal button As EditorButton)
            ' The panel closes only through this button or ClosePopup, not when focus moves away
            ' or the user clicks elsewhere, as a DevExpress popup does.
            If Properties.PopupControl IsNot Nothing AndAlso Properties.PopupControl.Visible Then ClosePopup() Else ShowPopup()
            MyBase.OnButtonClick(button)
        End Sub
    End Class

    ' The panel a PopupContainerEdit shows; hidden until then.
    Public Class PopupContainerControl
        Inherits Panel
        Implements ISupportInitialize

        Public Sub New()
            BorderStyle = BorderStyle.FixedSingle
            Visible = False
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Visible = False
        End Sub
    End Class

    ' A drop-down list on a ComboBox; Properties.Items are the ComboBox's items.
    Public Class ComboBoxEdit
        Inherits ComboBox

        Private ReadOnly _properties As New RepositoryItemComboBox()
        Private _editValue As Object
        Private _silent As Boolean

        Public Event EditValueChanged As EventHandler

        ' Mono's ComboBox draws no text for Thai items, so the items are drawn here.
        Public Sub New()
            _properties.Owner = Me
            DrawMode = DrawMode.OwnerDrawFixed
        End Sub

        Protected Overrides Sub OnDrawItem(ByVal e As DrawItemEventArgs)
            e.DrawBackground()
            If e.Index >= 0 Then TextRenderer.DrawText(e.Graphics, GetItemText(Items(e.Index)), e.Font, e.Bounds, e.ForeColor, TextFormatFlags.Left Or TextFormatFlags.VerticalCenter)
            e.DrawFocusRectangle()
            MyBase.OnDrawItem(e)
        End Sub

        Public ReadOnly Property Properties As RepositoryItemComboBox
            Get
                Return _properties
            End Get
        End Property

        Public Property EnterMoveNextControl As Boolean
        Public Property SuperTip As SuperToolTip

        Public Property EditValue As Object
            Get
                Return _editValue
            End Get
            Set(ByVal value As Object)
                _editValue = value
                ShowValue()
                ' As in TextEdit, this is raised on every set, even of an equal value, unlike
                ' DevExpress, which raises it only on a change.
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Private Sub ShowValue()
            Dim i As Integer = If(_editValue Is Nothing, -1, Items.IndexOf(_editValue))
            If i >= 0 Then
                SelectedIndex = i
            ElseIf DropDownStyle <> ComboBoxStyle.DropDownList Then
                Text = If(_editValue Is Nothing, "", _editValue.ToString())
            Else
                SelectedIndex = -1
            End If
        End Sub

        ' Called from Properties.EndInit, when the designer has set the items and the style; the
        ' designer's value is shown without raising SelectedIndexChanged.
        Friend Sub PropertiesReady()
            _silent = True
            ' Every TextEditStyle other than Standard becomes DropDownList, so DisableTextEditor
            ' and HideTextEditor look and behave the same here, whereas DevExpress treats them
            ' differently.
            If Properties.TextEditStyle <> TextEditStyles.Standard Then DropDownStyle = ComboBoxStyle.DropDownList
            ShowValue()
            _silent = False
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
            If SelectedIndex >= 0 Then _editValue = SelectedItem
            If _silent Then Return
            MyBase.OnSelectedIndexChanged(e)
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            If SelectedIndex < 0 AndAlso DropDownStyle <> ComboBoxStyle.DropDownList AndAlso Focused Then _editValue = Text
            MyBase.OnTextChanged(e)
        End Sub

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If EnterMoveNextControl AndAlso e.KeyCode = Keys.Enter AndAlso Not DroppedDown Then
                Dim f As Form = FindForm()
                If f IsNot Nothing Then f.SelectNextControl(Me, True, True, True, True)
            End If
        End Sub
    End Class

    Public Class SpinEdit
        Inherits NumericUpDown

        Private ReadOnly _properties As New RepositoryItemSpinEdit()

        Public Sub New()
            _properties.Owner = Me
            ' A value outside these bounds makes NumericUpDown throw, whereas a DevExpress
            ' SpinEdit is unbounded while its MinValue and MaxValue are both 0.
            Minimum = -999999999
            Maximum = 999999999
        End Sub

        Public ReadOnly Property Properties As RepositoryItemSpinEdit
            Get
                Return _properties
            End Get
        End Property

        Public Property EditValue As Object
            Get
                Return Value
            End Get
            Set(ByVal v As Object)
                Value = If(v Is Nothing OrElse IsDBNull(v), 0D, Convert.ToDecimal(v))
            End Set
        End Property
    End Class

    Public Class CheckEdit
        Inherits CheckBox

        Private ReadOnly _properties As New RepositoryItemCheckEdit()

        Public Sub New()
            _properties.Owner = Me
        End Sub

        Public ReadOnly Property Properties As RepositoryItemCheckEdit
            Get
                Return _properties
            End Get
        End Property

        Public Property SuperTip As SuperToolTip

        ' Mono's CheckBox raises CheckStateChanged only when CheckState itself is set, not when
        ' Checked is set or the box is clicked: raise it once for every change of state.
        Private raisedState As CheckState = CheckState.Unchecked

        Protected Overrides Sub OnCheckedChanged(ByVal e As EventArgs)
            MyBase.OnCheckedChanged(e)
            OnCheckStateChanged(e)
        End Sub

        Protected Overrides Sub OnCheckStateChanged(ByVal e As EventArgs)
            If CheckState = raisedState Then Return
            raisedState = CheckState
            MyBase.OnCheckStateChanged(e)
        End Sub

        Public Property EditValue As Object
            Get
                Return If(Checked, Properties.ValueChecked, Properties.ValueUnchecked)
            End Get
            Set(ByVal value As Object)
                ' Any value that is neither ValueChecked nor a Boolean unchecks the box, so the
                ' indeterminate state is never reached through EditValue, whereas DevExpress sets
                ' the grayed state for ValueGrayed.
                If value IsNot Nothing AndAlso Properties.ValueChecked IsNot Nothing AndAlso value.Equals(Properties.ValueChecked) Then
                    Checked = True
                ElseIf TypeOf value Is Boolean Then
                    Checked = CBool(value)
                Else
                    Checked = False
                End If
            End Set
        End Property
    End Class

    Public Class PictureEdit
        Inherits PictureBox

        Private ReadOnly _properties As New RepositoryItemPictureEdit()

        Public Sub New()
            _properties.Owner = Me
            BorderStyle = BorderStyle.Fixed3D
            SizeMode = PictureBoxSizeMode.Zoom
        End Sub

        Public ReadOnly Property Properties As RepositoryItemPictureEdit
            Get
                Return _properties
            End Get
        End Property

        Public Property SuperTip As SuperToolTip

        ' An Image, or the bytes of one.
        Public Property EditValue As Object
            Get
                Return Image
            End Get
            Set(ByVal value As Object)
                If TypeOf value Is Byte() Then
                    Image = Image.FromStream(New IO.MemoryStream(CType(value, Byte())))
                ElseIf TypeOf value Is Image Then
                    Image = CType(value, Image)
                Else
                    Image = Nothing
                End If
            End Set
        End Property
    End Class

    Public Class ListBoxControl
        Inherits ListBox
        Implements ISupportInitialize

        Public Sub New()
            Appearance = New AppearanceObject(Me)
        End Sub

        Public ReadOnly Property Appearance As AppearanceObject
        ''' <summary>
        ''' HotTrackItems is kept but has no effect; DevExpress highlights the item under the mouse
        ''' when it is set.
        ''' </summary>
        Public Property HotTrackItems As Boolean

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class ProgressBarControl
        Inherits ProgressBar

        Private ReadOnly _properties As New RepositoryItemProgressBar()

        Public Sub New()
            _properties.Owner = Me
        End Sub

        Public ReadOnly Property Properties As RepositoryItemProgressBar
            Get
                Return _properties
            End Get
        End Property
    End Class

    Public Class LabelControl
        Inherits Label

        Private _autoSizeMode As LabelAutoSizeMode

        Public Sub New()
            Appearance = New AppearanceObject(Me)
            AutoSize = True
        End Sub

        Public ReadOnly Property Appearance As AppearanceObject

        Public Shadows Property AutoSizeMode As LabelAutoSizeMode
            Get
                Return _autoSizeMode
            End Get
            Set(ByVal value As LabelAutoSizeMode)
                _autoSizeMode = value
                ' Vertical turns AutoSize off, so the label keeps its designer size, whereas a
                ' DevExpress LabelControl set to Vertical wraps its text and grows in height.
                AutoSize = (value = LabelAutoSizeMode.Default OrElse value = LabelAutoSizeMode.Horizontal)
            End Set
        End Property
    End Class

    Public Class SimpleButton
        Inherits Button

        Public Sub New()
            Appearance = New AppearanceObject(Me)
            ImageAlign = ContentAlignment.MiddleLeft
            TextImageRelation = TextImageRelation.ImageBeforeText
        End Sub

        Public ReadOnly Property Appearance As AppearanceObject
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel()
        ''' <summary>
        ''' As in TextEdit, ToolTip and SuperTip are stored but never shown on hover, unlike
        ''' DevExpress.
        ''' </summary>
        Public Property ToolTip As String = ""
        Public Property SuperTip As SuperToolTip
    End Class

    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize

        Public Sub New()
            BorderStyle = BorderStyle.FixedSingle
            Appearance = New AppearanceObject(Me)
        End Sub

        Public ReadOnly Property Appearance As AppearanceObject

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class GroupControl
        Inherits GroupBox
        Implements ISupportInitialize

        Private _caption As String = ""
        Private _showCaption As Boolean = True

        Public Sub New()
            AppearanceCaption = New AppearanceObject()
        End Sub

        Public ReadOnly Property AppearanceCaption As AppearanceObject

        Public Property ShowCaption As Boolean
            Get
                Return _showCaption
            End Get
            Set(ByVal value As Boolean)
                _showCaption = value
                MyBase.Text = If(value, _caption, "")
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Return _caption
            End Get
            Set(ByVal value As String)
                _caption = value
                MyBase.Text = If(_showCaption, value, "")
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ' The caption font becomes the whole GroupBox's Font, so child controls that inherit
            ' it change too, whereas DevExpress applies AppearanceCaption to the caption only.
            If AppearanceCaption.Options.UseFont AndAlso AppearanceCaption.Font IsNot Nothing Then Font = AppearanceCaption.Font
        End Sub
    End Class

    ' Panel1 and Panel2 are panels filling the SplitContainer's two halves.
    Public Class SplitContainerControl
        Inherits SplitContainer

        Private _position As Integer = -1

        Public Sub New()
            Panel1 = New SplitGroupPanel(Me)
            Panel2 = New SplitGroupPanel(Me)
            MyBase.Panel1.Controls.Add(Panel1)
            MyBase.Panel2.Controls.Add(Panel2)
            Orientation = Orientation.Vertical
        End Sub

        Public Shadows ReadOnly Property Panel1 As SplitGroupPanel
        Public Shadows ReadOnly Property Panel2 As SplitGroupPanel

        ' True: the panels side by side; False: one above the other.
        Public Property Horizontal As Boolean
            Get
                Return Orientation = Orientation.Vertical
            End Get
            Set(ByVal value As Boolean)
                Orientation = If(value, Orientation.Vertical, Orientation.Horizontal)
            End Set
        End Property

        Public Property SplitterPosition As Integer
            Get
                Return SplitterDistance
            End Get
            Set(ByVal value As Integer)
                _position = value
                ApplyLayout()
            End Set
        End Property

        ' Sizes are applied once they fit, since the designer sets them before the control's size.
        Friend Sub ApplyLayout()
            If Panel1 Is Nothing Then Return
            Dim total As Integer = If(Orientation = Orientation.Vertical, Width, Height)
            ' Only Panel1.MinSize is applied; a MinSize set on Panel2 is stored but never reaches
            ' Panel2MinSize, whereas DevExpress keeps both panels at their minimum sizes. Sizes
            ' that do not fit yet, or that SplitContainer rejects, are dropped silently and tried
            ' again on the next resize.
            If Panel1.MinSize > 0 AndAlso Panel1.MinSize + Panel2MinSize + SplitterWidth < total Then
                Try
                    Panel1MinSize = Panel1.MinSize
                Catch ex As Exception
                End Try
            End If
            If _position >= 0 AndAlso _position + Panel2MinSize + SplitterWidth < total Then
                Try
                    SplitterDistance = _position
                Catch ex As Exception
                End Try
            End If
        End Sub

        Protected Overrides Sub OnSizeChanged(ByVal e As EventArgs)
            MyBase.OnSizeChanged(e)
            ApplyLayout()
        End Sub
    End Class

    Public Class SplitGroupPanel
        Inherits Panel

        Private ReadOnly _owner As SplitContainerControl
        Private _minSize As Integer

        Public Sub New(ByVal owner As SplitContainerControl)
            _owner = owner
            Dock = DockStyle.Fill
        End Sub

        Public Property MinSize As Integer
            Get
                Return _minSize
            End Get
            Set(ByVal value As Integer)
                _minSize = value
                _owner.ApplyLayout()
            End Set
        End Property
    End Class

End Namespace
