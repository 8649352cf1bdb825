Imports TXTextControl

''' <summary>
''' The report and letter editor. Callers load an RTF template (SetFileToLoad), name the file to write (SetFileToStore),
''' replace the {placeholders} (serachReplace, processReplace, serachReplaceList), and save (FileSave); or load several
''' documents one after the other (appendFile) to print them together. The user can edit, save and print in the window.
''' </summary>
Public Class FormMain

    ''' <summary>One placeholder {__property} and its value: a String, or a String() for a repeated row.</summary>
    Public Structure sReplacementTable
        Public __property As String
        Public __value As Object
    End Structure

    Private fileToStore As String = ""

    Public Sub New()
        InitializeComponent()
        Text = My.Resources.strObjectName
        AddButton(My.Resources.open, "Öffnen", AddressOf OpenDocument)
        AddButton(My.Resources.save, "Speichern", AddressOf FileSave)
        AddButton(My.Resources.print, "Drucken", Sub() TextControl1.Print(Text))
        AddButton(My.Resources.printpreview, "Seitenansicht", Sub() TextControl1.PrintPreview(Text))
        AddButton(My.Resources.undo, "Rückgängig", Sub() TextControl1.Undo())
        AddButton(My.Resources.redo, "Wiederholen", Sub() TextControl1.Redo())
        AddButton(My.Resources.cut, "Ausschneiden", Sub() TextControl1.Cut())
        AddButton(My.Resources.copy, "Kopieren", Sub() TextControl1.Copy())
        AddButton(My.Resources.paste, "Einfügen", Sub() TextControl1.Paste())
        AddButton(My.Resources.find, "Suchen", AddressOf FindNext)
        AddButton(My.Resources.replace, "Ersetzen", AddressOf ReplaceAll)
        AddButton(My.Resources.exit_, "Schließen", AddressOf Close)
    End Sub

    Private Sub AddButton(image As Image, toolTip As String, action As Action)
        Dim b As New ToolStripButton(toolTip, image, Sub() action()) With {.DisplayStyle = ToolStripItemDisplayStyle.Image}
        ToolStrip1.Items.Add(b)
    End Sub

    ''' <summary>Loads an RTF document; False when the file is missing, blocked or no RTF.</summary>
    Public Function SetFileToLoad(path As String) As Boolean
        Try
            TextControl1.Load(path, StreamType.RichTextFormat)
            Text = My.Resources.strObjectName & " - " & path
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>The file FileSave writes to.</summary>
    Public Sub SetFileToStore(path As String)
        fileToStore = path
    End Sub

    ''' <summary>Appends the RTF document in the file at the end; False when it can't be read.</summary>
    Public Function appendFile(path As String) As Boolean
        Try
            TextControl1.Append(path, StreamType.RichTextFormat)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>Saves as RTF to the file set with SetFileToStore (asks for one if none is set), making its folder where
    ''' missing.</summary>
    Public Sub FileSave()
        If fileToStore = "" Then
            Using dlg As New SaveFileDialog() With {.Filter = "Rich Text Format (*.rtf)|*.rtf"}
                If dlg.ShowDialog(Me) <> DialogResult.OK Then Return
                fileToStore = dlg.FileName
            End Using
        End If
        Try
            IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(IO.Path.GetFullPath(fileToStore.Replace("\", IO.Path.DirectorySeparatorChar))))
            TextControl1.Save(fileToStore, StreamType.RichTextFormat)
        Catch ex As Exception
            MessageBox.Show(My.Resources.strMsgFileHandler02 & fileToStore & vbCrLf & ex.Message, My.Resources.strObjectName)
        End Try
    End Sub

    ''' <summary>Replaces every occurrence of find (case-sensitive) by replace.</summary>
    Public Sub serachReplace(find As String, replace As String)
        replace = If(replace, "")
        Dim pos As Integer = TextControl1.Find(find, 0, RichTextBoxFinds.MatchCase)
        While pos >= 0
            TextControl1.SelectedText = replace
            pos = TextControl1.Find(find, pos + replace.Length, RichTextBoxFinds.MatchCase)
        End While
    End Sub

    ''' <summary>Replaces {__property} by each String value; the String() values go to serachReplaceList.</summary>
    Public Sub processReplace(table As sReplacementTable())
        Dim lists As New List(Of sReplacementTable)
        For Each r As sReplacementTable In table
            If TypeOf r.__value Is String() Then
                lists.Add(r)
            Else
                serachReplace("{" & r.__property & "}", CStr(r.__value))
            End If
        Next
        serachReplaceList(lists.ToArray())
    End Sub

    ''' <summary>
    ''' Table rows: the line (paragraph) that holds {__property} is repeated once per element of the String() value, and
    ''' copy i gets element i. Placeholders on the same line fill the same rows (e.g. position, amount and price columns).
    ''' </summary>
    Public Sub serachReplaceList(table As sReplacementTable())
        Dim rest As New List(Of sReplacementTable)(table)
        Do
            Dim doc As String = TextControl1.Text
            Dim first As Integer = -1
            For Each r As sReplacementTable In rest
                Dim p As Integer = doc.IndexOf("{" & r.__property & "}", StringComparison.Ordinal)
                If p >= 0 AndAlso (first < 0 OrElse p < first) Then first = p
            Next
            If first < 0 Then Exit Do

            Dim lineStart As Integer = doc.LastIndexOf(ControlChars.Lf, first) + 1
            Dim lineEnd As Integer = doc.IndexOf(ControlChars.Lf, first)
            If lineEnd < 0 Then lineEnd = doc.Length
            Dim line As String = doc.Substring(lineStart, lineEnd - lineStart)
            Dim inLine As List(Of sReplacementTable) = rest.FindAll(Function(r) line.Contains("{" & r.__property & "}"))
            Dim rows As Integer = inLine.Max(Function(r) Values(r).Length)

            Dim copies(rows - 1) As String
            For i As Integer = 0 To rows - 1
                copies(i) = line
                For Each r As sReplacementTable In inLine
                    copies(i) = copies(i).Replace("{" & r.__property & "}", If(i < Values(r).Length, Values(r)(i), ""))
                Next
            Next
            TextControl1.Select(lineStart, line.Length)
            TextControl1.SelectedText = String.Join(ControlChars.Lf, copies)
            rest.RemoveAll(Function(r) line.Contains("{" & r.__property & "}"))
        Loop
    End Sub

    Private Shared Function Values(r As sReplacementTable) As String()
        Return If(TryCast(r.__value, String()), New String() {})
    End Function

    Private Sub OpenDocument()
        Using dlg As New OpenFileDialog() With {.Filter = "Rich Text Format (*.rtf)|*.rtf"}
            If dlg.ShowDialog(Me) <> DialogResult.OK Then Return
            If SetFileToLoad(dlg.FileName) Then
                SetFileToStore(dlg.FileName)
            Else
                MessageBox.Show(My.Resources.strMsgFileHandler01 & dlg.FileName, My.Resources.strObjectName)
            End If
        End Using
    End Sub

    Private Sub FindNext()
        Dim find As String = InputBox("Suchen nach:", My.Resources.strObjectName)
        If find = "" Then Return
        Dim start As Integer = TextControl1.SelectionStart + TextControl1.SelectionLength
        If TextControl1.Find(find, Math.Min(start, TextControl1.TextLength), RichTextBoxFinds.None) < 0 Then TextControl1.Find(find, 0, RichTextBoxFinds.None)
    End Sub

    Private Sub ReplaceAll()
        Dim find As String = InputBox("Suchen nach:", My.Resources.strObjectName)
        If find = "" Then Return
        serachReplace(find, InputBox("Ersetzen durch:", My.Resources.strObjectName))
    End Sub
End Class
