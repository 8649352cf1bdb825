' Plugin contract that exposes a name, an image and one action to run.
Imports System.Runtime.CompilerServices
Imports System.ComponentModel
Public Interface IPlugin
    ReadOnly Property Name() As String
    ReadOnly Property Image() As Bitmap
    Sub DoSomething()
End Interface
