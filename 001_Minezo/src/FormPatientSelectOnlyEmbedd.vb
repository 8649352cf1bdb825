''' <summary>
''' Shows the Patienten table in a grid, lets the user narrow it by surname prefix, and turns a
''' chosen row into an integer result before closing. The grid is filled on Load, and process
''' applies a filter to the binding source behind it. Double-clicks and ToolStripButton2 all go
''' through ProcessSelection, which stores the first cell's value and sets resultValid. A caller
''' should check resultValid before trusting GetResult, because closing by other means leaves it
''' False and the result 0.
''' </summary>
Public Class FormPatientSelectOnlyEmbedd
    Private result As Integer = 0
    Public resultValid = False


#Region "Properties"

    Public Function GetResult() As Integer
        Return result
    End Function
#End Region


    Private Sub PatientenBindingNavigatorSaveItem_Click(sender As Object, _
                                                        e As EventArgs)

        ' Validate commits the pending control edit and EndEdit pushes it into the row, so
        ' UpdateAll sees the change; skipping either step could leave the last edit unsaved.
        Me.Validate()
        Me.PatientenBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.ERGO32_2014DataSet)

    End Sub

    Private Sub FormPatientSelectOnly_Load(sender As Object, _
                                           e As EventArgs) Handles Me.Load
        Me.PatientenTableAdapter.Fill(Me.ERGO32_2014DataSet.Patienten)

    End Sub

    Private Sub PatientenDataGridViewX_CellContentClick(sender As Object, _
                                                        e As DataGridViewCellEventArgs) _
                                                        Handles PatientenDataGridViewX.CellContentClick
    End Sub
    Sub process(ByVal text As String)
        ' Strings as filters need to be enclosed in ', numbers not!
        Dim filter As String = ("Nachname like '" & Replace(text, "'", "''") & "*'")

        Try
            PatientenBindingSource.Filter = filter

            ToolStripTextBox1.BackColor = System.Drawing.SystemColors.Window

        Catch ex As Exception
            ToolStripTextBox1.BackColor = System.Drawing.Color.Pink
        End Try
    End Sub

    '-------------------------------------------------------------------
    ' Proc: ProcessSelection
    '
    ' Purp: Takes over the selected patient and closes the form.
    '-------------------------------------------------------------------
    Private Sub ProcessSelection(ByVal sender As Object, _
                    ByVal e As EventArgs)
        Dim cellCount As Integer = PatientenDataGridViewX.GetCellCount(DataGridViewElementStates.Selected)
        Dim selectedRowIndex As Integer
        Dim patientnum As Integer

        ' Nothing happens unless exactly 8 cells are selected; then the first selected cell's row
        ' supplies the number.
        If (cellCount = 8) Then
            selectedRowIndex = PatientenDataGridViewX.SelectedCells(0).RowIndex

            ' Cell 0 is the Satz_Nr column.
            patientnum = Convert.ToInt32(PatientenDataGridViewX.Rows(selectedRowIndex).Cells(0).Value)


            Me.result = patientnum

            ' Set before Close so the caller sees a valid result once the form is gone.
            resultValid = True
            Me.Close()
        End If  'cellCount = 8
    End Sub
    Private Sub ToolStripButton2_Click(sender As Object, _
                                       e As EventArgs) Handles ToolStripButton2.Click
        ProcessSelection(sender, e)
    End Sub

    Private Sub PatientenDataGridViewX_CellContentDoubleClick(sender As Object, _
                                                              e As DataGridViewCellEventArgs) Handles PatientenDataGridViewX.CellContentDoubleClick
        ProcessSelection(sender, e)
    End Sub

    Private Sub PatientenDataGridViewX_CellDoubleClick(sender As Object, _
                                                       e As DataGridViewCellEventArgs) Handles PatientenDataGridViewX.CellDoubleClick
        ProcessSelection(sender, e)
    End Sub

    Private Sub ToolStripButton3_Click(sender As Object, _
                                       e As EventArgs) Handles ToolStripButton3.Click
        Me.Close()
    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        help.setHelpScreen(100)
    End Sub
End Class
