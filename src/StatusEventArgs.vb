''' <summary>
''' Event argument carrying integer progress counters and two message strings as public fields.
''' </summary>
Public Class StatusEventArgs
    Inherits EventArgs
    Public Processed As Integer
    Public Total As Integer
    Public Errors As Integer
    Public Skipped As Integer
    Public Message As String
    Public Detail As String
End Class
