' Stand-in for the DevComponents DotNetBar control suite: items (BaseItem and its collection) and the style objects.
Imports System.Collections.ObjectModel
Imports System.ComponentModel

Namespace DevComponents.DotNetBar

    ''' <summary>An item shown by a bar, ribbon, tab strip or container; raises Click.</summary>
    <ToolboxItem(False), DesignTimeVisible(False)>
    Public Class BaseItem
        Inherits Component
        Implements IBindableComponent
        Private _bindings As ControlBindingsCollection
        Private _context As BindingContext
        Private _text As String = ""
        Private _visible As Boolean = True
        Private _enabled As Boolean = True
        Public Property Name As String = ""
        Public Property Tooltip As String = ""
        Public Property Tag As Object
        Public Property GlobalItem As Boolean
        Public Property BeginGroup As Boolean
        Public Property ItemAlignment As eItemAlignment
        Public Property Stretch As Boolean
        Public Property CanCustomize As Boolean = True
        Public Property KeyTips As String = ""

        Public ReadOnly Property DataBindings As ControlBindingsCollection Implements IBindableComponent.DataBindings
            Get
                If _bindings Is Nothing Then _bindings = New ControlBindingsCollection(Me)
                Return _bindings
            End Get
        End Property

        Public Property BindingContext As BindingContext Implements IBindableComponent.BindingContext
            Get
                If _context Is Nothing Then _context = New BindingContext()
                Return _context
            End Get
            Set(value As BindingContext)
                _context = value
            End Set
        End Property
        Public Property Style As eDotNetBarStyle
        Public Property Parent As BaseItem
        Public ReadOnly Property SubItems As SubItemsCollection
        Public Event Click As EventHandler
        Public Event TextChanged As EventHandler
        Public Event VisibleChanged As EventHandler
        ''' <summary>Raised when anything the hosts draw changes.</summary>
        Public Event Changed As EventHandler

        Public Sub New()
            SubItems = CreateSubItems()
        End Sub

        Protected Overridable Function CreateSubItems() As SubItemsCollection
            Return New SubItemsCollection(Me)
        End Function

        Public Overridable Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                If _text = value Then Return
                _text = value
                RaiseEvent TextChanged(Me, EventArgs.Empty)
                OnChanged()
            End Set
        End Property

        Public Overridable Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                If _visible = value Then Return
                _visible = value
                RaiseEvent VisibleChanged(Me, EventArgs.Empty)
                OnChanged()
            End Set
        End Property

        Public Overridable Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value
                OnChanged()
            End Set
        End Property

        Public Sub RaiseClick()
            OnClick(EventArgs.Empty)
        End Sub

        Protected Overridable Sub OnClick(e As EventArgs)
            RaiseEvent Click(Me, e)
        End Sub

        Protected Friend Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
            If Parent IsNot Nothing Then Parent.OnChanged()
        End Sub

        ''' <summary>
        ''' Here Refresh only raises Changed on this item and each parent above it; the library's
        ''' Refresh repaints the item.
        ''' </summary>
        Public Sub Refresh()
            OnChanged()
        End Sub

        Public Overrides Function ToString() As String
            Return If(String.IsNullOrEmpty(_text), Name, _text)
        End Function
    End Class

    ''' <summary>The sub items of an item; indexable by position and by name.</summary>
    Public Class SubItemsCollection
        Inherits Collection(Of BaseItem)
        Private ReadOnly _owner As BaseItem
        Public Event CollectionChanged As EventHandler

        Public Sub New(owner As BaseItem)
            _owner = owner
        End Sub

        Public Sub AddRange(items As BaseItem())
            For Each i In items
                Add(i)
            Next
        End Sub

        Default Public Overloads ReadOnly Property Item(name As String) As BaseItem
            Get
                Return Me.FirstOrDefault(Function(i) i.Name = name)
            End Get
        End Property

        Public Overloads Function Contains(name As String) As Boolean
            Return Me.Any(Function(i) i.Name = name)
        End Function

        Public Overloads Sub Remove(name As String)
            Dim i = IndexOf(name)
            If i >= 0 Then RemoveAt(i)
        End Sub

        Public Overloads Function IndexOf(name As String) As Integer
            For n = 0 To Count - 1
                If Me(n).Name = name Then Return n
            Next
            Return -1
        End Function

        Protected Overrides Sub InsertItem(index As Integer, item As BaseItem)
            MyBase.InsertItem(index, item)
            item.Parent = _owner
            Changed()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Me(index).Parent = Nothing
            MyBase.RemoveItem(index)
            Changed()
        End Sub

        Protected Overrides Sub ClearItems()
            For Each i In Me
                i.Parent = Nothing
            Next
            MyBase.ClearItems()
            Changed()
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As BaseItem)
            MyBase.SetItem(index, item)
            item.Parent = _owner
            Changed()
        End Sub

        Private Sub Changed()
            RaiseEvent CollectionChanged(Me, EventArgs.Empty)
            If _owner IsNot Nothing Then _owner.OnChanged()
        End Sub
    End Class

    ''' <summary>A colour given directly or by a colour scheme part.</summary>
    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class ColorEx
        Public Property Color As Color = Color.Empty
        Public Property ColorSchemePart As eColorSchemePart
    End Class

    ''' <summary>The look of a panel or its title (only stored).</summary>
    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class ItemStyle
        Public ReadOnly Property BackColor1 As New ColorEx
        Public ReadOnly Property BackColor2 As New ColorEx
        Public ReadOnly Property ForeColor As New ColorEx
        Public ReadOnly Property BorderColor As New ColorEx
        Public Property Alignment As StringAlignment
        Public Property Border As eBorderType
        Public Property BorderSide As eBorderSide
        Public Property BorderWidth As Integer = 1
        Public Property GradientAngle As Integer
        Public Property BackgroundImagePosition As eBackgroundImagePosition
        Public Property CornerType As eCornerType
        Public Property Font As Font
        Public Property WordWrap As Boolean
    End Class

    ''' <summary>The look of an element (only stored; the hosts read the colours they can use).</summary>
    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class ElementStyle
        Inherits Component
        Public Property [Class] As String = ""
        Public Property Name As String = ""
        Public Property CornerType As eCornerType
        Public Property CornerDiameter As Integer
        Public Property BackColor As Color = Color.Empty
        Public Property BackColor2 As Color = Color.Empty
        Public Property BackColorSchemePart As eColorSchemePart
        Public Property BackColor2SchemePart As eColorSchemePart
        Public Property BackColorGradientAngle As Integer
        Public Property BackColorGradientType As eGradientType
        Public Property BackgroundImage As Image
        Public Property BackgroundImagePosition As eStyleBackgroundImage
        Public Property TextColor As Color = Color.Empty
        Public Property TextColorSchemePart As eColorSchemePart
        Public Property TextAlignment As eStyleTextAlignment
        Public Property TextLineAlignment As eStyleTextAlignment
        Public Property TextTrimming As eStyleTextTrimming
        Public Property WordWrap As Boolean
        Public Property MaximumWidth As Integer
        Public Property Font As Font
        Public Property Border As eStyleBorderType
        Public Property BorderColor As Color = Color.Empty
        Public Property BorderColor2 As Color = Color.Empty
        Public Property TextShadowColor As Color = Color.Empty
        Public Property TextShadowOffset As Point
        Public Property Description As String = ""
        Public Property BorderTopColorSchemePart As eColorSchemePart
        Public Property BorderLeft As eStyleBorderType
        Public Property BorderRight As eStyleBorderType
        Public Property BorderTop As eStyleBorderType
        Public Property BorderBottom As eStyleBorderType
        Public Property BorderLeftWidth As Integer
        Public Property BorderRightWidth As Integer
        Public Property BorderTopWidth As Integer
        Public Property BorderBottomWidth As Integer
        Public Property BorderWidth As Integer
        Public Property PaddingLeft As Integer
        Public Property PaddingRight As Integer
        Public Property PaddingTop As Integer
        Public Property PaddingBottom As Integer
    End Class
End Namespace
