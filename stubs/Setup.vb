' Stand-in for the application's data class of the Setup table (Fennoren.Shopaid.Data4Sql.Setup):
' reads the row that the filter, a SQL condition, picks, on the caller's open connection.
Imports System.Data.Common

Namespace Fennoren.Shopaid.Data4Sql

    Public Class Setup
        Public Property Information As String

        Public Sub New(ByVal filter As String, ByVal con As DbConnection)
            Using cmd As DbCommand = con.CreateCommand()
                cmd.CommandText = "SELECT Information FROM Setup WHERE " & filter
                Information = Convert.ToString(cmd.ExecuteScalar())
            End Using
        End Sub
    End Class

End Namespace
