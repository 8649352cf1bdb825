Imports System.ComponentModel
Imports System.Data.OleDb

''' <summary>
''' What the designer's generated typed DataSet code does in every table, adapter and adapter manager, written once:
''' the DataSet*.Designer.vb files derive from these and name only their tables, columns, keys and queries.
''' </summary>
Public MustInherit Class TypedTable(Of TRow As DataRow)
    Inherits TypedTableBase(Of TRow)

    ''' <summary>Columns as "Name:Type" (Type: S String, I Integer, H Short, B Byte, L Long, F Single, D Double,
    ''' T Date, X Boolean, M Decimal; S is the default); keyed: the key columns, the first one counting up from -1 when auto.</summary>
    Protected Sub New(name As String, columnList As String, Optional keys As String = Nothing, Optional auto As Boolean = False)
        TableName = name
        For Each spec As String In columnList.Split(","c)
            Dim p As String() = spec.Trim().Split(":"c)
            Columns.Add(p(0), ColumnType(If(p.Length > 1, p(1), "S")))
        Next
        If keys IsNot Nothing Then
            PrimaryKey = keys.Split(","c).Select(Function(k) Columns(k.Trim())).ToArray()
            If auto Then
                PrimaryKey(0).AutoIncrement = True
                PrimaryKey(0).AutoIncrementSeed = -1
                PrimaryKey(0).AutoIncrementStep = -1
            End If
        End If
    End Sub

    Friend Shared Function ColumnType(code As String) As Type
        Select Case code
            Case "I" : Return GetType(Integer)
            Case "H" : Return GetType(Short)
            Case "B" : Return GetType(Byte)
            Case "L" : Return GetType(Long)
            Case "F" : Return GetType(Single)
            Case "D" : Return GetType(Double)
            Case "T" : Return GetType(Date)
            Case "X" : Return GetType(Boolean)
            Case "M" : Return GetType(Decimal)
            Case Else : Return GetType(String)
        End Select
    End Function

    <Browsable(False)>
    Public ReadOnly Property Count As Integer
        Get
            Return Rows.Count
        End Get
    End Property

    Default Public ReadOnly Property Item(index As Integer) As TRow
        Get
            Return CType(Rows(index), TRow)
        End Get
    End Property

    Protected Function FindByKey(ParamArray values As Object()) As TRow
        Return CType(Rows.Find(values), TRow)
    End Function

    Protected Function AddRowValues(ParamArray values As Object()) As TRow
        Dim row As TRow = CType(NewRow(), TRow)
        row.ItemArray = values
        Rows.Add(row)
        Return row
    End Function

    Protected Overrides Function GetRowType() As Type
        Return GetType(TRow)
    End Function

    Protected Overrides Function NewRowFromBuilder(builder As DataRowBuilder) As DataRow
        If GetType(TRow) Is GetType(DataRow) Then Return MyBase.NewRowFromBuilder(builder)
        Return CType(Activator.CreateInstance(GetType(TRow), Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or
                                              Reflection.BindingFlags.Public, Nothing, {builder}, Nothing), DataRow)
    End Function
End Class

''' <summary>A column of a typed row read as DBNull throws StrongTypingException, as in generated rows.</summary>
Friend Module TypedRowValue
    Friend Function RowValue(row As DataRow, column As DataColumn) As Object
        If row.IsNull(column) Then
            Throw New StrongTypingException("Der Wert für Spalte " & column.ColumnName & " in Tabelle " & row.Table.TableName & " ist DBNull.", Nothing)
        End If
        Return row(column)
    End Function
End Module

''' <summary>A typed row of the DataSets written on TypedTable.</summary>
Public MustInherit Class TypedRow
    Inherits DataRow

    Protected Sub New(builder As DataRowBuilder)
        MyBase.New(builder)
    End Sub

    Protected Function GetValue(column As String) As Object
        Return RowValue(Me, Table.Columns(column))
    End Function
End Class

