''' <summary>
''' The program's own string table. Its strings are hidden from these sources, so none is
''' decoded here and each member the sources read stands empty.
''' </summary>
Friend Module m
    Public fio As String = ""
    Public fiq As String = ""
    Public ffs As String = ""
End Module
