''' <summary>
''' Private, module-wide parse state with the same fields as ImportCache except the default path,
''' plus a separator and an integer level; its strings start empty and its counters start at zero.
''' </summary>
Public Module ParseState
    Private names() As String
    Private values() As String
    Private types() As String
    Private captions() As String
    Private rows()() As String
    Private rowIndex As Integer = 0
    Private columnIndex As Integer = 0
    Private data As DataTable
    Private sourceName As String
    Private buffer As String = ""

    Private prefix As String = ""
    Private suffix As String = ""
    Private separator As String = ""
    Private level As Integer = 0

End Module
