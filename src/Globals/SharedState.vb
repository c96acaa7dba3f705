' Keeps one process-wide set of database connection objects, connection string, file path and
' resizer that any code can read or replace.
Imports Utilidades
Imports System.Data.OleDb

Namespace Globals
Module SharedState
    Public ProtectedValue As String = "PROTECTED_VALUE_PLACEHOLDER"
    Public Connection As OleDbConnection
    Public DbConnection As ConexionBD
    Public ConnectionString As String
    Public FilePath As String
    Public Resizer As Redimensionar
End Module
End Namespace
