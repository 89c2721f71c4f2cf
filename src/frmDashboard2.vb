Imports System.Data.SqlClient

''' <summary>
''' Dashboard form with three tabs of tiles. Every figure is computed once, in Load, for the date
''' range chosen on frmAccountingReport.
''' </summary>
Public Class frmDashboard2

    ''' <summary>
    ''' C1 holds the cash Amount and C2 the Change; both are kept here between the two queries in
    ''' Load.
    ''' </summary>
    Dim C1, C2 As Double
    ''' <summary>
    ''' C3 and C4 hold the Payroll and Payroll_MB totals.
    ''' </summary>
    Dim C3, C4 As Double

    ''' <summary>
    ''' Every tile is filled here, on the UI thread, before the form is shown. con, cmd and rdr are
    ''' overwritten by each call, so each query must close its reader and connection before the next
    ''' one starts.
    ''' </summary>
    Private Sub frmDashboard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The helpers run one after another on the UI thread, in this order. Each one replaces the
        ' shared con, cmd and rdr fields with new objects rather than reusing the last ones. The
        ' order decides which tiles are filled first and the order in which any error boxes
        ' appear.
        sales()
        ' purchase() sums GrandTotal net of PreviousDue from Purchase, while inputtax() and
        ' totalpurchase() read VAT and a row count from that same table over the same window.
        purchase()
        expenses()
        purchasereturn()
        salereturn()
        ' receipt() and payment() each sum Amount from their own table and Date column, so neither
        ' depends on the invoice payment rows used by the payment-mode tiles.
        receipt()
        payment()
        purchaseorder()
        ' outputtax() sums VAT from sale product lines, and inputtax() sums the VAT column on
        ' purchase rows. The two tax tiles therefore come from different levels of detail.
        outputtax()
        inputtax()
        TotalInvoices()
        ' The credit card, debit card, credit customer, loyalty card and wallet tiles, plus the
        ' cash figure built further down, split the joined invoice payment rows by PaymentMode.
        ' Example: payments of 300 cash, 200 credit card and 50 under an unlisted mode give 300 to
        ' the cash Amount before change, 200 to credit card and 50 to wallet.
        CreditCardSales()
        DebitCardSales()
        CreditCustomerSales()
        WalletSales()
        LoyaltyCardSales()
        TotalGeneralCustomers()
        TotalCreditCustomers()
        ' totalcreditnote() and totaldebitnote() count rows in SalesReturn and PurchaseReturn, the
        ' same tables whose GrandTotal sums fill the two return tiles. Each count therefore pairs
        ' with a return amount for the same window.
        totalcreditnote()
        totaldebitnote()
        totalpurchase()
        totalpurchaseorder()
        TotalProductsSold()
        SupplierOutstanding()
        CustomerOutstanding()
        ' quotation() is the last helper. After it returns, Load builds the cash and payroll tiles
        ' from the class fields rather than inside a helper.
        quotation()

        ' Four queries follow, each on a new connection that is closed before the next one opens.
        con = New SqlClient.SqlConnection(cs)
        ' Open sits outside any Try block. Unlike in the helpers, an exception from here down to
        ' the payroll tile is not caught in this method: it leaves Load, the later queries in Load
        ' do not run, and btnCashSales and btnPayroll keep whatever text they had.
        con.Open()
        ' CreateCommand returns a command already bound to con. That is why these four queries
        ' never set cmd.Connection, as the helpers do.
        cmd = con.CreateCommand
        ' The comma join with the Inv_ID = InvoiceID condition acts as an inner join. Only payment
        ' rows whose invoice exists in InvoiceInfo count, and an invoice with two cash payment
        ' rows adds both Amounts.
        cmd.CommandText = "SELECT IsNULL(Sum(Amount),0) from InvoiceInfo,Invoice_Payment where InvoiceInfo.Inv_ID=Invoice_Payment.InvoiceID and InvoiceDate >=@d1 and InvoiceDate < @d2 and PaymentMode='Cash'"
        ' The range is read from the pickers on frmAccountingReport when this form loads, so they
        ' must already hold the wanted dates. Date drops any time part, so the range starts at
        ' midnight.
        cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateFrom.Value.Date
        ' @d2 is midnight after the To date, and the test is strict, so the whole To day is
        ' included. Example: From day 5 and To day 7 cover 00:00 on day 5 up to, but not
        ' including, 00:00 on day 8.
        cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateTo.Value.Date.AddDays(1)
        ' A CommandTimeout of 0 removes the time limit, so a slow query holds up the loading of
        ' the form until it finishes.
        cmd.CommandTimeout = 0
        ' The aggregate returns exactly one row with one column, which GetValue(0) reads below.
        rdr = cmd.ExecuteReader
        ' Read returns True for the single aggregate row. The Else branch still gives C1 a defined
        ' 0 in case no row comes back.
        If rdr.Read Then
            ' GetValue returns Object, and assigning it to a Double compiles only with Option
            ' Strict off. The value is converted at run time.
            C1 = rdr.GetValue(0)
        Else
            C1 = 0
        End If
        ' The reader is closed before its connection. Both must be closed before the next block
        ' reassigns con, cmd and rdr, or the earlier connection would stay open with no field
        ' still pointing at it.
        If rdr IsNot Nothing Then
            rdr.Close()
        End If
        ' Close is called only when the connection reports Open, which it does here after a
        ' successful Open and read.
        If con.State = ConnectionState.Open Then
            con.Close()
        End If

        ' A fresh connection is made for the Change sum. C1 is already stored in its field, so
        ' reusing cmd and rdr here does not lose the cash Amount.
        con = New SqlClient.SqlConnection(cs)
        con.Open()
        cmd = con.CreateCommand
        ' This query has no PaymentMode filter, so change recorded against any mode lowers the
        ' cash tile.
        cmd.CommandText = "SELECT IsNULL(Sum(Change),0) from InvoiceInfo,Invoice_Payment where InvoiceInfo.Inv_ID=Invoice_Payment.InvoiceID and InvoiceDate >=@d1 and InvoiceDate < @d2"
        ' The bounds are read again from the pickers, giving the same window as the cash query
        ' above.
        cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateFrom.Value.Date
        cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateTo.Value.Date.AddDays(1)
        cmd.CommandTimeout = 0
        ' As in the cash query, one aggregate row comes back, and its single column is read into
        ' C2.
        rdr = cmd.ExecuteReader
        If rdr.Read Then
            ' C2 is converted from the returned Object at run time, as C1 was. IsNull makes the
            ' value a number rather than DBNull.
            C2 = rdr.GetValue(0)
        Else
            C2 = 0
        End If
        If rdr IsNot Nothing Then
            rdr.Close()
        End If
        ' After this Close, C1 and C2 are both set, which the cash tile just below needs. If
        ' Change exceeds the cash Amount, C1 - C2 is negative, and FormatCurrency shows it in the
        ' current culture's negative currency format.
        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        ' Cash takings are the cash Amount minus C2, and C2 sums Change over every payment mode in
        ' the range, not only cash rows. Example: 500 paid in cash with 20 given back shows
        ' 480.00.
        btnCashSales.Text = "Total Cash Sales :" & vbNewLine & FormatCurrency(Val(C1 - C2), 2)

        ' Payroll totals follow the same open, read and close pattern, with PaymentDate as the
        ' date column instead of InvoiceDate.
        con = New SqlClient.SqlConnection(cs)
        con.Open()
        cmd = con.CreateCommand
        ' Sum(NetPay) adds the net pay of rows whose PaymentDate falls in the window, and IsNull
        ' turns an empty window into 0.
        cmd.CommandText = "SELECT IsNULL(Sum(NetPay),0) from Payroll where PaymentDate >=@d1 and PaymentDate < @d2"
        cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateFrom.Value.Date
        cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateTo.Value.Date.AddDays(1)
        cmd.CommandTimeout = 0
        rdr = cmd.ExecuteReader
        If rdr.Read Then
            ' C3 keeps the Payroll total while con, cmd and rdr are replaced for the Payroll_MB
            ' query below.
            C3 = rdr.GetValue(0)
        Else
            C3 = 0
        End If
        If rdr IsNot Nothing Then
            rdr.Close()
        End If
        If con.State = ConnectionState.Open Then
            con.Close()
        End If

        con = New SqlClient.SqlConnection(cs)
        con.Open()
        cmd = con.CreateCommand
        ' Payroll rows live in two tables, and this second total is added to the first on the same
        ' tile.
        cmd.CommandText = "SELECT IsNULL(Sum(NetPay),0) from Payroll_MB where PaymentDate >=@d1 and PaymentDate < @d2"
        ' Payroll_MB is filtered with the same two bounds, so both payroll tables cover an
        ' identical window.
        cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateFrom.Value.Date
        cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateTo.Value.Date.AddDays(1)
        cmd.CommandTimeout = 0
        rdr = cmd.ExecuteReader
        If rdr.Read Then
            ' C4 is set in either branch, so the sum below adds two defined numbers. Example:
            ' 12000 from Payroll and 3000 from Payroll_MB show 15,000.00.
            C4 = rdr.GetValue(0)
        Else
            C4 = 0
        End If
        If rdr IsNot Nothing Then
            rdr.Close()
        End If
        If con.State = ConnectionState.Open Then
            con.Close()
        End If
        ' C3 and C4 must both be loaded before this line, because the tile shows their sum.
        btnPayroll.Text = "Total Payroll :" & vbNewLine & FormatCurrency(Val(C3 + C4), 2)
    End Sub

    ''' <summary>
    ''' Each helper catches its own exception and shows the message. A failed query leaves its tile
    ''' with its existing text, and the remaining helpers still run.
    ''' </summary>
    Private Sub sales()
        ' The Try covers Open as well as the query. An unreachable server or a bad connection
        ' string is therefore reported the same way as a query error.
        Try
            ' The shared con field is replaced with a new connection. The previous helper's
            ' connection was closed at the end of that helper when no exception occurred.
            con = New SqlConnection(cs)
            con.Open()
            Dim query As String
            query = "Select IsNull(Sum(GrandTotal),0) from InvoiceInfo where InvoiceDate >=@d1 and InvoiceDate < @d2"
            ' New SqlCommand(query) creates a command with no connection. cmd.Connection must be
            ' set before ExecuteReader, or that call throws.
            cmd = New SqlCommand(query)
            ' @d1 is midnight of the From date, and @d2 on the next line is midnight after the To
            ' date. Every helper builds the pair the same way, so all tiles share one half-open
            ' window.
            cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateFrom.Value.Date
            cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateTo.Value.Date.AddDays(1)
            cmd.Connection = con
            cmd.CommandTimeout = 0
            ' ExecuteReader sends both parameters with the query, and the aggregate comes back as
            ' a single row.
            rdr = cmd.ExecuteReader
            ' An aggregate with no GROUP BY always returns one row, so Read succeeds even on an
            ' empty range. IsNull turns the empty sum into 0.
            If rdr.Read Then
                ' FormatCurrency uses the current culture's currency symbol and shows two
                ' decimals.
                btnSales.Text = "Total Sales :" & vbNewLine & FormatCurrency(Val(rdr.GetValue(0)), 2)
            End If
            ' The reader is closed before the connection, so the shared rdr field holds no open
            ' reader when the next helper replaces it.
            If rdr IsNot Nothing Then
                rdr.Close()
            End If
            ' Closing here ends this helper's use of the connection before Load calls the next
            ' helper on a new one.
            con.Close()
        Catch ex As Exception
            ' MessageBox.Show is modal, so Load pauses on each failure until the user clicks OK.
            ' One broken table can raise one box for every helper that reads it.
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub quotation()
        ' This helper follows the same open, query, read and close pattern as sales(). Only the
        ' table, the summed column, the filter and the target tile change.
        Try
            con = New SqlConnection(cs)
            con.Open()
            Dim query As String
            ' Quotations whose Status is 'Canceled' are left out, so the stored text must match
            ' this spelling.
            query = "Select IsNull(Sum(GrandTotal),0) from Quotation where InvoiceDate >=@d1 and InvoiceDate < @d2 and Status <> 'Canceled'"
            cmd = New SqlCommand(query)
            cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateFrom.Value.Date
            cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateTo.Value.Date.AddDays(1)
            cmd.Connection = con
            cmd.CommandTimeout = 0
            ' A quotation whose Status is NULL fails the <> test in SQL, so it is left out along
            ' with canceled ones.
            rdr = cmd.ExecuteReader
            If rdr.Read Then
                btnQuotations.Text = "Total Quotations :" & vbNewLine & FormatCurrency(Val(rdr.GetValue(0)), 2)
            End If
            If rdr IsNot Nothing Then
                rdr.Close()
            End If
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub purchase()
        Try
            con = New SqlConnection(cs)
            con.Open()
            Dim query As String
            ' Each purchase's PreviousDue is taken off its GrandTotal. Example: GrandTotal 1000
            ' with PreviousDue 200 adds 800. With no rows, both sums are NULL and IsNull gives 0.
            query = "Select IsNull(Sum(GrandTotal)-Sum(PreviousDue),0) from Purchase where Date >=@d1 and Date < @d2"
            ' SUM skips NULLs row by row. A purchase with a NULL PreviousDue still adds its
            ' GrandTotal to the first sum and nothing to the second.
            cmd = New SqlCommand(query)
            cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateFrom.Value.Date
            cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateTo.Value.Date.AddDays(1)
            cmd.Connection = con
            cmd.CommandTimeout = 0
            rdr = cmd.ExecuteReader
            If rdr.Read Then
                btnPurchase.Text = "Total Purchase" & " :" & vbNewLine & FormatCurrency(Val(rdr.GetValue(0)), 2)
            End If
            If rdr IsNot Nothing Then
                rdr.Close()
            End If
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Expenses are the GrandTotal of Voucher rows whose Date falls in the window.
    ''' </summary>
    Private Sub expenses()
        Try
            con = New SqlConnection(cs)
            con.Open()
            Dim query As String
            query = "Select IsNull(Sum(GrandTotal),0) from Voucher where Date >=@d1 and Date < @d2"
            cmd = New SqlCommand(query)
            cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateFrom.Value.Date
            cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateTo.Value.Date.AddDays(1)
            cmd.Connection = con
            cmd.CommandTimeout = 0
            rdr = cmd.ExecuteReader
            If rdr.Read Then
                btnExpenses.Text = "Total Expenses" & " :" & vbNewLine & FormatCurrency(Val(rdr.GetValue(0)), 2)
            End If
            If rdr IsNot Nothing Then
                rdr.Close()
            End If
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Sales returns are summed by GrandTotal here. totalcreditnote() counts rows of the same
    ''' SalesReturn table over the same window.
    ''' </summary>
    Private Sub salereturn()
        Try
            con = New SqlConnection(cs)
            con.Open()
            Dim query As String
            query = "Select IsNull(Sum(GrandTotal),0) from SalesReturn where Date >=@d1 and Date < @d2"
            cmd = New SqlCommand(query)
            cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateFrom.Value.Date
            cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateTo.Value.Date.AddDays(1)
            cmd.Connection = con
            cmd.CommandTimeout = 0
            rdr = cmd.ExecuteReader
            If rdr.Read Then
                btnSalesReturn.Text = "Total Sales Return" & " :" & vbNewLine & FormatCurrency(Val(rdr.GetValue(0)), 2)
            End If
            If rdr IsNot Nothing Then
                rdr.Close()
            End If
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Purchase returns are summed here and counted in totaldebitnote(), both over the same window.
    ''' </summary>
    Private Sub purchasereturn()
        Try
            ' This opens on ReadCS rather than cs, as do the debit-note and credit-note counts.
            con = New SqlConnection(ReadCS)
            con.Open()
            Dim query As String
            query = "Select IsNull(Sum(GrandTotal),0) from PurchaseReturn where Date >=@d1 and Date < @d2"
            cmd = New SqlCommand(query)
            cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateFrom.Value.Date
            cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateTo.Value.Date.AddDays(1)
            cmd.Connection = con
            cmd.CommandTimeout = 0
            rdr = cmd.ExecuteReader
            If rdr.Read Then
                btnPurchaseReturn.Text = "Total Purchase Return" & " :" & vbNewLine & FormatCurrency(Val(rdr.GetValue(0)), 2)
            End If
            If rdr IsNot Nothing Then
                rdr.Close()
            End If
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The receipts tile reads its own table and Date column. It is independent of the invoice
    ''' payment rows behind the payment-mode tiles.
    ''' </summary>
    Private Sub receipt()
        Try
            con = New SqlConnection(cs)
            con.Open()
            Dim query As String
            ' Receipts are taken from CreditCustomerPayment.
            query = "Select IsNull(Sum(Amount),0) from CreditCustomerPayment where Date >=@d1 and Date < @d2"
            cmd = New SqlCommand(query)
            cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateFrom.Value.Date
            cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateTo.Value.Date.AddDays(1)
            cmd.Connection = con
            cmd.CommandTimeout = 0
            rdr = cmd.ExecuteReader
            If rdr.Read Then
                btnReceipts.Text = "Total Receipts" & " :" & vbNewLine & FormatCurrency(Val(rdr.GetValue(0)), 2)
            End If
            If rdr IsNot Nothing Then
                rdr.Close()
            End If
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub payment()
        Try
            con = New SqlConnection(cs)
            con.Open()
            Dim query As String
            ' Payment rows carry their own Date column, so no join is needed to apply the window.
            query = "Select IsNull(Sum(Amount),0) from Payment where Date >=@d1 and Date < @d2"
            cmd = New SqlCommand(query)
            cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateFrom.Value.Date
            cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateTo.Value.Date.AddDays(1)
            cmd.Connection = con
            cmd.CommandTimeout = 0
            rdr = cmd.ExecuteReader
            If rdr.Read Then
                btnPayment.Text = "Total Payments" & " :" & vbNewLine & FormatCurrency(Val(rdr.GetValue(0)), 2)
            End If
            If rdr IsNot Nothing Then
                rdr.Close()
            End If
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub purchaseorder()
        Try
            con = New SqlConnection(cs)
            con.Open()
            Dim query As String
            ' No status filter applies, so every purchase order dated in the window adds its
            ' GrandTotal. totalpurchaseorder() counts the same rows.
            query = "Select IsNull(Sum(GrandTotal),0) from PurchaseOrder where Date >=@d1 and Date < @d2"
            cmd = New SqlCommand(query)
            cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateFrom.Value.Date
            cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateTo.Value.Date.AddDays(1)
            cmd.Connection = con
            cmd.CommandTimeout = 0
            rdr = cmd.ExecuteReader
            If rdr.Read Then
                btnPurchaseOrder.Text = "Total Purchase Orders" & " :" & vbNewLine & FormatCurrency(Val(rdr.GetValue(0)), 2)
            End If
            If rdr IsNot Nothing Then
                rdr.Close()
            End If
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub outputtax()
        Try
            con = New SqlConnection(cs)
            con.Open()
            Dim query As String
            ' VAT is summed per product line from Invoice_Product. The join to InvoiceInfo lets
            ' the invoice date filter apply.
            query = "SELECT IsNULL(Sum(VAT),0) from InvoiceInfo,Invoice_Product where InvoiceInfo.Inv_ID=Invoice_Product.InvoiceID and InvoiceDate >=@d1 and InvoiceDate < @d2"
            ' The sum runs over joined product lines, so an invoice with three lines adds three
            ' VAT values. Example: lines carrying VAT 5, 7 and 3 add 15 to the tile.
            cmd = New SqlCommand(query)
            cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateFrom.Value.Date
            cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateTo.Value.Date.AddDays(1)
            cmd.Connection = con
            cmd.CommandTimeout = 0
            rdr = cmd.ExecuteReader
            If rdr.Read Then
                btnOutputTax.Text = "Total Output Tax" & " :" & vbNewLine & FormatCurrency(Val(rdr.GetValue(0)), 2)
            End If
            If rdr IsNot Nothing Then
                rdr.Close()
            End If
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub inputtax()
        Try
            con = New SqlConnection(cs)
            con.Open()
            Dim query As String
            ' VAT is the column on each Purchase row, not on purchase lines. With no rows in the
            ' window, IsNull gives 0.
            query = "Select IsNull(Sum(VAT),0) from Purchase where Date >=@d1 and Date < @d2"
            cmd = New SqlCommand(query)
            cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateFrom.Value.Date
            cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateTo.Value.Date.AddDays(1)
            cmd.Connection = con
            cmd.CommandTimeout = 0
            rdr = cmd.ExecuteReader
            If rdr.Read Then
                btnInputTax.Text = "Total Input Tax" & " :" & vbNewLine & FormatCurrency(Val(rdr.GetValue(0)), 2)
            End If
            If rdr IsNot Nothing Then
                rdr.Close()
            End If
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub TotalInvoices()
        Try
            con = New SqlConnection(cs)
            con.Open()
            Dim query As String
            ' COUNT never returns NULL, so IsNull leaves the count unchanged, and an empty window
            ' gives 0 directly. Count(Inv_ID) skips rows whose Inv_ID is NULL.
            query = "Select ISNULL(Count(Inv_ID),0) from InvoiceInfo where InvoiceDate >=@d1 and InvoiceDate < @d2"
            cmd = New SqlCommand(query)
            cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateFrom.Value.Date
            cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateTo.Value.Date.AddDays(1)
            cmd.Connection = con
            cmd.CommandTimeout = 0
            rdr = cmd.ExecuteReader
            ' GetValue returns the count as a boxed integer, and the & operator turns it into text
            ' for the label.
            If rdr.Read Then
                ' Counts are shown as plain numbers, without currency formatting.
                btnInvoices.Text = "Total Sales Invoices" & " : " & vbNewLine & rdr.GetValue(0)
            End If
            If rdr IsNot Nothing Then
                rdr.Close()
            End If
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub CreditCardSales()
        Try
            con = New SqlConnection(cs)
            con.Open()
            Dim query As String
            ' PaymentMode must equal 'Credit Card' as stored, except for differences the column's
            ' collation treats as equal, such as case under a case-insensitive collation.
            query = "SELECT IsNULL(Sum(Amount),0) from InvoiceInfo,Invoice_Payment where InvoiceInfo.Inv_ID=Invoice_Payment.InvoiceID and InvoiceDate >=@d1 and InvoiceDate < @d2 and PaymentMode='Credit Card'"
            cmd = New SqlCommand(query)
            cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateFrom.Value.Date
            cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateTo.Value.Date.AddDays(1)
            cmd.Connection = con
            cmd.CommandTimeout = 0
            rdr = cmd.ExecuteReader
            If rdr.Read Then
                btnCreditCardSales.Text = "Credit Card Sales : " & vbNewLine & FormatCurrency(Val(rdr.GetValue(0)), 2)
            End If
            If rdr IsNot Nothing Then
                rdr.Close()
            End If
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub DebitCardSales()
        Try
            con = New SqlConnection(cs)
            con.Open()
            Dim query As String
            query = "SELECT IsNULL(Sum(Amount),0) from InvoiceInfo,Invoice_Payment where InvoiceInfo.Inv_ID=Invoice_Payment.InvoiceID and InvoiceDate >=@d1 and InvoiceDate < @d2 and PaymentMode='Debit Card'"
            cmd = New SqlCommand(query)
            cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateFrom.Value.Date
            cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateTo.Value.Date.AddDays(1)
            cmd.Connection = con
            cmd.CommandTimeout = 0
            rdr = cmd.ExecuteReader
            If rdr.Read Then
                btnDebitCardSales.Text = "Debit Card Sales : " & vbNewLine & FormatCurrency(Val(rdr.GetValue(0)), 2)
            End If
            If rdr IsNot Nothing Then
                rdr.Close()
            End If
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' These are invoice payment rows marked 'Credit Customer'. receipt() reads
    ''' CreditCustomerPayment instead, so the two tiles do not share rows.
    ''' </summary>
    Private Sub CreditCustomerSales()
        Try
            con = New SqlConnection(cs)
            con.Open()
            Dim query As String
            query = "SELECT IsNULL(Sum(Amount),0) from InvoiceInfo,Invoice_Payment where InvoiceInfo.Inv_ID=Invoice_Payment.InvoiceID and InvoiceDate >=@d1 and InvoiceDate < @d2 and PaymentMode='Credit Customer'"
            cmd = New SqlCommand(query)
            cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateFrom.Value.Date
            cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateTo.Value.Date.AddDays(1)
            cmd.Connection = con
            cmd.CommandTimeout = 0
            rdr = cmd.ExecuteReader
            If rdr.Read Then
                btnCreditCustomerSales.Text = "Credit Customer Sales : " & vbNewLine & FormatCurrency(Val(rdr.GetValue(0)), 2)
            End If
            If rdr IsNot Nothing Then
                rdr.Close()
            End If
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub WalletSales()
        Try
            con = New SqlConnection(cs)
            con.Open()
            Dim query As String
            ' Any payment mode outside the five named ones counts as wallet, including modes added
            ' later. Rows whose PaymentMode is NULL fail a NOT IN test in SQL and are left out
            ' here as well as from the named-mode tiles.
            query = "SELECT IsNULL(Sum(Amount),0) from InvoiceInfo,Invoice_Payment where InvoiceInfo.Inv_ID=Invoice_Payment.InvoiceID and InvoiceDate >=@d1 and InvoiceDate < @d2 and PaymentMode not in ('Credit Customer','Cash','Credit Card','Debit Card','Loyalty Card')"
            ' Example: payment rows of 100 under 'Cash', 40 under 'Other' and 60 with a NULL mode
            ' in the window add only 40 here.
            cmd = New SqlCommand(query)
            cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateFrom.Value.Date
            cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateTo.Value.Date.AddDays(1)
            cmd.Connection = con
            cmd.CommandTimeout = 0
            rdr = cmd.ExecuteReader
            If rdr.Read Then
                btnWalletSales.Text = "Wallet Sales : " & vbNewLine & FormatCurrency(Val(rdr.GetValue(0)), 2)
            End If
            If rdr IsNot Nothing Then
                rdr.Close()
            End If
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub LoyaltyCardSales()
        Try
            con = New SqlConnection(cs)
            con.Open()
            Dim query As String
            query = "SELECT IsNULL(Sum(Amount),0) from InvoiceInfo,Invoice_Payment where InvoiceInfo.Inv_ID=Invoice_Payment.InvoiceID and InvoiceDate >=@d1 and InvoiceDate < @d2 and PaymentMode='Loyalty Card'"
            cmd = New SqlCommand(query)
            cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateFrom.Value.Date
            cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateTo.Value.Date.AddDays(1)
            cmd.Connection = con
            cmd.CommandTimeout = 0
            rdr = cmd.ExecuteReader
            If rdr.Read Then
                btnLoyaltyCardSales.Text = "Loyalty Card Sales : " & vbNewLine & FormatCurrency(Val(rdr.GetValue(0)), 2)
            End If
            If rdr IsNot Nothing Then
                rdr.Close()
            End If
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub TotalGeneralCustomers()
        Try
            con = New SqlConnection(cs)
            con.Open()
            Dim query As String
            ' Only Customer rows are counted here; credit customers are counted separately from
            ' CreditCustomer.
            query = "Select ISNULL(Count(CC_ID),0) from Customer where RegistrationDate >=@d1 and RegistrationDate < @d2"
            ' A customer counts only if its RegistrationDate falls in the window. Customers
            ' registered earlier are not counted, even if they bought something in the window.
            cmd = New SqlCommand(query)
            cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateFrom.Value.Date
            cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateTo.Value.Date.AddDays(1)
            cmd.Connection = con
            cmd.CommandTimeout = 0
            rdr = cmd.ExecuteReader
            If rdr.Read Then
                btnNewGeneralCustomers.Text = "New Customers : " & vbNewLine & rdr.GetValue(0)
            End If
            If rdr IsNot Nothing Then
                rdr.Close()
            End If
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub TotalCreditCustomers()
        Try
            con = New SqlConnection(cs)
            con.Open()
            Dim query As String
            ' CreditCustomer rows are counted by CC_ID when their RegistrationDate falls in the
            ' window. Rows in Customer play no part in this tile.
            query = "Select ISNULL(Count(CC_ID),0) from CreditCustomer where RegistrationDate >=@d1 and RegistrationDate < @d2"
            cmd = New SqlCommand(query)
            cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateFrom.Value.Date
            cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateTo.Value.Date.AddDays(1)
            cmd.Connection = con
            cmd.CommandTimeout = 0
            rdr = cmd.ExecuteReader
            If rdr.Read Then
                btnNewCreditCustomers.Text = "New Credit Customers : " & vbNewLine & rdr.GetValue(0)
            End If
            If rdr IsNot Nothing Then
                rdr.Close()
            End If
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    Private Sub totalpurchaseorder()
        Try
            con = New SqlConnection(cs)
            con.Open()
            Dim query As String
            ' The count of PO_ID gives the number of purchase orders dated in the window, whatever
            ' their GrandTotal.
            query = "Select IsNull(Count(PO_ID),0) from PurchaseOrder where Date >=@d1 and Date < @d2"
            cmd = New SqlCommand(query)
            cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateFrom.Value.Date
            cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateTo.Value.Date.AddDays(1)
            cmd.Connection = con
            cmd.CommandTimeout = 0
            rdr = cmd.ExecuteReader
            If rdr.Read Then
                ' Val turns the count into a number before it is appended to the label.
                btnTotalPurchaseOrderInvoices.Text = "Purchase Order Invoices" & " :" & vbNewLine & Val(rdr.GetValue(0))
            End If
            If rdr IsNot Nothing Then
                rdr.Close()
            End If
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub totalpurchase()
        Try
            con = New SqlConnection(cs)
            con.Open()
            Dim query As String
            ' Purchase rows are counted by ST_ID, so this tile describes the same rows whose
            ' amount and tax fill the purchase and input tax tiles.
            query = "Select IsNull(Count(ST_ID),0) from Purchase where Date >=@d1 and Date < @d2"
            cmd = New SqlCommand(query)
            cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateFrom.Value.Date
            cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateTo.Value.Date.AddDays(1)
            cmd.Connection = con
            cmd.CommandTimeout = 0
            rdr = cmd.ExecuteReader
            If rdr.Read Then
                btnTotalPurchaseInvoices.Text = "Total Purchase Invoices" & " :" & vbNewLine & Val(rdr.GetValue(0))
            End If
            If rdr IsNot Nothing Then
                rdr.Close()
            End If
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Debit notes are counted from PurchaseReturn rows.
    ''' </summary>
    Private Sub totaldebitnote()
        Try
            con = New SqlConnection(ReadCS)
            con.Open()
            Dim query As String
            ' PurchaseReturn rows are counted by PR_ID. purchasereturn() fills the amount tile for
            ' the same rows and window.
            query = "Select IsNull(COUNT(PR_ID),0) from PurchaseReturn where Date >=@d1 and Date < @d2"
            cmd = New SqlCommand(query)
            cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateFrom.Value.Date
            cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateTo.Value.Date.AddDays(1)
            cmd.Connection = con
            cmd.CommandTimeout = 0
            rdr = cmd.ExecuteReader
            If rdr.Read Then
                btnTotalDebitNote.Text = "Total Debit Notes" & " :" & vbNewLine & Val(rdr.GetValue(0))
            End If
            If rdr IsNot Nothing Then
                rdr.Close()
            End If
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Credit notes are counted from SalesReturn rows.
    ''' </summary>
    Private Sub totalcreditnote()
        Try
            con = New SqlConnection(ReadCS)
            con.Open()
            Dim query As String
            ' SalesReturn rows are counted by SR_ID. salereturn() fills the amount tile for the
            ' same rows and window.
            query = "Select IsNull(Count(SR_ID),0) from SalesReturn where Date >=@d1 and Date < @d2"
            cmd = New SqlCommand(query)
            cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateFrom.Value.Date
            cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateTo.Value.Date.AddDays(1)
            cmd.Connection = con
            cmd.CommandTimeout = 0
            rdr = cmd.ExecuteReader
            If rdr.Read Then
                btnTotalCreditNote.Text = "Total Credit Notes" & " :" & vbNewLine & Val(rdr.GetValue(0))
            End If
            If rdr IsNot Nothing Then
                rdr.Close()
            End If
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub TotalProductsSold()
        Try
            con = New SqlConnection(cs)
            con.Open()
            Dim query As String
            ' DISTINCT means a product sold on ten invoices counts once. This is the number of
            ' different products sold, not the units sold.
            query = "SELECT IsNULL(Count(distinct ProductID),0) from InvoiceInfo,Invoice_Product where InvoiceInfo.Inv_ID=Invoice_Product.InvoiceID and InvoiceDate >=@d1 and InvoiceDate < @d2"
            cmd = New SqlCommand(query)
            cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateFrom.Value.Date
            cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateTo.Value.Date.AddDays(1)
            cmd.Connection = con
            cmd.CommandTimeout = 0
            rdr = cmd.ExecuteReader
            If rdr.Read Then
                btnTotalProductsSold.Text = "Total Products Sold : " & vbNewLine & Val(rdr.GetValue(0))
            End If
            If rdr IsNot Nothing Then
                rdr.Close()
            End If
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub SupplierOutstanding()
        Try
            con = New SqlConnection(cs)
            con.Open()
            Dim query As String
            ' The supplier figure is Credit minus Debit, the reverse of the customer tile. Only
            ' ledger rows dated inside the range count, so this is the movement for the period,
            ' not a balance carried from earlier. Example: 5000 credit and 3000 debit shows
            ' 2,000.00.
            query = "SELECT IsNull(Sum(Credit)-Sum(Debit),0) from Supplier,LedgerBook where Supplier.SupplierID=LedgerBook.PartyID and Date >=@d1 and Date < @d2"
            ' The join on SupplierID = PartyID keeps only ledger rows whose PartyID matches a
            ' supplier, and rows for other parties are ignored. A window with no matching rows
            ' makes both sums NULL, and IsNull shows 0.
            cmd = New SqlCommand(query)
            cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateFrom.Value.Date
            cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateTo.Value.Date.AddDays(1)
            cmd.Connection = con
            cmd.CommandTimeout = 0
            rdr = cmd.ExecuteReader
            If rdr.Read Then
                ' When debits exceed credits, the result is negative, and FormatCurrency shows it
                ' in the current culture's negative currency format.
                btnSO.Text = "Suppliers Outstanding : " & vbNewLine & FormatCurrency(Val(rdr.GetValue(0)), 2)
            End If
            If rdr IsNot Nothing Then
                rdr.Close()
            End If
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub CustomerOutstanding()
        Try
            con = New SqlConnection(cs)
            con.Open()
            Dim query As String
            ' The customer figure is Debit minus Credit over ledger rows inside the range only.
            ' Example: 4000 debit and 1500 credit shows 2,500.00.
            query = "SELECT IsNull(Sum(Debit)-Sum(Credit),0) from  CreditCustomer,LedgerBook where CreditCustomer.CreditCustomerID=LedgerBook.PartyID and Date >=@d1 and Date < @d2"
            ' Only ledger rows whose PartyID matches a CreditCustomerID count, so general Customer
            ' rows play no part in this tile.
            cmd = New SqlCommand(query)
            cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateFrom.Value.Date
            cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = frmAccountingReport.dtpDateTo.Value.Date.AddDays(1)
            cmd.Connection = con
            cmd.CommandTimeout = 0
            rdr = cmd.ExecuteReader
            If rdr.Read Then
                ' When credits exceed debits, the result is negative, and FormatCurrency shows it
                ' in the current culture's negative currency format.
                btnCO.Text = "Customers Outstanding : " & vbNewLine & FormatCurrency(Val(rdr.GetValue(0)), 2)
            End If
            If rdr IsNot Nothing Then
                rdr.Close()
            End If
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
