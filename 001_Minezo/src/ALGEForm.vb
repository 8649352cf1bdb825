''' <summary>
''' Contract for forms that turn editing on and off and set table text lengths.
''' </summary>
Public Interface ALGEForm
    Sub SetEdit()
    Sub enableEdit()
    Sub disableEdit()
    Sub setTableTextLength()
End Interface
