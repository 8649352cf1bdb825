Imports Xunit

<Collection("database")>
Public Class StammdatenTests
    <Fact>
    Public Sub Probe()
        Dim f As FormVerguetungssaetze = Global.Minezo.My.MyProject.Forms.FormVerguetungssaetze
        f.Show()
        Application.DoEvents()
        f.BindingNavigatorAddNewItem.PerformClick()
        f.Close()
    End Sub
End Class
