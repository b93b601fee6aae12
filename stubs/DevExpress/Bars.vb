' Stand-in for DevExpress, written from the project's calls.
' DevExpress.XtraBars: at EndInit the BarManager turns each visible bar that has links into a
' MenuStrip on its Form; each BarItem becomes a menu item showing its Caption, following its
' Enabled and Visibility, and raising ItemClick when clicked.
Imports System.ComponentModel
Imports DevExpress.Utils

Namespace DevExpress.XtraBars

    Public Enum BarDockStyle
        None
        Left
        Top
        Right
        Bottom
        Standalone
    End Enum

    <Flags()>
    Public Enum BarCanDockStyle
        Floating = 1
        Left = 2
        Top = 4
        Right = 8
        Bottom = 16
        Standalone = 32
        All = 63
    End Enum

    Public Enum BarItemVisibility
        Always
        Never
        OnlyInCustomizing
        OnlyInRuntime
    End Enum

    Public Class ItemClickEventArgs
        Inherits EventArgs

        Public Sub New(ByVal item As BarItem, ByVal link As Object)
            Me.Item = item
            Me.Link = link
        End Sub

        Public ReadOnly Property Item As BarItem
        Public ReadOnly Property Link As Object
    End Class

    Public Delegate Sub ItemClickEventHandler(ByVal sender As Object, ByVal e As ItemClickEventArgs)

    Public Class LinkPersistInfo
        Public Sub New(ByVal item As BarItem)
            Me.Item = item
        End Sub

        Public Sub New(ByVal item As BarItem, ByVal beginGroup As Boolean)
            Me.Item = item
            Me.BeginGroup = beginGroup
        End Sub

        Public Property Item As BarItem
        Public Property BeginGroup As Boolean
    End Class

    Public Class LinksInfo
        Inherits List(Of LinkPersistInfo)
    End Class

    Public Class BarItem
        Inherits Component

        Private _caption As String = ""
        Private _enabled As Boolean = True
        Private _visibility As BarItemVisibility = BarItemVisibility.Always
        Private ReadOnly _menuItems As New List(Of ToolStripMenuItem)

        Public Event ItemClick As ItemClickEventHandler

        Public Property Id As Integer
        Public Property Name As String = ""
        ''' <summary>
        ''' SuperTip is only stored here and never shown, unlike DevExpress, which shows it as the
        ''' item's tooltip.
        ''' </summary>
        Public Property SuperTip As SuperToolTip

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(ByVal value As String)
                _caption = value
                Update()
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(ByVal value As Boolean)
                _enabled = value
                Update()
            End Set
        End Property

        Public Property Visibility As BarItemVisibility
            Get
                Return _visibility
            End Get
            Set(ByVal value As BarItemVisibility)
                _visibility = value
                Update()
            End Set
        End Property

        ' Makes the menu item that shows this bar item.
        Friend Overridable Function MakeMenuItem() As ToolStripMenuItem
            Dim mi As New ToolStripMenuItem(_caption)
            ' Link is the clicked ToolStripMenuItem here, where DevExpress passes the BarItemLink
            ' that was clicked.
            AddHandler mi.Click, Sub(s, e) RaiseEvent ItemClick(Me, New ItemClickEventArgs(Me, mi))
            _menuItems.Add(mi)
            Update()
            Return mi
        End Function

        Private Sub Update()
            For Each mi As ToolStripMenuItem In _menuItems
                mi.Text = _caption
                mi.Enabled = _enabled
                mi.Available = (_visibility = BarItemVisibility.Always OrElse _visibility = BarItemVisibility.OnlyInRuntime)
            Next
        End Sub
    End Class

    Public Class BarButtonItem
        Inherits BarItem
    End Class

    Public Class BarSubItem
        Inherits BarItem

        Public ReadOnly Property LinksPersistInfo As New LinksInfo()

        Friend Overrides Function MakeMenuItem() As ToolStripMenuItem
            Dim mi As ToolStripMenuItem = MyBase.MakeMenuItem()
            For Each link As LinkPersistInfo In LinksPersistInfo
                If link.BeginGroup AndAlso mi.DropDownItems.Count > 0 Then mi.DropDownItems.Add(New ToolStripSeparator())
                mi.DropDownItems.Add(link.Item.MakeMenuItem())
            Next
            Return mi
        End Function
    End Class

    Public Class BarOptions
        Public Property MultiLine As Boolean
        Public Property UseWholeRow As Boolean
        Public Property AllowQuickCustomization As Boolean = True
        Public Property DrawDragBorder As Boolean = True
    End Class

    Public Class Bar
        Public Property BarName As String = ""
        Public Property Text As String = ""
        Public Property DockCol As Integer
        Public Property DockRow As Integer
        Public Property DockStyle As BarDockStyle = BarDockStyle.Top
        Public Property CanDockStyle As BarCanDockStyle = BarCanDockStyle.All
        Public Property Visible As Boolean = True
        Public ReadOnly Property OptionsBar As New BarOptions()
        Public ReadOnly Property LinksPersistInfo As New LinksInfo()
    End Class

    ' The designer's placeholders for the bars' docking areas; the menus are docked on the form.
    Public Class BarDockControl
        Inherits Panel

        Public Sub New()
            Size = Size.Empty
            TabStop = False
        End Sub
    End Class

    Public Class BarManager
        Inherits Component
        Implements ISupportInitialize

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public ReadOnly Property Bars As New List(Of Bar)
        Public ReadOnly Property DockControls As New List(Of BarDockControl)
        Public ReadOnly Property Items As New List(Of BarItem)
        Public Property Form As Control
        Public Property MainMenu As Bar
        Public Property StatusBar As Bar
        Public Property MaxItemId As Integer
        Public Property AllowCustomization As Boolean = True
        Public Property AllowMoveBarOnToolbar As Boolean = True
        Public Property AllowQuickCustomization As Boolean = True
        Public Property ShowScreenTipsInToolbars As Boolean = True

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If Form Is Nothing Then Return
            For Each b As Bar In Bars
                ' Bars become menus only here, once, so bars, links and items added after EndInit
                ' never appear; DockRow, DockCol and OptionsBar are ignored, whereas DevExpress
                ' arranges bars by DockRow and DockCol and applies OptionsBar.
                If Not b.Visible OrElse b.LinksPersistInfo.Count = 0 Then Continue For
                Dim strip As New MenuStrip()
                ' Bars docked Left or Right go to the top here, unlike DevExpress, which docks
                ' them at that side of the form.
                strip.Dock = If(b.DockStyle = BarDockStyle.Bottom, DockStyle.Bottom, DockStyle.Top)
                For Each link As LinkPersistInfo In b.LinksPersistInfo
                    If link.BeginGroup AndAlso strip.Items.Count > 0 Then strip.Items.Add(New ToolStripSeparator())
                    strip.Items.Add(link.Item.MakeMenuItem())
                Next
                Form.Controls.Add(strip)
                If b Is MainMenu AndAlso TypeOf Form Is Form Then CType(Form, Form).MainMenuStrip = strip
            Next
        End Sub
    End Class

End Namespace
