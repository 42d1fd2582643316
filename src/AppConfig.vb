' Shared application state kept in a module, whose fields initialize when the module is first
' accessed.
Imports System.Data.SqlClient

Friend Module AppConfig
    Public Title As String = m.fio
    Public Items() As ItemRecord = Nothing
    Public VersionLabel As String = m.fiq & Application.ProductVersion & ")"
    ''' <summary>
    ''' Starts as Nothing and must be assigned before any use.
    ''' </summary>
    Public DbConnection As SqlConnection = Nothing
    Public Status As String = ""

    Public IsBusy As Boolean = False
    Public IsEnabled As Boolean = True

End Module
