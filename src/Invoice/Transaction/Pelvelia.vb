' Builds a DevExpress report for one stored transaction, showing store address, supplier details,
' header dates and numbers, and one row per product. The caller sets the identifying properties
' first, then calls CreatePrint. CreatePrint opens a connection and fetches header and detail XML
' through InvoicePrintHelper, loading each into its own DataSet. It then fills the report's header
' labels from stored-procedure XML, options and Supplier/City lookups, and binds the detail labels
' to a table renamed "Products". The connection and parameter table live in fields only for the
' length of that call and are released in its Finally block.
Imports DevExpress.XtraReports
Imports DevExpress.XtraReports.UI

Imports Fennoren.Web.Help
Imports Fennoren.Web.Util4InvoicePrint
Imports Fennoren.Shopaid
Imports System.Xml
Imports System.Xml.XPath
Imports System.Text
Imports System.IO
Imports Fennoren.Shopaid.Data4Sql


Namespace Invoice.Transaction
    ''' <summary>
    ''' Implements IInvoicePrint with plain storage properties. CreatePrint reads the store code,
    ''' transaction date, series, number and type from them to choose and label the transaction it
    ''' prints.
    ''' </summary>
    Public Class Pelvelia
        Implements Fennoren.Shopaid.Interfaces.IInvoicePrint
        Private Print_StoreCode As Integer
        Private Print_TerminalNumber As Integer
        Private Print_TransactionDate As Date
        Private Print_TransactionNumber As Integer
        Private Print_TransactionSeries As String
        Private Print_Type As String
        Private Print_FilePath As String
        Private Print_Mode As String
        Private Print_isTempGrn As Boolean
        Private Print_ImagePath As String

        ''' <summary>
        ''' Con and ParamTable are instance fields, yet they hold state only while CreatePrint runs.
        ''' Each call creates a new connection and table, and Finally closes the connection and
        ''' empties the table.
        ''' </summary>
        Private Con As System.Data.Common.DbConnection
        Private Cmd As System.Data.Common.DbCommand
        Private ParentFolderName As String
        Private ParamTable As Hashtable
        Private ErrorCheck As String

#Region "Public Properties"

        Public Property FilePath() As String Implements Fennoren.Shopaid.Interfaces.IInvoicePrint.FilePath
            Get
                Return Print_FilePath
            End Get
            Set(ByVal value As String)
                Print_FilePath = value
            End Set
        End Property
        Public Property Mode() As String Implements Fennoren.Shopaid.Interfaces.IInvoicePrint.Mode
            Get
                Return Print_Mode
            End Get
            Set(ByVal value As String)
                Print_Mode = value
            End Set
        End Property
        Public Property StoreCode() As Integer Implements Fennoren.Shopaid.Interfaces.IInvoicePrint.StoreCode
            Get
                Return Print_StoreCode
            End Get
            Set(ByVal value As Integer)
                Print_StoreCode = value
            End Set
        End Property
        Public Property TerminalNumber() As Integer Implements Fennoren.Shopaid.Interfaces.IInvoicePrint.TerminalNumber
            Get
                Return Print_TerminalNumber
            End Get
            Set(ByVal value As Integer)
                Print_TerminalNumber = value
            End Set
        End Property
        Public Property TransactionDate() As Date Implements Fennoren.Shopaid.Interfaces.IInvoicePrint.TransactionDate
            Get
                Return Print_TransactionDate
            End Get
            Set(ByVal value As Date)
                Print_TransactionDate = value
            End Set
        End Property
        Public Property TransactionNumber() As Integer Implements Fennoren.Shopaid.Interfaces.IInvoicePrint.TransactionNumber
            Get
                Return Print_TransactionNumber
            End Get
            Set(ByVal value As Integer)
                Print_TransactionNumber = value
            End Set
        End Property
        Public Property TransactionSeries() As String Implements Fennoren.Shopaid.Interfaces.IInvoicePrint.TransactionSeries
            Get
                Return Print_TransactionSeries
            End Get
            Set(ByVal value As String)
                Print_TransactionSeries = value
            End Set
        End Property
        Public Property Type() As String Implements Fennoren.Shopaid.Interfaces.IInvoicePrint.Type
            Get
                Return Print_Type
            End Get
            Set(ByVal value As String)
                Print_Type = value
            End Set
        End Property
        Public Property isTempGRN() As Boolean Implements Fennoren.Shopaid.Interfaces.IInvoicePrint.isTempGRN
            Get
                Return Print_isTempGrn
            End Get
            Set(ByVal value As Boolean)
                Print_isTempGrn = value
            End Set
        End Property
        Public Property ImagePath() As String Implements Fennoren.Shopaid.Interfaces.IInvoicePrint.ImagePath
            Get
                Return Print_ImagePath
            End Get
            Set(ByVal value As String)
                Print_ImagePath = value
            End Set
        End Property
