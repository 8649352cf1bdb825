' Adds designer controls and a tab-closing mode enum to the main ribbon form. It defines a grid
' cell editor whose drop-down tree pairs short category codes with their descriptions, and a
' database version check. The editor binds the code list as its data source, adds each description
' as a second cell of the matching tree node, and reports only the code back to the grid. The
' version check compares the database version with the minimum 6.2 and, if it is older, warns the
' user and opens the update dialog.
Imports DevComponents.AdvTree
Imports DevComponents.DotNetBar.SuperGrid

Partial Public Class mainForm 'Partial Class ist zwar tricky, aber besser als alles in 1 datei.
    Inherits DevComponents.DotNetBar.Office2007RibbonForm

    Friend WithEvents ToolStripStatusLabelUpdateRequired As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ApplicationButton7 As DevComponents.DotNetBar.ApplicationButton
    Friend WithEvents ItemContainer19 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ItemContainer20 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents GalleryContainer12 As DevComponents.DotNetBar.GalleryContainer
    Friend WithEvents LabelItem12 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ApplicationButton8 As DevComponents.DotNetBar.ApplicationButton
    Friend WithEvents ItemContainer21 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ItemContainer22 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents GalleryContainer13 As DevComponents.DotNetBar.GalleryContainer
    Friend WithEvents LabelItem13 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents SuperTooltipDownload As DevComponents.DotNetBar.SuperTooltip
    Friend WithEvents ToolStripStatusLabelVersion As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ButtonItemTextBst As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents TextBoxDummy As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxItemIgnoreWinState As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents ButtonItemReloadPlugins As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItemPlugins As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ToolStripProgressBar1 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents ButtonItemFeedback As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItemArbeitszeitAuswertung As DevComponents.DotNetBar.ButtonItem


    Private Enum eTabClose
        CloseAll
        CloseThis
        CloseOther
    End Enum
End Class

''' <summary>
''' Combo-tree editor for grid cells; each entry shows a code and its description side by side in a
''' 400-pixel drop-down.
''' </summary>
Friend Class MyComboTreeEditControlMain
    Inherits GridComboTreeEditControl
    ''' <summary>
    ''' Parallel to _Descr: entries at the same index in both arrays belong together, so both arrays
    ''' must keep the same order and count.
    ''' </summary>
    Dim _Items() As String
    Dim _Descr() As String

    Public Sub New()
        _Items = New String() {"K", "A", "B", "TM", "R", "D", "TZ"}
        _Descr = New String() {"ohne Kategorie", "Anamnese", "Befund", "Therapie/Maßnahme", "Reaktion des Patienten", "Diagnose", "Therapieziel"}
        Me.DataSource = _Items
        Dim ch As New DevComponents.AdvTree.ColumnHeader("Description")
        Me.Columns.Add(ch)
        Dim nodeIndex As Integer
        ' Each description becomes a second cell on the node at the same index, so _Descr must be
        ' no longer than the node list built from _Items.
        For nodeIndex = 0 To _Descr.Length - 1
            Dim c As New DevComponents.AdvTree.Cell(_Descr(nodeIndex))
            Me.AdvTree.Nodes(nodeIndex).Cells.Add(c)
        Next
        For Each col As DevComponents.AdvTree.ColumnHeader In Me.AdvTree.Columns
            col.Width.AutoSize = True
        Next
        Me.DropDownWidth = 400

        AddHandler Me.SelectedIndexChanged, AddressOf textChangeEvent
    End Sub
    Private Sub textChangeEvent()

    End Sub

    Public Overrides ReadOnly Property EditorFormattedValue() As String
        Get
            ' Keeps only the text before the first comma, so "TM, Therapie/Maßnahme" yields "TM";
            ' text without a comma comes back whole.
            Return (MyBase.EditorFormattedValue.Split(New String() {","}, StringSplitOptions.None))(0)
        End Get
    End Property

    ''' <summary>
    ''' Wraps n into the item range with Mod, so n = 9 with seven items gives 2 and returns "B,
    ''' Befund". n must not be negative, because VB's Mod keeps the sign of n.
    ''' </summary>
    Public Function GetTreeItemText(n As Integer) As String
        n = n Mod _Items.Length
        Return _Items(n) & ", " & _Descr(n)
    End Function

End Class

Public Module dbcheck

    ''' <summary>
    ''' Checks wether the dbversion is compatible or not by reading the local database version
    ''' </summary>
    Public Sub checkCompatibility(DBVersion As String)
        akuelle_Database = DBVersion.Trim(CChar(" "))
        Dim akDB As Double = tools.tools.saveCastToDouble(akuelle_Database)
        Dim minDB As Double = tools.tools.saveCastToDouble("6.2")

        ' Compares the parsed values as numbers: "6.1" is below 6.2 and triggers the update, while
        ' "6.2" or "7" pass without any message.
        If akDB < minDB Then
            UserMessage("Achtung! Die von Ihnen verwendete Datenbank ist nicht kompatibel mit der von Ihnen verwendeten Version von ALGE." & vbNewLine & "ALGE wird jetzt ihre Datenbank auf den aktuellen Stand updaten. IHRE DATEN GEHEN DABEI NICHT VERLOREN!!!", "Datenbankfehler")
            Call FormDBUpdate.ShowDialog()
            Return
        End If

    End Sub

End Module
