' Copies AppConfig's connection once, at module initialization, and numbers the database kinds
' starting at one.
Imports System.Data.SqlClient

Public Module Database
    Public Connection As SqlConnection = AppConfig.DbConnection
    Public Enum DatabaseKind
        MSAccess = 1
        SQLServer = 2
        SQLExpress = 3
        SQLCE = 4
        MySQL = 5
        Oracle = 6
    End Enum

End Module
