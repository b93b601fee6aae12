' Stand-in for DevExpress, written from the project's calls.
' DevExpress.XtraTab on TabControl/TabPage, and DevExpress.XtraTabbedMdi (holds its MdiParent only).
Imports System.ComponentModel
Imports DevExpress.Utils

Namespace DevExpress.XtraTab

    Public Class PageAppearance
        Public ReadOnly Property Header As New AppearanceObject()
        Public ReadOnly Property HeaderActive As New AppearanceObject()
        Public ReadOnly Property HeaderHotTracked As New AppearanceObject()
    End Class

    Public Class TabPageChangedEventArgs
        Inherits EventArgs

        Public Sub New(ByVal prevPage As XtraTabPage, ByVal page As XtraTabPage)
            Me.PrevPage = prevPage
            Me.Page = page
        End Sub

        Public ReadOnly Property PrevPage As XtraTabPage
        Public ReadOnly Property Page As XtraTabPage
    End Class

    Public Delegate Sub TabPageChangedEventHandler(ByVal sender As Object, ByVal e As TabPageChangedEventArgs)

    ' SelectedPageChanged is raised when the user or the code switches pages, not while the
    ' designer code runs (between BeginInit and EndInit).
    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize

        Private _initializing As Boolean
        Private _pending As XtraTabPage
        Private _prev As XtraTabPage

        Public Event SelectedPageChanged As TabPageChangedEventHandler

        Public ReadOnly Property AppearancePage As New PageAppearance()

        Public Property SelectedTabPage As XtraTabPage
            Get
                Return TryCast(SelectedTab, XtraTabPage)
            End Get
            Set(ByVal value As XtraTabPage)
                If value IsNot Nothing AndAlso Not TabPages.Contains(value) Then
                    _pending = value
                Else
                    SelectedTab = value
                End If
            End Set
        End Property

        Public Property SelectedTabPageIndex As Integer
            Get
                Return SelectedIndex
            End Get
            Set(ByVal value As Integer)
                SelectedIndex = value
            End Set
        End Property

        Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            If _initializing Then Return
            Dim page As XtraTabPage = SelectedTabPage
            If page Is _prev Then Return
            Dim prev As XtraTabPage = _prev
            _prev = page
            RaiseEvent SelectedPageChanged(Me, New TabPageChangedEventArgs(prev, page))
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If _pending IsNot Nothing AndAlso TabPages.Contains(_pending) Then SelectedTab = _pending
            _pending = Nothing
            _prev = SelectedTabPage
            _initializing = False
        End Sub
    End Class

    ' PageVisible = False takes the page out of its tab control; True puts it back.
    Public Class XtraTabPage
        Inherits TabPage

        Private _pageVisible As Boolean = True
        Private _tabs As TabControl
        Private _index As Integer

        Public Property PageVisible As Boolean
            Get
                Return _pageVisible
            End Get
            Set(ByVal value As Boolean)
                ' A hidden page leaves TabPages here, so the counts and indexes of the pages after
                ' it shift until it is shown again; in DevExpress a hidden page stays in TabPages
                ' and only its header is hidden.
                If value = _pageVisible Then Return
                _pageVisible = value
                If Not value AndAlso TypeOf Parent Is TabControl Then
                    _tabs = CType(Parent, TabControl)
                    _index = _tabs.TabPages.IndexOf(Me)
                    _tabs.TabPages.Remove(Me)
                ElseIf value AndAlso _tabs IsNot Nothing AndAlso Not _tabs.TabPages.Contains(Me) Then
                    _tabs.TabPages.Insert(Math.Min(_index, _tabs.TabPages.Count), Me)
                End If
            End Set
        End Property
    End Class

End Namespace

Namespace DevExpress.XtraTabbedMdi

    Public Class XtraTabbedMdiManager
        Inherits Component
        Implements ISupportInitialize

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        ''' <summary>
        ''' MdiParent is only stored here, and nothing becomes a tab; the DevExpress manager shows
        ''' the MDI child forms of this parent as tabs.
        ''' </summary>
        Public Property MdiParent As Form

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
