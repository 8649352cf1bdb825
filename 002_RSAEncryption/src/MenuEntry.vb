' Holds a menu entry's header, description and icon, loading the icon from project resources on
' construction.
Imports System.Drawing
Imports System.IO
Imports System.Reflection

Public Class MenuEntry
	Public Header As String = "Schlüsselverwaltung"

	Public Text As String = "Schlüssel und Zertifikate für die Datenverschlüsselung verwalten"
	Public MenuImage As Bitmap
	Private _textStreamReader As StreamReader
	Private _assembly As Assembly

	Public Sub New()
		Try
			_assembly = Assembly.GetExecutingAssembly()
			' If this lookup throws, a message box reports it and MenuImage stays Nothing.
			MenuImage = My.Resources.page_key

		Catch ex As Exception
			MessageBox.Show("Resource wasn't found!", "Error")
		End Try
	End Sub
End Class
