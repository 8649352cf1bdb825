''' <summary>
''' Raises received from a background thread every Intervall seconds, with a running count as text.
''' </summary>
Public Class ThreadEvent

    Public Class ThreadEventEventArgs
        Inherits EventArgs

        Private mReceivedText As String
        Private mReceivedRawText As String

        Public Property ReceivedText As String
            Get
                Return mReceivedText
            End Get
            Set(value As String)
                mReceivedText = value
            End Set
        End Property

        Public Property ReceivedRawText As String
            Get
                Return mReceivedRawText
            End Get
            Set(value As String)
                mReceivedRawText = value
            End Set
        End Property
    End Class

    Public Event received As EventHandler(Of ThreadEventEventArgs)

    ''' <summary>
    ''' Seconds between events. It is read on every pass, so a change affects the next wait.
    ''' Example: 2 means Sleep(2000).
    ''' </summary>
    Private _Intervall As Integer = 1

    Public Property Intervall As Integer
        Get
            Return _Intervall
        End Get
        Set(value As Integer)
            _Intervall = value
        End Set
    End Property

    Private ThreadReceive As Threading.Thread

    Private _stopped As Boolean = False

    Private Sub ReceiveMessages()

        Dim _i As Integer = 0

        ' The first event fires at once, with count 1, before any wait.
        Do
            _i = _i + 1

            Dim e As New ThreadEventEventArgs
            e.ReceivedText = _i.ToString
            Ticker(e)

            System.Threading.Thread.Sleep(_Intervall * 1000)

        ' A thread left from before a restart ends here too, so only the newest one raises.
        Loop Until _stopped = True Or ThreadReceive IsNot System.Threading.Thread.CurrentThread

    End Sub

    Public Sub start()
        ' Reset so that a start after stopped ticks again.
        _stopped = False
        NewInitialize()
    End Sub

    Public Sub stopped()

        ' The thread ends after its current wait without raising again. No abort: stopped() is called from the
        ' handler that the thread waits for in Invoke, and aborting it there can hang the caller.
        _stopped = True

    End Sub

    Private Sub NewInitialize()

        Me.ThreadReceive = New Threading.Thread(AddressOf ReceiveMessages) With {.IsBackground = True}
        Me.ThreadReceive.Start()

    End Sub

    Protected Sub Ticker(e As ThreadEventEventArgs)
        ' Event auslösen und dabei über Delegate.DynamicInvoke die Eventhandler aufrufen
        OnEvent(Me, e, receivedEvent)
    End Sub

    ' Methode zum Auslösen der Ereignisse
    Private Sub OnEvent(sender As Object, e As EventArgs, [event] As [Delegate])
        Dim handled As Boolean = False
        ' With no subscribers, nothing is raised.
        If [event] IsNot Nothing Then
            ' Alle Eventhandler auslesen
            Dim MyDelegates As [Delegate]() = [event].GetInvocationList()
            ' Alle Eventhandler einzeln Durchgehen
            For Each MyDelegate In MyDelegates
                handled = False
                Try
                    ' Den SynchronizeInvoke-Zeiger auslesen welcher den Aufruf an das Steuerelement weiterleitet und in dessen Threadkontext ausführt
                    Dim syncRef As System.ComponentModel.ISynchronizeInvoke = TryCast(MyDelegate.Target, System.ComponentModel.ISynchronizeInvoke)
                    ' Wenn es den Zeiger gibt und ein Invoke notwendig ist (ausgeführt wird unsere Methode grade aus einem anderen Thread heraus ... was immer der Fall ist)
                    ' dann den Aufruf per Invoke durchführen
                    If syncRef IsNot Nothing AndAlso syncRef.InvokeRequired Then
                        handled = True
                        syncRef.Invoke(MyDelegate, New Object() {sender, e})
                    Else
                        ' else den Handler ganz normal ausführen
                        handled = True
                        ' Handlers whose target is not a control run on the background thread.
                        MyDelegate.DynamicInvoke(New Object() {sender, e})
                    End If
                Catch exc As Reflection.TargetInvocationException
                    ' Sofern nicht vorher schon aufgerufen wurde und gewürfelt erneut aufrufen
                    If Not handled Then
                        MyDelegate.DynamicInvoke(New Object() {sender, e})
                    End If
                End Try
            Next
        End If
    End Sub

End Class
