' Stand-in for the web application's bill helper of print plug-ins (Fennoren.Web.Util4ISPrint.ISBillHelper):
' runs the bill copy procedures of schema.sql on the caller's open connection for the bill that the
' parameters BDate, BSeries, BNumber and SCode name.
Imports System.Data.Common

Namespace Fennoren.Web.Util4ISPrint

    Public NotInheritable Class ISBillHelper

        ''' <summary>The bill's header as XML text, or the error's message. Empties params once read.</summary>
        Public Shared Function GetBillCopyHeader4Print(ByVal con As DbConnection, ByVal params As Hashtable) As String
            Dim values As New Hashtable(params)
            params.Clear()
            Return Run(con, "ssp_BillCopyHeader4Print(@BDate::date, @BSeries, @BNumber, @SCode)", values)
        End Function

        ''' <summary>The bill's lines as XML text, amounts and rates rounded to the given decimals, or the error's message.</summary>
        Public Shared Function GetBillCopyDetail4Print(ByVal con As DbConnection, ByVal params As Hashtable, ByVal valuePrecision As String, ByVal ratePrecision As String) As String
            Dim values As New Hashtable(params)
            values("ValuePrecision") = valuePrecision
            values("RatePrecision") = ratePrecision
            Return Run(con, "ssp_BillCopyDetail4Print(@BDate::date, @BSeries, @BNumber, @SCode, @ValuePrecision::integer, @RatePrecision::integer)", values)
        End Function

        Private Shared Function Run(ByVal con As DbConnection, ByVal procedureCall As String, ByVal values As Hashtable) As String
            Try
                Using cmd As DbCommand = con.CreateCommand()
                    cmd.CommandText = "SELECT " & procedureCall
                    For Each key As String In values.Keys
                        Dim param As DbParameter = cmd.CreateParameter()
                        param.ParameterName = key
                        param.Value = values(key)
                        cmd.Parameters.Add(param)
                    Next
                    Return CStr(cmd.ExecuteScalar())
                End Using
            Catch ex As DbException
                Return ex.Message
            End Try
        End Function

    End Class

End Namespace
