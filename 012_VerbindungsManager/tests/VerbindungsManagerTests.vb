Imports System.IO
Imports System.Reflection
Imports Xunit

Public Class VerbindungsManagerTests

    ''' <summary>
    ''' Each test works in its own GUID-named folder.
    ''' </summary>
    Private Shared Function NewDir() As String
        Dim dir As String = Path.Combine(Path.GetTempPath(), "vm_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        Return dir
    End Function

    ''' <summary>Runs a handler of Form1; each dialog it opens is handed to answer once it shows.</summary>
    Private Shared Sub Run(f As Form1, handler As String, answer As Action(Of Form))
        ' Every 300 ms, answer gets each visible form other than Form1. The list is copied first
        ' because answering can close forms and change OpenForms.
        Dim t As New Timer With {.Interval = 300}
        AddHandler t.Tick, Sub()
                               For Each o As Form In Application.OpenForms.Cast(Of Form)().Where(Function(x) x IsNot f AndAlso x.Visible).ToList()
                                   answer(o)
                               Next
                           End Sub
        t.Start()
        ' The handler is invoked by reflection with Form1 as sender and no event args. The call
        ' blocks while any dialog it opens is modal, and the timer is disposed once it returns.
        GetType(Form1).GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {f, Nothing})
        t.Dispose()
    End Sub

    <Fact>
    Public Sub ListsAndChoosesConnection()
        Dim dir As String = NewDir()
        ' Each connections.txt line is file/name/flag, and "+" marks the chosen connection.
        File.WriteAllLines(Path.Combine(dir, "connections.txt"), {"a.txt/Praxis/-", "b.txt/Test/+"})
        File.WriteAllText(Path.Combine(dir, "a.txt"), "A")
        File.WriteAllText(Path.Combine(dir, "b.txt"), "B")
        Using f As New Form1()
            f.TextBoxX1.Text = dir
            ' Setting the folder box loads connections.txt into the grid, one row per line.
            Assert.Equal(2, f.SuperGridControl1.PrimaryGrid.Rows.Count)
            Assert.Equal("Verfügbare Verbindungen", f.SuperGridControl1.PrimaryGrid.Caption.Text)

            f.SuperGridControl1.PrimaryGrid.SetActiveRow(f.SuperGridControl1.PrimaryGrid.Rows(0))
            ' Choosing row 0 copies a.txt's content into cipherText.txt and moves the "+" from
            ' b.txt to a.txt.
            Run(f, "GridClick_Handler", Nothing)
            Assert.Equal("A", File.ReadAllText(Path.Combine(dir, "cipherText.txt")))
            Assert.Equal({"a.txt/Praxis/+", "b.txt/Test/-"}, File.ReadAllLines(Path.Combine(dir, "connections.txt")))
        End Using
    End Sub

    <Fact>
    Public Sub AddsConnection()
        Dim dir As String = NewDir()
        ' The new connection file is given as the relative name "praxis.txt" and later read from
        ' dir, so the current directory is set to dir.
        Environment.CurrentDirectory = dir
        Using f As New Form1()
            f.TextBoxX1.Text = dir
            Run(f, "Button1_Click", Sub(d)
                                        If TypeOf d Is FormNeueVerbindung Then
                                            Dim n = CType(d, FormNeueVerbindung)
                                            n.TextBoxName.Text = "Praxis"
                                            n.TextBoxFile.Text = "praxis.txt"
                                            n.ButtonOK.PerformClick()
                                        Else
                                            ' Any other dialog is closed with its "Speichern"
                                            ' button.
                                            d.Controls.OfType(Of Button)().First(Function(b) b.Text = "Speichern").PerformClick()
                                        End If
                                    End Sub)
            Assert.Equal({"praxis.txt/Praxis/-"}, File.ReadAllLines(Path.Combine(dir, "connections.txt")))
            ' The connection file holds the connection string encrypted with Simple3Des under this
            ' key. Decrypting it gives back the SQL Server provider string.
            Dim cs As String = New DBConnector.Simple3Des("YOUR_PASSWORD").DecryptData(File.ReadAllText(Path.Combine(dir, "praxis.txt")))
            Assert.StartsWith("Provider=SQLNCLI11;Data Source=localhost;", cs)
        End Using
    End Sub

End Class
