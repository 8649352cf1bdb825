' A user control for picking a patient by surname: typing filters the bound patient list by prefix
' and shows a grid below the box while text is present. NameValid fires with the surname, first
' name and record index once a choice is settled. That happens either when exactly one row is left
' and its surname equals the typed text, case ignored, or when the user double-clicks a grid row.
' The patient table is filled on Load and again each time the box gets focus. The text box's
' custom button is passed on as the control's own ButtonCustomClick.
Imports System.Windows.Forms
Public Class UCPatientSelector
    Event NameValid(sender As Object, e As System.EventArgs)
    Event ButtonCustomClick(sender As Object, e As System.EventArgs)
    ''' <summary>
    ''' Backing fields change only through the property setters, so typing or picking a row leaves
    ''' them as they were.
    ''' </summary>
    Dim pVorname As String
    Dim pName As String

    Private Sub UCPatientSelector_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        Try
            Me.PatientenTableAdapter.Fill(Me.ERGO32_2014DataSet.Patienten)
        Catch ex As Exception

        End Try
       
    End Sub

    Public Property Vorname() As String
        Get
            Return (pVorname)
        End Get
        Set(value As String)
            pVorname = value
            ' The first name goes to TextBoxXVorname, a different box from the surname box
            ' TextBoxX1.
            TextBoxXVorname.Text = pVorname
        End Set
    End Property

    Public Property Nachname() As String
        Get
            Return (pName)
        End Get
        Set(value As String)
            pName = value
            TextBoxX1.Text = pName
        End Set
    End Property
    ''' <summary>
    ''' The expanded height of 254 leaves room for the grid below the 26-high text row that
    ''' hideDropDopwn restores.
    ''' </summary>
    Private Sub showDropDown()
        PatientenDataGridView.Visible = True
        Me.Height = 254
    End Sub
    Private Sub hideDropDopwn()
        PatientenDataGridView.Visible = False
        Me.Height = 26
    End Sub

    Private Sub TextBoxX1_TextChanged(sender As Object, e As System.EventArgs) Handles TextBoxX1.TextChanged
        ' Only typing in the focused box filters the list. Text set through Nachname or by
        ' double-clicking a row skips the filter; a double-click raises NameValid itself.
        If TextBoxX1.Focused Then
            Dim soll As String = TextBoxX1.Text
            Select Case soll
                Case ""
                    hideDropDopwn()
                Case Else
                    showDropDown()
            End Select
            ' Prefix filter in DataView syntax: doubling single quotes keeps a name like O'Brien
            ' from ending the literal, so typing "Mü" gives Nachname like 'Mü*'.
            Dim sFilter As String = "Nachname like '" & soll.Replace("'", "''") & "*'"
            Try
                ' An invalid filter expression throws and is caught below, which turns the box
                ' red.
                PatientenBindingSource.Filter = sFilter

                ' Red means no surname starts with the typed text.
                If PatientenBindingSource.Count = 0 Then
                    TextBoxX1.BackColor = Color.Red
                ElseIf PatientenBindingSource.Count = 1 Then
                    Dim name As String
                    Dim vorname As String
                    Dim idx As String
                    name = PatientenBindingSource(0).Row.Nachname
                    vorname = PatientenBindingSource(0).Row.Vorname
                    idx = PatientenBindingSource(0).Row.Satz_Nr
                    ' A single prefix match counts only when it equals the whole text. With only
                    ' "Meier" left, typing "Mei" keeps the grid open until "Meier" is typed.
                    If name.ToLower = TextBoxX1.Text.ToLower Then
                        hideDropDopwn()
                        TextBoxX1.BackColor = System.Drawing.SystemColors.Window
                        Dim ev As New UCPatientSelectorEventArgs
                        ev.msg = "Name gültig"
                        ev.name = name
                        ev.vorname = vorname
                        ev.idx = tools.tools.saveCastToInteger(idx)
                        RaiseEvent NameValid(Me, ev)
                    Else
                        TextBoxX1.BackColor = System.Drawing.SystemColors.Window
                    End If

                Else
                    TextBoxX1.BackColor = System.Drawing.SystemColors.Window
                End If

            Catch ex As Exception
                TextBoxX1.BackColor = Color.Red
            End Try
           
        End If
    End Sub

    Private Sub PatientenDataGridView_CellContentDoubleClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles PatientenDataGridView.CellContentDoubleClick
        ' Column 1 is read as the surname and column 0 as the record index, by the grid's column
        ' order.
        Dim name As String = PatientenDataGridView.Item(1, e.RowIndex).Value.ToString
        Dim idx As Integer = PatientenDataGridView.Item(0, e.RowIndex).Value
        TextBoxX1.Text = name
        TextBoxX1.BackColor = System.Drawing.SystemColors.Window
        hideDropDopwn()
        Dim ev As New UCPatientSelectorEventArgs
        ev.msg = "Name gültig"
        ev.name = name
        ' The first name comes from the bound DataRow rather than from a grid column.
        ev.vorname = PatientenDataGridView.Rows(e.RowIndex).DataBoundItem.Row.Vorname
        ev.idx = idx
        RaiseEvent NameValid(Me, ev)
    End Sub

    Private Sub TextBoxX1_ButtonCustomClick(sender As Object, e As System.EventArgs) Handles TextBoxX1.ButtonCustomClick
        ' Re-raised with the control as sender, so handlers see the selector rather than the inner
        ' text box.
        RaiseEvent ButtonCustomClick(Me, e)
    End Sub

    Private Sub TextBoxX1_Enter(sender As Object, e As System.EventArgs) Handles TextBoxX1.Enter
        Try
            ' ClearBeforeFill replaces the rows on each entry. A failed fill may leave the list
            ' empty and is reported.
            Me.PatientenTableAdapter.Fill(Me.ERGO32_2014DataSet.Patienten)
        Catch ex As Exception
            Jalnevan.UserMessageDataSetFillException(ex)
        End Try
    End Sub
End Class

Public Class UCPatientSelectorEventArgs : Inherits EventArgs
    ''' <summary>
    ''' Both places that raise NameValid set this to "Name gültig".
    ''' </summary>
    Property msg As String
    Property name As String
    Property vorname As String
    Property idx As Integer
End Class
