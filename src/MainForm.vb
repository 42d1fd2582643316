' Partial class part that privately stores a DataTable and a System.IO FileInfo.
Imports System.IO

Partial Public Class MainForm
    Private table As DataTable
    Private sourceFile As FileInfo
End Class
