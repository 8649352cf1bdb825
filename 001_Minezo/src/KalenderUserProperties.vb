' Supplies per-user calendar settings for a property grid: a structure pairs a user name with a
' color name, and each property is tied to a converter that offers a fixed drop-down list. The
' color list is a set list of names, while the name list is rebuilt from sql.user.LoadAllUsers
' whenever the grid asks for values. Serialize flattens an array of settings into one string, and
' a separate editor lets a string property be edited in a multi-line drop-down text box.
Imports System.ComponentModel

Public Structure KalenderUserProperties
    Private sName As String
    Private cColor As String

    ''' <summary>
    ''' Name choices come from stdNameValues, so the grid offers only the users the loader returns;
    ''' the display name replaces the property name in the grid.
    ''' </summary>
    <DisplayName("Benutzereinstellungen"), TypeConverter(GetType(stdNameValues))> _
    Public Property Name() As String
        Get
            Return sName
        End Get
        Set(ByVal value As String)
            sName = value
        End Set
    End Property

    ''' <summary>
    ''' Restricts Color to the names listed by stdColorValues.
    ''' </summary>
    <TypeConverter(GetType(stdColorValues))> _
    Public Property Color() As String
        Get
            Return cColor
        End Get
        Set(ByVal Value As String)
            cColor = Value
        End Set
    End Property

    ''' <summary>
    ''' Returns a fixed label, so wherever the grid lists these elements each one shows the same
    ''' caption instead of its name or color.
    ''' </summary>
    Public Overrides Function ToString() As String
        Return "Benutzereinstellungen"
    End Function

    ''' <summary>
    ''' Emits name and color pairs separated by colons; for ("A","Blau") and ("B","Rot") the loop
    ''' builds "A,Blau:B,Rot:" and the trim drops the final colon. A Nothing or empty array yields
    ''' an empty string.
    ''' </summary>
    Public Shared Function Serialize(ByVal s() As KalenderUserProperties) As String
        Dim sResult As String = ""

        If s IsNot Nothing Then
            For i = 0 To s.Length - 1
                sResult = sResult & s(i).Name & "," & s(i).cColor & ":"
            Next
        End If

        ' Trim strips colons from both ends, not only the trailing separator.
        Return sResult.Trim(":"c)
    End Function
End Structure

Public Class stdColorValues
    Inherits StringConverter

    Public Overrides Function GetStandardValues(ByVal context As System.ComponentModel.ITypeDescriptorContext) _
        As System.ComponentModel.TypeConverter.StandardValuesCollection
        Dim uList As System.Collections.IList

        uList = myList()
        Return New StandardValuesCollection(uList)
    End Function

    ''' <summary>
    ''' Returning True makes the grid show a drop-down button for the property.
    ''' </summary>
    Public Overrides Function GetStandardValuesSupported(ByVal context As System.ComponentModel.ITypeDescriptorContext) _
        As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Returning True limits input to the listed values, so text outside the list is not accepted.
    ''' </summary>
    Public Overrides Function GetStandardValuesExclusive(ByVal context As System.ComponentModel.ITypeDescriptorContext) _
        As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Builds a new Collection on every call, and the insertion order here is the order shown in
    ''' the drop-down.
    ''' </summary>
    Private Function myList() As System.Collections.IList

        Dim coll = New Collection()

        coll.Add("Automatisch")
        coll.Add("Blau")
        coll.Add("Dunkelgrün")
        coll.Add("Pfirsich")
        coll.Add("Stahlgrau")
        coll.Add("Grün")
        coll.Add("Kastanie")
        coll.Add("Olivgrün")
        coll.Add("Purpur")
        coll.Add("Rot")
        coll.Add("Stahlblau")
        coll.Add("Aquamarin")
        coll.Add("Gelb")

        Return coll
    End Function
End Class

Public Class MultilineTextEditor
    Inherits System.Drawing.Design.UITypeEditor

    Private _editorService As System.Windows.Forms.Design.IWindowsFormsEditorService

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' DropDown style makes the grid show an arrow that opens the editor control below the
    ''' property.
    ''' </summary>
    Public Overloads Overrides Function GetEditStyle(ByVal context As System.ComponentModel.ITypeDescriptorContext) As System.Drawing.Design.UITypeEditorEditStyle
        Return System.Drawing.Design.UITypeEditorEditStyle.DropDown
    End Function

    Public Overloads Overrides Function EditValue(ByVal context As System.ComponentModel.ITypeDescriptorContext, ByVal provider As System.IServiceProvider, ByVal value As Object) As Object
        ' The service comes from the grid's provider and is what hosts the text box as a
        ' drop-down.
        _editorService = CType(provider.GetService(GetType(System.Windows.Forms.Design.IWindowsFormsEditorService)), System.Windows.Forms.Design.IWindowsFormsEditorService)

        Dim myTextBox As New System.Windows.Forms.TextBox
        myTextBox.Multiline = True
        myTextBox.ScrollBars = ScrollBars.Vertical
        myTextBox.Width = 250
        myTextBox.Height = 150
        myTextBox.BorderStyle = BorderStyle.None
        myTextBox.AcceptsReturn = True

        ' With a Nothing value the box starts empty, so an empty string is returned unless the
        ' user types something.
        If Not value Is Nothing Then
            myTextBox.Text = value.ToString()
        End If
        ' DropDownControl blocks until the drop-down closes, so the text read afterwards is the
        ' edited value.
        _editorService.DropDownControl(myTextBox)
        Return myTextBox.Text
    End Function
End Class

Public Class stdNameValues
    Inherits StringConverter

    Public Overrides Function GetStandardValues(ByVal context As System.ComponentModel.ITypeDescriptorContext) _
        As System.ComponentModel.TypeConverter.StandardValuesCollection
        Dim uList As System.Collections.IList

        uList = myList()
        Return New StandardValuesCollection(uList)
    End Function

    Public Overrides Function GetStandardValuesSupported(ByVal context As System.ComponentModel.ITypeDescriptorContext) _
        As Boolean
        Return True
    End Function

    Public Overrides Function GetStandardValuesExclusive(ByVal context As System.ComponentModel.ITypeDescriptorContext) _
        As Boolean
        Return True
    End Function

    Private Function myList() As System.Collections.IList

        Dim coll = New Collection()
        ' Users are loaded again each time the grid requests the list, so the choices reflect the
        ' current user set.
        Dim user = sql.user.LoadAllUsers()

        ' Each returned user is added in order as one allowed name.
        For n = 0 To user.Length - 1
            coll.Add(user(n))
        Next

        Return coll

    End Function
End Class
