' The host's part, as one short example: prints a transaction through the plug-in to a text file.
' Arguments: store code, date, series, number, type, output file.
Imports DevExpress.XtraReports.UI
Imports Fennoren.Invoice.Transaction.Invoice.Transaction
Imports Fennoren.Shopaid.Interfaces

Module Program
    Function Main(ByVal args() As String) As Integer
        Try
            Dim plugin As IInvoicePrint = New Pelvelia
            plugin.StoreCode = CInt(args(0))
            plugin.TransactionDate = CDate(args(1))
            plugin.TransactionSeries = args(2)
            plugin.TransactionNumber = CInt(args(3))
            plugin.Type = args(4)
            Dim report As XtraReport = plugin.CreatePrint()
            report.ExportToText(args(5))
            Return 0
        Catch ex As Exception
            Console.Error.WriteLine(ex.Message)
            Return 1
        End Try
    End Function
End Module
