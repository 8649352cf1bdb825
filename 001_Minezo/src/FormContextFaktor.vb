''' <summary>
''' Shows factor choices loaded from the VFaktor table, and a double-click stores the node's value
''' and duration in public fields, then closes the form.
''' </summary>
Public Class FormContextFaktor
    Public faktor As Double = 1
    Public dauer As Integer = 45
    Private Sub FormContextFaktor_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.VFaktorTableAdapter.Fill(Me.DataSetVFaktor.VFaktor)
        
    End Sub

    Private Sub AdvTree1_NodeDoubleClick(sender As Object, e As DevComponents.AdvTree.TreeNodeMouseEventArgs) Handles AdvTree1.NodeDoubleClick
        faktor = AdvTree1.SelectedValue
        ' The duration is read from the text of the node's third cell.
        dauer = tools.saveCastToInteger(AdvTree1.SelectedNode.Cells(2).Text)
        Me.Close()
    End Sub
End Class
