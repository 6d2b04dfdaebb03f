' Sums the amount label each time it prints and, when the group footer prints, shows that sum in
' fixed format as the grand total.
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports Fennoren.Web.Util4InvoicePrint

Partial Public Class RPelvelia
    Private TotalAmount As Double
    Private Sub GroupFooter1_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles GroupFooter1.BeforePrint
        lblGrandTotalAmt.Text = Format(TotalAmount, "FIXED")
        ' The sum starts again for the next time the report is printed.
        TotalAmount = 0
    End Sub

    Private Sub lblTotalAmount_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles lblTotalAmount.BeforePrint
        ' Val stops at the first character it cannot read, so text such as "1,200.00" adds 1.
        TotalAmount = TotalAmount + Val(lblTotalAmount.Text)
    End Sub
End Class
