' Loads the form's data when it opens and labels the price grid. Typed datasets are filled first,
' and the dependent loaders run only if every fill succeeds; only then is initDone set. After each
' grid data binding, edit state is applied and each row's category key is turned into a readable
' name in the Kategorie_txt column. Names read by index 1 to 8 from Verguetungssaetze_Fuer fill
' eight text boxes and label the matching current and "(Alt)" grid columns.
Imports sql
Imports DALDEMEX.PublicEnumClass
Imports DevComponents.DotNetBar.Validator
Imports DevComponents.DotNetBar.Layout
Imports DevComponents.DotNetBar.SuperGrid

Partial Public Class FormVerguetungssaetze
    Inherits DevComponents.DotNetBar.Office2007Form
    Implements DALDEMEXForm

    ''' <summary>
    ''' sender is typed Object, so BackColor is resolved by late binding at runtime; an object
    ''' without that property raises an error there, not at compile time.
    ''' </summary>
    Private Sub setTextBoxColor(ByRef sender As Object, ByRef col As System.Drawing.Color)
        sender.BackColor = col
    End Sub

    ''' <summary>
    ''' Fills run in this order and stop at the first exception, so tables after the failing one
    ''' stay unfilled. The error is shown to the user rather than rethrown, and False is returned.
    ''' </summary>
    Private Function loadData() As Boolean
        loadData = True
        Try
            Me.HeilmittelTableAdapter.Fill(Me.HmkDataSet.Heilmittel)
            Me.Verguetungssaetze_KategorieTableAdapter.Fill(Me.DataSetKategorie.Verguetungssaetze_Kategorie)
            Me.Verguetungssaetze_berechnungsoptionTableAdapter.Fill(Me.DataSetWertstellung.verguetungssaetze_berechnungsoption)

            Me.Verguetungssaetze_FuerTableAdapter.Fill(Me.MinezoDataSet.Verguetungssaetze_Fuer)
            Me.Verguetungssaetze_NeuTableAdapter.Fill(Me.ERGO32_2014DataSet.Verguetungssaetze_Neu)
        Catch ex As Exception
            UserMessageDataSetFillException(ex)
            loadData = False
        End Try
    End Function

    Private Sub init()
        ' When loading fails, none of the loaders run and initDone is left as it was.
        If loadData() Then
            loadPreislistenNamem()
            loadEigenanteil()
            loadGueltigAb()
            loadGueltigBis()
            setTableTextLength()
            Me.initDone = True
        End If
    End Sub

    Private Sub FormVerguetungssaetze_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        init()
    End Sub

    Private Sub setKategorieForGrid()

        ' Every category row is read, with 2 passed as the column count; getKategorieName looks up
        ' each grid row's key in the resulting two-dimensional array.
        Dim List(,) As String = sql.SQL.runSelectMultiColSql("Minezo", "SELECT *  FROM [DALDEMEX].[dbo].[Verguetungssaetze_Kategorie]", 2)

        Dim i As Integer = 0
        ' Runs from row 0 to Count - 1, so an empty grid leaves the body unrun.
        For i = 0 To SuperGridControl1.PrimaryGrid.Rows.Count - 1
            ' CStr converts the stored key value to the string form that is matched against the
            ' array.
            Dim KatIdx As String = CStr(tools.SuperGrid.getCellContent(SuperGridControl1, i, "Kategorie")) ' leider IDx, also key aus DB
            Dim KatTxt As String = getKategorieName(List, KatIdx)
            tools.SuperGrid.setCellContent(SuperGridControl1, i, "Kategorie_txt", KatTxt)
        Next
    End Sub

    ''' <summary>
    ''' Fires after every data binding, not only the first, so Kategorie_txt is rebuilt whenever the
    ''' grid is rebound.
    ''' </summary>
    Private Sub SuperGridControl1_DataBindingComplete(sender As Object, e As GridDataBindingCompleteEventArgs) Handles SuperGridControl1.DataBindingComplete
        SetEdit()
        setKategorieForGrid()
    End Sub

    Private Sub loadPreislistenNamem()
        ' Each index follows the same pattern: if index 2 returns "X", TextBoxVerg2 shows "X",
        ' column VDAK gets header "X" and VDAK_Alt gets "X (Alt)". Columns are found by name, so
        ' renaming a grid column requires changing its string here.
        Me.TextBoxVerg1.Text = sql.SQL.runSelectAtomicSql("Minezo", "SELECT Txt FROM Verguetungssaetze_Fuer Where (Idx = 1)")
        Me.SuperGridControl1.PrimaryGrid.GridPanel.Columns("AOK").HeaderText = Me.TextBoxVerg1.Text
        Me.SuperGridControl1.PrimaryGrid.GridPanel.Columns("AOK_Alt").HeaderText = Me.TextBoxVerg1.Text & " (Alt)"

        Me.TextBoxVerg2.Text = sql.SQL.runSelectAtomicSql("Minezo", "SELECT Txt FROM Verguetungssaetze_Fuer Where (Idx = 2)")
        Me.SuperGridControl1.PrimaryGrid.GridPanel.Columns("VDAK").HeaderText = Me.TextBoxVerg2.Text
        Me.SuperGridControl1.PrimaryGrid.GridPanel.Columns("VDAK_Alt").HeaderText = Me.TextBoxVerg2.Text & " (Alt)"

        Me.TextBoxVerg3.Text = sql.SQL.runSelectAtomicSql("Minezo", "SELECT Txt FROM Verguetungssaetze_Fuer Where (Idx = 3)")
        Me.SuperGridControl1.PrimaryGrid.GridPanel.Columns("Sonstige").HeaderText = Me.TextBoxVerg3.Text
        Me.SuperGridControl1.PrimaryGrid.GridPanel.Columns("Sonstige_Alt").HeaderText = Me.TextBoxVerg3.Text & " (Alt)"

        Me.TextBoxVerg4.Text = sql.SQL.runSelectAtomicSql("Minezo", "SELECT Txt FROM Verguetungssaetze_Fuer Where (Idx = 4)")
        Me.SuperGridControl1.PrimaryGrid.GridPanel.Columns("Sonstige_1").HeaderText = Me.TextBoxVerg4.Text
        Me.SuperGridControl1.PrimaryGrid.GridPanel.Columns("Sonstige_Alt_1").HeaderText = Me.TextBoxVerg4.Text & " (Alt)"

        Me.TextBoxVerg5.Text = sql.SQL.runSelectAtomicSql("Minezo", "SELECT Txt FROM Verguetungssaetze_Fuer Where (Idx = 5)")
        Me.SuperGridControl1.PrimaryGrid.GridPanel.Columns("Sonstige_2").HeaderText = Me.TextBoxVerg5.Text
        Me.SuperGridControl1.PrimaryGrid.GridPanel.Columns("Sonstige_Alt_2").HeaderText = Me.TextBoxVerg5.Text & " (Alt)"

        Me.TextBoxVerg6.Text = sql.SQL.runSelectAtomicSql("Minezo", "SELECT Txt FROM Verguetungssaetze_Fuer Where (Idx = 6)")
        Me.SuperGridControl1.PrimaryGrid.GridPanel.Columns("Sonstige_3").HeaderText = Me.TextBoxVerg6.Text
        Me.SuperGridControl1.PrimaryGrid.GridPanel.Columns("Sonstige_Alt_3").HeaderText = Me.TextBoxVerg6.Text & " (Alt)"

        Me.TextBoxVerg7.Text = sql.SQL.runSelectAtomicSql("Minezo", "SELECT Txt FROM Verguetungssaetze_Fuer Where (Idx = 7)")
        Me.SuperGridControl1.PrimaryGrid.GridPanel.Columns("Privat_1").HeaderText = Me.TextBoxVerg7.Text
        Me.SuperGridControl1.PrimaryGrid.GridPanel.Columns("Privat_1_Alt").HeaderText = Me.TextBoxVerg7.Text & " (Alt)"

        Me.TextBoxVerg8.Text = sql.SQL.runSelectAtomicSql("Minezo", "SELECT Txt FROM Verguetungssaetze_Fuer Where (Idx = 8)")
        Me.SuperGridControl1.PrimaryGrid.GridPanel.Columns("Privat_2").HeaderText = Me.TextBoxVerg8.Text
        Me.SuperGridControl1.PrimaryGrid.GridPanel.Columns("Privat_2_Alt").HeaderText = Me.TextBoxVerg8.Text & " (Alt)"

    End Sub
End Class
