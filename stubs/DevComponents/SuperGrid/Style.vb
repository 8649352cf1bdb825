' Stand-in for the DevComponents SuperGrid control: the visual style classes the designers set.
' Plain values; the grid applies alignment, wrap, font, back and text colour to its view.
Namespace DevComponents.DotNetBar.SuperGrid.Style

    ''' <summary>
    ''' Plain holders for the visual style settings that designer code assigns: alignment, tri-state
    ''' and fill enums, colour and thickness value classes, and CellVisualStyle, which
    ''' CellVisualStyles groups per state (default, mouse-over, selected and so on) and
    ''' DefaultVisualStyles groups per grid element. Each state style and each element style, along
    ''' with each style's Background and BorderColor, is created up front, so nested values can be
    ''' set directly; Background.Color reads and writes Color1, and RowHeaderStyle is created on
    ''' first read.
    ''' </summary>
    Public Enum Alignment
        NotSet
        TopLeft
        TopCenter
        TopRight
        MiddleLeft
        MiddleCenter
        MiddleRight
        BottomLeft
        BottomCenter
        BottomRight
        Near
        Center
        Far
    End Enum

    Public Enum Tbool
        NotSet
        [True]
        [False]
    End Enum

    Public Enum BackFillType
        None
        Angle
        Center
        HorizontalCenter
        VerticalCenter
        ForwardDiagonal
        BackwardDiagonal
        Radial
    End Enum

    Public Class Background
        Public Sub New()
        End Sub
        Public Sub New(color As Color)
            Me.Color = color
        End Sub
        Public Sub New(color1 As Color, color2 As Color)
            Me.Color = color1
            Me.Color2 = color2
        End Sub
        Public Sub New(color1 As Color, color2 As Color, gradientAngle As Integer)
            Me.New(color1, color2)
            Me.GradientAngle = gradientAngle
        End Sub
        Public Property Color1 As Color = Color.Empty
        Public Property Color2 As Color = Color.Empty
        Public Property Color As Color
            Get
                Return Color1
            End Get
            Set(value As Color)
                Color1 = value
            End Set
        End Property
        Public Property GradientAngle As Integer
        Public Property BackFillType As BackFillType
        Public ReadOnly Property IsEmpty As Boolean
            Get
                Return Color.IsEmpty AndAlso Color2.IsEmpty
            End Get
        End Property
    End Class

    Public Class BorderColor
        Public Sub New()
        End Sub
        Public Sub New(color As Color)
            Me.New(color, color, color, color)
        End Sub
        Public Sub New(left As Color, top As Color, right As Color, bottom As Color)
            Me.Left = left : Me.Top = top : Me.Right = right : Me.Bottom = bottom
        End Sub
        Public Property Left As Color
        Public Property Top As Color
        Public Property Right As Color
        Public Property Bottom As Color
    End Class

    Public Class Thickness
        Public Sub New(all As Integer)
            Me.New(all, all, all, all)
        End Sub
        Public Sub New(left As Integer, top As Integer, right As Integer, bottom As Integer)
            Me.Left = left : Me.Top = top : Me.Right = right : Me.Bottom = bottom
        End Sub
        Public Property Left As Integer
        Public Property Top As Integer
        Public Property Right As Integer
        Public Property Bottom As Integer
    End Class

    ''' <summary>One style, used for cells, rows, headers, captions and the panel alike.</summary>
    Public Class CellVisualStyle
        Public Property Alignment As Alignment
        Public Property TextAlignment As Alignment
        Public Property AllowWrap As Tbool
        Public Property Background As New Background()
        Public Property BorderColor As New BorderColor()
        Public Property BorderThickness As Thickness
        Public Property Font As Font
        Public Property TextColor As Color = Color.Empty
        Public Property Image As Image
        Public Property ImageAlignment As Alignment
        Public Property Padding As Padding
        Public Property Margin As Padding
        Public Property RowHeaderStyle As CellVisualStyle
            Get
                If _rowHeader Is Nothing Then _rowHeader = New CellVisualStyle
                Return _rowHeader
            End Get
            Set(value As CellVisualStyle)
                _rowHeader = value
            End Set
        End Property
        Private _rowHeader As CellVisualStyle
    End Class

    ''' <summary>The styles of one element in its states.</summary>
    Public Class CellVisualStyles
        Public Property [Default] As New CellVisualStyle()
        Public Property MouseOver As New CellVisualStyle()
        Public Property Selected As New CellVisualStyle()
        Public Property SelectedMouseOver As New CellVisualStyle()
        Public Property [ReadOnly] As New CellVisualStyle()
        Public Property Empty As New CellVisualStyle()
        Public Property NotSelectable As New CellVisualStyle()
    End Class

    Public Class DefaultVisualStyles
        Public Property CellStyles As New CellVisualStyles()
        Public Property RowStyles As New CellVisualStyles()
        Public Property AlternateRowCellStyles As New CellVisualStyles()
        Public Property AlternateColumnCellStyles As New CellVisualStyles()
        Public Property ColumnHeaderStyles As New CellVisualStyles()
        Public Property ColumnHeaderRowStyles As New CellVisualStyles()
        Public Property FilterColumnHeaderStyles As New CellVisualStyles()
        Public Property HeaderStyles As New CellVisualStyles()
        Public Property CaptionStyles As New CellVisualStyles()
        Public Property TitleStyles As New CellVisualStyles()
        Public Property FooterStyles As New CellVisualStyles()
        Public Property GroupHeaderStyles As New CellVisualStyles()
        Public Property GroupByStyles As New CellVisualStyles()
        Public Property GridPanelStyle As New CellVisualStyle()
    End Class
End Namespace
