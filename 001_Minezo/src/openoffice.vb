''' <summary>
''' Fills an office template through the OpenOffice/LibreOffice UNO automation bridge and exports
''' the result as PDF. CreateDocument opens the file hidden and sets the shared document reference.
''' The placeholder methods then replace "{name}" markers, either in the document text or in the
''' table named "Tabelle1". StoreAndCloseDocument writes the PDF and releases the references. Column
''' fills record their numeric totals in a module-level list, which Sum and MathOp read back by
''' name. Calls must follow that order, because every document method uses the reference that
''' CreateDocument sets.
''' </summary>
Module openoffice
    ''' <summary>
    ''' Set by CreateDocument and set back to Nothing by StoreAndCloseDocument; every document
    ''' method dereferences objDocument, so none of them may run outside that window.
    ''' </summary>
    Private objServiceManager As Object
    Private objDesktop As Object
    Private objDocument As Object
    ''' <summary>
    ''' Totals recorded by SearchAndReplaceTable2, one entry per filled column in call order; no
    ''' shown method clears it, so entries from earlier documents remain.
    ''' </summary>
    Private summen(-1) As SSummen
    ''' <summary>
    ''' Number of used entries in summen, which is also the index the next total is written to.
    ''' </summary>
    Private tnSummen = 0

    ''' <summary>
    ''' Builds a UNO PropertyValue struct through the service manager's COM bridge, so
    ''' CreateDocument must have created the manager first; if the struct cannot be obtained, the
    ''' error is logged and Nothing is returned.
    ''' </summary>
    Public Function MakePropertyValue(ByVal cName, ByVal uValue)
        Dim oStruct
        MakePropertyValue = Nothing
        Try
            oStruct = objServiceManager.Bridge_GetStruct("com.sun.star.beans.PropertyValue")
            MakePropertyValue = oStruct
            oStruct.Name = cName
            oStruct.Value = uValue
        Catch ex As Exception
            log("openoffice.vb", ex.ToString)
        End Try
    End Function

    Public Function ConvertToUrl(ByVal strFile) As String
        strFile = Replace(strFile, "\", "/")
        strFile = Replace(strFile, ":", "|")
        strFile = Replace(strFile, " ", "%20")
        strFile = "file:///" + strFile
        ConvertToUrl = strFile
    End Function

    Public Sub CreateDocument(ByVal filename As String)
        Dim cURL As String
        Dim aArgs(0)
        Dim aZoom(0)

        cURL = ConvertToUrl(filename.Trim)
        ' Each call creates a fresh service manager and desktop, replacing any left from an
        ' earlier document.
        objServiceManager = CreateObject("com.sun.star.ServiceManager")
        objDesktop = objServiceManager.createInstance("com.sun.star.frame.Desktop")
        ' Hidden keeps the loaded document out of view, and the "_blank" target loads it into a
        ' new frame.
        aArgs(0) = MakePropertyValue("Hidden", True)
        objDocument = objDesktop.loadComponentFromURL(cURL, "_blank", 0, aArgs)
    End Sub
    Public Sub StoreAndCloseDocument(ByVal filename As String)
        Dim cURL As String
        Dim args(0)
        ' ".pdf" is appended to the whole name, so "brief.odt" is exported as "brief.odt.pdf".
        cURL = ConvertToUrl(filename.Trim + ".pdf")
        args(0) = MakePropertyValue("FilterName", "writer_pdf_Export")
        ' A failed export is only logged; the document is still closed and all three references
        ' cleared below.
        Try
            objDocument.storetoURL(cURL, args)
        Catch ex As Exception
            log("openoffice.vb", ex.ToString)
        End Try


        objDocument.Close(False)
        objServiceManager = Nothing
        objDesktop = Nothing
        objDocument = Nothing
    End Sub

    Private Sub SimpleSearchAndReplace(ByVal search As String, ByVal replace As String)
        Dim rpd
        ' replaceAll substitutes every occurrence of the literal search string throughout the
        ' document.
        rpd = objDocument.createReplaceDescriptor()
        rpd.setSearchString(search)
        rpd.setReplaceString(replace)
        objDocument.replaceAll(rpd)
    End Sub

    Public Sub SearchAndReplace(ByVal search As String, ByVal replace As String)
        ' Example: search " Name " and replace " Max " turn every "{Name}" into "Max".
        Dim m_search As String = "{" & search.Trim & "}"
        Dim m_replace As String = replace.Trim
        SimpleSearchAndReplace(m_search, m_replace)
    End Sub

    Public Sub Autotext(ByVal search As String, auto As String)
        Dim Ergebnis As String = ""
        ' Only "Datum" yields a value (today's short date in the current culture); any other kind
        ' replaces the placeholder with an empty string.
        Select Case auto
            Case "Datum"
                Ergebnis = Date.Now.ToShortDateString
            Case Else

        End Select


        SearchAndReplace(search, Ergebnis)
    End Sub

    Private Function GetSumOperand(ByVal summenBezeichner As String) As Double
        GetSumOperand = 0
        ' The loop does not stop at a match, so when a name was recorded twice the latest total
        ' wins; an unknown name yields 0.
        For index As Integer = 0 To summen.Length - 1
            If summen(index).name = summenBezeichner Then
                GetSumOperand = Convert.ToString(summen(index).value)
            End If
        Next

    End Function

    Public Sub Sum(ByVal search As String, ByVal summenBezeichner As String)
        ' A zero total stays "0"; any other total is shown with two decimals because the backup
        ' text contains "€".
        Dim result As String = TryCurrency(GetSumOperand(summenBezeichner), "€")
        SearchAndReplace(search, result)
    End Sub

    Public Sub MathOp(ByVal search As String, ByVal Operation As String, ByVal Operand1 As String, ByVal Operand2 As String, ByVal Operand3 As String)
        Dim tempRes As Double
        Dim Operand11 As Double
        Dim opertrand2 As Double
        Try
            ' A missing or non-numeric third operand falls back to 1.
            Operand11 = Convert.ToDouble(Operand3)

        Catch ex As Exception
            Operand11 = 1
        End Try
        ' Operand2 is the name of a total recorded by SearchAndReplaceTable2, not a number.
        opertrand2 = GetSumOperand(Operand2)
        ' Example: a total of 250 with "Sub" and "50" gives 200, shown with two decimals; an
        ' unrecognised operation leaves the result at 0.
        Select Case Operation
            Case "Mul"
                tempRes = opertrand2 * Operand11
            Case "Div"
                tempRes = opertrand2 / Operand11
            Case "Sub"
                tempRes = opertrand2 - Operand11

            Case "Add"
                tempRes = opertrand2 + Operand11
        End Select
        Dim result As String = TryCurrency(Convert.ToString(tempRes), "€")
        SearchAndReplace(search, result)
    End Sub

    Private Function sucheSpalte(ByVal zeile As Object, ByVal search As String) As Integer
        ' Returns the first cell whose text contains the placeholder; 255 signals that no cell
        ' matched.
        For index As Integer = 0 To zeile.Length - 1
            If Convert.ToString(zeile(index)).Contains(search) Then
                Return index
            End If
        Next
        Return 255
    End Function

    Private Function BackupAdditionalText(spalte) As String()
        Dim inhalt As String = TryCast(spalte, String)
        ' Splitting on both braces gives prefix, name and suffix, e.g. "Preis {Betrag} €" gives
        ' "Preis ", "Betrag", " €". A cell holding "{x}" always yields at least three parts.
        Return inhalt.Split(New Char() {CChar("{"), CChar("}")})
    End Function

    Private Function TryCurrency(ByVal input As String, ByVal backup As String) As String
        Try
            Dim result As Double = Convert.ToDouble(input)
            ' Only numeric, non-zero input whose backup text contains "€" is reformatted; zero and
            ' unparsable input come back unchanged.
            If result <> 0 And backup.Contains("€") Then
                Return result.ToString("0.00")
            End If
            Return input
        Catch ex As Exception
            Return input
        End Try
    End Function

    ''' <summary>
    ''' Fills one column of "Tabelle1": row 1 is searched for the placeholder, and rows 1 onward
    ''' receive the values wrapped in the placeholder's surrounding text. The numeric sum of those
    ''' values is then stored under the search name.
    ''' </summary>
    Public Sub SearchAndReplaceTable2(ByVal search As String, ByVal replace() As String)
        Dim sum As Double
        Dim m_search As String = "{" & search.Trim & "}"
        Dim m_tableList = objDocument.TextTables
        Dim m_tableName As String = "Tabelle1"
        Dim m_table
        If m_tableList.hasByName(m_tableName) Then
            m_table = m_tableList.getByName(m_tableName)
            Dim m_daten = m_table.getDataArray()
            Dim m_zeile = m_daten(1)
            ' Row 1 carries the placeholders; row 0 is never written.
            Dim spalte As Integer = sucheSpalte(m_zeile, m_search)
            If spalte <> 255 Then
                Dim m_spalte As Object
                Dim m_spalteOrg As String
                m_spalte = m_zeile(spalte)
                Dim backups = BackupAdditionalText(m_spalte)
                m_spalteOrg = TryCast(m_spalte, String)
                ' Values go to rows 1 through replace.Length, so the table must have at least that
                ' many rows below row 0. The caller's replace array is overwritten with the
                ' formatted values.
                For index As Integer = 1 To replace.Length
                    m_zeile = m_daten(index)
                    m_spalte = m_zeile(spalte)
                    m_spalteOrg = TryCast(m_spalte, String)
                    ' Only when the text after the placeholder contains "€" are values formatted
                    ' to two decimals.
                    replace(index - 1) = TryCurrency(replace(index - 1), backups(2))
                    m_spalteOrg = backups(0) & replace(index - 1) & backups(2)
                    Try
                        ' Values that do not parse as numbers add nothing to the total.
                        sum = sum + Convert.ToDouble(replace(index - 1))
                    Catch ex As Exception
                        sum = sum + 0
                    End Try


                    m_spalte = m_spalteOrg
                    m_zeile(spalte) = m_spalte
                    m_daten(index) = m_zeile
                Next
                ' Changes reach the document only here, when the whole data array is written back.
                m_table.setDataArray(m_daten)
                ' Grows summen by one slot while keeping earlier totals.
                ReDim Preserve summen(tnSummen)
                summen(tnSummen).name = search
                summen(tnSummen).value = sum
                tnSummen = tnSummen + 1
            End If
        End If


    End Sub

    ''' <summary>
    ''' Same column search as SearchAndReplaceTable2, but each cell is replaced outright by the raw
    ''' value: no surrounding text is kept, no formatting is applied and no total is recorded.
    ''' </summary>
    Public Sub SearchAndReplaceTableHeader(ByVal search As String, ByVal replace() As String)
        Dim m_search As String = "{" & search.Trim & "}"
        Dim m_tableList = objDocument.TextTables
        Dim m_tableName As String = "Tabelle1"
        Dim m_table
        If m_tableList.hasByName(m_tableName) Then
            m_table = m_tableList.getByName(m_tableName)
            Dim m_daten = m_table.getDataArray()
            Dim m_zeile = m_daten(1)
            Dim spalte As Integer = sucheSpalte(m_zeile, m_search)
            If spalte <> 255 Then
                Dim m_spalte
                m_spalte = m_zeile(spalte)
                For index As Integer = 1 To replace.Length
                    m_zeile = m_daten(index)
                    m_spalte = m_zeile(spalte)
                    m_spalte = replace(index - 1)
                    m_zeile(spalte) = m_spalte
                    m_daten(index) = m_zeile
                Next
                m_table.setDataArray(m_daten)
            End If
        End If
    End Sub


    Structure SSummen
        Dim name As String
        Dim value As Double
    End Structure

End Module
