' Stand-in for the host's invoice print helper: reads a transaction's header and lines from
' the database as XML, through the functions that stubs/Database/schema.sql defines.
Imports Fennoren.Web.Help

Namespace Fennoren.Web.Util4InvoicePrint
    Public Class InvoicePrintHelper
        ''' <summary>The header of the transaction named by gDate, gSeries, gNumber and SCode.</summary>
        Public Shared Function GetInvoiceCopyHeader4Print(ByVal connection As DbConnection, ByVal params As Hashtable) As String
            Return GetTransaction("ssp_GetInvoiceCopyHeader4Print", connection, params)
        End Function

        ''' <summary>
        ''' The lines of the transaction named by gDate, gSeries, gNumber and SCode. This stand-in has
        ''' one kind of detail, so n is not read.
        ''' </summary>
        Public Shared Function GetInvoiceCopyDetail4Print(ByVal connection As DbConnection, ByVal params As Hashtable, ByVal n As Integer) As String
            Return GetTransaction("ssp_GetInvoiceCopyDetail4Print", connection, params)
        End Function

        Private Shared Function GetTransaction(ByVal name As String, ByVal connection As DbConnection, ByVal params As Hashtable) As String
            ' gDate holds the date as text in the current culture, so it is read back the same way.
            Return Helper.ExecuteText(connection, Nothing, "SELECT " & name & "(@p0, @p1::date, @p2, @p3)",
                                      params("SCode"), CDate(params("gDate")), params("gSeries"), params("gNumber"))
        End Function
    End Class
End Namespace