''' <summary>
''' A table adapter on one database table: plain SQL with ? parameters through OleDb. Update and Delete carry optimistic
''' concurrency WHERE clauses on the loaded values, so a row changed or deleted by another user meanwhile makes
''' Update raise DBConcurrencyException.
''' </summary>
<DesignerCategory("code"), ToolboxItem(True)>
Public MustInherit Class TableAdapterBase
    Inherits Component

    Private _adapter As OleDbDataAdapter
    Private _connection As OleDbConnection
    Private _transaction As OleDbTransaction
    Private ReadOnly _connectionString As String
    Private ReadOnly _selectList As String
    Private ReadOnly _insertTypes As Type()
    Friend ReadOnly TableName As String

    Public Property ClearBeforeFill As Boolean = True

    ''' <param name="columns">"Name:Type" as in TypedTable; keys: the key columns (nothing: no Update/Delete commands);
    ''' auto: the first key is an identity column that Insert leaves out.</param>
    Protected Sub New(connectionString As String, table As String, columns As String, Optional keys As String = Nothing,
                      Optional auto As Boolean = False)
        _connectionString = connectionString
        TableName = table
        Dim cols As New List(Of String), types As New List(Of String)
        For Each spec As String In columns.Split(","c)
            Dim p As String() = spec.Trim().Split(":"c)
            cols.Add(p(0))
            types.Add(If(p.Length > 1, p(1), "S"))
        Next
        _selectList = String.Join(", ", cols.Select(Function(c) "[" & c & "]"))
        _adapter = New OleDbDataAdapter()
        _adapter.SelectCommand = NewCommand("SELECT " & _selectList & " FROM [" & table & "]")
        Dim keyCols As String() = If(keys Is Nothing, New String() {}, keys.Split(","c).Select(Function(k) k.Trim()).ToArray())
        Dim insCols As List(Of String) = cols.Where(Function(c) Not (auto AndAlso c = keyCols(0))).ToList()
        _insertTypes = insCols.Select(Function(c) TypedTable(Of DataRow).ColumnType(types(cols.IndexOf(c)))).ToArray()
        _adapter.InsertCommand = NewCommand("INSERT INTO [" & table & "] (" & String.Join(", ", insCols.Select(Function(c) "[" & c & "]")) &
                                            ") VALUES (" & String.Join(", ", insCols.Select(Function(c) "?")) & ")")
        AddParameters(_adapter.InsertCommand, insCols, DataRowVersion.Current)
        If auto Then
            ' As the designer's "refresh the data table": the inserted row takes the identity the database gave it.
            _adapter.InsertCommand.CommandText &= "; SELECT SCOPE_IDENTITY() AS [" & keyCols(0) & "]"
            _adapter.InsertCommand.UpdatedRowSource = UpdateRowSource.FirstReturnedRecord
        End If
        If keyCols.Length = 0 Then Return
        ' WHERE: the keys, then every other column as loaded (Double and Decimal columns are left out: their stored and
        ' loaded values need not compare equal).
        Dim where As String = String.Join(" AND ", keyCols.Select(Function(k) "([" & k & "] = ?)"))
        Dim checked As New List(Of String)
        For i As Integer = 0 To cols.Count - 1
            If Not keyCols.Contains(cols(i)) AndAlso Not "DM".Contains(types(i)) Then checked.Add(cols(i))
        Next
        For Each c As String In checked
            where &= " AND ((? IS NULL AND [" & c & "] IS NULL) OR ([" & c & "] = ?))"
        Next
        Dim setCols As List(Of String) = cols.Where(Function(c) Not (auto AndAlso c = keyCols(0))).ToList()
        _adapter.UpdateCommand = NewCommand("UPDATE [" & table & "] SET " & String.Join(", ", setCols.Select(Function(c) "[" & c & "] = ?")) &
                                            " WHERE " & where)
        AddParameters(_adapter.UpdateCommand, setCols, DataRowVersion.Current)
        AddWhereParameters(_adapter.UpdateCommand, keyCols, checked)
        _adapter.DeleteCommand = NewCommand("DELETE FROM [" & table & "] WHERE " & where)
        AddWhereParameters(_adapter.DeleteCommand, keyCols, checked)
    End Sub

    Private Shared Sub AddParameters(cmd As OleDbCommand, cols As IEnumerable(Of String), version As DataRowVersion)
        For Each c As String In cols
            Dim p As New OleDbParameter()
            p.ParameterName = c
            p.SourceColumn = c
            p.SourceVersion = version
            cmd.Parameters.Add(p)
        Next
    End Sub

    Private Shared Sub AddWhereParameters(cmd As OleDbCommand, keys As IEnumerable(Of String), checked As IEnumerable(Of String))
        AddParameters(cmd, keys, DataRowVersion.Original)
        For Each c As String In checked
            AddParameters(cmd, {c, c}, DataRowVersion.Original)
        Next
    End Sub

    Private Function NewCommand(sqlText As String) As OleDbCommand
        Dim cmd As New OleDbCommand()
        cmd.CommandText = sqlText
        Return cmd
    End Function

    Friend ReadOnly Property Adapter As OleDbDataAdapter
        Get
            If _connection Is Nothing Then Connection = New OleDbConnection(_connectionString)
            Return _adapter
        End Get
    End Property

    Friend Property Connection As OleDbConnection
        Get
            If _connection Is Nothing Then Me.Connection = New OleDbConnection(_connectionString)
            Return _connection
        End Get
        Set(value As OleDbConnection)
            _connection = value
            For Each cmd As OleDbCommand In {_adapter.SelectCommand, _adapter.InsertCommand, _adapter.UpdateCommand, _adapter.DeleteCommand}
                If cmd IsNot Nothing Then cmd.Connection = value
            Next
        End Set
    End Property

    Friend Property Transaction As OleDbTransaction
        Get
            Return _transaction
        End Get
        Set(value As OleDbTransaction)
            _transaction = value
            For Each cmd As OleDbCommand In {_adapter.SelectCommand, _adapter.InsertCommand, _adapter.UpdateCommand, _adapter.DeleteCommand}
                If cmd IsNot Nothing Then cmd.Transaction = value
            Next
        End Set
    End Property

    ''' <summary>Fills the table with the rows the SELECT gives, those of the WHERE/ORDER BY clause given, or those of a
    ''' SELECT of its own.</summary>
    Protected Function FillWhere(table As DataTable, clause As String, ParamArray values As Object()) As Integer
        Dim cmd As OleDbCommand = Adapter.SelectCommand
        Dim allRows As String = cmd.CommandText
        If clause IsNot Nothing Then
            cmd.CommandText = If(clause.StartsWith("SELECT"), clause, "SELECT " & _selectList & " FROM [" & TableName & "] " & clause)
        End If
        For Each v As Object In values
            cmd.Parameters.Add(New OleDbParameter("p" & cmd.Parameters.Count, If(v, DBNull.Value)))
        Next
        Try
            If ClearBeforeFill Then table.Clear()
            Return Adapter.Fill(table)
        Finally
            cmd.CommandText = allRows
            cmd.Parameters.Clear()
        End Try
    End Function

    Public Overridable Function Fill(dataTable As DataTable) As Integer
        Return FillWhere(dataTable, Nothing)
    End Function

    Public Overridable Function Update(dataTable As DataTable) As Integer
        Return Adapter.Update(dataTable)
    End Function

    Public Overridable Function Update(dataSet As DataSet) As Integer
        Return Adapter.Update(dataSet, TableName)
    End Function

    Public Overridable Function Update(dataRow As DataRow) As Integer
        Return Adapter.Update({dataRow})
    End Function

    Public Overridable Function Update(dataRows As DataRow()) As Integer
        Return Adapter.Update(dataRows)
    End Function

    ''' <summary>Runs the INSERT with the given values (in column order, the identity key left out), each converted to its
    ''' column's type as Visual Basic converts the arguments of the designer's typed Insert (in the current culture).</summary>
    Protected Function InsertValues(ParamArray values As Object()) As Integer
        Return Execute(Adapter.InsertCommand, values.Select(Function(v, i) If(v Is Nothing, v, CTypeDynamic(v, _insertTypes(i)))).ToArray())
    End Function

    ''' <summary>Runs a statement of its own with the given ? values on this adapter's connection.</summary>
    Private Function Execute(cmd As OleDbCommand, ParamArray values As Object()) As Integer
        cmd.Connection = Connection
        cmd.Transaction = _transaction
        For i As Integer = 0 To values.Length - 1
            If i < cmd.Parameters.Count Then
                cmd.Parameters(i).Value = If(values(i), DBNull.Value)
            Else
                cmd.Parameters.Add(New OleDbParameter("p" & i, If(values(i), DBNull.Value)))
            End If
        Next
        Dim opened As Boolean = cmd.Connection.State = ConnectionState.Closed
        If opened Then cmd.Connection.Open()
        Try
            Return cmd.ExecuteNonQuery()
        Finally
            If opened Then cmd.Connection.Close()
        End Try
    End Function

    Protected Function Execute(sqlText As String, ParamArray values As Object()) As Integer
        Return Execute(New OleDbCommand(sqlText), values)
    End Function
