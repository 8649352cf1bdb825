''' <summary>
''' Asks which price list (Vergütungssatz, Verguetungssaetze_Fuer.Idx 1-8) a new insurer is billed by;
''' VerSatz is the chosen Idx, stored in Krankenkassen.Saetze.
''' </summary>
Public Class FormKurzBez
    Inherits DevComponents.DotNetBar.Office2007Form

    ''' <summary>
    ''' DropDownList allows only entries from the list, so the index always points at a loaded price
    ''' list.
    ''' </summary>
    Friend WithEvents ComboBoxVerSatz As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .Location = New Point(12, 12), .Width = 260}
    Friend WithEvents ButtonOK As New Button With {.Text = "OK", .Location = New Point(197, 45), .DialogResult = DialogResult.OK}

    ''' <summary>
    ''' Stays 1 if the list loads empty and nothing is ever selected.
    ''' </summary>
    Public Property VerSatz As Integer = 1

    Public Sub New()
        Text = "Vergütungssatz der Krankenkasse"
        ClientSize = New Size(284, 80)
        FormBorderStyle = FormBorderStyle.FixedDialog
        StartPosition = FormStartPosition.CenterScreen
        AcceptButton = ButtonOK
        Controls.AddRange({ComboBoxVerSatz, ButtonOK})
    End Sub

    Private Sub FormKurzBez_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Ordered by Idx so list position i maps to Idx i+1. This relies on Idx running 1, 2, 3…
        ' without gaps.
        Dim names As String() = sql.SQL.runSelectSql(sql.SQL.DefaultConnection, "SELECT Txt FROM Verguetungssaetze_Fuer ORDER BY Idx")
        If names IsNot Nothing Then ComboBoxVerSatz.Items.AddRange(names)
        ' Selecting index 0 raises SelectedIndexChanged, so VerSatz becomes 1 right away.
        If ComboBoxVerSatz.Items.Count > 0 Then ComboBoxVerSatz.SelectedIndex = 0
    End Sub

    Private Sub ComboBoxVerSatz_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxVerSatz.SelectedIndexChanged
        ' Example: the third entry has index 2, which gives VerSatz 3.
        VerSatz = ComboBoxVerSatz.SelectedIndex + 1
    End Sub
End Class
