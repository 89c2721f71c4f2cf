Imports RetailPOS
Imports System.Windows.Forms.DataVisualization.Charting

''' <summary>
''' Checks frmDashboard's figures for the current day, its layout, and how it switches chart type.
''' </summary>
Public Class DashboardTests

    ' Each figure stands in the column of its heading (the heading and figure rows have columns of nearly equal width).
    Friend Shared Sub AssertFiguresUnderTheirHeadings(ByVal f As Form)
        ' The names come in pairs: at each even index a heading label, followed by the figure
        ' label that belongs under it.
        Dim pairs = {"Label14", "lblCashSales", "Label12", "lblSales", "Label22", "lblPurchase", "Label16", "lblReceipt", "Label31", "lblQuotations",
                     "Label25", "lblExpenses", "Label26", "lblPurchaseOrders", "Label24", "lblSalesReturn", "Label1", "lblPurchaseReturn", "Label23", "lblPayments"}
        For i = 0 To pairs.Length - 1 Step 2
            ' Find searches child controls too, and the first match is used. The figure's Left
            ' must lie within 10 pixels of its heading's Left.
            Assert.InRange(f.Controls.Find(pairs(i + 1), True)(0).Left - f.Controls.Find(pairs(i), True)(0).Left, -10, 10)
        Next
    End Sub

    <Fact>
    Public Sub LoadShowsTodaysSumsInLabelsAndChart()
        Db.Fresh()
        Dialogs.Reset()
        ' Rows are dated with the clock's current time because the screen sums today. otherDay,
        ' three days back, must be left out.
        Dim today As DateTime = DateTime.Now
        Dim otherDay As DateTime = today.AddDays(-3)
        Db.Exec("insert into InvoiceInfo(Inv_ID,InvoiceNo,InvoiceDate,GrandTotal,Change) values (1,'INV-1',@p0,500,20)", today)
        Db.Exec("insert into InvoiceInfo(Inv_ID,InvoiceNo,InvoiceDate,GrandTotal,Change) values (2,'INV-2',@p0,300,0)", today)
        ' Invoice 3 (950 cash, 50 change) belongs to another day and must not reach any figure.
        Db.Exec("insert into InvoiceInfo(Inv_ID,InvoiceNo,InvoiceDate,GrandTotal,Change) values (3,'INV-3',@p0,900,50)", otherDay)
        Db.Exec("insert into Invoice_Payment(InvoiceID,PaymentMode,Amount) values (1,'Cash',520)")
        Db.Exec("insert into Invoice_Payment(InvoiceID,PaymentMode,Amount) values (2,'Credit Card',300)")
        Db.Exec("insert into Invoice_Payment(InvoiceID,PaymentMode,Amount) values (3,'Cash',950)")
        ' GrandTotal 1000 less PreviousDue 200 gives the 800 purchase figure.
        Db.Exec("insert into Purchase(ST_ID,InvoiceNo,Date,PurchaseType,Supplier_ID,SubTotal,DiscountPer,Discount,PreviousDue,FreightCharges,OtherCharges,Total,RoundOff,GrandTotal,TotalPayment,PaymentDue) values (1,'P-1',@p0,'Cash',1,1000,0,0,200,0,0,1000,0,1000,1000,0)", today)
        Db.Exec("insert into Quotation(Inv_ID,InvoiceNo,InvoiceDate,GrandTotal,Status) values (1,'Q-1',@p0,250,'Active')", today)
        ' The canceled quotation of 700 is excluded, which leaves 250.
        Db.Exec("insert into Quotation(Inv_ID,InvoiceNo,InvoiceDate,GrandTotal,Status) values (2,'Q-2',@p0,700,'Canceled')", today)

        Forms.frmDashboard.Show()
        Try
            ' Loading must raise no message box.
            Assert.Empty(Dialogs.Messages)
            ' Cash paid today (520) less today's change (20).
            Assert.Equal(FormatCurrency(500, 2), Forms.frmDashboard.lblCashSales.Text)
            ' Today's invoices give 500 + 300 = 800.
            Assert.Equal(FormatCurrency(800, 2), Forms.frmDashboard.lblSales.Text)
            Assert.Equal(FormatCurrency(800, 2), Forms.frmDashboard.lblPurchase.Text)
            Assert.Equal(FormatCurrency(250, 2), Forms.frmDashboard.lblQuotations.Text)
            ' With no voucher rows, expenses show zero.
            Assert.Equal(FormatCurrency(0, 2), Forms.frmDashboard.lblExpenses.Text)
            AssertFiguresUnderTheirHeadings(Forms.frmDashboard)

            Dim points = Forms.frmDashboard.Chart1.Series("Transactions").Points
            ' Ten points in label order, so index 4 is the quotations point.
            Assert.Equal(10, points.Count)
            Assert.Equal("Cash Sales", points(0).AxisLabel)
            Assert.Equal(500.0, points(0).YValues(0))
            Assert.Equal(800.0, points(1).YValues(0))
            Assert.Equal(250.0, points(4).YValues(0))

            Assert.Equal(SeriesChartType.Column, Forms.frmDashboard.Chart1.Series("Transactions").ChartType)
            ' The index is set to the enum value, which relies on the combo's items following
            ' SeriesChartType's numbering so that this index selects Pie.
            Forms.frmDashboard.cmbChartType.SelectedIndex = SeriesChartType.Pie
            Assert.Equal(SeriesChartType.Pie, Forms.frmDashboard.Chart1.Series("Transactions").ChartType)
        Finally
            ' Closing in Finally keeps a failed assertion from leaving the form open for later
            ' tests.
            Forms.frmDashboard.Close()
        End Try
    End Sub
End Class
