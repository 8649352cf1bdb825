Imports System.ComponentModel
Imports System.Data.OleDb

''' <summary>
''' The text blocks (table textbst: IDX, kategorie, text, reserve) that reports are built from. Minezo's report editor
''' (mainForm, FormPKartei: DataSet3) and the prescription forms (FormHMV*) use this one definition.
''' </summary>
<DesignerCategory("code")>
Public Class DataSet1
    Inherits DataSet

    ''' <summary>
    ''' The only table is created here, and the textbst property finds it again by the name
    ''' "textbst", so the TableName set in textbstDataTable must stay the same.
    ''' </summary>
    Public Sub New()
        DataSetName = "DataSet1"
        Tables.Add(New textbstDataTable())
    End Sub

    Public ReadOnly Property textbst As textbstDataTable
        Get
            Return CType(Tables("textbst"), textbstDataTable)
        End Get
    End Property

    Public Class textbstDataTable
        Inherits DataTable

        Public Sub New()
            TableName = "textbst"
            Dim idx As DataColumn = Columns.Add("IDX", GetType(Integer))
            ' Rows added in memory get IDX -1, -2, -3 and so on, which keeps them apart from the
            ' positive keys an IDENTITY(1,1) column hands out; the INSERT leaves IDX out, so these
            ' values never reach the database.
            idx.AutoIncrement = True
            idx.AutoIncrementSeed = -1
            idx.AutoIncrementStep = -1
            Columns.Add("kategorie", GetType(Integer))
            Columns.Add("text", GetType(String))
            Columns.Add("reserve", GetType(String))
            ' With IDX as the primary key, a Fill into a table that still holds rows refreshes the
            ' rows with the same IDX instead of adding duplicates.
            PrimaryKey = {idx}
        End Sub
    End Class
End Class

Namespace DataSet1TableAdapters

    <DesignerCategory("code")>
    Public Class textbstTableAdapter
        Inherits Component

        ''' <summary>
        ''' One adapter and one connection serve all four commands, and the connection string is
        ''' read once, when the adapter is built.
        ''' </summary>
        Private ReadOnly _adapter As New OleDbDataAdapter()
        Private ReadOnly _connection As New OleDbConnection()

        Public Property ClearBeforeFill As Boolean = True

        Public Sub New()
            _connection.ConnectionString = My.Settings.MinezoConnectionString
            ' OLE DB binds ? markers by position, not by name, so the columns passed to Command
            ' must follow the order of the ? markers in each statement.
            _adapter.SelectCommand = Command("SELECT [IDX], [kategorie], [text], [reserve] FROM [textbst]")
            _adapter.InsertCommand = Command("INSERT INTO [textbst] ([kategorie], [text], [reserve]) VALUES (?, ?, ?)", "kategorie", "text", "reserve")
            _adapter.UpdateCommand = Command("UPDATE [textbst] SET [kategorie] = ?, [text] = ?, [reserve] = ? WHERE [IDX] = ?", "kategorie", "text", "reserve", "IDX")
            _adapter.DeleteCommand = Command("DELETE FROM [textbst] WHERE [IDX] = ?", "IDX")
        End Sub

        ' A command on this adapter's connection whose ? parameters take the given columns (original values for the key).
        Private Function Command(sqlText As String, ParamArray columns As String()) As OleDbCommand
            Dim cmd As New OleDbCommand()
            cmd.Connection = _connection
            cmd.CommandText = sqlText
            For Each col As String In columns
                Dim p As New OleDbParameter()
                p.ParameterName = col
                p.SourceColumn = col
                ' The key is bound to the row's original value, so UPDATE and DELETE find the
                ' database row by the IDX it had when loaded even if IDX was changed in memory;
                ' every other column sends its current value.
                p.SourceVersion = If(col = "IDX", DataRowVersion.Original, DataRowVersion.Current)
                cmd.Parameters.Add(p)
            Next
            Return cmd
        End Function

        Public Function Fill(dataTable As DataSet1.textbstDataTable) As Integer
            ' The result is the number of rows added or refreshed.
            If ClearBeforeFill Then dataTable.Clear()
            Return _adapter.Fill(dataTable)
        End Function

        Public Function Update(dataTable As DataSet1.textbstDataTable) As Integer
            Return _adapter.Update(dataTable)
        End Function

        ''' <summary>
        ''' Writes one row straight to the database without touching any DataTable: Nothing becomes
        ''' DBNull, the connection is opened only for this call and closed even when the command
        ''' throws, and the result is the number of rows affected.
        ''' </summary>
        Public Function Insert(kategorie As Integer?, text As String, reserve As String) As Integer
            Dim cmd As OleDbCommand = _adapter.InsertCommand
            cmd.Parameters(0).Value = If(kategorie.HasValue, CObj(kategorie.Value), DBNull.Value)
            cmd.Parameters(1).Value = If(text, CObj(DBNull.Value))
            cmd.Parameters(2).Value = If(reserve, CObj(DBNull.Value))
            _connection.Open()
            Try
                Return cmd.ExecuteNonQuery()
            Finally
                _connection.Close()
            End Try
        End Function
    End Class

    ''' <summary>Writes the changes of a DataSet1 back (one table: textbst).</summary>
    <DesignerCategory("code")>
    Public Class TableAdapterManager
        Inherits Component

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum

        Public Property UpdateOrder As UpdateOrderOption
        Public Property BackupDataSetBeforeUpdate As Boolean
        Public Property textbstTableAdapter As textbstTableAdapter

        ''' <summary>
        ''' textbstTableAdapter must be set before this call, and only the textbst table is written.
        ''' </summary>
        Public Function UpdateAll(dataSet As DataSet1) As Integer
            Return textbstTableAdapter.Update(dataSet.textbst)
        End Function
    End Class
End Namespace
