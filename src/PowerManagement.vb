' Power-state control through P/Invoke into coredll.dll.
Imports System.Runtime.InteropServices

Public Module PowerManagement
    Private Const POWER_STATE_RESET As Integer = 8388608

    ''' <summary>
    ''' The body stays empty because DllImport routes each call to the native function.
    ''' </summary>
    <DllImport("coredll.dll", EntryPoint:="SetSystemPowerState")>
    Public Function SetSystemPowerState(ByVal psState As String, ByVal StateFlags As Integer, ByVal Options As Integer) As Integer
    End Function
End Module
