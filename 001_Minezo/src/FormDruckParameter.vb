' Lets the user adjust printer offsets for four print layouts (HMV14, HMV18, HMV13 and a private
' one), each with an X/Y pair for the Taxierung area and an X/Y pair for the barcode. On load, the
' numeric inputs are filled from the shared HMVPrinterOffsets values. The save button copies the
' inputs back into HMVPrinterOffsets, mirrors them into My.Settings and saves. Each test button
' copies only its own four inputs into HMVPrinterOffsets and prints a hard-coded record through a
' VerordnugVorlagen template, so offsets can be tried on paper before they are saved.
Imports JalnevanProperties

Public Class FormDruckParameter

    ''' <summary>
    ''' Reads from HMVPrinterOffsets, not from My.Settings, so the inputs show the values currently
    ''' held there, including any set by a test button without saving.
    ''' </summary>
    Private Sub FormDruckParameter_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        IntegerInputHMV14BarcodeX.Value = HMVPrinterOffsets.HMV14BarX
        IntegerInputHMV14BarcodeY.Value = HMVPrinterOffsets.HMV14BarY
        IntegerInputHMV14TaxierungY.Value = HMVPrinterOffsets.HMV14TaxY
        IntegerInputHMV14TaxierungX.Value = HMVPrinterOffsets.HMV14TaxX

        IntegerInputHMV18BarcodeX.Value = HMVPrinterOffsets.HMV18BarX
        IntegerInputHMV18BarcodeY.Value = HMVPrinterOffsets.HMV18BarY
        IntegerInputHMV18TaxierungY.Value = HMVPrinterOffsets.HMV18TaxY
        IntegerInputHMV18TaxierungX.Value = HMVPrinterOffsets.HMV18TaxX

        IntegerInputHMV13BarcodeX.Value = HMVPrinterOffsets.HMV13BarX
        IntegerInputHMV13BarcodeY.Value = HMVPrinterOffsets.HMV13BarY
        IntegerInputHMV13TaxierungY.Value = HMVPrinterOffsets.HMV13TaxY
        IntegerInputHMV13TaxierungX.Value = HMVPrinterOffsets.HMV13TaxX

        IntegerInputPrivatCodeX.Value = HMVPrinterOffsets.HMVPrBarX
        IntegerInputPrivatCodeY.Value = HMVPrinterOffsets.HMVPrBarY
        IntegerInputPrivatTaxY.Value = HMVPrinterOffsets.HMVPrTaxY
        IntegerInputPrivatTaxX.Value = HMVPrinterOffsets.HMVPrTaxX

    End Sub

    ''' <summary>
    ''' Copies in two stages: first the inputs into HMVPrinterOffsets, then HMVPrinterOffsets into
    ''' My.Settings, so the settings receive the values just entered. No range check is made, so
    ''' whatever the IntegerInput controls hold is stored.
    ''' </summary>
    Private Sub ButtonX3_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX3.Click

        HMVPrinterOffsets.HMV14BarX = IntegerInputHMV14BarcodeX.Value
        HMVPrinterOffsets.HMV14BarY = IntegerInputHMV14BarcodeY.Value
        HMVPrinterOffsets.HMV14TaxY = IntegerInputHMV14TaxierungY.Value
        HMVPrinterOffsets.HMV14TaxX = IntegerInputHMV14TaxierungX.Value

        HMVPrinterOffsets.HMV18BarX = IntegerInputHMV18BarcodeX.Value
        HMVPrinterOffsets.HMV18BarY = IntegerInputHMV18BarcodeY.Value
        HMVPrinterOffsets.HMV18TaxY = IntegerInputHMV18TaxierungY.Value
        HMVPrinterOffsets.HMV18TaxX = IntegerInputHMV18TaxierungX.Value

        HMVPrinterOffsets.HMV13BarX = IntegerInputHMV13BarcodeX.Value
        HMVPrinterOffsets.HMV13BarY = IntegerInputHMV13BarcodeY.Value
        HMVPrinterOffsets.HMV13TaxY = IntegerInputHMV13TaxierungY.Value
        HMVPrinterOffsets.HMV13TaxX = IntegerInputHMV13TaxierungX.Value

        HMVPrinterOffsets.HMVPrBarX = IntegerInputPrivatCodeX.Value
        HMVPrinterOffsets.HMVPrBarY = IntegerInputPrivatCodeY.Value
        HMVPrinterOffsets.HMVPrTaxY = IntegerInputPrivatTaxY.Value
        HMVPrinterOffsets.HMVPrTaxX = IntegerInputPrivatTaxX.Value

        My.Settings.HMV18TaxX = HMVPrinterOffsets.HMV18TaxX
        My.Settings.HMV18TaxY = HMVPrinterOffsets.HMV18TaxY
        My.Settings.HMV18BarX = HMVPrinterOffsets.HMV18BarX
        My.Settings.HMV18BarY = HMVPrinterOffsets.HMV18BarY

        My.Settings.HMV14TaxX = HMVPrinterOffsets.HMV14TaxX
        My.Settings.HMV14TaxY = HMVPrinterOffsets.HMV14TaxY
        My.Settings.HMV14BarX = HMVPrinterOffsets.HMV14BarX
        My.Settings.HMV14BarY = HMVPrinterOffsets.HMV14BarY

        My.Settings.HMV13TaxX = HMVPrinterOffsets.HMV13TaxX
        My.Settings.HMV13TaxY = HMVPrinterOffsets.HMV13TaxY
        My.Settings.HMV13BarX = HMVPrinterOffsets.HMV13BarX
        My.Settings.HMV13BarY = HMVPrinterOffsets.HMV13BarY

        My.Settings.HMVPrTaxX = HMVPrinterOffsets.HMVPrTaxX
        My.Settings.HMVPrTaxY = HMVPrinterOffsets.HMVPrTaxY
        ' The private layout's barcode offsets are stored under the settings keys HMVPrCodeX and
        ' HMVPrCodeY, while the in-memory names use Bar, so a rename on either side must keep this
        ' mapping.
        My.Settings.HMVPrCodeX = HMVPrinterOffsets.HMVPrBarX
        My.Settings.HMVPrCodeY = HMVPrinterOffsets.HMVPrBarY

        ' Without Save, the assignments above would last only for the running process.
        My.Settings.Save()

    End Sub

    ''' <summary>
    ''' Updates only the HMV14 entries of HMVPrinterOffsets. They stay changed in memory after the
    ''' print but reach My.Settings only when ButtonX3 is clicked.
    ''' </summary>
    Private Sub ButtonXHMV14Test_Click(sender As System.Object, e As System.EventArgs) Handles ButtonXHMV14Test.Click

        HMVPrinterOffsets.HMV14BarX = IntegerInputHMV14BarcodeX.Value
        HMVPrinterOffsets.HMV14BarY = IntegerInputHMV14BarcodeY.Value
        HMVPrinterOffsets.HMV14TaxY = IntegerInputHMV14TaxierungY.Value
        HMVPrinterOffsets.HMV14TaxX = IntegerInputHMV14TaxierungX.Value


        ' Every HMV14 field is filled with a string. Amounts are written with a comma as the
        ' decimal separator, e.g. "23,77".
        Dim data = New VerordnugVorlagen.hmv14Data() With _
            {.IK = "123456789",
            .GesamtZuzahlg = "23,77",
            .GesamtBrutto = "122,67",
            .HeilmittelPosNr_1 = "123456",
            .Faktor_1 = "10",
            .HeilmittelPosNr_2 = "123456",
            .Faktor_2 = "10",
            .HeilmittelPosNr_3 = "123456",
            .Faktor_3 = "10",
            .Wegegeld = "1234",
            .Faktor_WG = "10",
            .Wegegeld_Km = "1234",
            .Hausbesuch_1 = "1234",
            .Faktor_HB1 = "1234",
            .Hausbesuch_2 = "1234",
            .Faktor_HB2 = "1234",
            .RG_Nummer = "1234",
            .Belegnummer = "1234",
            .Code39 = "1234"}

        Dim pv As VerordnugVorlagen.hmv14 = New VerordnugVorlagen.hmv14
        ' setMargins takes Taxierung X, Taxierung Y, barcode X, barcode Y in that order, which is
        ' not the Bar-first order of the assignments above. Swapping the pairs would move the
        ' wrong block on the form.
        pv.setMargins(HMVPrinterOffsets.HMV14TaxX, HMVPrinterOffsets.HMV14TaxY, HMVPrinterOffsets.HMV14BarX, HMVPrinterOffsets.HMV14BarY)

        ' Prints the record using the margins just set on this template instance.
        pv.print(data)

    End Sub

    ''' <summary>
    ''' Same flow as the HMV14 test, using the HMV18 offsets and the hmv18 template.
    ''' </summary>
    Private Sub ButtonXHMV18Test_Click(sender As System.Object, e As System.EventArgs) Handles ButtonXHMV18Test.Click
        HMVPrinterOffsets.HMV18BarX = IntegerInputHMV18BarcodeX.Value
        HMVPrinterOffsets.HMV18BarY = IntegerInputHMV18BarcodeY.Value
        HMVPrinterOffsets.HMV18TaxY = IntegerInputHMV18TaxierungY.Value
        HMVPrinterOffsets.HMV18TaxX = IntegerInputHMV18TaxierungX.Value

        ' This record sets HeilmittelPosNr_3 but no Faktor_3.
        Dim data = New VerordnugVorlagen.hmv18Data() With _
        {.IK = "123456789",
            .GesamtZuzahlg = "12,34",
            .GesamtBrutto = "123,45",
            .HeilmittelPosNr_1 = "12345",
            .Faktor_1 = "12",
            .HeilmittelPosNr_2 = "12345",
            .Faktor_2 = "34",
            .HeilmittelPosNr_3 = "12345",
            .Wegegeld = "12345",
            .Faktor_WG = "56",
            .Wegegeld_Km = "12,34",
            .Hausbesuch_1 = "12345",
            .Faktor_HB1 = "12",
            .Hausbesuch_2 = "12345",
            .Faktor_HB2 = "34",
            .RG_Nummer = "12345",
            .Belegnummer = "12345",
            .Code39 = "12345"}

        Dim pv As VerordnugVorlagen.hmv18 = New VerordnugVorlagen.hmv18
        pv.setMargins(HMVPrinterOffsets.HMV18TaxX, HMVPrinterOffsets.HMV18TaxY, HMVPrinterOffsets.HMV18BarX, HMVPrinterOffsets.HMV18BarY)
        pv.print(data)


    End Sub

    ''' <summary>
    ''' Takes the HMV13 inputs into HMVPrinterOffsets and prints through the hmv18 data class and
    ''' template, so the offsets passed to setMargins are the only difference from the HMV18 test.
    ''' </summary>
    Private Sub ButtonXHMV13Test_Click(sender As System.Object, e As System.EventArgs) Handles ButtonXHMV13Test.Click

        HMVPrinterOffsets.HMV13BarX = IntegerInputHMV13BarcodeX.Value
        HMVPrinterOffsets.HMV13BarY = IntegerInputHMV13BarcodeY.Value
        HMVPrinterOffsets.HMV13TaxY = IntegerInputHMV13TaxierungY.Value
        HMVPrinterOffsets.HMV13TaxX = IntegerInputHMV13TaxierungX.Value

        Dim data = New VerordnugVorlagen.hmv18Data() With _
        {.IK = "123456789",
        .GesamtZuzahlg = "12,34",
        .GesamtBrutto = "123,45",
        .HeilmittelPosNr_1 = "12345",
        .Faktor_1 = "12",
        .HeilmittelPosNr_2 = "12345",
        .Faktor_2 = "34",
        .HeilmittelPosNr_3 = "12345",
        .Wegegeld = "12345",
        .Faktor_WG = "56",
        .Wegegeld_Km = "12,34",
        .Hausbesuch_1 = "12345",
        .Faktor_HB1 = "12",
        .Hausbesuch_2 = "12345",
        .Faktor_HB2 = "34",
        .RG_Nummer = "12345",
        .Belegnummer = "12345",
        .Code39 = "12345"}

        Dim pv As VerordnugVorlagen.hmv18 = New VerordnugVorlagen.hmv18
        ' The HMV13 values go in the same Tax X, Tax Y, Bar X, Bar Y argument order as in the
        ' other tests.
        pv.setMargins(HMVPrinterOffsets.HMV13TaxX, HMVPrinterOffsets.HMV13TaxY, HMVPrinterOffsets.HMV13BarX, HMVPrinterOffsets.HMV13BarY)
        pv.print(data)

    End Sub

    ''' <summary>
    ''' Tests the private layout. Only its four offsets are updated, and nothing is saved to
    ''' My.Settings.
    ''' </summary>
    Private Sub ButtonXHMVPrivatTest_Click(sender As System.Object, e As System.EventArgs) Handles ButtonXHMVPrivatTest.Click
        HMVPrinterOffsets.HMVPrBarX = IntegerInputPrivatCodeX.Value
        HMVPrinterOffsets.HMVPrBarY = IntegerInputPrivatCodeY.Value
        HMVPrinterOffsets.HMVPrTaxY = IntegerInputPrivatTaxY.Value
        HMVPrinterOffsets.HMVPrTaxX = IntegerInputPrivatTaxX.Value


        ' The hmv3Data record sets only GesamtBrutto and Code39, so only the Taxierung amount and
        ' the barcode positions can be checked with this print.
        Dim data = New VerordnugVorlagen.hmv3Data() With _
            {
            .GesamtBrutto = "123,45",
            .Code39 = "12345"}

        Dim pv As VerordnugVorlagen.hmv3 = New VerordnugVorlagen.hmv3
        ' Same argument order as in the other tests: Taxierung pair first, barcode pair second.
        pv.setMargins(HMVPrinterOffsets.HMVPrTaxX, HMVPrinterOffsets.HMVPrTaxY, HMVPrinterOffsets.HMVPrBarX, HMVPrinterOffsets.HMVPrBarY)

        pv.print(data)
    End Sub
End Class
