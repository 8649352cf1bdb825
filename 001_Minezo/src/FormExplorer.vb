''' <summary>
''' FormExplorer is the start form: on load it fills the license and version labels, queries today's
''' appointments, and fills TableLayoutPanelPlugIns with one button per plugin from mainForm.plugins
''' plus a tile for the key-management module. Plugins are stored in _Plugins under their Name, and
''' each button's Text is that same name, so the shared click handler finds its plugin by caption.
''' The load order matters: plugin buttons are added first, then the module tile is placed at a
''' fixed cell.
''' </summary>
Public Class FormExplorer



    ''' <summary>
    ''' Holds the key-management dialog opened last; each click on the tile disposes it and creates
    ''' a new one.
    ''' </summary>
    Public rsa As RSAEncryption.FormMain
    Public rsaMenuEntry As RSAEncryption.MenuEntry
    Private _Plugins As Dictionary(Of String, IPlugin)


    Private Sub ModuleButtonHandler(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim senderBox As PictureBox = TryCast(sender, PictureBox)

        ' The control name is the dispatch key; only the tile built in initModules carries this
        ' name.
        If senderBox.Name = "PictureBox7" Then ' RSA-Key kopieren
            If rsa IsNot Nothing Then rsa.Dispose()
            rsa = New RSAEncryption.FormMain
            ' ShowDialog is modal, so this handler returns only after the dialog is closed.
            rsa.ShowDialog()
        End If

    End Sub


    Sub InitKalenderUebersicht()

        Dim startDatum As DateTime = DateTime.Today
        Dim currentDatum As DateTime = DateTime.Now

        LabelDatum.Text = currentDatum.ToString("dddd, dd MMMM yyyy - H:mm")

        ' The window runs from today 00:00 to tomorrow 00:00, and both comparisons are strict, so
        ' an appointment stored at exactly midnight today falls outside it.
        Dim endDatum As DateTime = DateTime.Today.AddDays(1)

        LabelX2TermineFuer.Text = currentUser.UserName

        ' Style 104 in CONVERT parses dd.mm.yyyy, matching the "dd.MM.yyyy" format of both dates.
        Dim sqlString As String = "SELECT TOP 100 [IDX],[Therapeut],[Datum],[Uhrzeit],[Behandlung_IDX],[Behandlung_2],[Bemerkung],[Zugeordnet],[Patient],[Subject],[Text] FROM [ALGE].[dbo].[Termin] WHERE Datum > CONVERT(DATETIME,'" & startDatum.ToString("dd.MM.yyyy") & "', 104) and Datum < CONVERT(DATETIME,'" & endDatum.ToString("dd.MM.yyyy") & "', 104)"

        ' The 11 matches the number of columns in the SELECT list.
        Dim ergebnis As String(,) = sql.SQL.runSelectMultiColSql("Minezo", sqlString, 11)
        Dim anzahlDaten As Integer = sql.SQL.getAnzahlDatensaetze(ergebnis)
        ' Column index 2 is [Datum] (0 IDX, 1 Therapeut, 2 Datum), so rows are sorted by date.
        sql.ArraySort.ArraySort(ergebnis, 2)

    End Sub


    Sub InitVersionInfo()
        LabelXDatenaustausch.Text = Einzel302.EDI.EDI_Version
        LabelXKodatVersion.Text = "aktuell"
    End Sub
    Sub InitLicInfos()
        ' Yields the text "0.753".
        LabelXVersionJalnevan.Text = 0.ToString & "." & 753.ToString
        LabelXVersionDatenbank.Text = akuelle_Database
        LabelXLizenznehmer.Text = lizenznehmer
        LabelXValidThrue.Text = lizenzmanager.JalnevanLicInfo.validThrue

        ' The three checks are independent Ifs, so if several flags are set, the later block
        ' overwrites the label text and color.
        If lizenzmanager.JalnevanLicInfo.inNormalOperation = True Then
            LabelXLizenzinfo.Text = "gültig"
            LabelXLizenzinfo.ForeColor = Color.Green
            LabelXValidThrue.ForeColor = Color.Green
            mainForm.LabelItemLizenzHeader.Text = lizenznehmer

        End If
        If lizenzmanager.JalnevanLicInfo.inTestmode = True Then
            LabelXLizenzinfo.Text = "Testzeitraum, noch " & lizenzmanager.JalnevanLicInfo.restTestmode.ToString & " Tage"
            LabelXLizenzinfo.ForeColor = Color.Orange
            mainForm.LabelItemLizenzHeader.Text = "Testlizenz"
        End If
        If lizenzmanager.JalnevanLicInfo.inNervMode Then
            ' Only an expired license turns the validity date red; an ended trial leaves its color
            ' unchanged.
            If lizenzmanager.JalnevanLicInfo.expired Then
                LabelXLizenzinfo.Text = "Lizenz abgelaufen!"
                LabelXValidThrue.ForeColor = Color.Red
            Else
                LabelXLizenzinfo.Text = "Testzeitraum abgelaufen!"
            End If

            mainForm.LabelItemLizenzHeader.Text = "Lizenz nicht vorhanden!"
            LabelXLizenzinfo.ForeColor = Color.Red

        End If
    End Sub
    Sub InitExplorerContent()

        InitLicInfos()
        InitVersionInfo()

    End Sub

    Private Sub FormExplorer_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load


        LabelTarget.Text = "32 Bit"

        ' LAYOUT RESTAURIEREN
        ' Form resize to normaize sizeing Errors in ANchoring
        Me.ResizeRedraw = True
        Me.WindowState = FormWindowState.Maximized

        ' Shrinking the maximized form by one pixel and restoring it, with a refresh after each
        ' step, makes anchored controls lay out again at the final size.
        Dim iHeight As Integer = Me.Height
        Me.Height = Me.Height - 1
        Me.Refresh()
        Me.Height = iHeight
        Me.Refresh()


        Call InitExplorerContent()
        Call InitKalenderUebersicht()
        ' Plugins must come first: their buttons fill the panel in order, then initModules puts
        ' the module tile at column 0, row 1.
        initPlugins()
        initModules()
    End Sub

    ''' <summary>
    ''' Button für das Modul Schlüsselverwaltung (RSAEncryption.MenuEntry), ruft ModuleButtonHandler auf
    ''' </summary>
    Private Sub initModules()
        rsaMenuEntry = New RSAEncryption.MenuEntry
        ' Like the plug-in buttons it shows its image above its name (the header), and it stands below the first of them.
        Dim moduleBox As New PictureBox With {.Name = "PictureBox7", .Image = rsaMenuEntry.MenuImage, .SizeMode = PictureBoxSizeMode.CenterImage, .BackColor = Color.PaleGreen, .Cursor = Cursors.Hand}
        ' Example: a 60x13 caption gives a 72x45 box whose bottom 13 pixels are reserved by the
        ' padding, so the centered image sits above the header text.
        Dim caption As Size = TextRenderer.MeasureText(rsaMenuEntry.Header, moduleBox.Font)
        moduleBox.Padding = New Padding(0, 0, 0, caption.Height)
        moduleBox.Size = New Size(caption.Width + 12, caption.Height + 32)
        ' The header is drawn at the bottom of the client rectangle, inside the space the padding
        ' keeps free.
        AddHandler moduleBox.Paint, Sub(s, pe) TextRenderer.DrawText(pe.Graphics, rsaMenuEntry.Header, moduleBox.Font, moduleBox.ClientRectangle, moduleBox.ForeColor, TextFormatFlags.Bottom Or TextFormatFlags.HorizontalCenter)
        Call New ToolTip().SetToolTip(moduleBox, rsaMenuEntry.Header & ": " & rsaMenuEntry.Text)
        AddHandler moduleBox.Click, AddressOf Me.ModuleButtonHandler
        Me.TableLayoutPanelPlugIns.Controls.Add(moduleBox, 0, 1)
    End Sub


    ''' <summary>
    ''' Erstellt für jedes installierte Plugin einen Button und registriert den ClickHandler
    ''' zum Aufruf des IPlugin-Objekts
    ''' </summary>
    Private Sub initPlugins()

        Me._Plugins = New Dictionary(Of String, IPlugin)

        Dim i As Integer = 0


        ' With no plugin list, the panel gets only the module tile.
        If Not IsNothing(mainForm.plugins) Then

            For Each p As IPlugin In mainForm.plugins
                ' A second plugin with the same Name makes Dictionary.Add throw, which ends the
                ' loop.
                Call Me._Plugins.Add(p.Name, p)

                Dim newButton As System.Windows.Forms.Button = New Button
                newButton.Text = p.Name
                newButton.Image = p.Image
                newButton.AutoSize = True
                newButton.BackColor = Color.PaleGreen
                newButton.ImageAlign = ContentAlignment.TopCenter
                newButton.TextAlign = ContentAlignment.BottomCenter

                ' All plugin buttons share one handler; the caption set above is what links a
                ' button to its plugin.
                AddHandler newButton.Click, AddressOf Me.i_Click
                Me.TableLayoutPanelPlugIns.Controls.Add(newButton)
                i = i + 1
            Next

        End If

    End Sub

    ''' <summary>
    ''' Click-Handler für alle Plugin-Buttons. Ruft IPlugin-Objekt auf.
    ''' </summary>
    Private Sub i_Click(sender As Object, e As EventArgs)
        Dim myButton As System.Windows.Forms.Button = CType(sender, System.Windows.Forms.Button)
        If myButton IsNot Nothing Then
            Dim cmd As String = CType(myButton.Text.ToString, String)
            ' A caption that is not a key is ignored.
            If Me._Plugins.ContainsKey(cmd) Then
                Me._Plugins(cmd).DoSomething()
            End If
        End If
    End Sub


    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        ' Reloads the page currently shown in WebBrowser1.
        WebBrowser1.Refresh()
    End Sub

    Private Sub LabelEULA_Click(sender As Object, e As EventArgs) Handles LabelEULA.Click
        Using f As New FormEULA
            f.ShowDialog()
        End Using
        ' Declined: under Mono the Application.Exit of "Ablehnen" ends only the dialog's loop, this one ends the program's.
        If Not My.Settings.LizenzAkzeptiert Then Application.Exit()
    End Sub
End Class
