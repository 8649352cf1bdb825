Imports System.ComponentModel

''' <summary>The appointments (Termin) of the full-text search: the same table as DataSetTermineDebug.</summary>
<DesignerCategory("code")>
Public Class DataSetTermin
    Inherits DataSetTermineDebug
End Class

Namespace DataSetTerminTableAdapters

    <DesignerCategory("code")>
    Public Class TerminTableAdapter
        Inherits DataSetTermineDebugTableAdapters.TerminTableAdapter
    End Class
End Namespace
