' Builds a dashboard of today's business totals from SQL Server and plots them on a chart. On
' load, one method per total sums a table for the server's current date and writes the result into
' its label as currency. The load handler then works out cash sales, copies every label into the
' "Transactions" series, and fills the chart-type picker. The query methods all reuse the shared
' con, cmd and rdr variables, so they must run one after another, and the chart has to be built
' only after every label holds its final text.
Imports System.Data.SqlClient
Imports System.Windows.Forms.DataVisualization.Charting
Public Class frmDashboard
    ''' <summary>
    ''' C1 holds today's cash payment amounts and C2 holds today's change given, both read in the
    ''' load handler.
    ''' </summary>
    Dim C1, C2 As Double
    Private Sub frmDashboard_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The order of these calls does not matter among themselves, but all of them must finish
        ' before ChartX reads the label texts. A failing query shows a message, and the calls
        ' after it still run.
        todaysales()
        todaypurchase()
        todayexpenses()
        todaypurchasereturn()
        todaysalereturn()
        todayreceipt()
        todaypayment()
        todaypurchaseorder()
        todayQuotation()
        ' These two cash queries have no Try block, unlike the helper methods, so an error here
        ' ends the load handler before the chart is built.
        con = New SqlConnection(cs)
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandText = "SELECT IsNULL(Sum(Amount),0) from InvoiceInfo,Invoice_Payment where InvoiceInfo.Inv_ID=Invoice_Payment.InvoiceID and Day(InvoiceDate)=Day(GetDate()) and Month(InvoiceDate)=Month(GetDate()) and Year(InvoiceDate)=Year(GetDate()) and PaymentMode='Cash'"
        ' A CommandTimeout of 0 makes ADO.NET wait for the query with no time limit.
        cmd.CommandTimeout = 0
        rdr = cmd.ExecuteReader
        ' An aggregate query always returns one row, and IsNull turns an empty day into 0, so the
        ' Else branch acts only as a guard.
        If rdr.Read Then
            C1 = rdr.GetValue(0)
        Else
            C1 = 0
        End If
        If Not rdr Is Nothing Then rdr.Close()
        If con.State = ConnectionState.Open Then con.Close()

        ' Change is summed for every payment mode, not just cash, and is then taken off the cash
        ' total.
        con = New SqlConnection(cs)
        con.Open()
        cmd = con.CreateCommand
        cmd.CommandText = "SELECT IsNULL(Sum(Change),0) from InvoiceInfo,Invoice_Payment where InvoiceInfo.Inv_ID=Invoice_Payment.InvoiceID and Day(InvoiceDate)=Day(GetDate()) and Month(InvoiceDate)=Month(GetDate()) and Year(InvoiceDate)=Year(GetDate())"
        cmd.CommandTimeout = 0
        rdr = cmd.ExecuteReader
        If rdr.Read Then
            C2 = rdr.GetValue(0)
        Else
            C2 = 0
        End If
        If Not rdr Is Nothing Then rdr.Close()
        If con.State = ConnectionState.Open Then con.Close()

        ' For example, 500 received in cash with 20 returned as change gives C1 = 500, C2 = 20,
        ' and a label showing 480 formatted with two decimals in the current culture's currency.
        lblCashSales.Text = FormatCurrency(Val(C1 - C2), 2)
        ' Runs after lblCashSales is set, because ChartX copies its text into the first point.
        ChartX()
        cmbChartType.Items.Clear()
        ' Steps through every SeriesChartType enum value from Point to Funnel in order, so each
        ' list position matches the enum value.
        For s As SeriesChartType = SeriesChartType.Point To SeriesChartType.Funnel
            cmbChartType.Items.Add(s)
        Next
        ' Setting the index raises SelectedIndexChanged, which applies the matching chart type to
        ' the series.
        cmbChartType.SelectedIndex = 10
    End Sub

    ''' <summary>
    ''' Turns the ten dashboard labels into one category point each, using the formatted label text
    ''' as the Y value.
    ''' </summary>
    Private Sub ChartX()
        ' Clearing first keeps a second call from adding duplicate points.
        Chart1.Series("Transactions").Points.Clear()
        ' An interval of 1 gives every category its own axis label, so none are skipped.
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
    ''' Every today* method follows the same pattern: open a fresh connection, read one aggregate
    ''' value into the label as raw text, close, then reparse that text with Val and reformat it as
    ''' two-decimal currency.
    ''' </summary>
    Private Sub todaysales()
        Try
            con = New SqlConnection(cs)
            con.Open()
            ' Matching day, month and year separately against GetDate selects rows dated on the
            ' server's current calendar day, whatever their time of day.
            Dim s As String = "Select IsNull(Sum(GrandTotal),0) from InvoiceInfo where Day(InvoiceDate)=Day(GetDate()) and Month(InvoiceDate)=Month(GetDate()) and Year(InvoiceDate)=Year(GetDate())"
            cmd = New SqlCommand(s)
            cmd.Connection = con
            cmd.CommandTimeout = 0
            rdr = cmd.ExecuteReader
            ' If no row is read, the label keeps its earlier text, and that text is what gets
            ' reformatted below.
            If rdr.Read Then
                lblSales.Text = rdr.GetValue(0)
            End If
            If Not rdr Is Nothing Then rdr.Close()
            con.Close()
            lblSales.Text = FormatCurrency(Val(lblSales.Text), 2)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Today's purchase total minus the previous dues included in those purchases.
    ''' </summary>
    Private Sub todaypurchase()
        Try
            con = New SqlConnection(cs)
            con.Open()
            ' IsNull wraps the difference, so a day with no purchases gives 0; for example,
            ' GrandTotal 1000 with PreviousDue 200 gives 800.
            Dim s As String = "Select IsNull(Sum(GrandTotal)-Sum(PreviousDue),0) from Purchase where Day(Date)=Day(GetDate()) and Month(Date)=Month(GetDate()) and Year(Date)=Year(GetDate())"
            cmd = New SqlCommand(s)
            cmd.Connection = con
            cmd.CommandTimeout = 0
            rdr = cmd.ExecuteReader
            If rdr.Read Then
                lblPurchase.Text = rdr.GetValue(0)
            End If
            If Not rdr Is Nothing Then rdr.Close()
            con.Close()
            lblPurchase.Text = FormatCurrency(Val(lblPurchase.Text), 2)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Sums today's Voucher grand totals into the expenses label.
    ''' </summary>
    Private Sub todayexpenses()
        Try
            con = New SqlConnection(cs)
            con.Open()
            Dim s As String = "Select IsNull(Sum(GrandTotal),0) from Voucher where Day(Date)=Day(GetDate()) and Month(Date)=Month(GetDate()) and Year(Date)=Year(GetDate())"
            cmd = New SqlCommand(s)
            cmd.Connection = con
            cmd.CommandTimeout = 0
            rdr = cmd.ExecuteReader
            If rdr.Read Then
                lblExpenses.Text = rdr.GetValue(0)
            End If
            If Not rdr Is Nothing Then rdr.Close()
            con.Close()
            lblExpenses.Text = FormatCurrency(Val(lblExpenses.Text), 2)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Sums today's SalesReturn grand totals into the sales return label.
    ''' </summary>
    Private Sub todaysalereturn()
        Try
            con = New SqlConnection(cs)
            con.Open()
            Dim s As String = "Select IsNull(Sum(GrandTotal),0) from SalesReturn where Day(Date)=Day(GetDate()) and Month(Date)=Month(GetDate()) and Year(Date)=Year(GetDate())"
            cmd = New SqlCommand(s)
            cmd.Connection = con
            cmd.CommandTimeout = 0
            rdr = cmd.ExecuteReader
            If rdr.Read Then
                lblSalesReturn.Text = rdr.GetValue(0)
            End If
            If Not rdr Is Nothing Then rdr.Close()
            con.Close()
            lblSalesReturn.Text = FormatCurrency(Val(lblSalesReturn.Text), 2)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Same pattern as the others, but the connection is opened with ReadCS instead of cs.
    ''' </summary>
    Private Sub todaypurchasereturn()
        Try
            con = New SqlConnection(ReadCS)
            con.Open()
            Dim s As String = "Select IsNull(Sum(GrandTotal),0) from PurchaseReturn where Day(Date)=Day(GetDate()) and Month(Date)=Month(GetDate()) and Year(Date)=Year(GetDate())"
            cmd = New SqlCommand(s)
            cmd.Connection = con
            cmd.CommandTimeout = 0
            rdr = cmd.ExecuteReader
            If rdr.Read Then
                lblPurchaseReturn.Text = rdr.GetValue(0)
            End If
            If Not rdr Is Nothing Then rdr.Close()
            con.Close()
            lblPurchaseReturn.Text = FormatCurrency(Val(lblPurchaseReturn.Text), 2)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Sums today's CreditCustomerPayment amounts into the receipts label.
    ''' </summary>
    Private Sub todayreceipt()
        Try
            con = New SqlConnection(cs)
            con.Open()
            Dim s As String = "Select IsNull(Sum(Amount),0) from CreditCustomerPayment where Day(Date)=Day(GetDate()) and Month(Date)=Month(GetDate()) and Year(Date)=Year(GetDate())"
            cmd = New SqlCommand(s)
            cmd.Connection = con
            cmd.CommandTimeout = 0
            rdr = cmd.ExecuteReader
            If rdr.Read Then
                lblReceipt.Text = rdr.GetValue(0)
            End If
            If Not rdr Is Nothing Then rdr.Close()
            con.Close()
            lblReceipt.Text = FormatCurrency(Val(lblReceipt.Text), 2)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Sums today's Payment amounts into the payments label.
    ''' </summary>
    Private Sub todaypayment()
        Try
            con = New SqlConnection(cs)
            con.Open()
            Dim s As String = "Select IsNull(Sum(Amount),0) from Payment where Day(Date)=Day(GetDate()) and Month(Date)=Month(GetDate()) and Year(Date)=Year(GetDate())"
            cmd = New SqlCommand(s)
            cmd.Connection = con
            cmd.CommandTimeout = 0
            rdr = cmd.ExecuteReader
            If rdr.Read Then
                lblPayments.Text = rdr.GetValue(0)
            End If
            If Not rdr Is Nothing Then rdr.Close()
            con.Close()
            lblPayments.Text = FormatCurrency(Val(lblPayments.Text), 2)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Sums today's PurchaseOrder grand totals into the purchase orders label.
    ''' </summary>
    Private Sub todaypurchaseorder()
        Try
            con = New SqlConnection(cs)
            con.Open()
            Dim s As String = "Select IsNull(Sum(GrandTotal),0) from PurchaseOrder where Day(Date)=Day(GetDate()) and Month(Date)=Month(GetDate()) and Year(Date)=Year(GetDate())"
            cmd = New SqlCommand(s)
            cmd.Connection = con
            cmd.CommandTimeout = 0
            rdr = cmd.ExecuteReader
            If rdr.Read Then
                lblPurchaseOrders.Text = rdr.GetValue(0)
            End If
            If Not rdr Is Nothing Then rdr.Close()
            con.Close()
            lblPurchaseOrders.Text = FormatCurrency(Val(lblPurchaseOrders.Text), 2)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Quotations are matched on InvoiceDate, and any row whose Status is 'Canceled' is left out.
    ''' </summary>
    Private Sub todayQuotation()
        Try
            con = New SqlConnection(cs)
            con.Open()
            ' In SQL, a NULL Status also fails the <> test, so those quotations are left out of
            ' the sum as well.
            Dim s As String = "Select IsNull(Sum(GrandTotal),0) from Quotation where Day(InvoiceDate)=Day(GetDate()) and Month(InvoiceDate)=Month(GetDate()) and Year(InvoiceDate)=Year(GetDate()) and Status <> 'Canceled'"
            cmd = New SqlCommand(s)
            cmd.Connection = con
            cmd.CommandTimeout = 0
            rdr = cmd.ExecuteReader
            If rdr.Read Then
                lblQuotations.Text = rdr.GetValue(0)
            End If
            If Not rdr Is Nothing Then rdr.Close()
            con.Close()
            lblQuotations.Text = FormatCurrency(Val(lblQuotations.Text), 2)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' The selected item is a boxed SeriesChartType, so its integer value maps straight onto the
    ''' series' ChartType.
    ''' </summary>
    Private Sub cmbChartType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbChartType.SelectedIndexChanged
        Chart1.Series("Transactions").ChartType = CInt(cmbChartType.SelectedItem)
    End Sub

End Class
