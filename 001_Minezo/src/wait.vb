' Shows FormWait on a background thread that pumps messages until hide sets the volatile stop
' flag, then closes the form. _stop is never reset after hide.
Imports System.Windows.Forms
Public Class wait
    Dim trd As Threading.Thread
    Dim _stop As Boolean = False
    Private WithEvents tim As System.Threading.Timer
    Dim fw As FormWait

    Private Sub ThreadTask()
        fw = New FormWait
        fw.Show()
        Do
            Application.DoEvents()
        Loop Until Threading.Volatile.Read(_stop) = True
        fw.Close()
    End Sub

    Public Sub show()
        trd = New Threading.Thread(AddressOf Me.ThreadTask)
        trd.IsBackground = True
        trd.Start()
    End Sub

    Public Sub hide()
        Threading.Volatile.Write(_stop, True)
    End Sub
End Class
