' Declares an empty FormBehandlungenSuche class body, with the DevComponents DotNetBar namespace
' imported for its code.
Imports DevComponents.DotNetBar
Public Class FormBehandlungenSuche

End Class
