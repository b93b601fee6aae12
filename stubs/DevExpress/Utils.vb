' Stand-in for DevExpress, written from the project's calls.
' DevExpress.Utils, DevExpress.Data and DevExpress.LookAndFeel: value holders. An AppearanceObject
' that belongs to a control (Owner) applies its font, colours and alignment to it.
Namespace DevExpress.Utils

    Public Enum HorzAlignment
        [Default]
        Near
        Center
        Far
    End Enum

    Public Enum VertAlignment
        [Default]
        Top
        Center
        Bottom
    End Enum

    Public Enum WordWrap
        [Default]
        Wrap
        NoWrap
    End Enum

    Public Enum FormatType
        None
        Numeric
        DateTime
        Custom
    End Enum

    Public Class FormatInfo
        Public Property FormatType As FormatType = FormatType.None
        Public Property FormatString As String = ""
    End Class

    Public Class TextOptions
        Private ReadOnly _owner As AppearanceObject
        Private _h As HorzAlignment
        Private _v As VertAlignment
        Private _w As WordWrap

        Public Sub New(ByVal owner As AppearanceObject)
            _owner = owner
        End Sub

        Public Property HAlignment As HorzAlignment
            Get
                Return _h
            End Get
            Set(ByVal value As HorzAlignment)
                _h = value
                _owner.Changed()
            End Set
        End Property

        Public Property VAlignment As VertAlignment
            Get
                Return _v
            End Get
            Set(ByVal value As VertAlignment)
                _v = value
                _owner.Changed()
            End Set
        End Property

        Public Property WordWrap As WordWrap
            Get
                Return _w
            End Get
            Set(ByVal value As WordWrap)
                ' WordWrap is stored without calling Changed, so it never reaches the owning
                ' control; DevExpress wraps the text according to it.
                _w = value
            End Set
        End Property
    End Class

    Public Class AppearanceOptions
        Private ReadOnly _owner As AppearanceObject
        Private _font, _fore, _back, _text As Boolean

        Public Sub New(ByVal owner As AppearanceObject)
            _owner = owner
        End Sub

        Public Property UseFont As Boolean
            Get
                Return _font
            End Get
            Set(ByVal value As Boolean)
                _font = value
                _owner.Changed()
            End Set
        End Property

        Public Property UseForeColor As Boolean
            Get
                Return _fore
            End Get
            Set(ByVal value As Boolean)
                _fore = value
                _owner.Changed()
            End Set
        End Property

        Public Property UseBackColor As Boolean
            Get
                Return _back
            End Get
            Set(ByVal value As Boolean)
                _back = value
                _owner.Changed()
            End Set
        End Property

        Public Property UseTextOptions As Boolean
            Get
                Return _text
            End Get
            Set(ByVal value As Boolean)
                _text = value
                _owner.Changed()
            End Set
        End Property

        Public Property UseImage As Boolean
    End Class

    Public Class AppearanceObject
        Private _font As Font
        Private _fore As Color = Color.Empty
        Private _back As Color = Color.Empty

        ' The control this appearance paints, if any; Nothing for appearances that only hold values.
        Friend Owner As Control

        Public Sub New()
            Options = New AppearanceOptions(Me)
            TextOptions = New TextOptions(Me)
        End Sub

        Public Sub New(ByVal owner As Control)
            Me.New()
            Me.Owner = owner
        End Sub

        Public ReadOnly Property Options As AppearanceOptions
        Public ReadOnly Property TextOptions As TextOptions
        Public Property Image As Image

        Public Property Font As Font
            Get
                Return _font
            End Get
            Set(ByVal value As Font)
                _font = value
                Changed()
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return _fore
            End Get
            Set(ByVal value As Color)
                _fore = value
                Changed()
            End Set
        End Property

        Public Property BackColor As Color
            Get
                Return _back
            End Get
            Set(ByVal value As Color)
                _back = value
                Changed()
            End Set
        End Property

        ''' <summary>
        ''' The font and colours reach the control only while their Use option is on; DevExpress
        ''' turns that option on by itself when the font or colour is set, so code that only sets
        ''' ForeColor shows no change here.
        ''' </summary>
        Friend Sub Changed()
            If Owner Is Nothing Then Return
            If Options.UseFont AndAlso _font IsNot Nothing Then Owner.Font = _font
            If Options.UseForeColor AndAlso Not _fore.IsEmpty Then Owner.ForeColor = _fore
            If Options.UseBackColor AndAlso Not _back.IsEmpty Then Owner.BackColor = _back
            If Options.UseTextOptions Then
                Dim col As Integer = 0
                If TextOptions.HAlignment = HorzAlignment.Center Then col = 1
                If TextOptions.HAlignment = HorzAlignment.Far Then col = 2
                If TypeOf Owner Is TextBox Then
                    Dim h() As HorizontalAlignment = {HorizontalAlignment.Left, HorizontalAlignment.Center, HorizontalAlignment.Right}
                    CType(Owner, TextBox).TextAlign = h(col)
                ElseIf TypeOf Owner Is Label Then
                    Dim row As Integer = 0
                    If TextOptions.VAlignment = VertAlignment.Center Then row = 1
                    If TextOptions.VAlignment = VertAlignment.Bottom Then row = 2
                    Dim a() As ContentAlignment = {ContentAlignment.TopLeft, ContentAlignment.TopCenter, ContentAlignment.TopRight,
                        ContentAlignment.MiddleLeft, ContentAlignment.MiddleCenter, ContentAlignment.MiddleRight,
                        ContentAlignment.BottomLeft, ContentAlignment.BottomCenter, ContentAlignment.BottomRight}
                    CType(Owner, Label).TextAlign = a(row * 3 + col)
                End If
            End If
        End Sub
    End Class

    Public Class ToolTipItem
        Public Property Text As String = ""
        Public Property Image As Image
        Public ReadOnly Property Appearance As New AppearanceObject()
    End Class

    Public Class SuperToolTip
        Public ReadOnly Property Items As New List(Of ToolTipItem)
        Public ReadOnly Property Appearance As New AppearanceObject()
    End Class

End Namespace

Namespace DevExpress.Data
    Public Enum ColumnSortOrder
        None
        Ascending
        Descending
    End Enum
End Namespace

Namespace DevExpress.LookAndFeel

    Public Class UserLookAndFeel
        Public Property SkinName As String = ""
    End Class

    Public Class DefaultLookAndFeel
        Inherits System.ComponentModel.Component

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub

        ''' <summary>
        ''' The skin named here is only stored and restyles nothing; DevExpress paints the
        ''' application's controls with the skin that the default look and feel names.
        ''' </summary>
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel()
    End Class

End Namespace
