' Stand-in for the DevComponents DotNetBar control suite: the "X" controls over their WinForms counterparts.
Imports System.ComponentModel

Namespace DevComponents.DotNetBar

    ''' <summary>A button; Office colours are stored only.</summary>
    Public Class ButtonX
        Inherits Button
        Public Property ColorTable As eButtonColor
        Public Property Style As eDotNetBarStyle
        Public Property ImageFixedSize As Size
        Public Property TextAlignment As eButtonTextAlignment
        Public Property TextColor As Color
            Get
                Return ForeColor
            End Get
            Set(value As Color)
                If Not value.IsEmpty Then ForeColor = value
            End Set
        End Property
        Public Property Shape As Object
        Public Property Symbol As String = ""
        Public Property SymbolColor As Color
        Public Property SymbolSize As Single
        Public Property ImagePosition As eImagePosition
        Private _tip As ToolTip

        Public Property Tooltip As String
            Get
                Return If(_tip?.GetToolTip(Me), "")
            End Get
            Set(value As String)
                If _tip Is Nothing Then _tip = New ToolTip
                _tip.SetToolTip(Me, value)
            End Set
        End Property
        Public Property Checked As Boolean
        Public Property AutoCheckOnClick As Boolean
        Public Property HotTrackingStyle As eHotTrackingStyle
    End Class

    ''' <summary>Rounded corners of a ButtonX (style only).</summary>
    Public Class RoundRectangleShapeDescriptor
        Public Property CornerSize As Integer
        Public Sub New(cornerSize As Integer)
            Me.CornerSize = cornerSize
        End Sub
    End Class

    ''' <summary>A label with an element style.</summary>
    Public Class LabelX
        Inherits Label
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property Style As eDotNetBarStyle
        Public Property TextLineAlignment As StringAlignment
        Public Property WordWrap As Boolean
        Public Property PaddingLeft As Integer
        Public Property PaddingRight As Integer
        Public Property Symbol As String = ""
        Public Property SymbolColor As Color

        ''' <summary>Text taller than the label is drawn clipped, as DotNetBar does (Mono's Label leaves such a line out).</summary>
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            If Font.Height <= ClientSize.Height Then MyBase.OnPaint(e) Else TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, ForeColor, TextFormatFlags.VerticalCenter)
        End Sub
    End Class

    ''' <summary>A panel with Office colouring.</summary>
    Public Class PanelEx
        Inherits Panel
        Public ReadOnly Property Style As New ItemStyle
        Public ReadOnly Property StyleMouseDown As New ItemStyle
        Public ReadOnly Property StyleMouseOver As New ItemStyle
        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property DisabledBackColor As Color
        Public Property ThemeAware As Boolean
        Public Property AntiAlias As Boolean
    End Class
End Namespace

Namespace DevComponents.DotNetBar.Controls

    ''' <summary>A panel with a caption, drawn as a GroupBox-like frame.</summary>
    Public Class GroupPanel
        Inherits Panel
        Public ReadOnly Property Style As New ElementStyle
        Public ReadOnly Property StyleMouseDown As New ElementStyle
        Public ReadOnly Property StyleMouseOver As New ElementStyle
        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property DisabledBackColor As Color

        Public Sub New()
            Padding = New Padding(3, 18, 3, 3)
        End Sub

        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                MyBase.Text = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim r = ClientRectangle
            r.Inflate(-1, -1)
            r.Y += 7 : r.Height -= 7
            ControlPaint.DrawBorder(e.Graphics, r, SystemColors.ControlDark, ButtonBorderStyle.Solid)
            If Text <> "" Then
                Dim s = TextRenderer.MeasureText(Text, Font)
                e.Graphics.FillRectangle(New SolidBrush(BackColor), 8, 0, s.Width, s.Height)
                TextRenderer.DrawText(e.Graphics, Text, Font, New Point(8, 0), ForeColor)
            End If
        End Sub
    End Class

    ''' <summary>Settings of a button shown inside a text box.</summary>
    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class InputButtonSettings
        Private _visible As Boolean
        Private _text As String = "..."
        Private _enabled As Boolean = True
        Friend Event Changed As EventHandler
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property [ReadOnly] As Boolean
        Public Property Symbol As String = ""
        Public Property Image As Image
        Public Property Tooltip As String = ""
        Public Property Shortcut As eShortcut
    End Class

    ''' <summary>A text box with an optional custom button (raises ButtonCustomClick) and a watermark text.</summary>
    Public Class TextBoxX
        Inherits TextBox
        Private ReadOnly _button As New Button With {.Dock = DockStyle.Right, .Width = 22, .Text = "...", .Visible = False, .Cursor = Cursors.Default, .TabStop = False}
        Private ReadOnly _button2 As New Button With {.Dock = DockStyle.Right, .Width = 22, .Text = "...", .Visible = False, .Cursor = Cursors.Default, .TabStop = False}
        Public ReadOnly Property Border As New ElementStyle
        Public ReadOnly Property ButtonCustom As New InputButtonSettings
        Public ReadOnly Property ButtonCustom2 As New InputButtonSettings
        Public Property PreventEnterBeep As Boolean
        Public Property DisabledBackColor As Color
        Public Property FocusHighlightEnabled As Boolean
        Public Property FocusHighlightColor As Color
        Public Property WatermarkText As String = ""
        Public Property WatermarkBehavior As eWatermarkBehavior
        Public Property WatermarkFont As Font
        Public Property WatermarkColor As Color
        Public Property WatermarkImage As Image
        Public Property WatermarkImageAlignment As ContentAlignment
        Public Property Style As eDotNetBarStyle
        Public Event ButtonCustomClick As EventHandler
        Public Event ButtonCustom2Click As EventHandler

        Public Sub New()
            Controls.Add(_button)
            Controls.Add(_button2)
            AddHandler _button.Click, Sub(s, e) OnButtonCustomClick(e)
            AddHandler _button2.Click, Sub(s, e) OnButtonCustom2Click(e)
            AddHandler ButtonCustom.Changed, Sub(s, e) Sync(_button, ButtonCustom)
            AddHandler ButtonCustom2.Changed, Sub(s, e) Sync(_button2, ButtonCustom2)
        End Sub

        Private Shared Sub Sync(b As Button, s As InputButtonSettings)
            b.Visible = s.Visible
            b.Text = s.Text
            b.Enabled = s.Enabled
        End Sub

        Protected Overridable Sub OnButtonCustomClick(e As EventArgs)
            RaiseEvent ButtonCustomClick(Me, e)
        End Sub

        Protected Overridable Sub OnButtonCustom2Click(e As EventArgs)
            RaiseEvent ButtonCustom2Click(Me, e)
        End Sub
    End Class

    ''' <summary>A combo box (DrawMode is kept Normal so items show their text).</summary>
    Public Class ComboBoxEx
        Inherits ComboBox
        Public Property Style As eDotNetBarStyle
        Public Property FocusHighlightEnabled As Boolean
        Public Property FocusHighlightColor As Color
        Public Property WatermarkText As String = ""
        Public Property WatermarkBehavior As eWatermarkBehavior
        Public Property WatermarkFont As Font
        Public Property DropDownColumns As String = ""
        Public Property DropDownColumnsHeaders As String = ""
        Public Property DisabledBackColor As Color

        Public Shadows Property DrawMode As DrawMode
            Get
                Return MyBase.DrawMode
            End Get
            Set(value As DrawMode)
            End Set
        End Property

        ' A number set is looked up as the type of the list's values, as .NET does in a table's list (1 finds the bit True);
        ' Mono compares it as it is and selects no row. (Bound text is looked up by Office2007Form's Format handler.)
        Public Shadows Property SelectedValue As Object
            Get
                Return MyBase.SelectedValue
            End Get
            Set(value As Object)
                Dim column As PropertyDescriptor = DataManager?.GetItemProperties().Find(ValueMember, True)
                If column IsNot Nothing AndAlso TypeOf value Is IConvertible AndAlso Not TypeOf value Is String AndAlso Not IsDBNull(value) Then value = Convert.ChangeType(value, column.PropertyType)
                MyBase.SelectedValue = value
            End Set
        End Property

        ' Items refilled from the data source (a list filled after the binding): .NET selects the list's current row;
        ' Mono does so only for a list of one row and otherwise keeps the old text with no row selected (value Nothing).
        Protected Overrides Sub SetItemsCore(items As IList)
            MyBase.SetItemsCore(items)
            If DataManager IsNot Nothing Then SelectedIndex = DataManager.Position
        End Sub
    End Class

    ''' <summary>What changed in a CheckBoxX and how.</summary>
    Public Class CheckBoxXChangeEventArgs
        Inherits EventArgs
        Public ReadOnly Property OldChecked As CheckBoxX
        Public ReadOnly Property NewChecked As CheckBoxX
        Public ReadOnly Property EventSource As eEventSource
        Public Property Cancel As Boolean
        Public Sub New(oldChecked As CheckBoxX, newChecked As CheckBoxX, source As eEventSource)
            Me.OldChecked = oldChecked
            Me.NewChecked = newChecked
            EventSource = source
        End Sub
    End Class

    ''' <summary>A check box whose state is also given as a value (CheckValue/CheckValueChecked/CheckValueUnchecked).</summary>
    Public Class CheckBoxX
        Inherits CheckBox
        Private _source As eEventSource = eEventSource.Code
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property Style As eDotNetBarStyle
        Public Property CheckSignSize As Size
        Public Property CheckBoxStyle As Integer
        Public Property CheckBoxPosition As Integer
        Public Property CheckValueChecked As Object = "Y"
        Public Property CheckValueUnchecked As Object = "N"
        Public Property CheckValueIndeterminate As Object
        Public Property TextColor As Color
            Get
                Return ForeColor
            End Get
            Set(value As Color)
                If Not value.IsEmpty Then ForeColor = value
            End Set
        End Property
        Public Event CheckedChangedEx As EventHandler(Of CheckBoxXChangeEventArgs)
        Public Event CheckValueChanged As EventHandler

        <Bindable(True)>
        Public Property CheckValue As Object
            Get
                Select Case CheckState
                    Case CheckState.Checked : Return CheckValueChecked
                    Case CheckState.Unchecked : Return CheckValueUnchecked
                    Case Else : Return CheckValueIndeterminate
                End Select
            End Get
            Set(value As Object)
                If Same(value, CheckValueChecked) OrElse (TypeOf value Is Boolean AndAlso CBool(value)) Then
                    CheckState = CheckState.Checked
                ElseIf ThreeState AndAlso Same(value, CheckValueIndeterminate) Then
                    CheckState = CheckState.Indeterminate
                Else
                    CheckState = CheckState.Unchecked
                End If
            End Set
        End Property

        Private Shared Function Same(a As Object, b As Object) As Boolean
            If a Is Nothing OrElse TypeOf a Is DBNull Then Return b Is Nothing OrElse TypeOf b Is DBNull
            If b Is Nothing Then Return False
            Return String.Equals(a.ToString(), b.ToString(), StringComparison.OrdinalIgnoreCase)
        End Function

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            _source = eEventSource.Mouse
            Try
                MyBase.OnMouseUp(e)
            Finally
                _source = eEventSource.Code
            End Try
        End Sub

        Protected Overrides Sub OnKeyUp(e As KeyEventArgs)
            _source = eEventSource.Keyboard
            Try
                MyBase.OnKeyUp(e)
            Finally
                _source = eEventSource.Code
            End Try
        End Sub

        Protected Overrides Sub OnCheckStateChanged(e As EventArgs)
            MyBase.OnCheckStateChanged(e)
            RaiseEvent CheckValueChanged(Me, e)
            RaiseEvent CheckedChangedEx(Me, New CheckBoxXChangeEventArgs(Me, Me, _source))
        End Sub
    End Class

    ''' <summary>A DataGridView.</summary>
    Public Class DataGridViewX
        Inherits DataGridView

        ''' <summary>
        ''' Mono's grid moves onto its new-row line when a bound list is filled, before it has rows for the data, and
        ''' would add an empty record there; a record is added only once the grid shows the list's rows.
        ''' </summary>
        Protected Overrides Sub OnUserAddedRow(e As DataGridViewRowEventArgs)
            If DataSource IsNot Nothing AndAlso BindingContext(DataSource, DataMember).Count > Rows.Count - 1 Then Return
            MyBase.OnUserAddedRow(e)
        End Sub
    End Class

    ''' <summary>A check box column of a DataGridViewX.</summary>
    Public Class DataGridViewCheckBoxXColumn
        Inherits DataGridViewCheckBoxColumn
        Public Property Checked As Boolean
        Public Property CheckState As CheckState
        Public Property CheckValue As Object
        Public Property CheckValueChecked As Object
        Public Property CheckValueUnchecked As Object
    End Class

    ''' <summary>A SplitContainer whose splitter can collapse a panel.</summary>
    Public Class CollapsibleSplitContainer
        Inherits SplitContainer
        Public Property ButtonStyle As eButtonColor

        ' Bound to a setting in the designer, the container takes its binding context before its panels hold their
        ' controls; Mono hands that context only to controls parented after creation, so it is handed on again here.
        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            HandOn(Me)
        End Sub

        Private Shared Sub HandOn(c As Control)
            For Each k As Control In c.Controls
                If TypeOf k Is ContainerControl Then Continue For
                k.BindingContext = c.BindingContext
                HandOn(k)
            Next
        End Sub
    End Class

    ''' <summary>A progress bar.</summary>
    Public Class ProgressBarX
        Inherits ProgressBar
        Public Shadows Property Style As eDotNetBarStyle
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property TextVisible As Boolean
        Public Property ColorTable As eProgressBarItemColor
        ''' <summary>A negative maximum (an empty list's count - 1) is taken as 0, as DotNetBar's bar does not refuse it.</summary>
        Public Shadows Property Maximum As Integer
            Get
                Return MyBase.Maximum
            End Get
            Set(value As Integer)
                MyBase.Maximum = Math.Max(value, 0)
            End Set
        End Property
    End Class

    ''' <summary>A picture box (reflection effect not drawn).</summary>
    Public Class ReflectionImage
        Inherits PictureBox
        Public ReadOnly Property BackgroundStyle As New ElementStyle
    End Class
End Namespace
