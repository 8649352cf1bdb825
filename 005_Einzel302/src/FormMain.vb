''' <summary>
''' Windows Forms screen that collects billing, insured-person, prescription and line-item data,
''' computes line totals, 19% tax and co-payments in the grid and text boxes, and writes a tree of
''' segment objects to a text file. On load it creates the master-data form, fills the controls with
''' sample values, hands both forms to EDI and loads the master-data file. The test button opens the
''' shared writer, builds segments through the Fill_ functions, links them through their Follower
''' arrays, writes the tree recursively and closes the writer. Grid click and edit events keep the
''' tax column and tax total current before the calculate button sums everything.
''' </summary>
Public Class FormMain
    Dim FormStammdaten As FormStammdaten
    ''' <summary>
    ''' Writer state shared by createFileWriter, PrintSegment and closeFileWriter, so PrintSegment
    ''' needs createFileWriter to have run first.
    ''' </summary>
    Dim fs As System.IO.FileStream
    Dim w As System.IO.StreamWriter

    ''' <summary>
    ''' Fills every input with sample values and one grid row; grid cells 5 and 6 (tax flag and tax
    ''' amount) stay unset until the user clicks the tax cell.
    ''' </summary>
    Private Sub loadTestData()
        Me.TextBoxXTestindikator.Text = "T"
        Me.TextBoxXAnwendungsRef.Text = "0001"
        Me.TextBoxXDatenaustReferenz.Text = "00001"
        Me.TextBoxXUhrzeit.Text = "13:45"
        Me.TextBoxXDatum.Text = "14.01.2015"
        Me.TextBoxXEmpfaenger.Text = "234567890"
        Me.TextBoxXVerarbKennzeichen.Text = "00001"
        Me.TextBoxXIKKasse.Text = "45674567"
        Me.TextBoxXIKKostentraeger.Text = "45674567"
        Me.TextBoxXSammelrechnung.Text = ""
        Me.TextBoxXSammelRgNummer.Text = "2015/01"
        Me.TextBoxXRGArt.Text = ""
        Me.TextBoxXRGDatum.Text = "14.01.2015"
        Me.TextBoxXEinzelRGNummer.Text = "0"
        Me.TextBoxXVersichertennummer.Text = "S1234567"
        Me.TextBoxXVersorgungsform.Text = ""
        Me.TextBoxXBelegnummer.Text = "00001"
        Me.TextBoxXFreifeld.Text = ""
        Me.TextBoxXVersichertenstatus.Text = "1234"
        Me.TextBoxXVersName.Text = "Mustermann"
        Me.TextBoxXVersPLZ.Text = "12345"
        Me.TextBoxXVersStrasse.Text = "Musterweg 1"
        Me.TextBoxXVersGebDatum.Text = "01.01.1970"
        Me.TextBoxXVersVorname.Text = "Max"
        Me.TextBoxXVersOrt.Text = "Musterstadt"
        Me.TextBoxXVersLaenderKennzeichen.Text = "D"
        Me.TextBoxXDiagSchluessel.Text = "12345"
        Me.TextBoxXDiagText.Text = "Langeweile"
        Me.DataGridViewX1.Rows.Add(1)
        Me.DataGridViewX1.Rows(0).Cells(0).Value = "22"
        Me.DataGridViewX1.Rows(0).Cells(1).Value = "00206"
        Me.DataGridViewX1.Rows(0).Cells(2).Value = "53001"
        Me.DataGridViewX1.Rows(0).Cells(3).Value = "1"
        Me.DataGridViewX1.Rows(0).Cells(4).Value = "600,00"
        Me.DataGridViewX1.Rows(0).Cells(7).Value = "01.01.2015"
        Me.DataGridViewX1.Rows(0).Cells(8).Value = "0,00"
        Me.DataGridViewX1.Rows(0).Cells(9).Value = "0"

        Me.TextBoxXBetrStaettenNr.Text = "12345"
        Me.TextBoxXArztnummer.Text = "12345"
        Me.TextBoxXVerordnungsdatum.Text = "30.11.2014"
        Me.TextBoxXZuzahlkennzeichen.Text = "0"
        Me.TextBoxXIndikationsschlüssel.Text = "53001"
        Me.TextBoxXVerordnungsartHeilmittel.Text = "2"
        Me.TextBoxXVerordnungsBesonderheiten.Text = "3"
        Me.TextBoxXUnfallkennzeichen.Text = "U"
        Me.TextBoxXKennzeichenBVG.Text = "BVG"

    End Sub
    ''' <summary>
    ''' The master-data form must exist before it is passed to EDI and before its file is loaded.
    ''' </summary>
    Private Sub FormMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.FormStammdaten = New FormStammdaten
        loadTestData()
        EDI.FormMain = Me
        EDI.FormStammdaten = Me.FormStammdaten
        Me.FormStammdaten.loadStaddatFile()

    End Sub

    Private Sub createFileWriter()
        ' FileMode.Create truncates any existing File_1.txt, and the relative name resolves
        ' against the process's current directory.
        fs = New IO.FileStream("File_1.txt", IO.FileMode.Create, IO.FileAccess.Write)
        w = New IO.StreamWriter(fs)
    End Sub
    Private Sub closeFileWriter()
        ' Closing the writer first flushes its buffered text into the stream before the stream
        ' itself is closed.
        w.Close()
        fs.Close()
    End Sub
    Private Sub ButtonXErzeugen_Click(sender As Object, e As EventArgs) Handles ButtonXErzeugen.Click

    End Sub

    ''' <summary>
    ''' Writes one segment line as tag, '+', then field values joined by '+' and ending in an
    ''' apostrophe, then recurses into its Follower children; Segment and Follower are reached
    ''' through late binding.
    ''' </summary>
    Private Sub PrintSegment(s As Object)
        Dim fis As System.Reflection.FieldInfo()
        Dim fis_v() As String
        Dim fis_t() As Object

        fis = s.GetType.GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public)


        ReDim fis_v(fis.Length - 1)
        ReDim fis_t(fis.Length - 1)
        For i = 0 To fis.Length - 1
            Try
                ' A field holding Nothing makes ToString throw, so the catch writes it as an empty
                ' value instead.
                fis_v(i) = (fis(i).GetValue(s)).ToString
                fis_t(i) = fis(i).GetType
            Catch ex As Exception
                fis_v(i) = ""
            End Try
        Next
        ' Children are written after their parent in array order, so the file holds a depth-first
        ' pre-order walk of the tree.
        Dim nextFollower As Object() = s.Follower

        w.Write(s.Segment)
        w.Write("+")
        ' Only the first Length-1 fields are written: with four public fields the line reads
        ' tag+v0+v1+v2'.
        For i = 0 To fis.Length - 2
            w.Write(fis_v(i))
            If i <> fis.Length - 2 Then
                w.Write("+")
            Else
                w.WriteLine("'")
            End If
        Next

        If nextFollower IsNot Nothing Then
            For i = 0 To nextFollower.Length - 1
                PrintSegment(nextFollower(i))
            Next
        End If
    End Sub

    Private Sub LoadSegemtData(ByRef s As Object)
        Dim ai As String

        ai = s.GetType.ToString

    End Sub
    Private Sub ButtonXTest_Click(sender As Object, e As EventArgs) Handles ButtonXTest.Click
        Dim n_Rows As Integer
        Dim i As Integer

        createFileWriter()
        n_Rows = Me.DataGridViewX1.Rows.Count
        ' One EHE segment per grid row, filled from the row at the same index.
        Dim sEHE_1(-1) As sEHE
        ReDim sEHE_1(n_Rows - 1)
        For i = 0 To n_Rows - 1
            sEHE_1(i) = Fill_SLLA_EHE(i)
        Next

        Dim sZHE_1 As sZHE = Fill_SLLA_ZHE()
        Dim sBES_1 As sBES = Fill_SLLA_BES()
        Dim sNAD_1 As sSLLA_NAD = Fill_SLLA_NAD()

        Dim sINV_1 As sSLLA_INV = Fill_SLLA_INV()
        ' INV's children come first as NAD, BES and ZHE, then the item segments are appended after
        ' them.
        sINV_1.Follower = New Object(2) {}
        sINV_1.Follower(0) = sNAD_1
        sINV_1.Follower(1) = sBES_1
        sINV_1.Follower(2) = sZHE_1

        ' The upper bound 2+n_Rows gives 3+n_Rows slots; with two grid rows, indices 3 and 4
        ' receive the two EHE segments.
        ReDim Preserve sINV_1.Follower(2 + n_Rows)
        For i = 0 To n_Rows - 1
            sINV_1.Follower(3 + i) = sEHE_1(i)
        Next


        Dim sREC_1 As sSLLA_REC = Fill_SLLA_REC()
        Dim sFKT_1 As sSLLA_FKT = Fill_SLLA_FKT()
        Dim sUNH_1 As sUNH = Fill_SLLA_UNH(2)
        sUNH_1.Follower = New Object(2) {}
        sUNH_1.Follower(0) = sFKT_1
        sUNH_1.Follower(1) = sREC_1
        sUNH_1.Follower(2) = sINV_1
        Dim sUNT_1 As sUNT = Fill_UNT(9, 2)

        Dim sFKT_2 As sSLGA_FKT = Fill_SLGA_FKT()
        Dim sREC_2 As sSLGA_REC = Fill_SLGA_REC()
        Dim sUST_2 As sSLGA_UST = Fill_SLGA_UST()
        Dim sSKO_2 As sSLGA_SKO = Fill_SLGA_SKO()
        Dim sGES_2(1) As sSLGA_GES
        ' Both GES segments are built from the same BES segment and differ only by the code passed
        ' in.
        sGES_2(0) = Fill_SLGA_GES("00", sBES_1)
        sGES_2(1) = Fill_SLGA_GES("11", sBES_1)
        Dim sNAM_2 As sSLGA_NAM = Fill_SLGA_NAM()

        Dim sUNH_2 As sUNH = Fill_SLGA_UNH(1)
        sUNH_2.Follower = New Object(6) {}
        sUNH_2.Follower(0) = sFKT_2
        sUNH_2.Follower(1) = sREC_2
        sUNH_2.Follower(2) = sUST_2
        sUNH_2.Follower(3) = sSKO_2
        sUNH_2.Follower(4) = sGES_2(0)
        sUNH_2.Follower(5) = sGES_2(1)
        sUNH_2.Follower(6) = sNAM_2

        Dim sUNT_2 As sUNT = Fill_UNT(9, 2)

        Dim iNachrID As Integer
        iNachrID = 1
        ' The same reference number goes to both the opening UNB and the closing UNZ so the two
        ' match.
        Dim sUNB_1 As sUNB = Fill_UNB(iNachrID, "hallo.txt")

        Dim sUNZ_1 As sUNZ = Fill_UNZ(2, iNachrID)
        ' File order is the second message group with its trailer, then the first with its
        ' trailer, then the interchange trailer.
        sUNB_1.Follower = New Object(4) {}
        sUNB_1.Follower(0) = sUNH_2
        sUNB_1.Follower(1) = sUNT_2
        sUNB_1.Follower(2) = sUNH_1
        sUNB_1.Follower(3) = sUNT_1
        sUNB_1.Follower(4) = sUNZ_1

        PrintSegment(sUNB_1)
        closeFileWriter()

    End Sub

    Private Sub ButtonX1NeueZeile_Click(sender As Object, e As EventArgs) Handles ButtonX1NeueZeile.Click
        Me.DataGridViewX1.Rows.Add()
    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        Me.FormStammdaten.ShowDialog()
    End Sub

    ''' <summary>
    ''' Sums unit price times quantity over all rows plus the tax total into the invoice total, then
    ''' co-payment times quantity plus a fixed 10,00 into the statutory co-payment. With the sample
    ''' row, 600,00 × 1 + 0 tax gives 600, and 0 × 1 + 10 gives 10.
    ''' </summary>
    Private Sub ButtonXBerechnen_Click(sender As Object, e As EventArgs) Handles ButtonXBerechnen.Click
        Dim r As Integer
        Dim all As Integer
        Dim einzel As Double
        Dim menge As Double
        Dim total As Double

        all = Me.DataGridViewX1.Rows.Count - 1
        For r = 0 To all
            einzel = Convert.ToDouble(Me.DataGridViewX1.Rows(r).Cells("ColumnEinzelbetrag").Value)
            menge = Convert.ToDouble(Me.DataGridViewX1.Rows(r).Cells("ColumnMenge").Value)
            total = total + (einzel * menge)
        Next
        total = total + Convert.ToDouble(Me.TextBoxX_MWS_Betrag.Text)
        Me.TextBoxXGesRechnung.Text = total.ToString
        ' Reset so the co-payment sum does not start from the invoice total.
        total = 0

        all = Me.DataGridViewX1.Rows.Count - 1
        For r = 0 To all
            einzel = Convert.ToDouble(Me.DataGridViewX1.Rows(r).Cells("ColumnZuzahlung").Value)
            menge = Convert.ToDouble(Me.DataGridViewX1.Rows(r).Cells("ColumnMenge").Value)
            total = total + (einzel * menge)
        Next
        Me.TextBoxXProzZuzahlung.Text = total.ToString

        total = Convert.ToDouble(Me.TextBoxXGesRechnung.Text)
        total = Convert.ToDouble(Me.TextBoxXProzZuzahlung.Text)

        Me.TextBoxXZuzahlungPauschal.Text = "10,00"
        Me.TextBoxXGesGesetzlZuzahlg.Text = Convert.ToString(Convert.ToDouble(Me.TextBoxXProzZuzahlung.Text) + Convert.ToDouble(Me.TextBoxXZuzahlungPauschal.Text))


    End Sub
    ''' <summary>
    ''' Tax total is the per-row tax amount in cell 6 times quantity; a row with 114 tax and
    ''' quantity 2 adds 228.
    ''' </summary>
    Private Sub calcMWS()
        Dim total As Double
        Dim r As Integer

        For r = 0 To Me.DataGridViewX1.Rows.Count - 1
            total = total + (Convert.ToDouble(Me.DataGridViewX1.Rows(r).Cells(6).Value) * Convert.ToDouble(Me.DataGridViewX1.Rows(r).Cells("ColumnMenge").Value))
        Next
        Me.TextBoxX_MWS_Betrag.Text = Convert.ToString(total)
    End Sub

    Private Sub DataGridViewX1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridViewX1.CellClick
        Dim columIndex As Integer
        Dim rowIndex As Integer
        Dim betrag As Double

        rowIndex = e.RowIndex
        columIndex = e.ColumnIndex

        ' Column 5 is the tax checkbox; a negative row index is a header click and is ignored.
        If columIndex = 5 AndAlso rowIndex >= 0 Then
            ' Commits the pending checkbox edit so Value reflects the click just made instead of
            ' the previous state.
            Me.DataGridViewX1.CommitEdit(DataGridViewDataErrorContexts.Commit)
            If CStr(Me.DataGridViewX1.Rows(rowIndex).Cells(5).Value) = "True" Then
                ' Tax is taken on the unit price only, e.g. 600 × 0.19 = 114; quantity is applied
                ' later in calcMWS.
                betrag = Convert.ToDouble(Me.DataGridViewX1.Rows(rowIndex).Cells("ColumnEinzelbetrag").Value) * 0.19
                Me.DataGridViewX1.Rows(rowIndex).Cells(6).Value = betrag.ToString
            Else
                Me.DataGridViewX1.Rows(rowIndex).Cells(6).Value = "0,00"
                betrag = 0.0
            End If
        End If
        ' Recomputed on a click in any cell, not only the tax column.
        calcMWS()
    End Sub

    Private Sub DataGridViewX1_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridViewX1.CellEndEdit
        ' Recomputing after each edit keeps the tax total current when quantity or tax amount
        ' change.
        calcMWS()

    End Sub

    Private Sub TextBoxXEmpfaenger_ButtonCustomClick(sender As Object, e As EventArgs) Handles TextBoxXEmpfaenger.ButtonCustomClick

    End Sub
End Class
