' Stands in for TX Text Control .NET for Windows Forms (Text Control GmbH, assembly TXTextControl), the commercial
' word-processing control. Only the members its callers use: TextControl over a RichTextBox (load, save and append RTF
' or plain text, Find that selects what it finds (search and replace with SelectedText), print and print preview),
' ButtonBar (the formatting bar), StreamType, ViewMode, ButtonStyle.
Imports System.Drawing.Printing
Imports System.IO

Public Enum StreamType
    RichTextFormat
    PlainText
End Enum

Public Enum ViewMode
    Normal
    PageView
    FloatingText
    Wysiwyg
End Enum

Public Enum ButtonStyle
    ResizableInAllViewModes
End Enum

Public Class TextControl
    Inherits RichTextBox

    Private _buttonBar As ButtonBar

    Public Property ViewMode As ViewMode = ViewMode.Normal

    ''' <summary>The formatting bar that works on this control.</summary>
    Public Property ButtonBar As ButtonBar
        Get
            Return _buttonBar
        End Get
        Set(value As ButtonBar)
            _buttonBar = value
            If value IsNot Nothing Then value.TextControl = Me
        End Set
    End Property

    Public Sub Load(path As String, type As StreamType)
        LoadFile(path, ToRtbType(type))
    End Sub

    Public Sub Save(path As String, type As StreamType)
        SaveFile(path, ToRtbType(type))
    End Sub

    ''' <summary>Appends the document in the file at the end of the text.</summary>
    Public Sub Append(path As String, type As StreamType)
        Dim content As String = File.ReadAllText(path)
        [Select](TextLength, 0)
        If type = StreamType.RichTextFormat Then SelectedRtf = content Else SelectedText = content
    End Sub

    ''' <summary>Finds the text from start on and selects it (Mono's RichTextBox.Find leaves the selection); -1 if not found.</summary>
    Public Shadows Function Find(str As String, start As Integer, options As RichTextBoxFinds) As Integer
        Dim pos As Integer = MyBase.Find(str, start, options)
        If pos >= 0 Then [Select](pos, str.Length)
        Return pos
    End Function

    Public Sub Print(docName As String)
        Using doc As PrintDocument = CreatePrintDocument(docName)
            doc.Print()
        End Using
    End Sub

    Public Sub PrintPreview(docName As String)
        Using doc As PrintDocument = CreatePrintDocument(docName), dlg As New PrintPreviewDialog()
            dlg.Document = doc
            dlg.ShowDialog()
        End Using
    End Sub

    ' Prints the text page by page in the control's font.
    Private Function CreatePrintDocument(docName As String) As PrintDocument
        Dim doc As New PrintDocument()
        doc.DocumentName = docName
        Dim rest As String = Nothing
        AddHandler doc.BeginPrint, Sub() rest = Text
        AddHandler doc.PrintPage,
            Sub(sender As Object, e As PrintPageEventArgs)
                Dim chars, lines As Integer
                e.Graphics.MeasureString(rest, Font, e.MarginBounds.Size, StringFormat.GenericTypographic, chars, lines)
                e.Graphics.DrawString(rest.Substring(0, chars), Font, Brushes.Black, e.MarginBounds, StringFormat.GenericTypographic)
                rest = rest.Substring(chars)
                e.HasMorePages = rest.Length > 0
            End Sub
        Return doc
    End Function

    Private Shared Function ToRtbType(type As StreamType) As RichTextBoxStreamType
        Return If(type = StreamType.RichTextFormat, RichTextBoxStreamType.RichText, RichTextBoxStreamType.PlainText)
    End Function
End Class

''' <summary>The formatting bar: bold, italic, underline and alignment for the selection of its TextControl.</summary>
Public Class ButtonBar
    Inherits ToolStrip

    Public Property ButtonStyle As ButtonStyle
    Friend Property TextControl As TextControl

    Public Sub New()
        MyBase.New()
        AddStyle("F", FontStyle.Bold)
        AddStyle("K", FontStyle.Italic)
        AddStyle("U", FontStyle.Underline)
        AddAlign("Links", HorizontalAlignment.Left)
        AddAlign("Zentriert", HorizontalAlignment.Center)
        AddAlign("Rechts", HorizontalAlignment.Right)
    End Sub

    Private Sub AddStyle(label As String, style As FontStyle)
        Items.Add(label, Nothing,
            Sub()
                If TextControl Is Nothing Then Return
                Dim f As Font = If(TextControl.SelectionFont, TextControl.Font)
                TextControl.SelectionFont = New Font(f, f.Style Xor style)
            End Sub)
    End Sub

    Private Sub AddAlign(label As String, align As HorizontalAlignment)
        Items.Add(label, Nothing, Sub() If TextControl IsNot Nothing Then TextControl.SelectionAlignment = align)
    End Sub
End Class
