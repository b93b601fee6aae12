Imports DevExpress.XtraEditors

Public Class imageView

    Dim myImage As Image
    Dim imgWidth As Integer
    Dim imgHeight As Integer

    ''' <summary>
    ''' This only stores the values, and Load applies them. The w and h values size PictureEdit1,
    ''' while the image's own size sets the form size, and the form is centered by that size.
    ''' </summary>
    Public Sub New(ByVal headerText As String, ByVal inImg As Image, ByVal w As Integer, ByVal h As Integer)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        Me.Icon = mainMenu.Icon
        Me.Text = headerText
        myImage = inImg
        imgWidth = w
        imgHeight = h
    End Sub

    Private Sub imageView_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.PictureEdit1.Image = myImage
        Me.Width = imgWidth + 4
        Me.Height = imgHeight + 20
        PictureEdit1.Width = imgWidth
        PictureEdit1.Height = imgHeight
        ' WorkingArea excludes the taskbar, so images larger than it get a fixed size with
        ' scrolling.
        If myImage.Width > My.Computer.Screen.WorkingArea.Width Then
            Me.Width = 1000
            Me.AutoScroll = True
            Me.panel.AutoScroll = True
        Else
            Me.Width = myImage.Width + 4
            Me.AutoScroll = False
            Me.panel.AutoScroll = False
        End If

        If myImage.Height > My.Computer.Screen.WorkingArea.Height Then
            Me.Height = 770
            Me.AutoScroll = True
            Me.panel.AutoScroll = True
        Else
            Me.Height = myImage.Height + 20
            Me.AutoScroll = myImage.Width > My.Computer.Screen.WorkingArea.Width
            Me.panel.AutoScroll = Me.AutoScroll
        End If

        ' For example, a working area 1920 wide with a form 500 wide gives x = 710.
        Dim xPOS As Integer = CInt(My.Computer.Screen.WorkingArea.Width / 2 - Me.Width / 2)
        Dim yPOS As Integer = CInt(My.Computer.Screen.WorkingArea.Height / 2 - Me.Height / 2)
        Me.Location = New Point(xPOS, yPOS)
    End Sub
End Class
