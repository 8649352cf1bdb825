Imports System.ComponentModel

''' <summary>The mail accounts (smtpProfile); its TableAdapterManager is SMTPDataSetTableAdapters/TableAdapterManager.vb.</summary>
<DesignerCategory("code")>
Public Class SMTPDataSet
    Inherits DataSet

    Public Sub New()
        DataSetName = "SMTPDataSet"
        Tables.Add(New smtpProfileDataTable())
    End Sub

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public ReadOnly Property smtpProfile As smtpProfileDataTable
        Get
            Return CType(Tables("smtpProfile"), smtpProfileDataTable)
        End Get
    End Property

    Public Class smtpProfileDataTable
        Inherits TypedTable(Of smtpProfileRow)

        Friend Const Cols As String = "IDX:I,User_IDX:I,UserName,Passwort,Host,Port:I,Absender"

        Public Sub New()
            MyBase.New("smtpProfile", Cols, "IDX", True)
        End Sub

        Public Function FindByIDX(IDX As Integer) As smtpProfileRow
            Return FindByKey(IDX)
        End Function
    End Class

    Public Class smtpProfileRow
        Inherits TypedRow

        Friend Sub New(builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub

        Public Property IDX As Integer
            Get
                Return GetValue("IDX")
            End Get
            Set(value As Integer)
                Me("IDX") = value
            End Set
        End Property

        Public Property UserName As String
            Get
                Return GetValue("UserName")
            End Get
            Set(value As String)
                Me("UserName") = value
            End Set
        End Property

        Public Property Host As String
            Get
                Return GetValue("Host")
            End Get
            Set(value As String)
                Me("Host") = value
            End Set
        End Property

        Public Property Port As Integer
            Get
                Return GetValue("Port")
            End Get
            Set(value As Integer)
                Me("Port") = value
            End Set
        End Property
    End Class
End Class

Namespace SMTPDataSetTableAdapters

    <DesignerCategory("code")>
    Public Class smtpProfileTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New(My.Settings.MinezoConnectionString, "smtpProfile", SMTPDataSet.smtpProfileDataTable.Cols, "IDX", True)
        End Sub
    End Class
End Namespace
