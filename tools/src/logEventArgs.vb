' Wrapper-Klasse für Message-Parameter.
Public Class LogEventArgs
    Inherits System.EventArgs

    ''' <summary>
    ''' _msg backs msg and _msg1 backs msg1; the empty constructor sets neither, so both hold
    ''' Nothing until assigned.
    ''' </summary>
    Private _msg As String
    Private _msg1 As String

    ' Konstruktor.
    Public Sub New()

    End Sub

    ' Setter/Getter-Paar für Message-Text.
    Public Property msg As String
        Get
            Return _msg
        End Get
        Set(value As String)
            _msg = value
        End Set
    End Property

    ''' <summary>
    ''' A second text carried beside msg in the same event.
    ''' </summary>
    Public Property msg1 As String
        Get
            Return _msg1
        End Get
        Set(value As String)
            _msg1 = value
        End Set
    End Property
End Class
