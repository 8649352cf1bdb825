''' <summary>
''' Shows invoices from DataSetRechnung.PrivRechng, loaded with FillByNichtErzeugt on opening and
''' with ToolStripButton2, or with FillByAlle through ToolStripButton1. Moving between invoices
''' changes the bound invoice number, which reloads that invoice's line items into
''' PrivRechngLeistung. Saving commits pending edits and writes the dataset back through
''' TableAdapterManager. Failed loads are only logged.
''' </summary>
Public Class FormRechngDatenpruefung

    Private Sub PrivRechngBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles PrivRechngBindingNavigatorSaveItem.Click
        ' Validate and EndEdit commit the focused control's value and the current row first, or
        ' UpdateAll would miss the last edit.
        Me.Validate()
        Me.PrivRechngBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DataSetRechnung)

    End Sub

    Private Sub FormRechngDatenpruefung_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' A failed query is logged and the form still opens, showing whatever rows were
            ' loaded.
            Me.PrivRechngTableAdapter.FillByNichtErzeugt(Me.DataSetRechnung.PrivRechng)
        Catch ex As Exception
            logfile.log(Me.ToString, ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' The text box is bound to the current invoice's Rechng_Nr, so moving to another invoice
    ''' reloads its line items here. When the text is empty or not a number, the previous items stay.
    ''' </summary>
    Private Sub Rechng_NrTextBox_TextChanged(sender As Object, e As EventArgs) Handles Rechng_NrTextBox.TextChanged
        If Rechng_NrTextBox.Text <> "" Then
            Dim rnr As Integer
            If Integer.TryParse(Rechng_NrTextBox.Text, rnr) Then
                Me.PrivRechngLeistungTableAdapter.FillByRgNummer(Me.DataSetRechnung.PrivRechngLeistung, rnr)
            End If
        End If

    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(sender As Object, e As EventArgs)
        If Rechng_NrTextBox.Text <> "" Then
            ' The items are deleted in the database by invoice number, so rows already loaded in
            ' PrivRechngLeistung stay until the next fill.
            Dim rnr As Integer = Convert.ToInt32(Rechng_NrTextBox.Text)
            Me.PrivRechngLeistungTableAdapter.DeleteQueryByRgNummer(rnr)
        End If
    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        Try
            ' Each fill replaces the invoice list with every invoice.
            Me.PrivRechngTableAdapter.FillByAlle(Me.DataSetRechnung.PrivRechng)
        Catch ex As Exception
            logfile.log(Me.ToString, ex.ToString)
        End Try

    End Sub

    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButton2.Click
        Try
            ' Returns the list to the filter used on load.
            Me.PrivRechngTableAdapter.FillByNichtErzeugt(Me.DataSetRechnung.PrivRechng)
        Catch ex As Exception
            logfile.log(Me.ToString, ex.ToString)
        End Try
    End Sub
End Class
