''' <summary>The settings grid's "..." editor for a folder (JalnevanProperties paths).</summary>
Public Class pathSelectDialog
    Inherits Drawing.Design.UITypeEditor

    ''' <summary>
    ''' Modal makes the property grid show a "..." button that calls EditValue.
    ''' </summary>
    Public Overrides Function GetEditStyle(context As ComponentModel.ITypeDescriptorContext) As Drawing.Design.UITypeEditorEditStyle
        Return Drawing.Design.UITypeEditorEditStyle.Modal
    End Function

    Public Overrides Function EditValue(context As ComponentModel.ITypeDescriptorContext, provider As IServiceProvider, value As Object) As Object
        ' CStr(Nothing) gives an empty string, so a folder not yet set opens the dialog at its
        ' default location.
        Using dlg As New FolderBrowserDialog With {.SelectedPath = CStr(value)}
            If dlg.ShowDialog() = DialogResult.OK Then Return dlg.SelectedPath
        End Using
        ' On cancel the old value is returned, so the setting stays unchanged.
        Return value
    End Function
End Class

''' <summary>The settings grid's "..." editor for a file (the appointment slip template).</summary>
Public Class fileSelectDialog
    Inherits Drawing.Design.UITypeEditor

    ''' <summary>
    ''' Subclasses override this to restrict the file types shown; the format is
    ''' description|pattern.
    ''' </summary>
    Protected Overridable ReadOnly Property Filter As String
        Get
            Return "*.*|*.*"
        End Get
    End Property

    Public Overrides Function GetEditStyle(context As ComponentModel.ITypeDescriptorContext) As Drawing.Design.UITypeEditorEditStyle
        Return Drawing.Design.UITypeEditorEditStyle.Modal
    End Function

    Public Overrides Function EditValue(context As ComponentModel.ITypeDescriptorContext, provider As IServiceProvider, value As Object) As Object
        Using dlg As New OpenFileDialog With {.FileName = CStr(value), .Filter = Filter}
            If dlg.ShowDialog() = DialogResult.OK Then Return dlg.FileName
        End Using
        Return value
    End Function
End Class

''' <summary>The file editor for the KoDat XML file (Kostenträgerdatei converted by Ko2XML).</summary>
Public Class fileSelectDialogKoDatXML
    Inherits fileSelectDialog

    Protected Overrides ReadOnly Property Filter As String
        Get
            Return "XML (*.xml)|*.xml"
        End Get
    End Property
End Class

''' <summary>A drop-down of fixed strings in the settings grid.</summary>
Public MustInherit Class ListConverter
    Inherits ComponentModel.StringConverter

    ''' <summary>
    ''' Each subclass supplies the strings that GetStandardValues offers.
    ''' </summary>
    Protected MustOverride ReadOnly Property Values As String()

    ''' <summary>
    ''' Returning True makes the grid show a drop-down list of Values.
    ''' </summary>
    Public Overrides Function GetStandardValuesSupported(context As ComponentModel.ITypeDescriptorContext) As Boolean
        Return True
    End Function

    ''' <summary>
    ''' True limits the property to the listed strings, so the user cannot type free text.
    ''' </summary>
    Public Overrides Function GetStandardValuesExclusive(context As ComponentModel.ITypeDescriptorContext) As Boolean
        Return True
    End Function

    Public Overrides Function GetStandardValues(context As ComponentModel.ITypeDescriptorContext) As ComponentModel.TypeConverter.StandardValuesCollection
        Return New ComponentModel.TypeConverter.StandardValuesCollection(Values)
    End Function
End Class

Public Class getClsBundesland
    Inherits ListConverter
    Protected Overrides ReadOnly Property Values As String()
        Get
            Return tools.globalData.Bundesland
        End Get
    End Property
End Class

Public Class getClsKVBezirk
    Inherits ListConverter
    Protected Overrides ReadOnly Property Values As String()
        Get
            Return tools.globalData.KV_Bezirk
        End Get
    End Property
End Class

''' <summary>The two actions of JalnevanProperties.ResetZuzahlung.</summary>
Public Class getBefreiungenReset
    Inherits ListConverter
    Protected Overrides ReadOnly Property Values As String()
        Get
            Return tools.globalData.resetBefreiung
        End Get
    End Property

    ''' <summary>
    ''' False lets the user type a value that is not in the list, unlike the other lists.
    ''' </summary>
    Public Overrides Function GetStandardValuesExclusive(context As ComponentModel.ITypeDescriptorContext) As Boolean
        Return False
    End Function
End Class
