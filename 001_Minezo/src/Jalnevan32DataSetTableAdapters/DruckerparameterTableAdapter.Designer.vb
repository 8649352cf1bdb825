Namespace Jalnevan32DataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class DruckerparameterTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _transaction As Global.System.Data.OleDb.OleDbTransaction
        
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.OleDb.OleDbTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Druckerparameter"
            tableMapping.ColumnMappings.Add("listenname", "listenname")
            tableMapping.ColumnMappings.Add("gridoben", "gridoben")
            tableMapping.ColumnMappings.Add("anfgoben", "anfgoben")
            tableMapping.ColumnMappings.Add("horzlg", "horzlg")
            tableMapping.ColumnMappings.Add("randlks", "randlks")
            tableMapping.ColumnMappings.Add("linpos_0", "linpos_0")
            tableMapping.ColumnMappings.Add("linpos_1", "linpos_1")
            tableMapping.ColumnMappings.Add("linpos_2", "linpos_2")
            tableMapping.ColumnMappings.Add("linpos_3", "linpos_3")
            tableMapping.ColumnMappings.Add("linpos_4", "linpos_4")
            tableMapping.ColumnMappings.Add("linpos_5", "linpos_5")
            tableMapping.ColumnMappings.Add("linpos_6", "linpos_6")
            tableMapping.ColumnMappings.Add("linpos_7", "linpos_7")
            tableMapping.ColumnMappings.Add("linpos_8", "linpos_8")
            tableMapping.ColumnMappings.Add("linpos_9", "linpos_9")
            tableMapping.ColumnMappings.Add("linpos_10", "linpos_10")
            tableMapping.ColumnMappings.Add("linpos_11", "linpos_11")
            tableMapping.ColumnMappings.Add("linpos_12", "linpos_12")
            tableMapping.ColumnMappings.Add("randtab", "randtab")
            tableMapping.ColumnMappings.Add("tabpos_1", "tabpos_1")
            tableMapping.ColumnMappings.Add("tabpos_2", "tabpos_2")
            tableMapping.ColumnMappings.Add("tabpos_3", "tabpos_3")
            tableMapping.ColumnMappings.Add("tabpos_4", "tabpos_4")
            tableMapping.ColumnMappings.Add("tabpos_5", "tabpos_5")
            tableMapping.ColumnMappings.Add("tabpos_6", "tabpos_6")
            tableMapping.ColumnMappings.Add("tabpos_7", "tabpos_7")
            tableMapping.ColumnMappings.Add("tabpos_8", "tabpos_8")
            tableMapping.ColumnMappings.Add("tabpos_9", "tabpos_9")
            tableMapping.ColumnMappings.Add("tabpos_10", "tabpos_10")
            tableMapping.ColumnMappings.Add("tabpos_11", "tabpos_11")
            tableMapping.ColumnMappings.Add("tabpos_12", "tabpos_12")
            tableMapping.ColumnMappings.Add("tabpos_13", "tabpos_13")
            tableMapping.ColumnMappings.Add("tabpos_14", "tabpos_14")
            tableMapping.ColumnMappings.Add("tabpos_15", "tabpos_15")
            tableMapping.ColumnMappings.Add("tabpos_16", "tabpos_16")
            tableMapping.ColumnMappings.Add("tabpos_17", "tabpos_17")
            tableMapping.ColumnMappings.Add("tabpos_18", "tabpos_18")
            tableMapping.ColumnMappings.Add("tabpos_19", "tabpos_19")
            tableMapping.ColumnMappings.Add("horzlg_1", "horzlg_1")
            tableMapping.ColumnMappings.Add("Papierformat", "Papierformat")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.InsertCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [ALGE].[dbo].[Druckerparameter] ([listenname], [gridoben], [anfgoben]"& _ 
                ", [horzlg], [randlks], [linpos_0], [linpos_1], [linpos_2], [linpos_3], [linpos_4]"& _ 
                ", [linpos_5], [linpos_6], [linpos_7], [linpos_8], [linpos_9], [linpos_10], [linp"& _ 
                "os_11], [linpos_12], [randtab], [tabpos_1], [tabpos_2], [tabpos_3], [tabpos_4], ["& _ 
                "tabpos_5], [tabpos_6], [tabpos_7], [tabpos_8], [tabpos_9], [tabpos_10], [tabpos_"& _ 
                "11], [tabpos_12], [tabpos_13], [tabpos_14], [tabpos_15], [tabpos_16], [tabpos_17"& _ 
                "], [tabpos_18], [tabpos_19], [horzlg_1], [Papierformat]) VALUES (?, ?, ?, ?, ?, "& _ 
                "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, "& _ 
                "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, "& _ 
                "?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("listenname", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "listenname", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("gridoben", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "gridoben", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("anfgoben", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "anfgoben", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("horzlg", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "horzlg", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("randlks", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "randlks", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("linpos_0", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "linpos_0", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("linpos_1", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "linpos_1", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("linpos_2", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "linpos_2", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("linpos_3", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "linpos_3", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("linpos_4", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "linpos_4", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("linpos_5", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "linpos_5", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("linpos_6", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "linpos_6", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("linpos_7", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "linpos_7", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("linpos_8", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "linpos_8", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("linpos_9", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "linpos_9", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("linpos_10", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "linpos_10", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("linpos_11", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "linpos_11", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("linpos_12", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "linpos_12", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("randtab", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "randtab", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("tabpos_1", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tabpos_1", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("tabpos_2", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tabpos_2", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("tabpos_3", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tabpos_3", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("tabpos_4", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tabpos_4", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("tabpos_5", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tabpos_5", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("tabpos_6", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tabpos_6", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("tabpos_7", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tabpos_7", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("tabpos_8", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tabpos_8", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("tabpos_9", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tabpos_9", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("tabpos_10", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tabpos_10", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("tabpos_11", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tabpos_11", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("tabpos_12", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tabpos_12", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("tabpos_13", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tabpos_13", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("tabpos_14", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tabpos_14", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("tabpos_15", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tabpos_15", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("tabpos_16", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tabpos_16", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("tabpos_17", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tabpos_17", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("tabpos_18", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tabpos_18", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("tabpos_19", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "tabpos_19", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("horzlg_1", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "horzlg_1", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Papierformat", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Papierformat", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = My.MySettings.Default.MinezoConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT ""listenname"", ""gridoben"", ""anfgoben"", ""horzlg"", ""randlks"", ""linpos_0"", ""l"& _ 
                "inpos_1"", ""linpos_2"", ""linpos_3"", ""linpos_4"", ""linpos_5"", ""linpos_6"", ""linpos_7"", """& _ 
                "linpos_8"", ""linpos_9"", ""linpos_10"", ""linpos_11"", ""linpos_12"", ""randtab"", ""tabpo"& _ 
                "s_1"", ""tabpos_2"", ""tabpos_3"", ""tabpos_4"", ""tabpos_5"", ""tabpos_6"", ""tabpos_7"", ""tabpos"& _ 
                "_8"", ""tabpos_9"", ""tabpos_10"", ""tabpos_11"", ""tabpos_12"", ""tabpos_13"", ""tabpos_14"", """& _ 
                "tabpos_15"", ""tabpos_16"", ""tabpos_17"", ""tabpos_18"", ""tabpos_19"", ""horzlg_1"", ""Papierform"& _ 
                "at"" FROM ""dbo"".""Druckerparameter"""
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As Jalnevan32DataSet.DruckerparameterDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As Jalnevan32DataSet.DruckerparameterDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As Jalnevan32DataSet.DruckerparameterDataTable = New Jalnevan32DataSet.DruckerparameterDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As Jalnevan32DataSet.DruckerparameterDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As Jalnevan32DataSet) As Integer
            Return Me.Adapter.Update(dataSet, "Druckerparameter")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal listenname As String,  _
                    ByVal gridoben As Global.System.Nullable(Of Short),  _
                    ByVal anfgoben As Global.System.Nullable(Of Short),  _
                    ByVal horzlg As Global.System.Nullable(Of Short),  _
                    ByVal randlks As Global.System.Nullable(Of Short),  _
                    ByVal linpos_0 As Global.System.Nullable(Of Short),  _
                    ByVal linpos_1 As Global.System.Nullable(Of Short),  _
                    ByVal linpos_2 As Global.System.Nullable(Of Short),  _
                    ByVal linpos_3 As Global.System.Nullable(Of Short),  _
                    ByVal linpos_4 As Global.System.Nullable(Of Short),  _
                    ByVal linpos_5 As Global.System.Nullable(Of Short),  _
                    ByVal linpos_6 As Global.System.Nullable(Of Short),  _
                    ByVal linpos_7 As Global.System.Nullable(Of Short),  _
                    ByVal linpos_8 As Global.System.Nullable(Of Short),  _
                    ByVal linpos_9 As Global.System.Nullable(Of Short),  _
                    ByVal linpos_10 As Global.System.Nullable(Of Short),  _
                    ByVal linpos_11 As Global.System.Nullable(Of Short),  _
                    ByVal linpos_12 As Global.System.Nullable(Of Short),  _
                    ByVal randtab As Global.System.Nullable(Of Short),  _
                    ByVal tabpos_1 As Global.System.Nullable(Of Short),  _
                    ByVal tabpos_2 As Global.System.Nullable(Of Short),  _
                    ByVal tabpos_3 As Global.System.Nullable(Of Short),  _
                    ByVal tabpos_4 As Global.System.Nullable(Of Short),  _
                    ByVal tabpos_5 As Global.System.Nullable(Of Short),  _
                    ByVal tabpos_6 As Global.System.Nullable(Of Short),  _
                    ByVal tabpos_7 As Global.System.Nullable(Of Short),  _
                    ByVal tabpos_8 As Global.System.Nullable(Of Short),  _
                    ByVal tabpos_9 As Global.System.Nullable(Of Short),  _
                    ByVal tabpos_10 As Global.System.Nullable(Of Short),  _
                    ByVal tabpos_11 As Global.System.Nullable(Of Short),  _
                    ByVal tabpos_12 As Global.System.Nullable(Of Short),  _
                    ByVal tabpos_13 As Global.System.Nullable(Of Short),  _
                    ByVal tabpos_14 As Global.System.Nullable(Of Short),  _
                    ByVal tabpos_15 As Global.System.Nullable(Of Short),  _
                    ByVal tabpos_16 As Global.System.Nullable(Of Short),  _
                    ByVal tabpos_17 As Global.System.Nullable(Of Short),  _
                    ByVal tabpos_18 As Global.System.Nullable(Of Short),  _
                    ByVal tabpos_19 As Global.System.Nullable(Of Short),  _
                    ByVal horzlg_1 As Global.System.Nullable(Of Short),  _
                    ByVal Papierformat As String) As Integer
            If (listenname Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(listenname,String)
            End If
            If (gridoben.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(gridoben.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (anfgoben.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(anfgoben.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (horzlg.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(horzlg.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (randlks.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(randlks.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (linpos_0.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(linpos_0.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (linpos_1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(linpos_1.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (linpos_2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(linpos_2.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (linpos_3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(linpos_3.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (linpos_4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(linpos_4.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (linpos_5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(linpos_5.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (linpos_6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(linpos_6.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (linpos_7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(linpos_7.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (linpos_8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(linpos_8.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (linpos_9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(linpos_9.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (linpos_10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(linpos_10.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (linpos_11.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(linpos_11.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (linpos_12.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(linpos_12.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (randtab.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(randtab.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (tabpos_1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(tabpos_1.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (tabpos_2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(tabpos_2.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (tabpos_3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(tabpos_3.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (tabpos_4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(tabpos_4.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (tabpos_5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(tabpos_5.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (tabpos_6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(tabpos_6.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (tabpos_7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(tabpos_7.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (tabpos_8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(tabpos_8.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (tabpos_9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(tabpos_9.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (tabpos_10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(tabpos_10.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (tabpos_11.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(tabpos_11.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (tabpos_12.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(tabpos_12.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (tabpos_13.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(tabpos_13.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (tabpos_14.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(tabpos_14.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (tabpos_15.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(tabpos_15.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (tabpos_16.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(tabpos_16.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (tabpos_17.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(tabpos_17.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (tabpos_18.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(tabpos_18.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (tabpos_19.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(tabpos_19.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (horzlg_1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(horzlg_1.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (Papierformat Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(Papierformat,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
