' Saves an SMTPDataSet's pending changes through its smtpProfileTableAdapter inside one database
' transaction. UpdateAll first checks the connection, opens it if closed and points the adapter at
' the shared connection and transaction. It then pushes the smtpProfile table's inserted, updated
' and deleted rows in the order UpdateOrder selects, commits, and only then accepts the row
' changes. On failure it rolls back and either restores a merged backup of the dataset or resets
' added rows to Added so a save can be retried. The Finally block returns the adapter to its prior
' connection and AcceptChangesDuringUpdate setting.
Option Strict On
Option Explicit On


Namespace SMTPDataSetTableAdapters
    
    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerDesigner, Microsoft.VSDesign"& _ 
        "er, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager")>  _
    Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Starts as InsertUpdateDelete (value 0) until assigned, so by default inserts run before
        ''' updates.
        ''' </summary>
        Private _updateOrder As UpdateOrderOption
        
        Private _smtpProfileTableAdapter As smtpProfileTableAdapter
        
        ''' <summary>
        ''' False by default. When True, UpdateAll copies the whole dataset before saving, which
        ''' costs memory but allows a full restore on failure.
        ''' </summary>
        Private _backupDataSetBeforeUpdate As Boolean
        
        ''' <summary>
        ''' An explicitly assigned connection. When set, it overrides the adapter's connection and
        ''' makes MatchTableAdapterConnection skip its string comparison.
        ''' </summary>
        Private _connection As Global.System.Data.IDbConnection
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VS"& _ 
            "Designer, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property smtpProfileTableAdapter() As smtpProfileTableAdapter
            Get
                Return Me._smtpProfileTableAdapter
            End Get
            Set
                Me._smtpProfileTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                ' An explicitly set connection wins. Otherwise the adapter's own connection is
                ' borrowed, and a result of Nothing makes UpdateAll throw ApplicationException.
                If (Not (Me._connection) Is Nothing) Then
                    Return Me._connection
                End If
                If ((Not (Me._smtpProfileTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._smtpProfileTableAdapter.Connection) Is Nothing)) Then
                    Return Me._smtpProfileTableAdapter.Connection
                End If
                Return Nothing
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property TableAdapterInstanceCount() As Integer
            Get
                ' Counts assigned adapters, so the result is only ever 0 or 1 here.
                Dim count As Integer = 0
                If (Not (Me._smtpProfileTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                Return count
            End Get
        End Property
        
        '''<summary>
        '''Update rows in top-down order.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function UpdateUpdatedRows(ByVal dataSet As SMTPDataSet, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow), ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._smtpProfileTableAdapter) Is Nothing) Then
                ' ModifiedCurrent picks rows whose current values differ from their original ones.
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.smtpProfile.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                ' In InsertUpdateDelete order, rows just inserted can already show up here as
                ' modified. Filtering them out avoids sending an UPDATE for a row the insert pass
                ' already wrote.
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    ' Update returns the number of rows affected, which is added to UpdateAll's
                    ' total.
                    result = (result + Me._smtpProfileTableAdapter.Update(updatedRows))
                    ' The rows are only recorded, not accepted, because AcceptChangesDuringUpdate
                    ' is off during the batch. UpdateAll accepts them after the commit.
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            Return result
        End Function
        
        '''<summary>
        '''Insert rows in top-down order.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function UpdateInsertedRows(ByVal dataSet As SMTPDataSet, ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._smtpProfileTableAdapter) Is Nothing) Then
                ' Selects rows in Added state only.
                Dim addedRows() As Global.System.Data.DataRow = dataSet.smtpProfile.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._smtpProfileTableAdapter.Update(addedRows))
                    ' Recording the added rows serves both later steps: the update pass can
                    ' exclude them, and a rollback without a backup can put them back into Added
                    ' state.
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            Return result
        End Function
        
        '''<summary>
        '''Delete rows in bottom-up order.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function UpdateDeletedRows(ByVal dataSet As SMTPDataSet, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._smtpProfileTableAdapter) Is Nothing) Then
                ' Deleted rows have no current version, so they are found by
                ' DataViewRowState.Deleted. UpdateAll always runs this pass after inserts and
                ' updates.
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.smtpProfile.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._smtpProfileTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            Return result
        End Function
        
        '''<summary>
        '''Remove inserted rows that become updated rows after calling TableAdapter.Update(inserted rows) first
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function GetRealUpdatedRows(ByVal updatedRows() As Global.System.Data.DataRow, ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Global.System.Data.DataRow()
            ' A Nothing or empty input is returned as it is, so callers must still check for
            ' Nothing and Length.
            If ((updatedRows Is Nothing)  _
                        OrElse (updatedRows.Length < 1)) Then
                Return updatedRows
            End If
            ' If nothing was inserted, there is nothing to exclude and the original array is
            ' returned unchanged.
            If ((allAddedRows Is Nothing)  _
                        OrElse (allAddedRows.Count < 1)) Then
                Return updatedRows
            End If
            ' Each updated row is checked with a linear Contains. For example, 3 updated rows
            ' against 2 added rows means up to 6 comparisons, and a row found in allAddedRows is
            ' left out.
            Dim realUpdatedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)
            Dim i As Integer = 0
            Do While (i < updatedRows.Length)
                Dim row As Global.System.Data.DataRow = updatedRows(i)
                If (allAddedRows.Contains(row) = false) Then
                    realUpdatedRows.Add(row)
                End If
                i = (i + 1)
            Loop
            ' May return an empty array when every updated row was an added row. The caller's
            ' Length check then skips the adapter call.
            Return realUpdatedRows.ToArray
        End Function
        
        '''<summary>
        '''Update all changes to the dataset.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function UpdateAll(ByVal dataSet As SMTPDataSet) As Integer
            ' A Nothing dataset is a caller error. A dataset with no changes returns 0 without
            ' touching the connection.
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            ' The exception message states that all adapters managed here must use the same
            ' connection string.
            If ((Not (Me._smtpProfileTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._smtpProfileTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Für alle von einem TableAdapterManager verwalteten Instanzen von TableAdapter muss d"& _ 
                        "ie gleiche Verbindungszeichenfolge verwendet werden.")
            End If
            ' Resolved through the Connection property, so an explicit _connection takes priority
            ' over the adapter's connection.
            Dim workConnection As Global.System.Data.IDbConnection = Me.Connection
            If (workConnection Is Nothing) Then
                Throw New Global.System.ApplicationException("TableAdapterManager enthält keine Verbindungsinformationen. Legen Sie jede TableAdap"& _ 
                        "terManager TableAdapter-Eigenschaft auf eine gültige TableAdapter-Instanz fest.")
            End If
            Dim workConnOpened As Boolean = false
            ' ConnectionState is a flag set, so Broken is tested by masking. A broken connection
            ' must be closed before it can be opened again.
            If ((workConnection.State And Global.System.Data.ConnectionState.Broken)  _
                        = Global.System.Data.ConnectionState.Broken) Then
                workConnection.Close
            End If
            ' Only a connection opened here is closed in Finally. A connection that was already
            ' open stays open for the caller.
            If (workConnection.State = Global.System.Data.ConnectionState.Closed) Then
                workConnection.Open
                workConnOpened = true
            End If
            ' The Nothing check covers providers that return no transaction instead of throwing.
            Dim workTransaction As Global.System.Data.IDbTransaction = workConnection.BeginTransaction
            If (workTransaction Is Nothing) Then
                Throw New Global.System.ApplicationException("Die Transaktion kann nicht gestartet werden. Die aktuelle Datenverbindung unterstützt"& _ 
                        " keine Transaktionen, oder der aktuelle Zustand lässt den Start der Transaktion nicht zu.")
            End If
            Dim allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)
            Dim allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)
            Dim adaptersWithAcceptChangesDuringUpdate As Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter) = New Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter)
            ' Keyed by adapter, so Finally can give the adapter back exactly the connection it had
            ' before.
            Dim revertConnections As Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection) = New Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection)
            Dim result As Integer = 0
            Dim backupDataSet As Global.System.Data.DataSet = Nothing
            ' Merge into a fresh DataSet copies the schema, rows and their row states. A failed
            ' save can then bring back the exact state from before the save.
            If Me.BackupDataSetBeforeUpdate Then
                backupDataSet = New Global.System.Data.DataSet
                backupDataSet.Merge(dataSet)
            End If
            Try 
                '---- Prepare for update -----------
                '
                If (Not (Me._smtpProfileTableAdapter) Is Nothing) Then
                    ' The original connection must be saved before it is overwritten on the next
                    ' line.
                    revertConnections.Add(Me._smtpProfileTableAdapter, Me._smtpProfileTableAdapter.Connection)
                    ' The adapter takes OleDb types, so the shared connection must be an
                    ' OleDbConnection. Any other type makes this cast throw InvalidCastException.
                    Me._smtpProfileTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    ' Every command the adapter runs now enlists in the one transaction, so a
                    ' later failure undoes earlier passes too.
                    Me._smtpProfileTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    ' With AcceptChangesDuringUpdate off, row states stay as they were during the
                    ' batch, so a rollback does not leave rows marked saved. The adapter is listed
                    ' so Finally can turn the setting back on.
                    If Me._smtpProfileTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._smtpProfileTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._smtpProfileTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Perform updates -----------
                '
                If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                Else
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                End If
                ' Deletes always run last, whichever order was chosen for inserts and updates.
                result = (result + Me.UpdateDeletedRows(dataSet, allChangedRows))
                '
                '---- Commit updates -----------
                '
                workTransaction.Commit
                ' Changes are accepted only after Commit succeeds. Accepting them earlier would
                ' leave the dataset claiming saved rows if the commit threw.
                If (0 < allAddedRows.Count) Then
                    Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                    allAddedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
                ' allChangedRows holds updated and deleted rows. AcceptChanges makes updated rows
                ' Unchanged and removes deleted rows from the table.
                If (0 < allChangedRows.Count) Then
                    Dim rows((allChangedRows.Count) - 1) As Global.System.Data.DataRow
                    allChangedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
            Catch ex As Global.System.Exception
                ' Undoes every pass at once, because all of them ran in workTransaction.
                workTransaction.Rollback
                '---- Restore the dataset -----------
                If Me.BackupDataSetBeforeUpdate Then
                    Global.System.Diagnostics.Debug.Assert((Not (backupDataSet) Is Nothing))
                    ' Clear then Merge replaces the dataset contents in place, so references
                    ' callers hold to this dataset object stay valid.
                    dataSet.Clear
                    dataSet.Merge(backupDataSet)
                Else
                    ' Without a backup, only added rows are repaired. SetAdded throws unless a row
                    ' is Unchanged, so AcceptChanges first normalizes rows the insert pass may
                    ' have changed; each row then becomes Added again so a retry inserts it.
                    If (0 < allAddedRows.Count) Then
                        Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                        allAddedRows.CopyTo(rows)
                        Dim i As Integer = 0
                        Do While (i < rows.Length)
                            Dim row As Global.System.Data.DataRow = rows(i)
                            row.AcceptChanges
                            row.SetAdded
                            i = (i + 1)
                        Loop
                    End If
                End If
                ' Rethrows after the dataset is restored, so the caller sees the original error
                ' with the dataset in its pre-save shape.
                Throw ex
            Finally
                ' Runs on both success and failure, and closes only a connection this call opened.
                If workConnOpened Then
                    workConnection.Close
                End If
                If (Not (Me._smtpProfileTableAdapter) Is Nothing) Then
                    ' Restores the saved connection and clears the transaction, so later adapter
                    ' calls do not use the finished transaction.
                    Me._smtpProfileTableAdapter.Connection = CType(revertConnections(Me._smtpProfileTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._smtpProfileTableAdapter.Transaction = Nothing
                End If
                ' Turns AcceptChangesDuringUpdate back on only for adapters that had it on before
                ' UpdateAll started.
                If (0 < adaptersWithAcceptChangesDuringUpdate.Count) Then
                    Dim adapters((adaptersWithAcceptChangesDuringUpdate.Count) - 1) As Global.System.Data.Common.DataAdapter
                    adaptersWithAcceptChangesDuringUpdate.CopyTo(adapters)
                    Dim i As Integer = 0
                    Do While (i < adapters.Length)
                        Dim adapter As Global.System.Data.Common.DataAdapter = adapters(i)
                        adapter.AcceptChangesDuringUpdate = true
                        i = (i + 1)
                    Loop
                End If
            End Try
            Return result
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overridable Sub SortSelfReferenceRows(ByVal rows() As Global.System.Data.DataRow, ByVal relation As Global.System.Data.DataRelation, ByVal childFirst As Boolean)
            ' Sorts the rows in place with SelfReferenceComparer, so parents come before children
            ' or the reverse depending on childFirst.
            Global.System.Array.Sort(Of Global.System.Data.DataRow)(rows, New SelfReferenceComparer(relation, childFirst))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overridable Function MatchTableAdapterConnection(ByVal inputConnection As Global.System.Data.IDbConnection) As Boolean
            ' An explicit connection is forced onto the adapter by UpdateAll, so the adapter's own
            ' connection string does not matter.
            If (Not (Me._connection) Is Nothing) Then
                Return true
            End If
            ' Nothing to compare counts as a match, and UpdateAll then decides via its own Nothing
            ' check.
            If ((Me.Connection Is Nothing)  _
                        OrElse (inputConnection Is Nothing)) Then
                Return true
            End If
            ' The comparison is ordinal and case-sensitive, so strings that differ only in case or
            ' spacing count as different. With no explicit connection, Me.Connection is the
            ' adapter's own connection, so the check passes.
            If String.Equals(Me.Connection.ConnectionString, inputConnection.ConnectionString, Global.System.StringComparison.Ordinal) Then
                Return true
            End If
            Return false
        End Function
        
        '''<summary>
        '''Update Order Option
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Enum UpdateOrderOption
            
            ''' <summary>
            ''' UpdateAll runs inserts first for this value and updates first for
            ''' UpdateInsertDelete. Deletes come last in both orders.
            ''' </summary>
            InsertUpdateDelete = 0
            
            UpdateInsertDelete = 1
        End Enum
        
        '''<summary>
        '''Used to sort self-referenced table's rows
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Class SelfReferenceComparer
            Inherits Object
            Implements Global.System.Collections.Generic.IComparer(Of Global.System.Data.DataRow)
            
            ''' <summary>
            ''' The parent-child relation followed when looking for each row's root.
            ''' </summary>
            Private _relation As Global.System.Data.DataRelation
            
            ''' <summary>
            ''' Stored as -1 or 1 and multiplied into the distance comparison, so one comparer
            ''' serves both sort directions.
            ''' </summary>
            Private _childFirst As Integer
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Friend Sub New(ByVal relation As Global.System.Data.DataRelation, ByVal childFirst As Boolean)
                MyBase.New
                Me._relation = relation
                ' With -1, a row at a greater distance from its root compares as smaller, so
                ' children sort before parents.
                If childFirst Then
                    Me._childFirst = -1
                Else
                    Me._childFirst = 1
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Private Function GetRoot(ByVal row As Global.System.Data.DataRow, ByRef distance As Integer) As Global.System.Data.DataRow
                ' Walks parent links through _relation to the topmost ancestor and counts the
                ' steps in distance. traversedRows stops the walk on a cycle, so a row that is its
                ' own ancestor still ends.
                Debug.Assert((Not (row) Is Nothing))
                Dim root As Global.System.Data.DataRow = row
                distance = 0

				Dim traversedRows As Global.System.Collections.Generic.IDictionary(Of Global.System.Data.DataRow, Global.System.Data.DataRow) =  New Global.System.Collections.Generic.Dictionary(Of Global.System.Data.DataRow, Global.System.Data.DataRow)() 
				traversedRows(row) = row 

				' Default uses the row's current values for the parent lookup.
				Dim parent As Global.System.Data.DataRow = row.GetParentRow(Me._relation, Global.System.Data.DataRowVersion.[Default])

				Do While ((Not (parent) Is Nothing)  _
							AndAlso (traversedRows.ContainsKey(parent) = false))
					distance  += 1
					root = parent 
					traversedRows(parent) = parent 
					parent = parent.GetParentRow(Me._relation, Global.System.Data.DataRowVersion.[Default])
				Loop 

				' If the current values show no parent, the walk is redone on Original values. A
				' row whose parent link was changed or cleared is then still placed under its
				' former parent.
				If (distance = 0) Then
					traversedRows.Clear() 
					traversedRows(row) = row 
					parent = row.GetParentRow(Me._relation, Global.System.Data.DataRowVersion.Original) 

					Do While ((Not (parent) Is Nothing)  _
								AndAlso (traversedRows.ContainsKey(parent) = false))
						distance  += 1
						root = parent 
						traversedRows(parent) = parent 
						parent = parent.GetParentRow(Me._relation, Global.System.Data.DataRowVersion.Original)
					Loop 
				End If

				Return root 
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function Compare(ByVal row1 As Global.System.Data.DataRow, ByVal row2 As Global.System.Data.DataRow) As Integer Implements Global.System.Collections.Generic.IComparer(Of Global.System.Data.DataRow).Compare
                ' Returns 0 for the same object, and sorts Nothing before any row.
                If Object.ReferenceEquals(row1, row2) Then
                    Return 0
                End If
                If (row1 Is Nothing) Then
                    Return -1
                End If
                If (row2 Is Nothing) Then
                    Return 1
                End If

				Dim distance1 As Integer = 0 
				Dim root1 As Global.System.Data.DataRow = Me.GetRoot(row1, distance1) 

				Dim distance2 As Integer = 0 
				Dim root2 As Global.System.Data.DataRow = Me.GetRoot(row2, distance2) 

				' Within one tree the rows are ordered by depth. For example, root R is at 0,
				' child C at 1 and grandchild G at 2. childFirst False gives R, C, G, and
				' childFirst True gives G, C, R.
				If Object.ReferenceEquals(root1, root2) Then
					Return (Me._childFirst * distance1.CompareTo(distance2)) 
				Else
					' Rows in different trees follow their roots' positions in the Rows
					' collection. This branch never returns 0, so distinct trees never compare
					' equal.
					If (root1.Table.Rows.IndexOf(root1) < root2.Table.Rows.IndexOf(root2)) Then
						Return -1 
					Else
						Return 1 
					End If
				End If
            End Function
        End Class
    End Class
End Namespace
