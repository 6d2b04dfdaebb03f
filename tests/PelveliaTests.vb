Imports DevExpress.XtraReports.UI
Imports Fennoren.Invoice.Transaction.Invoice.Transaction
Imports Fennoren.Shopaid.Interfaces
Imports Fennoren.Web.Help
Imports Npgsql
Imports Xunit

''' <summary>
''' Each test loads its own store, supplier and note GR/7 of NoteDate into the database that
''' FENNOREN_DB names, then prints it through Pelvelia as the host does.
''' </summary>
Public Class PelveliaTests
    Private Shared ReadOnly NoteDate As Date = #12/1/2026#
    Private Const StoreBlock As String = "Fennoren Retail" & vbCrLf & "12 MG Road," & vbCrLf & "pune-411001." & vbCrLf &
        "Phone : 020-2550" & vbCrLf & "VATTIN No : 27AB" & vbCrLf & vbCrLf

    Private Shared Sub Run(ByVal sql As String, ByVal ParamArray values() As Object)
        Using connection As NpgsqlConnection = Helper.GetConnection()
            connection.Open()
            Using command As New NpgsqlCommand(sql, connection)
                For i As Integer = 0 To values.Length - 1
                    command.Parameters.AddWithValue("p" & i, If(values(i), DBNull.Value))
                Next
                command.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>Loads the store with MarginComputation 1 and the options given as key, value, ...</summary>
    Private Shared Sub LoadNote(ByVal store As Integer, ByVal transId As Integer, ByVal ParamArray options() As String)
        Dim supplier As String = "S" & store
        For Each table As String In {"Store", "StoreOption", "TransactionHeader", "TransactionDetail"}
            Run("DELETE FROM " & table & " WHERE StoreCode = @p0", store)
        Next
        Run("DELETE FROM ClientSetup; INSERT INTO ClientSetup VALUES ('Fennoren Retail');
             INSERT INTO City VALUES (1, 'Pune') ON CONFLICT DO NOTHING")
        Run("INSERT INTO Store VALUES (@p0, '12 MG Road', NULL, 1, '411001', '020-2550', '27AB')", store)
        Run("DELETE FROM Supplier WHERE SupplierCode = @p0;
             INSERT INTO Supplier VALUES (@p0, 'Deccan Foods', 'Plot 4', NULL, 'MIDC', 1, '411019', '98220', '020-2712', '27XY')", supplier)
        Run("INSERT INTO StoreOption VALUES (@p0, 'MarginComputation', '1')", store)
        For i As Integer = 0 To options.Length - 1 Step 2
            Run("INSERT INTO StoreOption VALUES (@p0, @p1, @p2) ON CONFLICT (StoreCode, ParamKey) DO UPDATE SET ParamValue = @p2",
                store, options(i), options(i + 1))
        Next
        Run("INSERT INTO TransactionHeader VALUES (@p0, @p1, 'GR', 7, @p2, @p3, '107', @p1, 'PO-9', '2026-11-28', 'INV-3', '2026-11-30', 12)",
            store, NoteDate, transId, supplier)
        Run("INSERT INTO TransactionDetail (StoreCode, TransactionDate, TransactionSeries, TransactionNumber, SNo, ProductName,
             EANCode, StockReceived, MRP, PurchasePrice, TotalAmount, MarginOnSale, MarginOnCost) VALUES
             (@p0, @p1, 'GR', 7, 1, 'Basmati 5kg', '890100', 10, 140, 125, 1250, 12, 8),
             (@p0, @p1, 'GR', 7, 2, 'Salt 1kg', '890200', 1, 12, 10.5, 10.5, 14, 9),
             (@p0, @p1, 'GR', 7, 3, 'Matches', '890300', 1, 0.5, 0.25, 0.25, 50, 33)", store, NoteDate)
    End Sub

    Private Shared Function Print(ByVal store As Integer) As RPelvelia
        Dim plugin As IInvoicePrint = New Pelvelia
        plugin.StoreCode = store
        plugin.TransactionDate = NoteDate
        plugin.TransactionSeries = "GR"
        plugin.TransactionNumber = 7
        plugin.Type = "Goods Received"
        Return plugin.CreatePrint()
    End Function

    <Fact>
    Public Sub PrintsGoodsReceivedNote()
        LoadNote(101, 3, "InvoicePrintHeaderMessage1", "Goods Received Note")
        Dim report As RPelvelia = Print(101)
        Assert.Equal(StoreBlock, report.lblFrmStoreAddress.Text)
        Assert.Equal("Goods Received Note", report.lblPrintType.Text)
        Assert.Equal("Deccan Foods", report.lblVendorName.Text)
        Assert.Equal("Plot 4," & vbCrLf & "MIDC," & vbCrLf & "Pune-411019." & vbCrLf, report.lblVendorAddress.Text)
        Assert.Equal("98220" & vbCrLf, report.lblVendorPhone.Text)
        Assert.Equal("27XY" & vbCrLf, report.lblVendorVatNo.Text)
        Assert.Equal({"GR107", "2026-12-01", "PO-9", "2026-11-28", "INV-3", "2026-11-30", "12"},
                     {report.lblGrnNo.Text, report.lblGrnDate.Text, report.lblPurchaseOrderNo.Text, report.lblPODate.Text,
                      report.lblInvoiceNo.Text, report.lblInvoiceDate.Text, report.lblTotalQty.Text})
        Dim lines As DataSet = report.DataSource
        Assert.Equal("Products", report.DataMember)
        Assert.Equal("Basmati 5kg", lines.Tables("Products").Rows(0)("ProductName"))
        Assert.Equal(3, lines.Tables("Products").Rows.Count)
        Dim binding As XRBinding = report.lblTotalAmount.DataBindings.Single()
        Assert.Equal({"Text", "Products.TotalAmount"}, {binding.PropertyName, binding.DataMember})
        Assert.Same(lines, binding.DataSource)
        Assert.Equal("Products.MarginOnSale", report.cellMargin.DataBindings.Single().DataMember)
    End Sub

    <Theory>
    <InlineData(111, 37, "InvoicePrintHeaderMessage1", "Goods Received Note", "TEMP. Goods Received Note")>
    <InlineData(112, 4, "PurchaseReturnPrintHeader", "Purchase Return", "Purchase Return")>
    <InlineData(113, 3, "PurchaseReturnPrintHeader", "Purchase Return", "Goods Received")>
    <InlineData(114, 4, "InvoicePrintHeaderMessage1", "Goods Received Note", "Goods Received")>
    <InlineData(115, 9, "InvoicePrintHeaderMessage1", "Goods Received Note", "Goods Received")>
    Public Sub HeadingFollowsTransactionType(ByVal store As Integer, ByVal transId As Integer, ByVal key As String, ByVal value As String, ByVal expected As String)
        LoadNote(store, transId, key, value)
        Assert.Equal(expected, Print(store).lblPrintType.Text)
    End Sub

    <Theory>
    <InlineData(121, "1", "Products.MarginOnSale")>
    <InlineData(122, "2", "Products.MarginOnCost")>
    <InlineData(123, "3", Nothing)>
    <InlineData(124, "", "Products.MarginOnSale")>
    Public Sub MarginColumnFollowsMarginComputation(ByVal store As Integer, ByVal margin As String, ByVal expected As String)
        LoadNote(store, 3, "MarginComputation", margin)
        Assert.Equal(expected, Print(store).cellMargin.DataBindings.SingleOrDefault()?.DataMember)
    End Sub

    <Theory>
    <InlineData(131, Nothing)>
    <InlineData(132, "")>
    Public Sub VendorPhoneFallsBackToLandLine(ByVal store As Integer, ByVal mobile As String)
        LoadNote(store, 3)
        Run("UPDATE Supplier SET SPMobile = @p0 WHERE SupplierCode = @p1", mobile, "S" & store)
        Assert.Equal("020-2712" & vbCrLf, Print(store).lblVendorPhone.Text)
    End Sub

    <Theory>
    <InlineData(151, False, "Total | 12 |  | 1260.75")>
    <InlineData(152, True, "Total | 12 |  | 1250.25")>
    Public Sub ExportPrintsGrandTotal(ByVal store As Integer, ByVal secondAmountMissing As Boolean, ByVal expected As String)
        LoadNote(store, 3)
        If secondAmountMissing Then Run("UPDATE TransactionDetail SET TotalAmount = NULL WHERE StoreCode = @p0 AND SNo = 2", store)
        Dim file As String = IO.Path.GetTempFileName()
        Dim report As RPelvelia = Print(store)
        For Each copy As Integer In {1, 2}
            report.ExportToText(file)
            Assert.Contains(expected, IO.File.ReadAllLines(file))
        Next
    End Sub

    <Fact>
    Public Sub UnknownStoreFailsAtStoreDetails()
        LoadNote(141, 3)
        Run("DELETE FROM Store WHERE StoreCode = 141")
        Dim ex As ApplicationException = Assert.Throws(Of ApplicationException)(Function() Print(141))
        Assert.EndsWith("-ssp_GetStoreDetails4PrintOutErrorCheck : 8", ex.Message)
    End Sub
End Class
