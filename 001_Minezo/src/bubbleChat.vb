''' <summary>
''' Custom-painted control that draws a chat bubble: a filled rectangle holding a bold header with
''' the sender string above the control's Text. OnPaint measures both strings and takes the wider
''' one plus 30 pixels as the bubble width. With Orientation Left it fills with BackBrushLeft;
''' otherwise it fills with BackBrushRight and shifts 30 pixels right. The bubble always spans the
''' client height minus top and bottom padding. The constructor turns on user painting, double
''' buffering and redraw on resize, but the property setters only store values and do not repaint.
''' Example: text 120 wide and header 150 wide give a 180-pixel bubble.
''' </summary>
Public Class bubbleChat
    Public Enum LeftRight
        Left = 0
        Right = 1
    End Enum

    Private _Orientation As LeftRight
    Public Property Orientation() As LeftRight
        Get
            Return _Orientation
        End Get
        Set(ByVal value As LeftRight)
            _Orientation = value
        End Set
    End Property

    Private _BackBrushLeft As Brush
    Public Property BackBrushLeft() As Brush
        Get
            Return _BackBrushLeft
        End Get
        Set(ByVal value As Brush)
            _BackBrushLeft = value
        End Set
    End Property

    Private _BackBrushRight As Brush
    Public Property BackBrushRight() As Brush
        Get
            Return _BackBrushRight
        End Get
        Set(ByVal value As Brush)
            _BackBrushRight = value
        End Set
    End Property



    Private _sender As String
    Public Property sender() As String
        Get
            Return _sender
        End Get
        Set(ByVal value As String)
            _sender = value
        End Set
    End Property

    Private _senderIDX As Integer
    Public Property senderIDX() As Integer
        Get
            Return _senderIDX
        End Get
        Set(ByVal value As Integer)
            _senderIDX = value
        End Set
    End Property

    Dim fheader As New Font("Arial", 10, FontStyle.Bold)

    Public Sub New()
        InitializeComponent()
        Me.SetStyle(ControlStyles.ResizeRedraw, True)
        Me.SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        Me.SetStyle(ControlStyles.UserPaint, True)
        BackBrushLeft = Brushes.DodgerBlue
        BackBrushRight = Brushes.LightSeaGreen
        Orientation = LeftRight.Left
        Padding = New Padding(2)
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        MyBase.OnPaint(e)
        e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
        Dim TextSize As SizeF = e.Graphics.MeasureString(Text, Font)
        Dim HeaderSize As SizeF = e.Graphics.MeasureString(sender, fheader)

        If HeaderSize.Width > TextSize.Width Then
            TextSize.Width = HeaderSize.Width
        End If

        Dim Back As Rectangle
        If Orientation = LeftRight.Left Then
            Back = New Rectangle(ClientRectangle.Left + Padding.Left, ClientRectangle.Top + Padding.Top, CInt(TextSize.Width + 30), ClientRectangle.Height - Padding.Bottom - Padding.Top)
            e.Graphics.FillRectangle(BackBrushLeft, Back)
        Else
            Back = New Rectangle(ClientRectangle.Left + Padding.Left + 30, ClientRectangle.Top + Padding.Top, CInt(TextSize.Width + 30), ClientRectangle.Height - Padding.Bottom - Padding.Top)
            e.Graphics.FillRectangle(BackBrushRight, Back)
        End If
        Dim TextPoint As New Point(Back.Left + 5, CInt(ClientSize.Height / 2 - TextSize.Height / 2))
        Dim TextPointsender As New Point(Back.Left + 5, CInt(ClientSize.Height / 2 - TextSize.Height - 8))
        e.Graphics.DrawString(sender, fheader, Brushes.LightCoral, TextPointsender)
        e.Graphics.DrawString(Text, Font, Brushes.White, TextPoint)
    End Sub

End Class