#End Region
        ''' <summary>
        ''' Returns the filled RPelvelia typed as Object. Any exception inside is rethrown as an
        ''' ApplicationException whose message ends with the last ErrorCheck marker reached.
        ''' </summary>
        Public Function CreatePrint() As Object Implements Fennoren.Shopaid.Interfaces.IInvoicePrint.CreatePrint
            Dim report As RPelvelia = Nothing
            Dim HeadersXml As String
            Dim DetailsXml As String
            Dim ClientName As String = ""
            ' This local hides the field of the same name. It is moved forward step by step so the
            ' catch can tell where a failure happened. For example, if the store-details XML lacks
            ' "<StoreDetails>", the marker is still "8", and the message ends
            ' "-ssp_GetStoreDetails4PrintOutErrorCheck : 8".
            Dim ErrorCheck As String = Nothing
            Dim sbAddress As System.Text.StringBuilder
            Dim objSup As Fennoren.Shopaid.Data4Sql.Supplier
            Dim objCity As Fennoren.Shopaid.Data4Sql.City
            Try
                ErrorCheck = "1"
                Con = Helper.GetConnection
                Con.Open()
                report = New RPelvelia
                ErrorCheck = "2"
                ParamTable = New Hashtable
                ErrorCheck = "GetCOnnection"
                ' The Date is turned into text by VB's implicit Date-to-String conversion, so the
                ' gDate value follows that conversion's format.
                Dim strTranDate As String = Print_TransactionDate
                ErrorCheck = "3"
                ' The same four keys (gDate, gSeries, gNumber, SCode) feed both the header and the
                ' detail queries. Add would throw on a repeated key, but the table is new on every
                ' call.
                ParamTable.Add("gDate", strTranDate)
                ParamTable.Add("gSeries", Print_TransactionSeries)
                ParamTable.Add("gNumber", Print_TransactionNumber)
                ParamTable.Add("SCode", Print_StoreCode)
                'Header String
                HeadersXml = InvoicePrintHelper.GetInvoiceCopyHeader4Print(Con, ParamTable)
                ErrorCheck = "4"
                'Detail String
                DetailsXml = InvoicePrintHelper.GetInvoiceCopyDetail4Print(Con, ParamTable, 0)
                ErrorCheck = "Header"
                ErrorCheck = "Details"
                Dim HeaderXmlReader As StringReader = New StringReader(HeadersXml)
                ErrorCheck = "5"
                Dim DetXmlReader As StringReader = New StringReader(DetailsXml)
                ErrorCheck = "6"
                'Read the String Reader to Data Set
                Dim ds As DataSet = New DataSet
                Dim dsdet As DataSet = New DataSet
                ' DataSet.ReadXml infers the tables from the XML. The first detail table is
                ' renamed "Products" so that DataMember and every "Products.<column>" binding
                ' below can resolve.
                dsdet.ReadXml(DetXmlReader)
                ' Only row 0 of the first header table is read later. An empty header result makes
                ' Rows(0) throw, and the catch wraps that error.
                ds.ReadXml(HeaderXmlReader)
                dsdet.Tables(0).TableName = "Products"
                ErrorCheck = "7"
                sbAddress = New System.Text.StringBuilder
                ClientName = Fennoren.Shopaid.Data4Sql.Setup.GetClientName(Con)
                sbAddress.Append(ClientName & vbCrLf)
                ErrorCheck = "8"

                'TO get the Store details

                Dim Result As String = Web.Help.Helper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", Print_StoreCode)
                Dim DocResult As XmlDocument
                ' Any reply without the "<StoreDetails>" tag is treated as an error text and
                ' thrown with the procedure name appended.
                If Result.Contains("<StoreDetails>") = True Then
                    DocResult = New XmlDocument
                    DocResult.LoadXml(Result)
                Else
                    Throw New ApplicationException(Result & "-ssp_GetStoreDetails4PrintOut")
                End If

                Dim Node As XmlNode

                ErrorCheck = "9"
                ' The Store node and all six attributes are read without checks. If the node or
                ' any attribute is missing, the result is a NullReferenceException, reported with
                ' marker "9". The city is lower-cased, and the pincode lands on the same line, so
                ' "PUNE" and "411001" print as "pune-411001." followed by a line break.
                Node = DocResult.SelectSingleNode("//StoreDetails/Store")
                If Node.Attributes("Address1").Value <> "" Then sbAddress.Append(Node.Attributes("Address1").Value & "," & vbCrLf)
                If Node.Attributes("Address2").Value <> "" Then sbAddress.Append(Node.Attributes("Address2").Value & "," & vbCrLf)
                If Node.Attributes("CityName").Value <> "" Then sbAddress.Append(LCase(Node.Attributes("CityName").Value))
                If Node.Attributes("Pincode").Value <> "" Then sbAddress.Append("-" & Node.Attributes("Pincode").Value & "." & vbCrLf)
                If Node.Attributes("LandLine").Value <> "" Then sbAddress.Append("Phone : " & Node.Attributes("LandLine").Value & vbCrLf)
                If Node.Attributes("TINNumber").Value <> "" Then sbAddress.Append("VATTIN No : " & Node.Attributes("TINNumber").Value & vbCrLf)
                sbAddress.Append(vbCrLf)
                ErrorCheck = "10"
                report.lblFrmStoreAddress.Text = sbAddress.ToString
                Dim strPrintType As String
                ' TransID picks the heading. For 3 or 37 it comes from the
                ' InvoicePrintHeaderMessage1 option, and 37 gets "TEMP. " in front only when that
                ' option is non-empty. For 4 it comes from PurchaseReturnPrintHeader. An empty
                ' option, or any other TransID, falls back to the Type property.
                If ds.Tables(0).Rows(0)("TransID") = 3 Or ds.Tables(0).Rows(0)("TransID") = 37 Then

                    strPrintType = Web.Help.Helper.GetOptionValue4ParamKey("InvoicePrintHeaderMessage1", StoreCode, Con, Nothing)
                    If strPrintType = "" Then
                        strPrintType = Print_Type
                    ElseIf ds.Tables(0).Rows(0)("TransID") = 37 Then
                        strPrintType = "TEMP. " & strPrintType
                    End If
                ElseIf (ds.Tables(0).Rows(0)("TransID") = 4) Then
                    strPrintType = Web.Help.Helper.GetOptionValue4ParamKey("PurchaseReturnPrintHeader", StoreCode, Con, Nothing)
                    If strPrintType = "" Then strPrintType = Print_Type
                Else
                    strPrintType = Print_Type
                End If
                ErrorCheck = "11"
                report.lblPrintType.Text = strPrintType
                sbAddress = New System.Text.StringBuilder
                ' A new builder is started for the vendor address. The supplier is loaded with a
                ' filter text that places the header row's SupplierCode inside single quotes.
                objSup = New Supplier("SupplierCode='" & ds.Tables(0).Rows(0)("SupplierCode") & "'", Con)

                ' Each address line is added only when it is neither Nothing nor empty, and each
                ' one ends with a comma and a line break.
                If objSup.SPAddress1 IsNot Nothing AndAlso objSup.SPAddress1 <> "" Then
                    sbAddress.Append(objSup.SPAddress1 & "," & vbCrLf)
                End If
                If objSup.SPAddress2 IsNot Nothing AndAlso objSup.SPAddress2 <> "" Then
                    sbAddress.Append(objSup.SPAddress2 & "," & vbCrLf)
                End If
                If objSup.SPAddress3 IsNot Nothing AndAlso objSup.SPAddress3 <> "" Then
                    sbAddress.Append(objSup.SPAddress3 & "," & vbCrLf)
                End If


                ' A City lookup runs only for a non-zero city code. The city name gets no trailing
                ' separator, so a following pincode reads "<city>-<pincode>." on one line.
                If objSup.SPCity.ToString <> "" AndAlso objSup.SPCity <> 0 Then
                    objCity = New Data4Sql.City("CityCode='" & objSup.SPCity & "'", Con)
                    sbAddress.Append(objCity.CityName)
                End If
                ErrorCheck = "12"
                If objSup.SPPinCode IsNot Nothing AndAlso objSup.SPPinCode <> "" Then
                    sbAddress.Append("-" & objSup.SPPinCode & "." & vbCrLf)
                End If
                report.lblVendorAddress.Text = sbAddress.ToString
                ' The mobile number wins whenever it is set. The landline is used only when the
                ' mobile is Nothing or an empty string.
                If objSup.SPMobile Is Nothing OrElse objSup.SPMobile = "" Then
                    report.lblVendorPhone.Text = objSup.SPLandLine & vbCrLf
                Else
                    report.lblVendorPhone.Text = objSup.SPMobile & vbCrLf
                End If
                ' The VAT number label always gets the supplier's value plus a line break, even
                ' when the value is empty.
                report.lblVendorVatNo.Text = objSup.TDTINNumber & vbCrLf
                ErrorCheck = "13"
                ' The series and the GRNNumber column are joined with no separator, so series "GR"
                ' and number 15 show as "GR15".
                report.lblGrnNo.Text = Print_TransactionSeries & ds.Tables(0).Rows(0)("GRNNumber").ToString()
                report.lblGrnDate.Text = ds.Tables(0).Rows(0)("GRNDate").ToString()
                report.lblVendorName.Text = objSup.SupplierName
                ErrorCheck = "14"
                ' These five labels are set only when the header column is not an empty string.
                ' Otherwise they keep the text from the report's design.
                If ds.Tables(0).Rows(0)("PONumber") <> "" Then report.lblPurchaseOrderNo.Text = ds.Tables(0).Rows(0)("PONumber").ToString()
                If ds.Tables(0).Rows(0)("PODate") <> "" Then report.lblPODate.Text = ds.Tables(0).Rows(0)("PODate").ToString()
                If ds.Tables(0).Rows(0)("InvoiceNumber") <> "" Then report.lblInvoiceNo.Text = ds.Tables(0).Rows(0)("InvoiceNumber").ToString()
                If ds.Tables(0).Rows(0)("InvoiceDate") <> "" Then report.lblInvoiceDate.Text = ds.Tables(0).Rows(0)("InvoiceDate").ToString()
                If ds.Tables(0).Rows(0)("TotalQuantity") <> "" Then report.lblTotalQty.Text = ds.Tables(0).Rows(0)("TotalQuantity").ToString()
                ErrorCheck = "15"
                ' With dsdet as the DataSource and "Products" as the DataMember, the report
                ' repeats its detail band once per Products row. The bindings below then pick a
                ' column for each label.
                report.DataSource = dsdet
                report.DataMember = "Products"
                ErrorCheck = "BindProductDetails"

                'Bind Products

                report.lblSiNo.DataBindings.Add("Text", dsdet, "Products.SNo")
                report.lblItemCode.DataBindings.Add("Text", dsdet, "Products.ProductName")
                report.lblEANCode.DataBindings.Add("Text", dsdet, "Products.EANCode")
                report.lblQty.DataBindings.Add("Text", dsdet, "Products.StockReceived")
                report.lblMRP.DataBindings.Add("Text", dsdet, "Products.MRP")
                report.lblBasicCost.DataBindings.Add("Text", dsdet, "Products.PurchasePrice")
                report.lblVatDescription.DataBindings.Add("Text", dsdet, "Products.PTax")
                report.lblVatValue.DataBindings.Add("Text", dsdet, "Products.TotalTax")
                report.lblDiscDescription.DataBindings.Add("Text", dsdet, "Products.DiscountPer")
                report.lblDiscValue.DataBindings.Add("Text", dsdet, "Products.DiscountAmt")
                report.lblFreeStock.DataBindings.Add("Text", dsdet, "Products.FreeQty")
                report.lblTotalAmount.DataBindings.Add("Text", dsdet, "Products.TotalAmount")
                ' A MarginComputation value of 1 or less, or none, shows margin on sale, and 2 shows
                ' margin on cost. Any other value leaves the margin cell unbound. The option is read
                ' again for the second test.
                If Val(Web.Help.Helper.GetOptionValue4ParamKey("MarginComputation", Print_StoreCode, Con, Nothing)) <= 1 Then
                    report.cellMargin.DataBindings.Add("Text", dsdet, "Products.MarginOnSale")
                ElseIf Web.Help.Helper.GetOptionValue4ParamKey("MarginComputation", Print_StoreCode, Con, Nothing) = 2 Then
                    report.cellMargin.DataBindings.Add("Text", dsdet, "Products.MarginOnCost")
                End If

                ErrorCheck = "16"
            Catch ex As Exception
                ' The inner message and the marker are joined with no space, and the result is
                ' rethrown. So the Return below runs only on success.
                Throw New ApplicationException(ex.Message & "ErrorCheck : " & ErrorCheck)
            Finally
                ' Finally closes the connection and clears the parameters on both success and
                ' failure. The report keeps only the in-memory DataSets and label text, so it can
                ' still be rendered after the connection is closed.
                If Con IsNot Nothing Then Con.Close()
                If ParamTable IsNot Nothing Then ParamTable.Clear()
            End Try
            Return report
        End Function
    End Class
End Namespace
