Public Class FormICD10Codes

    Structure sResult
        Dim txtICD As String
        Dim txtDiag As String
        Dim valid As Boolean
    End Structure
    Public result As sResult

    Function GetResult() As sResult
        Return result
    End Function

    Private Sub FormICD10Codes_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        tools.SuperGrid.defaultInit(SuperGridControl1, My.Settings.Tabelle_Alternierend, My.Settings.Tabelle_Alternierend_Color)
        tools.SuperGrid.enableSorting(SuperGridControl1)
        tools.SuperGrid.enableMultiline(SuperGridControl1)

    End Sub

    Private Sub ICD10NBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles ICD10NBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.ICD10NBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.HmkDataSet)

    End Sub

    Private Sub FormICD10Codes_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' A dialog (the ICD-10 button of FormHMV18) closes as dialogs do: it is only hidden and
        ' keeps its data.
        If Me.Modal Then Return

        ' Das Ausblenden des Fensters setzen, das der Benutzer das Fenster nur ausblenden kann
        Me.WindowState = FormWindowState.Minimized
        Me.ShowInTaskbar = False
        ' Cancelling keeps the form and its result alive, so callers can still read GetResult
        ' after the window disappears.
        e.Cancel = True

    End Sub

    Private Sub SuperGridControl1_CellDoubleClick(sender As Object, e As DevComponents.DotNetBar.SuperGrid.GridCellDoubleClickEventArgs) Handles SuperGridControl1.CellDoubleClick

        ' The cell is looked up by the column name "Param7", which is the grid column headed
        ' "ICD-10", so renaming that column breaks this lookup.
        Dim rs As String = CType(CType((CType(sender, DevComponents.DotNetBar.SuperGrid.SuperGridControl).ActiveRow), DevComponents.DotNetBar.SuperGrid.GridRow).Cells("Param7").Value, String)

        ' in Variable 'result' das Resultat des Dialoges bereitstellen
        result.txtICD = rs
        result.valid = True
        ' Shown from the menu, FormClosing cancels this close, so the window is only minimized and
        ' taken out of the taskbar; shown as a dialog, it is hidden.
        Me.Close()

    End Sub

End Class
