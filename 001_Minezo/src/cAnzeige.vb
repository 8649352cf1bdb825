''' <summary>
''' Pairs an integer key with a display text; the constructor sets both, and both properties stay
''' writable afterwards.
''' </summary>
Public Class cAnzeige
    Private pkey As Integer
    Private ptext As String

    Public Sub New(k As Integer, t As String)
        KEY = k
        TEXT = t
    End Sub

    Public Property KEY() As Integer
        Get
            Return pkey
        End Get
        Set
            pkey = Value
        End Set
    End Property
    Public Property TEXT() As String
        Get
            Return ptext
        End Get
        Set
            ptext = Value
        End Set
    End Property
End Class
