' Stand-in for the DevComponents DotNetBar control suite: SuperValidator, its validators and the Highlighter.
Imports System.ComponentModel
Imports System.Text.RegularExpressions

Namespace DevComponents.DotNetBar.Validator

    ''' <summary>Base of the validators attached to a control by SuperValidator.SetValidator1/2/3.</summary>
    Public MustInherit Class ValidatorBase
        Inherits Component
        Public Property ErrorMessage As String = ""
        Public Property HighlightColor As eHighlightColor = eHighlightColor.Red
        Public Property Enabled As Boolean = True
        Public Property Tag As Object
        Public Property LastValidationResult As Boolean = True
        Friend Property SuperValidator As SuperValidator
        Public MustOverride Function Validate(input As Control) As Boolean

        ''' <summary>The value a control stands for: ValueObject/Value of the input editors, else the text.</summary>
        Protected Shared Function GetValue(input As Control) As Object
            Dim p = If(input.GetType().GetProperty("ValueObject", Type.EmptyTypes), input.GetType().GetProperty("Value", Type.EmptyTypes))
            If p IsNot Nothing AndAlso p.CanRead Then
                Try
                    Return p.GetValue(input, Nothing)
                Catch
                End Try
            End If
            Return input.Text
        End Function
    End Class

    ''' <summary>Refuses an empty value.</summary>
    Public Class RequiredFieldValidator
        Inherits ValidatorBase
        Public Sub New()
        End Sub
        Public Sub New(errorMessage As String)
            Me.ErrorMessage = errorMessage
        End Sub
        Public Overrides Function Validate(input As Control) As Boolean
            Dim v = GetValue(input)
            LastValidationResult = Not (v Is Nothing OrElse TypeOf v Is DBNull OrElse (TypeOf v Is String AndAlso CStr(v) = ""))
            Return LastValidationResult
        End Function
    End Class

    ''' <summary>Checks the text against ValidationExpression.</summary>
    Public Class RegularExpressionValidator
        Inherits ValidatorBase
        Public Property ValidationExpression As String = ""
        Public Property EmptyValueIsValid As Boolean
        Public Sub New()
        End Sub
        Public Sub New(errorMessage As String)
            Me.ErrorMessage = errorMessage
        End Sub
        Public Sub New(errorMessage As String, validationExpression As String)
            Me.ErrorMessage = errorMessage
            Me.ValidationExpression = validationExpression
        End Sub
        Public Overrides Function Validate(input As Control) As Boolean
            Dim t = input.Text
            If t = "" AndAlso EmptyValueIsValid Then
                LastValidationResult = True
            Else
                LastValidationResult = Regex.IsMatch(t, If(ValidationExpression, ""))
            End If
            Return LastValidationResult
        End Function
    End Class

    Public Class ValidateValueEventArgs
        Inherits EventArgs
        Public ReadOnly Property ControlToValidate As Control
        Public ReadOnly Property Value As Object
        Public Property IsValid As Boolean = True
        Public Sub New(controlToValidate As Control)
            Me.ControlToValidate = controlToValidate
            Value = controlToValidate.Text
        End Sub
    End Class

    Public Delegate Sub ValidateValueEventHandler(sender As Object, e As ValidateValueEventArgs)

    ''' <summary>Leaves the decision to its ValidateValue event (and the SuperValidator's CustomValidatorValidateValue).</summary>
    Public Class CustomValidator
        Inherits ValidatorBase
        Public Event ValidateValue As ValidateValueEventHandler
        Public Sub New()
        End Sub
        Public Sub New(errorMessage As String)
            Me.ErrorMessage = errorMessage
        End Sub
        Public Overrides Function Validate(input As Control) As Boolean
            Dim e As New ValidateValueEventArgs(input)
            RaiseEvent ValidateValue(Me, e)
            If SuperValidator IsNot Nothing Then SuperValidator.OnCustomValidatorValidateValue(Me, e)
            LastValidationResult = e.IsValid
            Return e.IsValid
        End Function
    End Class

    Public Enum eValidationCompareOperator : Equal : NotEqual : GreaterThan : GreaterThanEqual : LessThan : LessThanEqual : End Enum

    ''' <summary>Compares the value with another control's value or with ValueToCompare.</summary>
    Public Class CompareValidator
        Inherits ValidatorBase
        Public Property ControlToCompare As Control
        Public Property ValueToCompare As Object
        Public Property [Operator] As eValidationCompareOperator
        Public Sub New()
        End Sub
        Public Sub New(errorMessage As String)
            Me.ErrorMessage = errorMessage
        End Sub
        Public Overrides Function Validate(input As Control) As Boolean
            Dim a = GetValue(input)
            Dim b = If(ControlToCompare IsNot Nothing, GetValue(ControlToCompare), ValueToCompare)
            Dim c As Integer
            Dim da, db As Double
            If a IsNot Nothing AndAlso b IsNot Nothing AndAlso Double.TryParse(a.ToString(), da) AndAlso Double.TryParse(b.ToString(), db) Then
                c = da.CompareTo(db)
            ElseIf TypeOf a Is IComparable AndAlso b IsNot Nothing AndAlso a.GetType() Is b.GetType() Then
                c = DirectCast(a, IComparable).CompareTo(b)
            Else
                c = String.Compare(If(a, "").ToString(), If(b, "").ToString(), StringComparison.Ordinal)
            End If
            Select Case [Operator]
                Case eValidationCompareOperator.Equal : LastValidationResult = c = 0
                Case eValidationCompareOperator.NotEqual : LastValidationResult = c <> 0
                Case eValidationCompareOperator.GreaterThan : LastValidationResult = c > 0
                Case eValidationCompareOperator.GreaterThanEqual : LastValidationResult = c >= 0
                Case eValidationCompareOperator.LessThan : LastValidationResult = c < 0
                Case Else : LastValidationResult = c <= 0
            End Select
            Return LastValidationResult
        End Function
    End Class

    ''' <summary>Validates the controls that have validators attached; shows failures through ErrorProvider and Highlighter.</summary>
    Public Class SuperValidator
        Inherits Component
        Private ReadOnly _validators As New Dictionary(Of Control, ValidatorBase())
        Private ReadOnly _order As New List(Of Control)
        Public Property ContainerControl As Control
        Public Property ErrorProvider As ErrorProvider
        Public Property Highlighter As Highlighter
        Public Property LicenseKey As String = ""
        Public Property Enabled As Boolean = True
        Public Property CancelValidatingOnControl As Boolean = True
        Public Property DefaultTooltipSettings As SuperTooltipInfo
        Public Event CustomValidatorValidateValue As ValidateValueEventHandler

        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Friend Sub OnCustomValidatorValidateValue(sender As Object, e As ValidateValueEventArgs)
            RaiseEvent CustomValidatorValidateValue(sender, e)
        End Sub

        Private Sub SetValidator(c As Control, slot As Integer, v As ValidatorBase)
            Dim arr As ValidatorBase() = Nothing
            If Not _validators.TryGetValue(c, arr) Then
                arr = New ValidatorBase(1) {}
                _validators(c) = arr
                _order.Add(c)
            End If
            arr(slot) = v
            If v IsNot Nothing Then v.SuperValidator = Me
        End Sub

        Public Sub SetValidator1(c As Control, v As ValidatorBase)
            SetValidator(c, 0, v)
        End Sub
        Public Sub SetValidator2(c As Control, v As ValidatorBase)
            SetValidator(c, 1, v)
        End Sub

        ''' <summary>Validates every control with validators; True when all pass.</summary>
        Public Function Validate() As Boolean
            If Not Enabled Then Return True
            Dim ok = True
            For Each c In _order.ToList()
                If Not Validate(c) Then ok = False
            Next
            Return ok
        End Function

        ''' <summary>Validates one control with its validators, showing or clearing its failure.</summary>
        Public Function Validate(c As Control) As Boolean
            Dim arr As ValidatorBase() = Nothing
            If Not _validators.TryGetValue(c, arr) Then Return True
            For Each v In arr
                If v Is Nothing OrElse Not v.Enabled Then Continue For
                If Not v.Validate(c) Then
                    ErrorProvider?.SetError(c, v.ErrorMessage)
                    Highlighter?.SetHighlightColor(c, v.HighlightColor)
                    Return False
                End If
            Next
            ClearFailure(c)
            Return True
        End Function

        Private Sub ClearFailure(c As Control)
            ErrorProvider?.SetError(c, "")
            Highlighter?.SetHighlightColor(c, eHighlightColor.None)
        End Sub
    End Class

    ''' <summary>Marks controls with a highlight colour (a tinted back colour; None restores it).</summary>
    Public Class Highlighter
        Inherits Component
        Private ReadOnly _colors As New Dictionary(Of Control, eHighlightColor)
        Private ReadOnly _original As New Dictionary(Of Control, Color)
        Public Property ContainerControl As Control
        Public Property LicenseKey As String = ""
        Public Property FocusHighlightColor As eHighlightColor
        Public Property CustomHighlightColors As Color()

        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Sub SetHighlightColor(c As Control, color As eHighlightColor)
            If color = eHighlightColor.None Then
                _colors.Remove(c)
                Dim o As Color
                If _original.TryGetValue(c, o) Then
                    c.BackColor = o
                    _original.Remove(c)
                End If
                Return
            End If
            _colors(c) = color
            If Not _original.ContainsKey(c) Then _original(c) = c.BackColor
            ' In this stub a highlighted control gets a pale tint as its BackColor, and setting
            ' None puts back the colour saved when the first highlight was set; DotNetBar's own
            ' Highlighter draws a coloured border around the control instead of changing its
            ' BackColor.
            c.BackColor = Tint(color)
        End Sub

        ''' <summary>Shows every stored highlight again (after back colours were reset).</summary>
        Public Sub UpdateHighlights()
            For Each kv In _colors.ToList()
                kv.Key.BackColor = Tint(kv.Value)
            Next
        End Sub

        ''' <summary>Marks the control with FocusHighlightColor while it has the focus.</summary>
        Public Sub SetHighlightOnFocus(c As Control, value As Boolean)
            ' In this stub passing False returns at once and removes nothing, so focus
            ' highlighting, once switched on for a control, stays on; each call with True also
            ' adds another pair of Enter and Leave handlers. DotNetBar's SetHighlightOnFocus with
            ' False turns the focus highlight off.
            If Not value Then Return
            AddHandler c.Enter, Sub(s, e) If FocusHighlightColor <> eHighlightColor.None AndAlso Not _colors.ContainsKey(c) Then _original(c) = c.BackColor : c.BackColor = Tint(FocusHighlightColor)
            AddHandler c.Leave, Sub(s, e)
                                    Dim o As Color
                                    If Not _colors.ContainsKey(c) AndAlso _original.TryGetValue(c, o) Then c.BackColor = o : _original.Remove(c)
                                End Sub
        End Sub

        Private Function Tint(color As eHighlightColor) As Color
            Select Case color
                Case eHighlightColor.Red : Return Drawing.Color.FromArgb(255, 210, 210)
                Case eHighlightColor.Blue : Return Drawing.Color.FromArgb(210, 225, 255)
                Case eHighlightColor.Green : Return Drawing.Color.FromArgb(210, 245, 210)
                Case eHighlightColor.Orange : Return Drawing.Color.FromArgb(255, 230, 190)
                Case Else
                    Return If(CustomHighlightColors IsNot Nothing AndAlso CustomHighlightColors.Length > 0, CustomHighlightColors(0), Drawing.Color.LightYellow)
            End Select
        End Function
    End Class
End Namespace
