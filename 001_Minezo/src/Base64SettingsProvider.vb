Imports System.Configuration

''' <summary>
''' Reads and writes every setting of this provider as Base64 text of ASCII bytes, using
''' LocalFileSettingsProvider for the actual storage.
''' </summary>
Public Class Base64SettingsProvider
    Inherits SettingsProvider

    Private AppName As String

    Public Overrides Sub Initialize(name As String, config As System.Collections.Specialized.NameValueCollection)
        ' An empty provider name falls back to the product name.
        If String.IsNullOrEmpty(name) Then
            name = My.Application.Info.ProductName
        End If
        AppName = name
        MyBase.Initialize(AppName, config)
    End Sub

    Public Overrides Property ApplicationName As String
        Get
            Return AppName
        End Get
        Set(value As String)
            AppName = value
        End Set
    End Property

    Public Overrides Function GetPropertyValues(context As SettingsContext, properties As SettingsPropertyCollection) As SettingsPropertyValueCollection
        Dim values As SettingsPropertyValueCollection = New LocalFileSettingsProvider().GetPropertyValues(context, properties)
        ' Only the settings that name this provider: under Mono it is also handed settings of the default provider, and
        ' LocalFileSettingsProvider returns the other settings it finds in the config files, with no value: those are left
        ' to the default provider.
        For Each prop As SettingsProperty In properties
            If Not TypeOf prop.Provider Is Base64SettingsProvider Then
                values.Remove(prop.Name)
                Continue For
            End If
            Dim value As SettingsPropertyValue = values(prop.Name)
            Try
                ' Every stored value must be valid Base64, or the catch below runs.
                value.PropertyValue = System.Text.Encoding.ASCII.GetString(Convert.FromBase64String(value.PropertyValue.ToString()))
            Catch ex As Exception
                ' The same connection message is shown whichever setting fails to decode.
                UserMessageFatal("Die Verbindungszeichenfolge zum Verbinden mit der Jalnevan Datenbank scheint nicht korrekt zu sein" & vbCrLf &
                                 "Bitte Benutzen Sie zum Herstellen der Datenbankverbindung den Einrichtungsasistenten von Jalnevan", "Verbindungsfehler", 3)
                Application.Exit()
            End Try
        Next
        Return values
    End Function

    Public Overrides Sub SetPropertyValues(context As SettingsContext, values As SettingsPropertyValueCollection)
        Dim provider As New LocalFileSettingsProvider()
        Dim stored As New SettingsPropertyValueCollection()
        For Each value As SettingsPropertyValue In values
            ' Stores copies, so the values in use stay plain; non-ASCII characters are stored as '?'.
            ' Example: "abc" is stored as "YWJj".
            stored.Add(New SettingsPropertyValue(value.Property) With {.PropertyValue = Convert.ToBase64String(System.Text.Encoding.ASCII.GetBytes(value.PropertyValue.ToString()))})
        Next
        provider.SetPropertyValues(context, stored)
    End Sub

End Class
