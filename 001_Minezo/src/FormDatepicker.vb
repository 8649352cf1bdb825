' Declares an empty FormDatepicker class body, with the DevComponents DotNetBar namespace imported
' for its code.
Imports DevComponents.DotNetBar
Public Class FormDatepicker


End Class
