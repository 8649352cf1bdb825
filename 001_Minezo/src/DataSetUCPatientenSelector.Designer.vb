Imports System.ComponentModel

''' <summary>The DataSet of the patient selector on FormHMV18; nothing binds to a table of it.</summary>
<DesignerCategory("code")>
Public Class DataSetUCPatientenSelector
    Inherits DataSet
End Class
