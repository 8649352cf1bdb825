''' <summary>
''' Invoices kept in table Rechnung (Ausfall-, Zuzahlungs-, Privat- and Kassenrechnungen), one row per prescription.
''' </summary>
Public Module ausfallRechng

    ''' <summary>
    ''' Number of invoices of the type (Typ) stored for a prescription.
    ''' </summary>
    Public Function checkPresent(ByVal verordnungIDX As Integer, ByVal typ As String) As Integer
        Return tools.tools.saveCastToInteger(runSelectAtomicSql(DefaultConnection, "SELECT COUNT(*) FROM [ALGE].[dbo].[Rechnung] WHERE Verordng_IDX = ? AND Typ = ?", verordnungIDX, typ))
    End Function

    ''' <summary>
    ''' Number of the latest invoice of the type for a prescription, 0 if there is none.
    ''' </summary>
    Public Function getRgNummer(ByVal verordnungIDX As Integer, ByVal typ As String) As Integer
        Return tools.tools.saveCastToInteger(runSelectAtomicSql(DefaultConnection, "SELECT MAX(Nummer) FROM [ALGE].[dbo].[Rechnung] WHERE Verordng_IDX = ? AND Typ = ?", verordnungIDX, typ))
    End Function

    ''' <summary>
    ''' Stores one invoice row. The values are SQL literals in the order Nummer, Eigner, Typ, Brutto, Netto, FilePath,
    ''' Verordng_IDX; False when the row could not be written.
    ''' </summary>
    Public Function SaveRechnungToDatabase(ByVal values As String()) As Boolean
        Return insertIntoSql(DefaultConnection, "[ALGE].[dbo].[Rechnung]", {"Nummer", "Eigner", "Typ", "Brutto", "Netto", "FilePath", "Verordng_IDX"}, values) <> 0
    End Function

    ''' <summary>
    ''' Next invoice number of an owner (Eigner, the billing user), drawn from his counter in Startparameter
    ''' (PrivRechnungNummer_&lt;owner&gt;) as getNextRechnungsnummer draws from PrivRechnungNummer: each call moves it on,
    ''' as a billing run draws a number per invoice before it writes the Rechnung rows. The counter starts one above
    ''' the highest number the owner has issued, 1 for the first.
    ''' </summary>
    Public Function getNextPrivatRechnungNummer(ByVal userIDX As Integer) As Integer
        Dim counter As String = "PrivRechnungNummer_" & userIDX.ToString
        Dim nummer As Integer = tools.tools.saveCastToInteger(runSelectAtomicSql(DefaultConnection, "SELECT [Parameter_Value] FROM [ALGE].[dbo].[Startparameter] WHERE Parameter_Name = ?", counter))
        If nummer = 0 Then
            nummer = tools.tools.saveCastToInteger(runSelectAtomicSql(DefaultConnection, "SELECT MAX(Nummer) FROM [ALGE].[dbo].[Rechnung] WHERE Eigner = ?", userIDX)) + 1
            runUpdateAtomicSql(DefaultConnection, "INSERT INTO [ALGE].[dbo].[Startparameter] ([IDX],[Parameter_Name],[Parameter_Type]) SELECT MAX([IDX]) + 1, ?, 'Integer' FROM [ALGE].[dbo].[Startparameter]", counter)
        End If
        runUpdateAtomicSql(DefaultConnection, "UPDATE [ALGE].[dbo].[Startparameter] SET Parameter_Value = ? WHERE Parameter_Name = ?", (nummer + 1).ToString, counter)
        Return nummer
    End Function

End Module
