' Stand-in for the DevComponents DotNetBar control suite: forms, message box, style manager, tooltips and balloons.
Imports System.ComponentModel

Namespace DevComponents.DotNetBar

    ''' <summary>An Office 2007 styled form: a plain Form.</summary>
    Public Class Office2007Form
        Inherits Form
        Public Property EnableGlass As Boolean = True
        Public Property CaptionFont As Font
        Public Property TitleText As String = ""

        ' Mono's BindingSource.AddNew leaves the position on the old item and its ContainerControl.Validate does not
        ' validate: as on .NET, a navigator's new item becomes current and Validate writes the value of the focused field
        ' and of the controls that hold it (a number input's inner text box holds no binding).
        ' Mono's binding throws on an empty (DBNull) value for a date, check box or list selection, which cuts the list off
        ' from its table; .NET keeps the control's value (no selection), so that is the binding's NullValue; .NET also
        ' turns a Boolean into a CheckState and back, which Mono does not. A formatted binding (the forms make every Text
        ' binding so; Mono's constructor drops the flag) parses an empty text as the empty (DBNull) value of a number or
        ' date column on .NET; Mono converts "" and fails, so the field keeps the focus.
        Protected Overrides Sub OnLoad(e As EventArgs)
            For Each c In Descendants(Me)
                Dim nav = TryCast(c, BindingNavigator)
                If nav?.AddNewItem IsNot Nothing Then AddHandler nav.AddNewItem.Click, Sub() nav.BindingSource?.MoveLast()
                For Each b As Binding In c.DataBindings
                    Dim pd = TypeDescriptor.GetProperties(c)(b.PropertyName)
                    If b.PropertyName = "Text" Then AddHandler b.Parse, Sub(s, a) If "".Equals(a.Value) AndAlso a.DesiredType.IsValueType Then a.Value = DBNull.Value
                    If b.NullValue Is Nothing AndAlso pd IsNot Nothing AndAlso pd.PropertyType.IsValueType Then b.NullValue = pd.GetValue(c)
                    If b.NullValue Is Nothing AndAlso TypeOf c Is ListControl AndAlso b.PropertyName = "SelectedValue" Then b.NullValue = DBNull.Value
                    ' .NET finds a list value as the list's own type (the text "1000" selects the Integer 1000); Mono compares as is.
                    Dim cb = TryCast(c, ComboBox)
                    If cb IsNot Nothing AndAlso b.PropertyName = "SelectedValue" Then
                        AddHandler b.Format, Sub(s, a)
                                                 Dim v = cb.Items.Cast(Of Object)().Select(Function(i) TypeDescriptor.GetProperties(i)(cb.ValueMember)?.GetValue(i)).
                                                     FirstOrDefault(Function(x) x IsNot Nothing AndAlso a.Value IsNot Nothing AndAlso x.ToString() = a.Value.ToString())
                                                 If v IsNot Nothing Then a.Value = v
                                             End Sub
                    End If
                    If pd IsNot Nothing AndAlso pd.PropertyType Is GetType(CheckState) Then
                        AddHandler b.Format, Sub(s, a) If TypeOf a.Value Is Boolean Then a.Value = If(CBool(a.Value), CheckState.Checked, CheckState.Unchecked)
                        AddHandler b.Parse, Sub(s, a) If TypeOf a.Value Is CheckState Then a.Value = CType(a.Value, CheckState) <> CheckState.Unchecked
                    End If
                Next
            Next
            MyBase.OnLoad(e)
        End Sub

        Public Shadows Function Validate() As Boolean
            Dim c As Control = ActiveControl
            While TypeOf c Is ContainerControl AndAlso DirectCast(c, ContainerControl).ActiveControl IsNot Nothing
                c = DirectCast(c, ContainerControl).ActiveControl
            End While
            While c IsNot Nothing
                For Each b As Binding In c.DataBindings
                    b.WriteValue()
                Next
                c = c.Parent
            End While
            Return MyBase.Validate()
        End Function

        ' When a modal dialog closes, Windows gives the focus back to the control that held it; Mono, with no window
        ' manager to activate the owner again, leaves it on no window, so keys reach no field until another form is
        ' activated (a click selects a date or list but does not focus it). The control focused before takes it again.
        Public Overloads Function ShowDialog() As DialogResult
            Dim focused As Control = Application.OpenForms.Cast(Of Form)().SelectMany(AddressOf Descendants).FirstOrDefault(Function(c) c.Focused)
            Dim result As DialogResult = MyBase.ShowDialog()
            focused?.Focus()
            Return result
        End Function

        Private Shared Function Descendants(c As Control) As IEnumerable(Of Control)
            Return c.Controls.Cast(Of Control)().SelectMany(Function(k) {k}.Concat(Descendants(k)))
        End Function
    End Class

    ''' <summary>The form that hosts a RibbonControl.</summary>
    Public Class Office2007RibbonForm
        Inherits Office2007Form
    End Class

    ''' <summary>MessageBox with the Office look: hands on to MessageBox.</summary>
    Public NotInheritable Class MessageBoxEx
        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon) As DialogResult
            Return MessageBox.Show(text, caption, buttons, icon)
        End Function
    End Class

    ''' <summary>Holds the application's visual style (stored only).</summary>
    Public Class StyleManager
        Inherits Component
        Public Shared Property Style As eStyle
        Public Shared Property ColorTint As Color = Color.Empty
        Public Shared Property MetroColorGeneratorParameters As Metro.ColorTables.MetroColorGeneratorParameters
        Public Property ManagerStyle As eStyle
            Get
                Return Style
            End Get
            Set(value As eStyle)
                Style = value
            End Set
        End Property
        Public Property ManagerColorTint As Color
            Get
                Return ColorTint
            End Get
            Set(value As Color)
                ColorTint = value
            End Set
        End Property
        Public Property MetroColorParameters As Metro.ColorTables.MetroColorGeneratorParameters
            Get
                Return MetroColorGeneratorParameters
            End Get
            Set(value As Metro.ColorTables.MetroColorGeneratorParameters)
                MetroColorGeneratorParameters = value
            End Set
        End Property
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
        Public Shared Function IsMetro(s As eStyle) As Boolean
            Return s = eStyle.Metro
        End Function
        Public Shared Sub ChangeStyle(s As eStyle, tint As Color)
            Style = s
            ColorTint = tint
        End Sub
    End Class

    ''' <summary>Header, body and footer of a super tooltip.</summary>
    Public Class SuperTooltipInfo
        Public Property HeaderText As String = ""
        Public Property FooterText As String = ""
        Public Property BodyText As String = ""
        Public Property BodyImage As Image
        Public Property FooterImage As Image
        Public Property Color As eTooltipColor
        Public Sub New()
        End Sub
        Public Sub New(headerText As String, footerText As String, bodyText As String, bodyImage As Image, footerImage As Image, color As eTooltipColor)
            Me.HeaderText = headerText
            Me.FooterText = footerText
            Me.BodyText = bodyText
            Me.BodyImage = bodyImage
            Me.FooterImage = footerImage
            Me.Color = color
        End Sub
        Friend Function Caption() As String
            Return If(HeaderText, "")
        End Function
        Friend Function Body() As String
            Dim t = If(BodyText, "")
            If Not String.IsNullOrEmpty(FooterText) Then t &= vbCrLf & vbCrLf & FooterText
            Return t
        End Function
    End Class

    ''' <summary>Tooltips with header and body for controls, shown by a WinForms ToolTip.</summary>
    Public Class SuperTooltip
        Inherits Component
        Private ReadOnly _tips As New Dictionary(Of Control, SuperTooltipInfo)
        Private ReadOnly _tip As New ToolTip
        Public Property LicenseKey As String = ""
        Public Property DefaultTooltipSettings As New SuperTooltipInfo
        Public Property ShowTooltipImmediately As Boolean
        Public Property PositionBelowControl As Boolean = True

        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Private Function GetSuperTooltip(c As Control) As SuperTooltipInfo
            Dim i As SuperTooltipInfo = Nothing
            _tips.TryGetValue(c, i)
            Return i
        End Function

        Public Sub SetSuperTooltip(c As Control, info As SuperTooltipInfo)
            If info Is Nothing Then
                _tips.Remove(c)
                _tip.SetToolTip(c, Nothing)
            Else
                _tips(c) = info
                _tip.SetToolTip(c, If(info.Caption() = "", "", info.Caption() & vbCrLf) & info.Body())
            End If
        End Sub

        Public Sub ShowTooltip(c As Control, location As Point)
            Dim i = If(GetSuperTooltip(c), DefaultTooltipSettings)
            _tip.ToolTipTitle = i.Caption()
            _tip.Show(i.Body(), c, c.PointToClient(location), 5000)
            _tip.ToolTipTitle = ""
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then _tip.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ''' <summary>Balloon help for controls (no balloon texts are set by the program).</summary>
    Public Class BalloonTip
        Inherits Component
        Public Property AlertAnimation As eAlertAnimation
        Public Property AutoClose As Boolean = True
        Public Property AutoCloseTimeOut As Integer
        Public Property Style As eBallonStyle
        Public Property CaptionFont As Font
        Public Property Enabled As Boolean = True
    End Class

    Public Enum eAlertAnimation : None : BottomToTop : TopToBottom : LeftToRight : RightToLeft : End Enum
End Namespace

Namespace DevComponents.DotNetBar.Metro.ColorTables
    ''' <summary>The two colours the Metro colour table is built from.</summary>
    Public Structure MetroColorGeneratorParameters
        Public Shared ReadOnly Property DarkBlue As New MetroColorGeneratorParameters(Color.White, Color.DarkBlue)
        Public Property CanvasColor As Color
        Public Property BaseColor As Color
        Public Sub New(canvasColor As Color, baseColor As Color)
            Me.CanvasColor = canvasColor
            Me.BaseColor = baseColor
        End Sub
    End Structure
End Namespace
