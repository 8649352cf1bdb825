Imports System.Data.OleDb
Imports System.IO
Imports TX_Text_Control_Words_Express.DataSet1TableAdapters
Imports Xunit

Public Class DataSet1Tests

    ' As Minezo's text-block library: Insert a block, Fill the grid's table, edit it, UpdateAll.
    <Fact>
    Public Sub TextBlocks_InsertFillUpdate()
        ' A new random folder for each run, so the database file and its table start empty.
        Dim dir As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        Environment.SetEnvironmentVariable("MINEZO_DB_DIR", dir)
        File.WriteAllBytes(Path.Combine(dir, "ALGE.db"), {}) ' an empty database ALGE
        Using conn As New OleDbConnection(Global.TX_Text_Control_Words_Express.My.MySettings.Default.MinezoConnectionString), cmd As New OleDbCommand()
            conn.Open()
            cmd.Connection = conn
            ' IDENTITY(1,1) lets the database assign IDX, which Insert leaves out, so the first
            ' block gets key 1.
            cmd.CommandText = "CREATE TABLE [dbo].[textbst] ([IDX] int IDENTITY(1,1) NOT NULL PRIMARY KEY, [kategorie] int, [text] nvarchar(max), [reserve] nvarchar(255))"
            cmd.ExecuteNonQuery()
        End Using

        Dim adapter As New textbstTableAdapter()
        Dim ds As New DataSet1()
        ' Insert returns the number of rows affected, here 1.
        Assert.Equal(1, adapter.Insert(0, "Patient klagt über Schmerzen", "A, Anamnese"))
        adapter.Fill(ds.textbst)
        Assert.Equal("A, Anamnese", ds.textbst.Rows(0)("reserve"))

        ' After Fill the row is Unchanged, so this edit marks it Modified and UpdateAll issues
        ' only the UPDATE, matched by the original IDX.
        ds.textbst.Rows(0)("text") = "Schmerzen gebessert"
        Dim manager As New TableAdapterManager() With {.textbstTableAdapter = adapter}
        Assert.Equal(1, manager.UpdateAll(ds))
        ' ClearBeforeFill is True, so the refill starts from an empty table, and a single row
        ' shows the UPDATE changed the block instead of adding one.
        adapter.Fill(ds.textbst)
        Assert.Equal(1, ds.textbst.Rows.Count)
        Assert.Equal("Schmerzen gebessert", ds.textbst.Rows(0)("text"))
    End Sub
End Class
