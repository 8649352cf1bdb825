''' <summary>
''' A user control for picking an entry from the Aerzteverzeichnis table by typing a surname, with a
''' grid of matching rows shown below the text box. Typing filters the table through a binding
''' source on a surname prefix. A single case-insensitive exact match, or a double-click on a grid
''' row, stores the row's BetrNr, collapses the grid and raises NameValid with that row's fields in
''' UCAerzteSelectorEventArgs. The table is loaded on Load and reloaded each time the name box gets
''' focus, and the text box's custom button click is passed on as ButtonCustomClick.
''' </summary>
Public Class UCArztSelector
    ''' <summary>
    ''' Backing fields for the two properties; setting a property also writes the matching text box,
    ''' so field and box stay the same.
    ''' </summary>
    Private pName, pBetrNr As String
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Private Sub UCArztSelector_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.AerzteverzeichnisTableAdapter.Fill(Me.ERGO32_2014DataSet.Aerzteverzeichnis)
        Catch ex As Exception

        End Try
    End Sub
    Public Event NameValid(sender As Object, e As EventArgs)
    Public Event ButtonCustomClick(sender As Object, e As EventArgs)
    Public Property Nachname() As String
        Get
            Return (pName)
        End Get
        Set(ByVal value As String)
            pName = value
            TextBoxXName.Text = pName
        End Set
    End Property
    Public Property BetrstaettenNr() As String
        Get
            Return (pBetrNr)
        End Get
        Set(ByVal value As String)
            pBetrNr = value
            TextBoxXBetrnummer.Text = pBetrNr
        End Set
    End Property
    ''' <summary>
    ''' The grid is shown or hidden by switching its visibility and resizing the whole control
    ''' between its expanded and collapsed heights.
    ''' </summary>
    Private Sub showDropDown()
        AerzteverzeichnisDataGridView.Visible = True
        Me.Height = 254
    End Sub

    Private Sub hideDropDopwn()
        AerzteverzeichnisDataGridView.Visible = False
        Me.Height = 26
    End Sub

    Private Sub TextBoxXName_TextChanged(sender As Object, e As EventArgs) Handles TextBoxXName.TextChanged
        ' Only edits made while the box has focus run the lookup, so text set from code or from
        ' the grid while focus is elsewhere neither filters nor raises NameValid here.
        If TextBoxXName.Focused = True Then
            Dim val As String = TextBoxXName.Text
            Dim vorname, arztNachname, idx As String
            Dim iknr As String
            Dim betrnr As String
            ' An empty box collapses the grid, but the filter below still runs, so the binding
            ' source is left showing every row.
            If val = "" Then
                hideDropDopwn()
            Else
                showDropDown()
            End If

            ' The typed text goes into a DataColumn filter expression, so wildcard and bracket
            ' characters are wrapped in brackets and quotes are doubled: "O'Ne*" becomes Nachname
            ' like 'O''Ne[*]*'.
            Dim filterText As String
            Dim escaped As New System.Text.StringBuilder
            For Each ch As Char In val
                Select Case ch
                    Case "*"c, "%"c, "["c, "]"c
                        escaped.Append("[").Append(ch).Append("]")
                    Case "'"c
                        escaped.Append("''")
                    Case Else
                        escaped.Append(ch)
                End Select
            Next
            filterText = "Nachname like '" + escaped.ToString() + "*'"
            Try
                AerzteverzeichnisBindingSource.Filter = filterText
                ' Red marks no match; a bad expression also lands in the Catch and turns red.
                If AerzteverzeichnisBindingSource.Count = 0 Then
                    TextBoxXName.BackColor = Color.Red

                Else
                    If AerzteverzeichnisBindingSource.Count = 1 Then

                        arztNachname = AerzteverzeichnisBindingSource(0).Row.Nachname
                        vorname = AerzteverzeichnisBindingSource(0).Row.Vorname
                        idx = AerzteverzeichnisBindingSource(0).Row.satzzaehler
                        iknr = AerzteverzeichnisBindingSource(0).Row.IKArzt
                        betrnr = AerzteverzeichnisBindingSource.Item(0).Row.BetrNr
                        ' A lone prefix match only counts when it is the whole name: typing "Mül"
                        ' with only "Müller" left stays white and raises nothing, while typing
                        ' "müller" raises NameValid.
                        If arztNachname.ToLower = TextBoxXName.Text.ToLower Then
                            TextBoxXName.BackColor = SystemColors.Window
                            BetrstaettenNr = betrnr
                            hideDropDopwn()
                            Dim args As New UCAerzteSelectorEventArgs
                            args.msg = "Name gültig"
                            args.name = arztNachname
                            args.vorname = vorname
                            args.idx = tools.tools.saveCastToInteger(idx)
                            args.betr_nr = betrnr
                            args.ik = iknr
                            RaiseEvent NameValid(Me, args)

                        Else
                            TextBoxXName.BackColor = SystemColors.Window
                        End If
                    Else
                        TextBoxXName.BackColor = SystemColors.Window
                    End If
                End If
            Catch ex As Exception
                TextBoxXName.BackColor = Color.Red
            End Try
        End If
    End Sub

    Private Sub AerzteverzeichnisDataGridView_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles AerzteverzeichnisDataGridView.CellDoubleClick
        ' A row index of -1 means the header was clicked; that click, or an empty first cell, is
        ' ignored.
        If e.RowIndex < 0 OrElse AerzteverzeichnisDataGridView.Item(0, (e.RowIndex)).Value Is Nothing Then
            Exit Sub
        End If
        Dim nn As String = AerzteverzeichnisDataGridView.Item(0, (e.RowIndex)).Value.ToString
        ' Reads the binding source item at the grid's row index, so grid rows and binding source
        ' items are taken to line up.
        Dim betrnr As String = AerzteverzeichnisBindingSource(e.RowIndex).Row.BetrNr
        ' The box does not have focus during a grid double-click, so this text change skips the
        ' lookup and NameValid is raised only once, below.
        TextBoxXName.Text = nn
        BetrstaettenNr = betrnr
        hideDropDopwn()
        Dim args As New UCAerzteSelectorEventArgs
        args.msg = "Name gültig"
        args.name = nn
        args.vorname = AerzteverzeichnisBindingSource(e.RowIndex).Row.Vorname
        args.idx = tools.tools.saveCastToInteger(AerzteverzeichnisBindingSource(e.RowIndex).Row.satzzaehler)
        args.betr_nr = betrnr
        args.ik = AerzteverzeichnisBindingSource(e.RowIndex).Row.IKArzt
        RaiseEvent NameValid(Me, args)
    End Sub


    Private Sub TextBoxXName_ButtonCustomClick(sender As Object, e As EventArgs) Handles TextBoxXName.ButtonCustomClick
        RaiseEvent ButtonCustomClick(Me, e)
    End Sub

    Private Sub TextBoxXName_Enter(sender As Object, e As EventArgs) Handles TextBoxXName.Enter
        ' Keeps a copy of the current rows before refilling, so a failed Fill restores the old
        ' list rather than leaving the table partly loaded or empty.
        Dim previousRows As System.Data.DataTable = Me.ERGO32_2014DataSet.Aerzteverzeichnis.Copy()
        Try
            Me.AerzteverzeichnisTableAdapter.Fill(Me.ERGO32_2014DataSet.Aerzteverzeichnis)
        Catch ex As Exception
            Me.ERGO32_2014DataSet.Aerzteverzeichnis.Clear()
            Me.ERGO32_2014DataSet.Aerzteverzeichnis.Merge(previousRows)
        End Try

    End Sub
End Class
''' <summary>
''' Data sent with NameValid; both places that raise it fill every property, with msg set to "Name
''' gültig".
''' </summary>
Public Class UCAerzteSelectorEventArgs
    Inherits EventArgs
    Public Property msg() As String
    Public Property name() As String
    Public Property vorname() As String
    Public Property idx() As Integer
    Public Property betr_nr() As String
    Public Property ik() As String


End Class
