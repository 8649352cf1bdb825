Imports System.IO
Imports Xunit

''' <summary>
''' The main database, made once for all tests: the dbCreate template with its marker lines replaced as dbCreate's
''' createScript does, run through the sqlcmd stand-in into a temporary MINEZO_DB_DIR.
''' </summary>
Public Class DatabaseFixture

    Public Sub New()
        Dim dir As String = Path.Combine(Path.GetTempPath(), "minezo_sql_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        Environment.SetEnvironmentVariable("MINEZO_DB_DIR", dir)
        Dim bin As String = AppDomain.CurrentDomain.BaseDirectory
        Dim script As String = Path.Combine(dir, "createalge.sql")
        File.WriteAllLines(script, File.ReadAllLines(Path.Combine(bin, "alge.sql")).Select(
            Function(l) If(l = "###NAME###", "CREATE DATABASE [ALGE]",
                        If(l = "###ERGODB###", "( NAME = N'ALGE', FILENAME = N'" & dir & "\ALGE.mdf' , SIZE = 12288KB , MAXSIZE = UNLIMITED, FILEGROWTH = 1024KB )",
                        If(l = "###ERGOLOG###", "( NAME = N'ALGE_log', FILENAME = N'" & dir & "\ALGE_log.ldf' , SIZE = 5184KB , MAXSIZE = 2048GB , FILEGROWTH = 10%)", l)))))
        Dim console As New StringWriter()
        Dim stdout As TextWriter = System.Console.Out
        System.Console.SetOut(console)
        AppDomain.CurrentDomain.ExecuteAssembly(Path.Combine(bin, "sqlcmd.exe"), {"-U", "sa", "-P", "sa", "-S", "localhost", "-i", script})
        System.Console.SetOut(stdout)
        If console.ToString().Contains("Msg ") Then Throw New Exception(console.ToString())
        SQL.Init("Provider=SQLNCLI11;Data Source=localhost;Persist Security Info=True;Password=sa;User ID=sa;Initial Catalog=ALGE")
    End Sub

End Class

<CollectionDefinition("database")>
Public Class DatabaseCollection
    Implements ICollectionFixture(Of DatabaseFixture)
End Class
