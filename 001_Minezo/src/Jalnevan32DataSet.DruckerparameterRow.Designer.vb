Option Strict Off
Option Explicit On

Partial Public Class Jalnevan32DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DatenannahmestellenRow
        Inherits Global.System.Data.DataRow
        
        Private tableDatenannahmestellen As DatenannahmestellenDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPLZ_PostfachNull()
            Me(Me.tableDatenannahmestellen.PLZ_PostfachColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPostfachnrNull() As Boolean
            Return Me.IsNull(Me.tableDatenannahmestellen.PostfachnrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPostfachnrNull()
            Me(Me.tableDatenannahmestellen.PostfachnrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsStrasseNull() As Boolean
            Return Me.IsNull(Me.tableDatenannahmestellen.StrasseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetStrasseNull()
            Me(Me.tableDatenannahmestellen.StrasseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPLZ_OrtNull() As Boolean
            Return Me.IsNull(Me.tableDatenannahmestellen.PLZ_OrtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPLZ_OrtNull()
            Me(Me.tableDatenannahmestellen.PLZ_OrtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOrtNull() As Boolean
            Return Me.IsNull(Me.tableDatenannahmestellen.OrtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOrtNull()
            Me(Me.tableDatenannahmestellen.OrtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTelefonNull() As Boolean
            Return Me.IsNull(Me.tableDatenannahmestellen.TelefonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTelefonNull()
            Me(Me.tableDatenannahmestellen.TelefonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFaxNull() As Boolean
            Return Me.IsNull(Me.tableDatenannahmestellen.FaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFaxNull()
            Me(Me.tableDatenannahmestellen.FaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsInstitutionsartNull() As Boolean
            Return Me.IsNull(Me.tableDatenannahmestellen.InstitutionsartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetInstitutionsartNull()
            Me(Me.tableDatenannahmestellen.InstitutionsartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEmailNull() As Boolean
            Return Me.IsNull(Me.tableDatenannahmestellen.EmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEmailNull()
            Me(Me.tableDatenannahmestellen.EmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAnsprechpartnerNull() As Boolean
            Return Me.IsNull(Me.tableDatenannahmestellen.AnsprechpartnerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAnsprechpartnerNull()
            Me(Me.tableDatenannahmestellen.AnsprechpartnerColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class StartparameterRow
        Inherits Global.System.Data.DataRow
        
        Private tableStartparameter As StartparameterDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableStartparameter = CType(Me.Table,StartparameterDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IDX() As Integer
            Get
                Return CType(Me(Me.tableStartparameter.IDXColumn),Integer)
            End Get
            Set
                Me(Me.tableStartparameter.IDXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Parameter_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableStartparameter.Parameter_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Parameter_Name in Tabelle Startparameter ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStartparameter.Parameter_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Parameter_Value() As String
            Get
                Try 
                    Return CType(Me(Me.tableStartparameter.Parameter_ValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Parameter_Value in Tabelle Startparameter ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStartparameter.Parameter_ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Parameter_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tableStartparameter.Parameter_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Parameter_Type in Tabelle Startparameter ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStartparameter.Parameter_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsParameter_NameNull() As Boolean
            Return Me.IsNull(Me.tableStartparameter.Parameter_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetParameter_NameNull()
            Me(Me.tableStartparameter.Parameter_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsParameter_ValueNull() As Boolean
            Return Me.IsNull(Me.tableStartparameter.Parameter_ValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetParameter_ValueNull()
            Me(Me.tableStartparameter.Parameter_ValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsParameter_TypeNull() As Boolean
            Return Me.IsNull(Me.tableStartparameter.Parameter_TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetParameter_TypeNull()
            Me(Me.tableStartparameter.Parameter_TypeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DruckerparameterRow
        Inherits Global.System.Data.DataRow
        
        Private tableDruckerparameter As DruckerparameterDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDruckerparameter = CType(Me.Table,DruckerparameterDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property listenname() As String
            Get
                Try 
                    Return CType(Me(Me.tableDruckerparameter.listennameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte listenname in Tabelle Druckerparameter ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDruckerparameter.listennameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gridoben() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDruckerparameter.gridobenColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte gridoben in Tabelle Druckerparameter ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDruckerparameter.gridobenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property anfgoben() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDruckerparameter.anfgobenColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte anfgoben in Tabelle Druckerparameter ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDruckerparameter.anfgobenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property horzlg() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDruckerparameter.horzlgColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte horzlg in Tabelle Druckerparameter ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDruckerparameter.horzlgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property randlks() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDruckerparameter.randlksColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte randlks in Tabelle Druckerparameter ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDruckerparameter.randlksColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property linpos_0() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDruckerparameter.linpos_0Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte linpos_0 in Tabelle Druckerparameter ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDruckerparameter.linpos_0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property linpos_1() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDruckerparameter.linpos_1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte linpos_1 in Tabelle Druckerparameter ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDruckerparameter.linpos_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property linpos_2() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDruckerparameter.linpos_2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte linpos_2 in Tabelle Druckerparameter ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDruckerparameter.linpos_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property linpos_3() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDruckerparameter.linpos_3Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte linpos_3 in Tabelle Druckerparameter ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDruckerparameter.linpos_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property linpos_4() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDruckerparameter.linpos_4Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte linpos_4 in Tabelle Druckerparameter ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDruckerparameter.linpos_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property linpos_5() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDruckerparameter.linpos_5Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte linpos_5 in Tabelle Druckerparameter ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDruckerparameter.linpos_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property linpos_6() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDruckerparameter.linpos_6Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte linpos_6 in Tabelle Druckerparameter ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDruckerparameter.linpos_6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property linpos_7() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDruckerparameter.linpos_7Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte linpos_7 in Tabelle Druckerparameter ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDruckerparameter.linpos_7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property linpos_8() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDruckerparameter.linpos_8Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte linpos_8 in Tabelle Druckerparameter ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDruckerparameter.linpos_8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property linpos_9() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDruckerparameter.linpos_9Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte linpos_9 in Tabelle Druckerparameter ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDruckerparameter.linpos_9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property linpos_10() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDruckerparameter.linpos_10Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte linpos_10 in Tabelle Druckerparameter ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDruckerparameter.linpos_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property linpos_11() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDruckerparameter.linpos_11Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte linpos_11 in Tabelle Druckerparameter ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDruckerparameter.linpos_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property linpos_12() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDruckerparameter.linpos_12Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte linpos_12 in Tabelle Druckerparameter ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDruckerparameter.linpos_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property randtab() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDruckerparameter.randtabColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte randtab in Tabelle Druckerparameter ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDruckerparameter.randtabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tabpos_1() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDruckerparameter.tabpos_1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte tabpos_1 in Tabelle Druckerparameter ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDruckerparameter.tabpos_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tabpos_2() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDruckerparameter.tabpos_2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte tabpos_2 in Tabelle Druckerparameter ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDruckerparameter.tabpos_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tabpos_3() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDruckerparameter.tabpos_3Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte tabpos_3 in Tabelle Druckerparameter ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDruckerparameter.tabpos_3Column) = value
            End Set
        End Property
        
    End Class
    
End Class
