Imports System.IO
Imports Xunit

''' <summary>
''' The main database, made once for the tests of the "database" collection (linked into the other parts' tests):
''' the dbCreate template with its marker lines filled, run through the sqlcmd stand-in into a temporary MINEZO_DB_DIR.
''' </summary>
Public Class DatabaseFixture
    Public Sub New()
        Dim dir As String = Path.Combine(Path.GetTempPath(), "minezo_db_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        Environment.SetEnvironmentVariable("MINEZO_DB_DIR", dir)
        Dim bin As String = AppDomain.CurrentDomain.BaseDirectory
        Dim script As String = Path.Combine(dir, "createalge.sql")
        File.WriteAllLines(script, File.ReadAllLines(Path.Combine(bin, "alge.sql")).Select(
            Function(l) If(l = "###NAME###", "CREATE DATABASE [ALGE]", If(l.StartsWith("###ERGO"), "( NAME = N'ALGE', FILENAME = N'" & dir & "\ALGE.mdf')", l))))
        Dim captured As New StringWriter(), stdout As TextWriter = Console.Out
        Console.SetOut(captured)
        AppDomain.CurrentDomain.ExecuteAssembly(Path.Combine(bin, "sqlcmd.exe"), {"-U", "sa", "-P", "sa", "-S", "localhost", "-i", script})
        Console.SetOut(stdout)
        If captured.ToString().Contains("Msg ") Then Throw New Exception(captured.ToString())
        sql.Init("Provider=SQLNCLI11;Data Source=localhost;Password=sa;User ID=sa;Initial Catalog=ALGE")
    End Sub

    ''' <summary>Inserts a row into a table of the main database (values as SQL literals); returns its new IDX.</summary>
    Public Shared Function Insert(table As String, cols() As String, vals() As String) As String
        Return sql.insertIntoSql("Minezo", "[ALGE].[dbo].[" & table & "]", cols, vals).ToString
    End Function
End Class

<CollectionDefinition("database")>
Public Class DatabaseCollection
    Implements ICollectionFixture(Of DatabaseFixture)
End Class
