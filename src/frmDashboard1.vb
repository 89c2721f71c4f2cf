' Builds a dashboard of period totals for the date range chosen on frmAccountingReport. The Load
' handler runs nine aggregate queries, and each one writes a currency-formatted total into its own
' label. It then computes cash sales as cash payments minus change given. ChartX reads those label
' texts back to plot one point per total, so it must run after every label is filled. The
' chart-type combo box is filled last, and picking an item changes how the single "Transactions"
' series is drawn.
Imports System
Imports System.Data
Imports System.Data.SqlClient
Public Class frmDashboard1
    ''' <summary>
    ''' C1 holds the summed cash payment amounts for the period and C2 the summed change; only their
    ''' difference is shown.
    ''' </summary>
    Dim C1, C2 As Double
    Private Sub frmDashboard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each summary call opens its own connection and overwrites con, cmd and rdr. Each catches
        ' its own errors, so a failing query shows a message box and leaves its label as it was,
        ' and the calls after it still run.
        sales()
        purchase()
        expenses()
        purchasereturn()
        salereturn()
        receipt()
        payment()
        purchaseorder()
        quotation()
        'Cash Sale
        con = New SqlConnection(ConnectionString.cs)
        con.Open()
        cmd = con.CreateCommand
        ' Joins each invoice to its payment rows and sums only the Amount of rows paid in cash;
        ' IsNULL turns the NULL sum of an empty period into 0.
        cmd.CommandText = "SELECT IsNULL(Sum(Amount),0) from InvoiceInfo,Invoice_Payment where InvoiceInfo.Inv_ID=Invoice_Payment.InvoiceID and InvoiceDate >=@d1 and InvoiceDate < @d2 and PaymentMode='Cash'"
        ' The range is half-open. @d1 is midnight at the start date and @d2 is midnight after the
        ' end date, so any time on the last day counts. For the 1st to the 3rd, rows from the 1st
        ' 00:00 up to but not including the 4th 00:00 match.
        cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateFrom.Value.Date
        cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateTo.Value.Date.AddDays(1)
        ' A timeout of 0 lets the command wait without limit; every query in this form sets it.
        cmd.CommandTimeout = 0
        rdr = cmd.ExecuteReader
        ' An aggregate without GROUP BY returns exactly one row, so Read normally succeeds and the
        ' Else branch is only a fallback.
        If rdr.Read Then
            C1 = rdr.GetValue(0)
        Else
            C1 = 0.0
        End If
        If rdr IsNot Nothing Then
            rdr.Close()
        End If
        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        '****************************
        'Change from invoices
        con = New SqlConnection(ConnectionString.cs)
        con.Open()
        cmd = con.CreateCommand
        ' Change is summed over every payment row in the range, whatever its PaymentMode, and not
        ' only over cash rows.
        cmd.CommandText = "SELECT IsNULL(Sum(Change),0) from InvoiceInfo,Invoice_Payment where InvoiceInfo.Inv_ID=Invoice_Payment.InvoiceID and InvoiceDate >=@d1 and InvoiceDate < @d2"
        cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateFrom.Value.Date
        cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateTo.Value.Date.AddDays(1)
        cmd.CommandTimeout = 0
        rdr = cmd.ExecuteReader
        If rdr.Read Then
            C2 = rdr.GetValue(0)
        Else
            C2 = 0.0
        End If
        If rdr IsNot Nothing Then
            rdr.Close()
        End If
        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        ' Cash sales are cash taken minus change handed back. With 500 received in cash and 20
        ' returned, the label shows 480.00 in the current culture's currency format.
        lblCashSales.Text = FormatCurrency(Val(C1 - C2), 2)

        ' Must come after every label update, because the chart plots the label texts exactly as
        ' they stand now.
        ChartX()
        cmbChartType.Items.Clear()
        ' Adds each SeriesChartType value from Point through Pyramid in the enumeration's numeric
        ' order. The items are the enum values themselves, which the selection handler relies on.
        For ChartIndex As DataVisualization.Charting.SeriesChartType =
  System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Point To _
  System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Pyramid
            cmbChartType.Items.Add(ChartIndex)
        Next
        ' Setting the index raises SelectedIndexChanged, which applies the eleventh listed type to
        ' the series. Without it the series keeps the type set in the designer.
        cmbChartType.SelectedIndex = 10
    End Sub
    ''' <summary>
    ''' Clears and refills the one series with ten category points in a fixed order, one per
    ''' dashboard label. An X interval of 1 lets every category name show. The Y values passed are
    ''' the labels' formatted currency text, not the raw sums.
    ''' </summary>
    Private Sub ChartX()
        Chart1.Series("Transactions").Points.Clear()
        Chart1.ChartAreas("ChartArea1").AxisX.Interval = 1
        Chart1.Series("Transactions").Points.AddXY("Cash Sales", lblCashSales.Text)
        Chart1.Series("Transactions").Points.AddXY("Sales", lblSales.Text)
        Chart1.Series("Transactions").Points.AddXY("Purchases", lblPurchase.Text)
        Chart1.Series("Transactions").Points.AddXY("Receipts", lblReceipt.Text)
        Chart1.Series("Transactions").Points.AddXY("Quotations", lblQuotations.Text)
        Chart1.Series("Transactions").Points.AddXY("Expenses", lblExpenses.Text)
        Chart1.Series("Transactions").Points.AddXY("Purchase Orders", lblPurchaseOrders.Text)
        Chart1.Series("Transactions").Points.AddXY("Sales Return", lblSalesReturn.Text)
        Chart1.Series("Transactions").Points.AddXY("Purchase Return", lblPurchaseReturn.Text)
        Chart1.Series("Transactions").Points.AddXY("Payments", lblPayments.Text)
    End Sub
    ''' <summary>
    ''' Sums invoice grand totals in the range. Like every summary method below, it first writes the
    ''' raw sum into the label, then reads it back through Val and rewrites it as currency with two
    ''' decimals.
    ''' </summary>
    Private Sub sales()
        Try
            con = New SqlConnection(ConnectionString.cs)
            con.Open()
            Dim sSql As String
            sSql = "Select IsNull(Sum(GrandTotal),0) from InvoiceInfo where InvoiceDate >=@d1 and InvoiceDate < @d2"
            cmd = New SqlCommand(sSql)
            cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateFrom.Value.Date
            cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateTo.Value.Date.AddDays(1)
            cmd.Connection = con
            cmd.CommandTimeout = 0
            rdr = cmd.ExecuteReader
            If rdr.Read Then
                ' If Read returned no row, the label would keep its earlier text, and that text
                ' would then be reformatted below.
                lblSales.Text = rdr.GetValue(0)
            End If
            If rdr IsNot Nothing Then
                rdr.Close()
            End If
            ' The reader is closed before its connection.
            con.Close()
            ' Val parses the leading numeric part of the label text. A sum of 1234.5 becomes
            ' 1234.5 again and is shown with two decimals in the current culture's currency
            ' format.
            lblSales.Text = FormatCurrency(Val(lblSales.Text), 2)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub purchase()
        Try
            con = New SqlConnection(ConnectionString.cs)
            con.Open()
            Dim sSql As String
            ' Purchases are grand totals less previous dues. IsNull wraps the whole difference, so
            ' a range with no purchases gives 0. With grand totals of 1000 and previous dues of
            ' 200, the label shows 800.00.
            sSql = "Select IsNull(Sum(GrandTotal)-Sum(PreviousDue),0) from Purchase where Date >=@d1 and Date < @d2"
            cmd = New SqlCommand(sSql)
            cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateFrom.Value.Date
            cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateTo.Value.Date.AddDays(1)
            cmd.Connection = con
            cmd.CommandTimeout = 0
            rdr = cmd.ExecuteReader
            If rdr.Read Then
                lblPurchase.Text = rdr.GetValue(0)
            End If
            If rdr IsNot Nothing Then
                rdr.Close()
            End If
            con.Close()
            lblPurchase.Text = FormatCurrency(Val(lblPurchase.Text), 2)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub expenses()
        Try
            con = New SqlConnection(ConnectionString.cs)
            con.Open()
            Dim sSql As String
            ' Expenses are the grand totals of Voucher rows dated within the range.
            sSql = "Select IsNull(Sum(GrandTotal),0) from Voucher where Date >=@d1 and Date < @d2"
            cmd = New SqlCommand(sSql)
            cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateFrom.Value.Date
            cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateTo.Value.Date.AddDays(1)
            cmd.Connection = con
            cmd.CommandTimeout = 0
            rdr = cmd.ExecuteReader
            If rdr.Read Then
                lblExpenses.Text = rdr.GetValue(0)
            End If
            If rdr IsNot Nothing Then
                rdr.Close()
            End If
            con.Close()
            lblExpenses.Text = FormatCurrency(Val(lblExpenses.Text), 2)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub salereturn()
        Try
            con = New SqlConnection(ConnectionString.cs)
            con.Open()
            Dim sSql As String
            ' Sales returns are summed from SalesReturn by its Date column, using the same
            ' half-open range.
            sSql = "Select IsNull(Sum(GrandTotal),0) from SalesReturn where Date >=@d1 and Date < @d2"
            cmd = New SqlCommand(sSql)
            cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateFrom.Value.Date
            cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateTo.Value.Date.AddDays(1)
            cmd.Connection = con
            cmd.CommandTimeout = 0
            rdr = cmd.ExecuteReader
            If rdr.Read Then
                lblSalesReturn.Text = rdr.GetValue(0)
            End If
            If rdr IsNot Nothing Then
                rdr.Close()
            End If
            con.Close()
            lblSalesReturn.Text = FormatCurrency(Val(lblSalesReturn.Text), 2)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub purchasereturn()
        Try
            ' Unlike the other queries, this one takes its connection string from
            ' ConnectionString.ReadCS() rather than ConnectionString.cs.
            con = New SqlConnection(ConnectionString.ReadCS())
            con.Open()
            Dim sSql As String
            ' Purchase returns are summed by grand total over the same range as purchases.
            sSql = "Select IsNull(Sum(GrandTotal),0) from PurchaseReturn where Date >=@d1 and Date < @d2"
            cmd = New SqlCommand(sSql)
            cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateFrom.Value.Date
            cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateTo.Value.Date.AddDays(1)
            cmd.Connection = con
            cmd.CommandTimeout = 0
            rdr = cmd.ExecuteReader
            If rdr.Read Then
                lblPurchaseReturn.Text = rdr.GetValue(0)
            End If
            If rdr IsNot Nothing Then
                rdr.Close()
            End If
            con.Close()
            lblPurchaseReturn.Text = FormatCurrency(Val(lblPurchaseReturn.Text), 2)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub receipt()
        Try
            con = New SqlConnection(ConnectionString.cs)
            con.Open()
            Dim sSql As String
            ' Receipts are the Amount values recorded in CreditCustomerPayment for the range.
            sSql = "Select IsNull(Sum(Amount),0) from CreditCustomerPayment where Date >=@d1 and Date < @d2"
            cmd = New SqlCommand(sSql)
            cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateFrom.Value.Date
            cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateTo.Value.Date.AddDays(1)
            cmd.Connection = con
            cmd.CommandTimeout = 0
            rdr = cmd.ExecuteReader
            If rdr.Read Then
                lblReceipt.Text = rdr.GetValue(0)
            End If
            If rdr IsNot Nothing Then
                rdr.Close()
            End If
            con.Close()
            lblReceipt.Text = FormatCurrency(Val(lblReceipt.Text), 2)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub payment()
        Try
            con = New SqlConnection(ConnectionString.cs)
            con.Open()
            Dim sSql As String
            ' Payments are summed from the Payment table's Amount column; this total is charted
            ' but not used in the cash sales figure.
            sSql = "Select IsNull(Sum(Amount),0) from Payment where Date >=@d1 and Date < @d2"
            cmd = New SqlCommand(sSql)
            cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateFrom.Value.Date
            cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateTo.Value.Date.AddDays(1)
            cmd.Connection = con
            cmd.CommandTimeout = 0
            rdr = cmd.ExecuteReader
            If rdr.Read Then
                lblPayments.Text = rdr.GetValue(0)
            End If
            If rdr IsNot Nothing Then
                rdr.Close()
            End If
            con.Close()
            lblPayments.Text = FormatCurrency(Val(lblPayments.Text), 2)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub purchaseorder()
        Try
            con = New SqlConnection(ConnectionString.cs)
            con.Open()
            Dim sSql As String
            ' Purchase orders are summed by grand total whether or not they later became
            ' purchases. No status filter applies here.
            sSql = "Select IsNull(Sum(GrandTotal),0) from PurchaseOrder where Date >=@d1 and Date < @d2"
            cmd = New SqlCommand(sSql)
            cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateFrom.Value.Date
            cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateTo.Value.Date.AddDays(1)
            cmd.Connection = con
            cmd.CommandTimeout = 0
            rdr = cmd.ExecuteReader
            If rdr.Read Then
                lblPurchaseOrders.Text = rdr.GetValue(0)
            End If
            If rdr IsNot Nothing Then
                rdr.Close()
            End If
            con.Close()
            lblPurchaseOrders.Text = FormatCurrency(Val(lblPurchaseOrders.Text), 2)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub quotation()
        Try
            con = New SqlConnection(ConnectionString.cs)
            con.Open()
            Dim sSql As String
            ' Quotations are filtered by InvoiceDate like invoices, and any row whose Status is
            ' 'Canceled' is left out of the sum.
            sSql = "Select IsNull(Sum(GrandTotal),0) from Quotation where InvoiceDate >=@d1 and InvoiceDate < @d2 and Status <> 'Canceled'"
            cmd = New SqlCommand(sSql)
            cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateFrom.Value.Date
            cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateTo.Value.Date.AddDays(1)
            cmd.Connection = con
            cmd.CommandTimeout = 0
            rdr = cmd.ExecuteReader
            If rdr.Read Then
                lblQuotations.Text = rdr.GetValue(0)
            End If
            If rdr IsNot Nothing Then
                rdr.Close()
            End If
            con.Close()
            lblQuotations.Text = FormatCurrency(Val(lblQuotations.Text), 2)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub cmbChartType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbChartType.SelectedIndexChanged
        ' The cast succeeds because the combo box holds SeriesChartType values rather than their
        ' names. Changing the type only redraws the existing points and does not re-query the
        ' totals.
        Chart1.Series("Transactions").ChartType = CType(cmbChartType.SelectedItem,
  System.Windows.Forms.DataVisualization.Charting.SeriesChartType)
    End Sub

End Class
