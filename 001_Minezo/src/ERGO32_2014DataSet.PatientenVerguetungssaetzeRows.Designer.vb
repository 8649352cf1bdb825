Option Strict Off
Option Explicit On

Partial Public Class ERGO32_2014DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PatientenRow
        Inherits Global.System.Data.DataRow
        
        Private tablePatienten As PatientenDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOst_WestNull()
            Me(Me.tablePatienten.Ost_WestColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIKKostentrNull() As Boolean
            Return Me.IsNull(Me.tablePatienten.IKKostentrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIKKostentrNull()
            Me(Me.tablePatienten.IKKostentrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isbefreit_abNull() As Boolean
            Return Me.IsNull(Me.tablePatienten.befreit_abColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setbefreit_abNull()
            Me(Me.tablePatienten.befreit_abColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isbefreit_lfdNull() As Boolean
            Return Me.IsNull(Me.tablePatienten.befreit_lfdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setbefreit_lfdNull()
            Me(Me.tablePatienten.befreit_lfdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIndikationNull() As Boolean
            Return Me.IsNull(Me.tablePatienten.IndikationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIndikationNull()
            Me(Me.tablePatienten.IndikationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDiagSchlNull() As Boolean
            Return Me.IsNull(Me.tablePatienten.DiagSchlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDiagSchlNull()
            Me(Me.tablePatienten.DiagSchlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGeschlechtNull() As Boolean
            Return Me.IsNull(Me.tablePatienten.GeschlechtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGeschlechtNull()
            Me(Me.tablePatienten.GeschlechtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAnschreibenNull() As Boolean
            Return Me.IsNull(Me.tablePatienten.AnschreibenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAnschreibenNull()
            Me(Me.tablePatienten.AnschreibenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAnschreiben_2Null() As Boolean
            Return Me.IsNull(Me.tablePatienten.Anschreiben_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAnschreiben_2Null()
            Me(Me.tablePatienten.Anschreiben_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTelefon_2Null() As Boolean
            Return Me.IsNull(Me.tablePatienten.Telefon_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTelefon_2Null()
            Me(Me.tablePatienten.Telefon_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHandy_2Null() As Boolean
            Return Me.IsNull(Me.tablePatienten.Handy_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHandy_2Null()
            Me(Me.tablePatienten.Handy_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEMailNull() As Boolean
            Return Me.IsNull(Me.tablePatienten.EMailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEMailNull()
            Me(Me.tablePatienten.EMailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEMail_2Null() As Boolean
            Return Me.IsNull(Me.tablePatienten.EMail_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEMail_2Null()
            Me(Me.tablePatienten.EMail_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPrivatpatientNull() As Boolean
            Return Me.IsNull(Me.tablePatienten.PrivatpatientColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPrivatpatientNull()
            Me(Me.tablePatienten.PrivatpatientColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsReminderNull() As Boolean
            Return Me.IsNull(Me.tablePatienten.ReminderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetReminderNull()
            Me(Me.tablePatienten.ReminderColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Verguetungssaetze_NeuRow
        Inherits Global.System.Data.DataRow
        
        Private tableVerguetungssaetze_Neu As Verguetungssaetze_NeuDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVerguetungssaetze_Neu = CType(Me.Table,Verguetungssaetze_NeuDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Position() As String
            Get
                Return CType(Me(Me.tableVerguetungssaetze_Neu.PositionColumn),String)
            End Get
            Set
                Me(Me.tableVerguetungssaetze_Neu.PositionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Leistung() As String
            Get
                Try 
                    Return CType(Me(Me.tableVerguetungssaetze_Neu.LeistungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Leistung in Tabelle Verguetungssaetze_Neu ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVerguetungssaetze_Neu.LeistungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Selbstbeteiligung() As String
            Get
                Try 
                    Return CType(Me(Me.tableVerguetungssaetze_Neu.SelbstbeteiligungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Selbstbeteiligung in Tabelle Verguetungssaetze_Neu ist DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableVerguetungssaetze_Neu.SelbstbeteiligungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AOK() As Single
            Get
                Try 
                    Return CType(Me(Me.tableVerguetungssaetze_Neu.AOKColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AOK in Tabelle Verguetungssaetze_Neu ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVerguetungssaetze_Neu.AOKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VDAK() As Single
            Get
                Try 
                    Return CType(Me(Me.tableVerguetungssaetze_Neu.VDAKColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte VDAK in Tabelle Verguetungssaetze_Neu ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVerguetungssaetze_Neu.VDAKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sonstige() As Single
            Get
                Try 
                    Return CType(Me(Me.tableVerguetungssaetze_Neu.SonstigeColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Sonstige in Tabelle Verguetungssaetze_Neu ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVerguetungssaetze_Neu.SonstigeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sonstige_1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableVerguetungssaetze_Neu.Sonstige_1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Sonstige_1 in Tabelle Verguetungssaetze_Neu ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVerguetungssaetze_Neu.Sonstige_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sonstige_2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableVerguetungssaetze_Neu.Sonstige_2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Sonstige_2 in Tabelle Verguetungssaetze_Neu ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVerguetungssaetze_Neu.Sonstige_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sonstige_3() As Single
            Get
                Try 
                    Return CType(Me(Me.tableVerguetungssaetze_Neu.Sonstige_3Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Sonstige_3 in Tabelle Verguetungssaetze_Neu ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVerguetungssaetze_Neu.Sonstige_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Privat_1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableVerguetungssaetze_Neu.Privat_1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Privat_1 in Tabelle Verguetungssaetze_Neu ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVerguetungssaetze_Neu.Privat_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Privat_2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableVerguetungssaetze_Neu.Privat_2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Privat_2 in Tabelle Verguetungssaetze_Neu ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVerguetungssaetze_Neu.Privat_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AOK_Alt() As Single
            Get
                Try 
                    Return CType(Me(Me.tableVerguetungssaetze_Neu.AOK_AltColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AOK_Alt in Tabelle Verguetungssaetze_Neu ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVerguetungssaetze_Neu.AOK_AltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VDAK_Alt() As Single
            Get
                Try 
                    Return CType(Me(Me.tableVerguetungssaetze_Neu.VDAK_AltColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte VDAK_Alt in Tabelle Verguetungssaetze_Neu ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVerguetungssaetze_Neu.VDAK_AltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sonstige_Alt() As Single
            Get
                Try 
                    Return CType(Me(Me.tableVerguetungssaetze_Neu.Sonstige_AltColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Sonstige_Alt in Tabelle Verguetungssaetze_Neu ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVerguetungssaetze_Neu.Sonstige_AltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sonstige_Alt_1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableVerguetungssaetze_Neu.Sonstige_Alt_1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Sonstige_Alt_1 in Tabelle Verguetungssaetze_Neu ist DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableVerguetungssaetze_Neu.Sonstige_Alt_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sonstige_Alt_2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableVerguetungssaetze_Neu.Sonstige_Alt_2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Sonstige_Alt_2 in Tabelle Verguetungssaetze_Neu ist DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableVerguetungssaetze_Neu.Sonstige_Alt_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sonstige_Alt_3() As Single
            Get
                Try 
                    Return CType(Me(Me.tableVerguetungssaetze_Neu.Sonstige_Alt_3Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Sonstige_Alt_3 in Tabelle Verguetungssaetze_Neu ist DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableVerguetungssaetze_Neu.Sonstige_Alt_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Privat_1_Alt() As Single
            Get
                Try 
                    Return CType(Me(Me.tableVerguetungssaetze_Neu.Privat_1_AltColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Privat_1_Alt in Tabelle Verguetungssaetze_Neu ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVerguetungssaetze_Neu.Privat_1_AltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Privat_2_Alt() As Single
            Get
                Try 
                    Return CType(Me(Me.tableVerguetungssaetze_Neu.Privat_2_AltColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Privat_2_Alt in Tabelle Verguetungssaetze_Neu ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVerguetungssaetze_Neu.Privat_2_AltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kategorie() As Short
            Get
                Try 
                    Return CType(Me(Me.tableVerguetungssaetze_Neu.KategorieColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Kategorie in Tabelle Verguetungssaetze_Neu ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVerguetungssaetze_Neu.KategorieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Dauer() As Short
            Get
                Try 
                    Return CType(Me(Me.tableVerguetungssaetze_Neu.DauerColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Dauer in Tabelle Verguetungssaetze_Neu ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVerguetungssaetze_Neu.DauerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Wertstellung() As Short
            Get
                Try 
                    Return CType(Me(Me.tableVerguetungssaetze_Neu.WertstellungColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Wertstellung in Tabelle Verguetungssaetze_Neu ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVerguetungssaetze_Neu.WertstellungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Zuordnung_HMK() As Short
            Get
                Try 
                    Return CType(Me(Me.tableVerguetungssaetze_Neu.Zuordnung_HMKColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Zuordnung_HMK in Tabelle Verguetungssaetze_Neu ist DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableVerguetungssaetze_Neu.Zuordnung_HMKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLeistungNull() As Boolean
            Return Me.IsNull(Me.tableVerguetungssaetze_Neu.LeistungColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLeistungNull()
            Me(Me.tableVerguetungssaetze_Neu.LeistungColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
