Imports System.ComponentModel

''' <summary>The old text blocks (textbst) of the report editor: the editor's own DataSet1 (TX_Text_Control_Words_Express)
''' under the name the Minezo forms give it; its adapter reads and writes through Minezo's own connection.</summary>
<DesignerCategory("code")>
Public Class DataSet3
    Inherits TX_Text_Control_Words_Express.DataSet1
End Class

Namespace DataSet3TableAdapters

    <DesignerCategory("code")>
    Public Class textbstTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New(My.Settings.MinezoConnectionString, "textbst", "IDX:I,kategorie:I,text,reserve", "IDX", True)
        End Sub

        Public Function Insert(kategorie As Nullable(Of Integer), text As String, reserve As String) As Integer
            Return InsertValues(kategorie, text, reserve)
        End Function
    End Class

    <DesignerCategory("code")>
    Public Class TableAdapterManager
        Inherits TableAdapterManagerBase

        Public Property textbstTableAdapter As textbstTableAdapter

        Protected Overrides Function Adapters() As TableAdapterBase()
            Return {textbstTableAdapter}
        End Function
    End Class
End Namespace
