' Stand-in for the host's print plug-in interface: the host sets these properties on a
' plug-in and calls CreatePrint to get the report back.
Namespace Fennoren.Shopaid.Interfaces
    Public Interface IInvoicePrint
        Property FilePath() As String
        Property Mode() As String
        Property StoreCode() As Integer
        Property TerminalNumber() As Integer
        Property TransactionDate() As Date
        Property TransactionNumber() As Integer
        Property TransactionSeries() As String
        Property Type() As String
        Property isTempGRN() As Boolean
        Property ImagePath() As String
        Function CreatePrint() As Object
    End Interface
End Namespace