End Class

''' <summary>
''' Writes all changes of a DataSet through its adapters in one transaction (inserts, updates, deletes), as the
''' generated TableAdapterManager does; on an error it rolls back, keeps the rows' changes and throws again.
''' </summary>
<DesignerCategory("code"), ToolboxItem(True)>
Public MustInherit Class TableAdapterManagerBase
    Inherits Component

    Public Enum UpdateOrderOption
        InsertUpdateDelete = 0
        UpdateInsertDelete = 1
    End Enum

    Private _connection As IDbConnection

    Public Property UpdateOrder As UpdateOrderOption
    Public Property BackupDataSetBeforeUpdate As Boolean

    ''' <summary>The managed adapters (those not set are Nothing).</summary>
    Protected MustOverride Function Adapters() As TableAdapterBase()

    <Browsable(False)>
    Public Property Connection As IDbConnection
        Get
            If _connection IsNot Nothing Then Return _connection
            Dim first As TableAdapterBase = Adapters().FirstOrDefault(Function(a) a IsNot Nothing)
            Return If(first Is Nothing, Nothing, first.Connection)
        End Get
        Set(value As IDbConnection)
            _connection = value
        End Set
    End Property

    Public Overridable Function UpdateAll(dataSet As DataSet) As Integer
        If dataSet Is Nothing Then Throw New ArgumentNullException("dataSet")
        If Not dataSet.HasChanges() Then Return 0
        Dim used As TableAdapterBase() = Adapters().Where(Function(a) a IsNot Nothing).ToArray()
        Dim workConnection As OleDbConnection = CType(Connection, OleDbConnection)
        If workConnection Is Nothing Then
            Throw New ApplicationException("TableAdapterManager enthält keine Verbindungsinformationen.")
        End If
        Dim opened As Boolean = workConnection.State = ConnectionState.Closed
        If opened Then workConnection.Open()
        Dim workTransaction As OleDbTransaction = workConnection.BeginTransaction()
        Dim backup As DataSet = Nothing
        If BackupDataSetBeforeUpdate Then
            backup = New DataSet()
            backup.Merge(dataSet)
        End If
        Dim oldConnections As New Dictionary(Of TableAdapterBase, OleDbConnection)
        Dim changed As New List(Of DataRow), added As New List(Of DataRow)
        Dim result As Integer = 0
        Try
            For Each a As TableAdapterBase In used
                oldConnections(a) = a.Connection
                a.Connection = workConnection
                a.Transaction = workTransaction
                a.Adapter.AcceptChangesDuringUpdate = False
            Next
            Dim states As DataViewRowState() = If(UpdateOrder = UpdateOrderOption.UpdateInsertDelete,
                {DataViewRowState.ModifiedCurrent, DataViewRowState.Added, DataViewRowState.Deleted},
                {DataViewRowState.Added, DataViewRowState.ModifiedCurrent, DataViewRowState.Deleted})
            For Each state As DataViewRowState In states
                For Each a As TableAdapterBase In used
                    Dim rows As DataRow() = dataSet.Tables(a.TableName).Select(Nothing, Nothing, state).Except(added).ToArray()
                    If rows.Length = 0 Then Continue For
                    result += a.Update(rows)
                    If state = DataViewRowState.Added Then added.AddRange(rows) Else changed.AddRange(rows)
                Next
            Next
            workTransaction.Commit()
            For Each row As DataRow In added.Concat(changed)
                row.AcceptChanges()
            Next
        Catch
            workTransaction.Rollback()
            If backup IsNot Nothing Then
                dataSet.Clear()
                dataSet.Merge(backup)
            Else
                ' Rows already inserted are sent as inserts again next time.
                For Each row As DataRow In added
                    row.AcceptChanges()
                    row.SetAdded()
                Next
            End If
            Throw
        Finally
            If opened Then workConnection.Close()
            For Each a As TableAdapterBase In used
                If oldConnections.ContainsKey(a) Then a.Connection = oldConnections(a)
                a.Transaction = Nothing
                a.Adapter.AcceptChangesDuringUpdate = True
            Next
        End Try
        Return result
    End Function
End Class
