''' <summary>
''' Holds private, module-wide import state: per-column string arrays, a jagged row array, row and
''' column cursors starting at zero, text buffers, and a default path taken from m.ffs.
''' </summary>
Public Module ImportCache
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
    Private defaultPath As String = m.ffs

End Module
