' A form that empties and expands its tree when it loads, then closes when a node is
' double-clicked, logging any error raised while reading that node's text.
Imports System.Math
Imports System.Drawing.Printing
Imports DevComponents.DotNetBar.SuperGrid
Imports DevComponents.DotNetBar


Public Class FormSelectLeistungOnly
    Public Sub New()
        InitializeComponent()

    End Sub
    Private Sub FormSelectLeistungOnly_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        AdvTree1.ClearAndDisposeAllNodes()
        AdvTree1.ExpandAll()
    End Sub
    Private Sub AdvTree1_NodeDoubleClick(sender As Object, e As DevComponents.AdvTree.TreeNodeMouseEventArgs) Handles AdvTree1.NodeDoubleClick
        Try
            ' Substring throws when the node text has fewer than five characters; the Catch writes
            ' that to the log and the form still closes afterwards.
            Dim result As String = e.Node.Text.Substring(0, 5)


        Catch ex As Exception
            logfile.log(Me.ToString, ex.ToString)
        End Try

        Me.Close()
    End Sub

End Class
