''' <summary>
''' Edits the approval record of one prescription, whose index must be passed to setVerordnungIDX
''' before the form loads. On load, the form fills the approval table for that index and copies
''' status bits 2 and 3 into the two checkboxes. It then enables either the input fields (a row
''' exists) or the create button (no row). Creating a row also generates the approval letter and
''' puts its path in the text box. Key presses, entering the date picker and deletes mark the data
''' as unsaved; saving writes the row and clears that mark, while checkbox toggles write their
''' status bits at once, apart from saving.
''' </summary>
Public Class FormGenehmigung
    ''' <summary>
    ''' Stays 0 unless setVerordnungIDX is called first, so Load would then fill and create rows for
    ''' index 0.
    ''' </summary>
    Private __VerordngIDX As Integer = 0
    Private txtNoChanges As String = "Es sind keine Änderungen an Datensätzen vorhanden."
    Private txtChangesMade As String = "Es sind ungespeicherte Änderungen an Datensätzen vorhanden"
    Public Sub setVerordnungIDX(ByVal idx As Integer)
        __VerordngIDX = idx
    End Sub
    Private Sub disableInput()
        Me.GenSchreibenFilePathTextBoxX.Enabled = False
        Me.GenSendeberichtFilePathTextBoxX.Enabled = False
        Me.Reserve1TextBoxX.Enabled = False
        Me.Reserve2TextBox.Enabled = False
        Me.GenKennzeichenTextBoxX.Enabled = False
        Me.GenDatumDateTimePicker.Enabled = False
        Me.ButtonXGenCreate.Enabled = False

    End Sub
    Private Sub enableInput()
        Me.GenSchreibenFilePathTextBoxX.Enabled = True
        Me.GenSendeberichtFilePathTextBoxX.Enabled = True
        Me.Reserve1TextBoxX.Enabled = True
        Me.Reserve2TextBox.Enabled = True
        Me.GenKennzeichenTextBoxX.Enabled = True
        Me.GenDatumDateTimePicker.Enabled = True
        Me.ButtonXGenCreate.Enabled = True

    End Sub
    Private Sub FormGenehmigung_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.GenehmigungTableAdapter.FillByVerordngIDX(Me.DataSetGenehmigung.Genehmigung, __VerordngIDX)
        If HMVStatus.getHMVStatus(__VerordngIDX, 2) Then
            Me.CheckBoxItemGenehmigung.Checked = True
        Else
            Me.CheckBoxItemGenehmigung.Checked = False
        End If
        If HMVStatus.getHMVStatus(__VerordngIDX, 3) Then
            Me.CheckBoxItemGenErteilt.Checked = True
        Else
            Me.CheckBoxItemGenErteilt.Checked = False
        End If


        ' With no row the inputs stay locked and only the create button works; with a row it is
        ' the reverse, so the button cannot add a second row on top of a loaded one.
        If Me.DataSetGenehmigung.Tables(0).Rows.Count = 0 Then
            disableInput()
            Me.ToolStripButton1.Enabled = True
        Else
            enableInput()
            Me.ToolStripButton1.Enabled = False
        End If
    End Sub
    Private Sub GenehmigungBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs) Handles GenehmigungBindingNavigatorSaveItem.Click
        ' Validate and EndEdit push pending control edits into the row, so UpdateAll writes them. Under Mono
        ' neither writes the letter's path set in code nor the field typed last: all fields are written.
        Me.Validate()
        WriteBoundFields(Me.GenehmigungBindingSource)
        Me.GenehmigungBindingSource.EndEdit()
        ' The green status and disabled save button come back only after UpdateAll returns; if it
        ' throws, the unsaved-changes state stays shown.
        Me.TableAdapterManager.UpdateAll(Me.DataSetGenehmigung)
        clearDataChangeStatus()
    End Sub

    ''' <summary>
    ''' Mono validates every field before a dialog closes and keeps it open while one does not parse (an approval number
    ''' that is no number); .NET closes a modal dialog without validating and drops what did not parse.
    ''' </summary>
    Private Sub FormGenehmigung_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' For a non-modal form the Cancel value is left as the framework set it.
        If Modal Then e.Cancel = False
    End Sub
    Private Sub CheckBoxItemGenehmigung_CheckedChanged(sender As Object, e As DevComponents.DotNetBar.CheckBoxChangeEventArgs) Handles CheckBoxItemGenehmigung.CheckedChanged
        ' The bit and the output list are updated together, and at once, not through the save
        ' button.
        If Me.CheckBoxItemGenehmigung.Checked Then
            HMVStatus.setHMVStatus(__VerordngIDX, HMVStatus.eStatusBit.Genehmigungspflicht, 1)
            HMVStatus.addHMGenehmigungspflichtigToAusgabe(__VerordngIDX)
        Else
            HMVStatus.setHMVStatus(__VerordngIDX, HMVStatus.eStatusBit.Genehmigungspflicht, 0)
            HMVStatus.removeHMVGenPflichtFromAusgabe(__VerordngIDX)
        End If

    End Sub

    Private Sub CheckBoxItemGenErteilt_CheckedChanged(sender As Object, e As DevComponents.DotNetBar.CheckBoxChangeEventArgs) Handles CheckBoxItemGenErteilt.CheckedChanged
        ' A granted approval leaves the list of records needing approval. Unchecking only clears
        ' the bit and does not add the record back.
        If CheckBoxItemGenErteilt.Checked Then
            HMVStatus.setHMVStatus(__VerordngIDX, HMVStatus.eStatusBit.Genehmigungsstatus, 1)
            HMVStatus.removeHMVGenPflichtFromAusgabe(__VerordngIDX)
        Else
            HMVStatus.setHMVStatus(__VerordngIDX, HMVStatus.eStatusBit.Genehmigungsstatus, 0)
        End If
    End Sub
    ''' <summary>
    ''' Coral strip and enabled save button mark pending edits; clearDataChangeStatus reverses both.
    ''' </summary>
    Private Sub showDataChangeStatus()
        Me.StatusStrip1.BackColor = Color.Coral
        Me.ToolStripStatusLabel1.Text = txtChangesMade
        Me.GenehmigungBindingNavigatorSaveItem.Enabled = True
    End Sub
    Private Sub clearDataChangeStatus()
        Me.StatusStrip1.BackColor = Color.Green
        Me.ToolStripStatusLabel1.Text = txtNoChanges
        Me.GenehmigungBindingNavigatorSaveItem.Enabled = False
    End Sub

    ''' <summary>
    ''' Any key counts, including arrows and Tab, so just moving through a field marks the data as
    ''' changed.
    ''' </summary>
    Private Sub AnredeTextBoxX_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Reserve2TextBox.KeyDown, Reserve1TextBoxX.KeyDown, GenSendeberichtFilePathTextBoxX.KeyDown, GenSchreibenFilePathTextBoxX.KeyDown, GenKennzeichenTextBoxX.KeyDown
        showDataChangeStatus()
    End Sub

    ''' <summary>
    ''' Entering the picker counts as a change even if the date is left as it is.
    ''' </summary>
    Private Sub GeburtsdatumDateTimePicker_Enter(sender As Object, e As System.EventArgs) Handles GenDatumDateTimePicker.Enter
        showDataChangeStatus()
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(sender As Object, e As EventArgs)
        Me.VerordngIDXTextBox.Text = __VerordngIDX
        enableInput()

    End Sub

    Private Sub ToolStripButton1_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton1.Click
        ' The new row gets today's date. The button is disabled right after, so a second click
        ' cannot add another row. The row exists only in the data set until it is saved, which is
        ' why the unsaved state is shown.
        Dim genDatum As Date = Date.Today
        Me.DataSetGenehmigung.Genehmigung.AddGenehmigungRow(__VerordngIDX, 1, genDatum, 1, 1, 1, 1)
        Me.ToolStripButton1.Enabled = False
        Dim fileName As String = genehmigungStart.fillLetter(__VerordngIDX, Jalnevan.Genehmigung_Path + "\Genehmigung.rtf", True)
        Me.GenSchreibenFilePathTextBoxX.Text = fileName
        enableInput()
        showDataChangeStatus()
    End Sub
    Private Sub ButtonXGenCreate_Click(sender As System.Object, e As System.EventArgs) Handles ButtonXGenCreate.Click
        ' Builds the letter again from the same template and replaces the path. Setting the text
        ' in code raises no KeyDown, so the save state does not change here.
        Dim fileName As String = genehmigungStart.fillLetter(__VerordngIDX, Jalnevan.Genehmigung_Path + "\Genehmigung.rtf", True)
        Me.GenSchreibenFilePathTextBoxX.Text = fileName
    End Sub

    ''' <summary>
    ''' The deleted row leaves the table empty for this index, so the create button is offered
    ''' again; the delete reaches the database only on save.
    ''' </summary>
    Private Sub BindingNavigatorDeleteItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorDeleteItem.Click
        showDataChangeStatus()
        Me.ToolStripButton1.Enabled = True
    End Sub
End Class
