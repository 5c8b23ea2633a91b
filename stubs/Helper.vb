' Stand-in for the web application's helper (Fennoren.Web.Help.Helper): the connection, the stored
' procedure call, the precisions and the amount in words that print plug-ins use. The connection string
' "Shopaid" and the settings Precision4Trans and Precision4Reports come from the hosting application's
' web.config; the procedures are the PostgreSQL functions of schema.sql.
Imports System.Configuration
Imports System.Data.Common
Imports System.Globalization
Imports Npgsql
Imports NpgsqlTypes

Namespace Fennoren.Web.Help

    Public NotInheritable Class Helper

        Private Shared ReadOnly Ones As String() = {"Zero", "One", "Two", "Three", "Four", "Five", "Six", "Seven", "Eight", "Nine", "Ten", _
            "Eleven", "Twelve", "Thirteen", "Fourteen", "Fifteen", "Sixteen", "Seventeen", "Eighteen", "Nineteen"}

        Private Shared ReadOnly Tens As String() = {"", "", "Twenty", "Thirty", "Forty", "Fifty", "Sixty", "Seventy", "Eighty", "Ninety"}

        ''' <summary>A new connection to the application's database, not yet open.</summary>
        Public Shared Function GetConnection() As DbConnection
            Return New NpgsqlConnection(ConfigurationManager.ConnectionStrings("Shopaid").ConnectionString)
        End Function

        ''' <summary>
        ''' Runs the procedure with the value as its one parameter, on a connection of its own, and returns
        ''' its XML text, or the error's message when it fails. The value goes as untyped text, so that the
        ''' database converts it to the procedure's parameter type (a store code given as text, say).
        ''' </summary>
        Public Shared Function GetResult4StoredProcedure(ByVal procedureName As String, ByVal value As Object) As String
            Try
                Using con As DbConnection = GetConnection()
                    con.Open()
                    Using cmd As New NpgsqlCommand("SELECT " & procedureName & "(@Value)", CType(con, NpgsqlConnection))
                        cmd.Parameters.Add(New NpgsqlParameter("Value", NpgsqlDbType.Unknown) With {.Value = Convert.ToString(value, CultureInfo.InvariantCulture)})
                        Return CStr(cmd.ExecuteScalar())
                    End Using
                End Using
            Catch ex As DbException
                Return ex.Message
            End Try
        End Function

        ''' <summary>The number of decimals of transaction amounts.</summary>
        Public Shared Function GetPrecision4Trans() As String
            Return ConfigurationManager.AppSettings("Precision4Trans")
        End Function

        ''' <summary>The format string of rates in reports, such as {0:0.00}.</summary>
        Public Shared Function GetPrecision4Reports() As String
            Return ConfigurationManager.AppSettings("Precision4Reports")
        End Function

        ''' <summary>An amount such as 1234.50 in words: "Rupees One Thousand Two Hundred Thirty Four and Fifty Paise Only".</summary>
        Public Shared Function AmountInWords(ByVal amount As String) As String
            Dim value As Decimal = Math.Round(Decimal.Parse(amount, CultureInfo.InvariantCulture), 2)
            Dim rupees As Long = CLng(Math.Truncate(value))
            Dim paise As Long = CLng((value - rupees) * 100)
            Dim words As String = "Rupees " & InWords(rupees)
            If paise > 0 Then
                words &= " and " & InWords(paise) & " Paise"
            End If
            Return words & " Only"
        End Function

        ' Indian grouping: hundreds, thousands, lakhs (100,000) and crores (10,000,000).
        Private Shared Function InWords(ByVal number As Long) As String
            If number < 20 Then Return Ones(CInt(number))
            If number < 100 Then Return Tens(CInt(number \ 10)) & If(number Mod 10 > 0, " " & Ones(CInt(number Mod 10)), "")
            If number < 1000 Then Return InWords(number, 100, "Hundred")
            If number < 100000 Then Return InWords(number, 1000, "Thousand")
            If number < 10000000 Then Return InWords(number, 100000, "Lakh")
            Return InWords(number, 10000000, "Crore")
        End Function

        Private Shared Function InWords(ByVal number As Long, ByVal unit As Long, ByVal unitName As String) As String
            Return InWords(number \ unit) & " " & unitName & If(number Mod unit > 0, " " & InWords(number Mod unit), "")
        End Function

    End Class

End Namespace
