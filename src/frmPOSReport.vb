' Builds point-of-sale reports and charts for a chosen date range and shows them in Crystal
' Reports viewer forms or chart forms. Most button handlers first run a cheap query for any
' invoice in the range and stop with a message when none exists. They then open a fresh
' connection, fill DataTables through SqlDataAdapters, read single totals into the class's Double
' fields, and hand a DataSet plus parameters to a report object shown modally. Most handlers read
' whole days from dtpDateFrom and dtpDateTo, while btnViewReport1 uses DateTimePicker2 and
' DateTimePicker1 as exact times. The con, cmd, rdr, adp, dtable and ds variables are shared
' rather than local, so each handler overwrites what the previous one left. Reset sets the pickers
' and the permission-based button states, and btnReset runs it.
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports ZatcaIntegrationSDK
Public Class frmPOSReport
    ''' <summary>
    ''' Single totals the summary handlers read and pass to reports as parameters: b2 sums sales
    ''' returns, V1 cash vouchers, PM1 cash payments, R1 cash rows in CreditCustomerPayment, C1
    ''' invoice payments in mode 'Cash', b3 change given, b4 invoice discounts, and X1 the discount
    ''' total for rptSales1. Every handler that passes one of these assigns it first in the same
    ''' click, so a value from an earlier click never reaches a report.
    ''' </summary>
    Private b2 As Double, x As Double, b3 As Double, b4 As Double, V1 As Double, PM1 As Double, C1 As Double, R1 As Double, X1 As Double
    ''' <summary>
    ''' Returns the form to its starting state: pickers, then button permissions. The whole-day
    ''' pickers go to today's date at midnight, and the exact-time pickers go to the current moment.
    ''' </summary>
    Public Sub Reset()
        dtpDateFrom.Value = Today
        dtpDateTo.Value = Today

        ' DateTimePicker1 and DateTimePicker2 feed only the summary behind btnViewReport1, which
        ' uses their full date and time. Setting both to Now gives a zero-length range until the
        ' user moves one of them.
        DateTimePicker1.Value = Now
        DateTimePicker2.Value = Now

        ' IsViewAllowed is asked with the user ID shown in lblUserID and the key "POS Report". On
        ' True every report button except btnViewReport1 is enabled; on False they are all
        ' disabled.
        If IsViewAllowed(lblUserID.Text, "POS Report") = True Then
            btnViewReport1.Enabled = False
            btnViewReport2.Enabled = True
            btnViewReport3.Enabled = True
            btnSalesItemLedger.Enabled = True
            btnBestSellingItems.Enabled = True
            btnLeastSellingItems.Enabled = True
            btnBestSellingCategories.Enabled = True
            btnMostSalesByOperator.Enabled = True
            btnProductLedger.Enabled = True
            btnCCCSL.Enabled = True
            btnDCSL.Enabled = True
            btnCSL.Enabled = True
            btnWSL.Enabled = True
            btnCCCSL.Enabled = True
            btnALLPMSL.Enabled = True
            btnViewReportX1.Enabled = True
            btnSalesHistory.Enabled = True
            Button2.Enabled = True
            btnLeastSellingCategories.Enabled = True
            btnCCSL.Enabled = True
        Else
            btnViewReport1.Enabled = False
            btnViewReport2.Enabled = False
            btnViewReport3.Enabled = False
            btnSalesItemLedger.Enabled = False
            btnBestSellingItems.Enabled = False
            btnLeastSellingItems.Enabled = False
            btnBestSellingCategories.Enabled = False
            btnMostSalesByOperator.Enabled = False
            btnProductLedger.Enabled = False
            btnCCCSL.Enabled = False
            btnDCSL.Enabled = False
            btnCSL.Enabled = False
            btnWSL.Enabled = False
            btnCCCSL.Enabled = False
            btnALLPMSL.Enabled = False
            btnViewReportX1.Enabled = False
            btnSalesHistory.Enabled = False
            Button2.Enabled = False
            btnLeastSellingCategories.Enabled = False
            btnCCSL.Enabled = False
        End If
        ' btnViewReport1 is disabled by both branches above and is then gated by its own key. This
        ' check must stay after that block, or the block would overwrite its result. A user can
        ' therefore hold "POS Report 1" alone and get only this one button.
        If IsViewAllowed(lblUserID.Text, "POS Report 1") = True Then
            btnViewReport1.Enabled = True
        Else
            btnViewReport1.Enabled = False
        End If

    End Sub
    Private Sub btnReset_Click(sender As System.Object, e As System.EventArgs) Handles btnReset.Click
        Reset()
    End Sub

    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs when btnViewReport2 is clicked. It lists each invoice in the range with its number,
    ''' date, grand total, user and till, and adds the Company rows. It shows them in rptSales
    ''' through frmReport.
    ''' </summary>
    Private Sub btnViewReport1_Click(sender As System.Object, e As System.EventArgs) Handles btnViewReport2.Click
        Try
            con = New SqlConnection(cs)
            con.Open()
            Dim query As String
            query = "select Inv_ID from InvoiceInfo where InvoiceDate >=@d1 and InvoiceDate < @d2"
            cmd = New SqlCommand(query)
            ' The range covers whole days: @d1 is From at midnight and @d2 is midnight after To,
            ' and the query keeps @d1 <= InvoiceDate < @d2. With From and To both on day D, an
            ' invoice at 23:59 on D counts and one at 00:00 on D+1 does not. The size 30 and the
            ' source column name play no part in a plain select; only Value reaches the query.
            cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "Date").Value = dtpDateFrom.Value.Date
            cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "Date").Value = dtpDateTo.Value.Date.AddDays(1)
            cmd.Connection = con
            cmd.CommandTimeout = 0
            rdr = cmd.ExecuteReader
            ' One row is enough to go on, so only the first is read. With none, the reader and
            ' connection are closed here because Exit Sub skips every later step.
            If rdr.Read = False Then
                MessageBox.Show("Sorry...No record found", "", MessageBoxButtons.OK, MessageBoxIcon.Information)
                If rdr IsNot Nothing Then
                    rdr.Close()
                End If
                con.Close()
                Exit Sub
            End If
            ' The check's connection is closed first, and the report queries get a connection
            ' of their own.
            con.Close()
            con = New SqlConnection(cs)
            con.Open()
            ' The inner join keeps only invoices whose OpenID matches a POS_OpeningCash row. The
            ' check above counts every invoice, so the check can pass while this list comes back
            ' empty. Rows are ordered by InvoiceDate.
            cmd = New SqlCommand("SELECT Inv_ID,InvoiceNo,InvoiceDate,GrandTotal,UserID,TillDetails FROM InvoiceInfo INNER JOIN POS_OpeningCash ON InvoiceInfo.OpenID = POS_OpeningCash.OpenID where InvoiceDate > = @d1 and InvoiceDate < @d2 order by InvoiceDate", con)
            cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "Date").Value = dtpDateFrom.Value.Date
            cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "Date").Value = dtpDateTo.Value.Date.AddDays(1)
            cmd.CommandTimeout = 0
            adp = New SqlDataAdapter(cmd)
            cmd2 = New SqlCommand("Select * from Company", con)
            adp2 = New SqlDataAdapter(cmd2)
            dtable = New DataTable()
            dtable2 = New DataTable()
            ' Fill runs each select on the connection already opened above and leaves it open,
            ' hence the Close after. The Company select has no filter and returns every Company
            ' row.
            adp.Fill(dtable)
            adp2.Fill(dtable2)
            con.Close()
            ds = New DataSet()
            ' Tables created without a name take the default names Table1 and Table2 in the order
            ' they are added. Swapping these two Add calls swaps which name each table gets.
            ds.Tables.Add(dtable)
            ds.Tables.Add(dtable2)
            ' WriteXmlSchema writes the DataSet's schema to a file of this name in the process's
            ' current directory, replacing the previous copy on every click.
            ds.WriteXmlSchema("SalesReportZ.xml")
            Dim report As New rptSales
            report.SetDataSource(ds)
            ' p1 and p2 carry the dates as picked, not the exclusive end used in the queries, so
            ' the report can show To as the last day included.
            report.SetParameterValue("p1", dtpDateFrom.Value.Date)
            report.SetParameterValue("p2", dtpDateTo.Value.Date)
            ' frmReport is used through its default instance, so every handler that targets it
            ' reuses the same viewer and replaces its ReportSource. ShowDialog blocks until the
            ' viewer closes, and the report object is released only after that.
            frmReport.CrystalReportViewer1.ReportSource = report
            frmReport.ShowDialog()
            report.Dispose()
            report.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Puts back the cursor that report handlers set to waiting, and stops the timer so this runs
    ''' once per click. The timer ticks on the UI thread, so it cannot fire while a handler is busy
    ''' with queries. It fires once the modal viewer's message loop is running or the handler has
    ''' returned.
    ''' </summary>
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        Me.Cursor = Cursors.Default
        Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' Runs for btnViewReportX1 and builds a whole-day summary. It fills six tables: Company, sales
    ''' per user, sales amount and quantity per category, payment totals per mode and sales per
    ''' till. It also reads seven single totals and shows rptRPOSX1 in frmPOSReport_CRViewerX1. The
    ''' adapters are built first, the totals are read on their own connections next, and the
    ''' adapters are filled last.
    ''' </summary>
    Private Sub btnViewReport1_Click_1(sender As System.Object, e As System.EventArgs) Handles btnViewReportX1.Click

        Try
            ' The wait cursor is turned back by Timer1_Tick, not by this handler. That includes
            ' the early exit when no invoice matches.
            Me.Cursor = Cursors.WaitCursor
            Timer1.Enabled = True

            con = New SqlConnection(cs)
            con.Open()

            Dim cmdX As SqlCommand
            Dim cmdA As SqlCommand
            Dim cmdB As SqlCommand
            Dim cmdC As SqlCommand
            Dim cmdE As SqlCommand
            Dim cmdF As SqlCommand
            Dim cmdG As SqlCommand
            Dim ds As DataSet

            Dim query As String
            query = "select Inv_ID from InvoiceInfo where InvoiceDate >=@d1 and InvoiceDate < @d2"
            cmdE = New SqlCommand(query)
            cmdE.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateFrom.Value.Date
            cmdE.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateTo.Value.Date.AddDays(1)
            cmdE.Connection = con
            cmdE.CommandTimeout = 0
            rdr = cmdE.ExecuteReader
            If rdr.Read = False Then
                MessageBox.Show("Sorry..No record found between selected dates", "", MessageBoxButtons.OK, MessageBoxIcon.Information)
                If rdr IsNot Nothing Then
                    rdr.Close()
                End If
                con.Close()
                Exit Sub
            End If

            ' The check's connection is closed first. The adapters built below are bound to this
            ' new one.
            con.Close()
            con = New SqlConnection(cs)
            con.Open()

            ' Each adapter built here only keeps its command; no select runs until the Fill calls
            ' near the end. All six are bound to the connection opened just above.
            cmdX = New SqlCommand("SELECT * from Company", con)
            cmdX.CommandTimeout = 0
            Dim adpX As New SqlDataAdapter(cmdX)
            ' A sale counts toward the UserID of the POS_OpeningCash record its invoice points to,
            ' matched to Registration by that UserID. An invoice with no matching opening-cash or
            ' Registration row adds to no user. "order by 1" sorts by the first column.
            cmdA = New SqlCommand("SELECT Registration.UserID,Sum(GrandTotal) as [GrandTotal] from Registration,POS_OpeningCash,InvoiceInfo where Registration.UserID=POS_OpeningCash.UserID and InvoiceInfo.OpenID=POS_OpeningCash.OpenID and InvoiceDate >=@d1 and InvoiceDate < @d2 group by Registration.UserID order by 1", con)
            cmdA.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateFrom.Value.Date
            cmdA.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateTo.Value.Date.AddDays(1)
            cmdA.CommandTimeout = 0
            Dim adpA As New SqlDataAdapter(cmdA)
            ' Invoice lines are joined to their product and then to Category by name. A product
            ' whose Category text has no Category row is left out of this amount total and the
            ' quantity total below. Each command uses its own parameter names, but the values are
            ' the same range.
            cmdB = New SqlCommand("SELECT Category,Sum(TotalAmount) as Total from InvoiceInfo INNER JOIN Invoice_Product ON InvoiceInfo.Inv_ID = Invoice_Product.InvoiceID INNER JOIN Product ON Invoice_Product.ProductID = Product.PID INNER JOIN Category ON Product.Category = Category.CategoryName where InvoiceDate >=@d3 and InvoiceDate < @d4 group by Category order by 1", con)
            cmdB.Parameters.Add("@d3", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateFrom.Value.Date
            cmdB.Parameters.Add("@d4", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateTo.Value.Date.AddDays(1)
            cmdB.CommandTimeout = 0
            Dim adpB As New SqlDataAdapter(cmdB)
            cmdC = New SqlCommand("SELECT Category,Sum(Qty) as TotalQuantity from InvoiceInfo INNER JOIN Invoice_Product ON InvoiceInfo.Inv_ID = Invoice_Product.InvoiceID INNER JOIN Product ON Invoice_Product.ProductID = Product.PID INNER JOIN Category ON Product.Category = Category.CategoryName where InvoiceDate >=@d5 and InvoiceDate < @d6 group by Category order by 1", con)
            cmdC.Parameters.Add("@d5", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateFrom.Value.Date
            cmdC.Parameters.Add("@d6", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateTo.Value.Date.AddDays(1)
            cmdC.CommandTimeout = 0
            Dim adpC As New SqlDataAdapter(cmdC)
            ' Payment amounts are grouped by PaymentMode. An invoice paid partly in two modes adds
            ' to both groups, so these groups add up to total payments, not to the number of
            ' invoices.
            cmdF = New SqlCommand("SELECT PaymentMode,Sum(Amount) as [GrandTotal] from InvoiceInfo,Invoice_Payment where InvoiceInfo.Inv_ID=Invoice_Payment.InvoiceID and InvoiceDate >=@d11 and InvoiceDate < @d12 group by PaymentMode order by 1", con)
            cmdF.Parameters.Add("@d11", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateFrom.Value.Date
            cmdF.Parameters.Add("@d12", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateTo.Value.Date.AddDays(1)
            cmdF.CommandTimeout = 0

            Dim adpF As New SqlDataAdapter(cmdF)
            ' Till totals group each invoice's grand total by the TillDetails of its opening-cash
            ' record.
            cmdG = New SqlCommand("SELECT TillDetails,Sum(GrandTotal) as [GrandTotal] from POS_OpeningCash,InvoiceInfo where InvoiceInfo.OpenID=POS_OpeningCash.OpenID and InvoiceDate >=@d9 and InvoiceDate < @d10 group by TillDetails order by 1", con)
            cmdG.Parameters.Add("@d9", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateFrom.Value.Date
            cmdG.Parameters.Add("@d10", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateTo.Value.Date.AddDays(1)
            cmdG.CommandTimeout = 0
            Dim adpG As New SqlDataAdapter(cmdG)
            ' con now refers to a new connection used for the single totals. The adapters above
            ' keep the earlier connection, which stays open until it is closed through
            ' cmdA.Connection after the Fill calls.
            con = New SqlConnection(cs)
            con.Open()
            cmdX = con.CreateCommand()
            ' b2 totals SalesReturn.GrandTotal, filtered on that table's own Date column. IsNULL
            ' turns the NULL of an empty range into 0; a DBNull could not be converted into the
            ' Double field.
            cmdX.CommandText = "SELECT IsNULL(Sum(GrandTotal),0) from SalesReturn where Date >=@d1 and Date < @d2"
            cmdX.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateFrom.Value.Date
            cmdX.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateTo.Value.Date.AddDays(1)
            cmdX.CommandTimeout = 0
            rdr = cmdX.ExecuteReader
            ' An aggregate without GROUP BY returns one row even over no data, so Read succeeds
            ' here. The Else branch only keeps the field at 0 if it ever does not.
            If rdr.Read = True Then
                b2 = rdr.GetValue(0)
            Else
                b2 = 0
            End If
            If rdr IsNot Nothing Then
                rdr.Close()
            End If
            ' Each total runs on its own short-lived connection, closed here once the reader is
            ' finished, so the next block can open a fresh one.
            If con.State = ConnectionState.Open Then
                con.Close()
            End If

            con = New SqlConnection(cs)
            con.Open()
            cmdX = con.CreateCommand()
            ' V1 matches the exact text 'By Cash', which differs from the 'Cash' that invoice
            ' payments are matched on further down. A voucher stored with any other spelling is
            ' not counted.
            cmdX.CommandText = "SELECT IsNULL(Sum(GrandTotal),0) from Voucher where Date >=@d1 and Date < @d2 and PaymentMode='By Cash'"
            cmdX.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateFrom.Value.Date
            cmdX.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateTo.Value.Date.AddDays(1)
            cmdX.CommandTimeout = 0
            rdr = cmdX.ExecuteReader
            If rdr.Read = True Then
                V1 = rdr.GetValue(0)
            Else
                V1 = 0
            End If
            If rdr IsNot Nothing Then
                rdr.Close()
            End If
            If con.State = ConnectionState.Open Then
                con.Close()
            End If

            con = New SqlConnection(cs)
            con.Open()
            cmdX = con.CreateCommand()
            ' PM1 sums Amount over Payment rows marked 'By Cash' in the range, using that table's
            ' Date column.
            cmdX.CommandText = "SELECT IsNULL(Sum(Amount),0) from Payment where Date >=@d1 and Date < @d2 and PaymentMode='By Cash'"
            cmdX.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateFrom.Value.Date
            cmdX.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateTo.Value.Date.AddDays(1)
            cmdX.CommandTimeout = 0
            rdr = cmdX.ExecuteReader
            If rdr.Read = True Then
                PM1 = rdr.GetValue(0)
            Else
                PM1 = 0
            End If
            If rdr IsNot Nothing Then
                rdr.Close()
            End If
            If con.State = ConnectionState.Open Then
                con.Close()
            End If

            con = New SqlConnection(cs)
            con.Open()
            cmdX = con.CreateCommand()
            ' R1 sums the cash rows of CreditCustomerPayment in the range. It reaches the report
            ' unchanged as R1.
            cmdX.CommandText = "SELECT IsNULL(Sum(Amount),0) from CreditCustomerPayment where Date >=@d1 and Date < @d2 and PaymentMode='By Cash'"
            cmdX.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateFrom.Value.Date
            cmdX.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateTo.Value.Date.AddDays(1)
            cmdX.CommandTimeout = 0
            rdr = cmdX.ExecuteReader
            If rdr.Read = True Then
                R1 = rdr.GetValue(0)
            Else
                R1 = 0
            End If
            If rdr IsNot Nothing Then
                rdr.Close()
            End If
            If con.State = ConnectionState.Open Then
                con.Close()
            End If

            con = New SqlConnection(cs)
            con.Open()
            cmdX = con.CreateCommand()
            ' C1 sums only invoice payments in mode 'Cash'. It is reduced by b3 before it reaches
            ' the report.
            cmdX.CommandText = "SELECT IsNULL(Sum(Amount),0) from InvoiceInfo,Invoice_Payment where InvoiceInfo.Inv_ID=Invoice_Payment.InvoiceID and InvoiceDate >=@d1 and InvoiceDate < @d2 and PaymentMode='Cash'"
            cmdX.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateFrom.Value.Date
            cmdX.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateTo.Value.Date.AddDays(1)
            cmdX.CommandTimeout = 0
            rdr = cmdX.ExecuteReader
            If rdr.Read = True Then
                C1 = rdr.GetValue(0)
            Else
                C1 = 0
            End If
            If rdr IsNot Nothing Then
                rdr.Close()
            End If
            If con.State = ConnectionState.Open Then
                con.Close()
            End If

            con = New SqlConnection(cs)
            con.Open()
            cmdX = con.CreateCommand()
            ' b3 sums the Change column over every invoice payment row in the range, whatever its
            ' mode. It is passed as p7 and also subtracted from C1.
            cmdX.CommandText = "SELECT IsNULL(Sum(Change),0) from InvoiceInfo,Invoice_Payment where InvoiceInfo.Inv_ID=Invoice_Payment.InvoiceID and InvoiceDate >=@d1 and InvoiceDate < @d2"
            cmdX.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateFrom.Value.Date
            cmdX.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateTo.Value.Date.AddDays(1)
            cmdX.CommandTimeout = 0
            rdr = cmdX.ExecuteReader
            If rdr.Read = True Then
                b3 = rdr.GetValue(0)
            Else
                b3 = 0
            End If
            If rdr IsNot Nothing Then
                rdr.Close()
            End If
            If con.State = ConnectionState.Open Then
                con.Close()
            End If

            con = New SqlConnection(cs)
            con.Open()
            cmdX = con.CreateCommand()
            ' b4 totals the discount stored on each invoice header in the range and reaches the
            ' report as p9.
            cmdX.CommandText = "SELECT IsNULL(Sum(DiscAmt),0) from InvoiceInfo where InvoiceDate >=@d1 and InvoiceDate < @d2"
            cmdX.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateFrom.Value.Date
            cmdX.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateTo.Value.Date.AddDays(1)
            cmdX.CommandTimeout = 0
            rdr = cmdX.ExecuteReader
            If rdr.Read = True Then
                b4 = rdr.GetValue(0)
            Else
                b4 = 0
            End If
            If rdr IsNot Nothing Then
                rdr.Close()
            End If
            If con.State = ConnectionState.Open Then
                con.Close()
            End If


            Dim dtX As New DataTable
            Dim dtA As New DataTable
            Dim dtB As New DataTable
            Dim dtC As New DataTable
            Dim dtD As New DataTable
            Dim dtE As New DataTable

            ' Each Fill now runs its stored select in order on the connection the adapters share.
            ' If any select fails, the Catch shows its message and no report opens.
            adpX.Fill(dtX)
            adpA.Fill(dtA)
            adpB.Fill(dtB)
            adpC.Fill(dtC)
            adpF.Fill(dtD)
            adpG.Fill(dtE)
            ' con no longer refers to the connection the six adapters share, so it is closed
            ' through cmdA. The adapters left it open after their Fill calls.
            cmdA.Connection.Close()
            ' The six tables take the names Table1 to Table6 in the order added. All five
            ' subreports and the main report receive the same DataSet.
            ds = New DataSet
            ds.Tables.Add(dtX)
            ds.Tables.Add(dtA)
            ds.Tables.Add(dtB)
            ds.Tables.Add(dtC)
            ds.Tables.Add(dtD)
            ds.Tables.Add(dtE)
            ds.WriteXmlSchema("POSReportWI.xml")
            Dim report As New rptRPOSX1
            ' rptRPOSX1 must have subreports at indexes 0 to 4. An index past its subreport count
            ' throws, and the Catch reports it.
            report.Subreports(0).SetDataSource(ds)
            report.Subreports(1).SetDataSource(ds)
            report.Subreports(2).SetDataSource(ds)
            report.Subreports(3).SetDataSource(ds)
            report.Subreports(4).SetDataSource(ds)

            report.SetDataSource(ds)
            report.SetParameterValue("p1", dtpDateFrom.Value.Date)
            report.SetParameterValue("p2", dtpDateTo.Value.Date)
            report.SetParameterValue("SR", b2)
            report.SetParameterValue("p7", b3)
            report.SetParameterValue("p9", b4)

            ' C1 is passed net of change. Example: cash payments of 150 and change of 20 in the
            ' range give C1 = 130. b3 counts change from every mode, so change recorded on a
            ' non-cash payment also lowers this figure.
            report.SetParameterValue("C1", C1 - b3)
            report.SetParameterValue("PM1", PM1)
            report.SetParameterValue("V1", V1)
            report.SetParameterValue("R1", R1)
            ' The viewer form gets the picker values unchanged, unlike Button2_Click, which passes
            ' the day after To. Its email box is cleared before the form is shown.
            frmPOSReport_CRViewerX1.dtpDateFrom.Value = dtpDateFrom.Value
            frmPOSReport_CRViewerX1.dtpDateTo.Value = dtpDateTo.Value
            frmPOSReport_CRViewerX1.txtEmailID.Text = ""
            frmPOSReport_CRViewerX1.CrystalReportViewer1.ReportSource = report
            frmPOSReport_CRViewerX1.ShowDialog()
            report.Close()
            report.Dispose()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Runs for btnSalesItemLedger: resets the frmPOSRecord2 default instance and shows it modally.
    ''' No invoice check runs first.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles btnSalesItemLedger.Click
        frmPOSRecord2.Reset()
        frmPOSRecord2.ShowDialog()
    End Sub

    ''' <summary>
    ''' Shows the best-selling items chart only when the range holds at least one invoice. The chart
    ''' form's ChartX is called before ShowDialog and takes no arguments from this handler.
    ''' </summary>
    Private Sub btnBestSellingItems_Click(sender As System.Object, e As System.EventArgs) Handles btnBestSellingItems.Click
        Try
            con = New SqlConnection(cs)
            con.Open()
            Dim query As String
            query = "select inv_ID from InvoiceInfo where InvoiceDate >=@d1 and InvoiceDate < @d2"
            cmd = New SqlCommand(query)
            cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "Date").Value = dtpDateFrom.Value.Date
            cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "Date").Value = dtpDateTo.Value.Date.AddDays(1)
            cmd.Connection = con
            cmd.CommandTimeout = 0
            ' The reader opened here is not read past its first row. A single invoice anywhere in
            ' the range is enough to open the chart.
            rdr = cmd.ExecuteReader
            If rdr.Read = False Then
                MessageBox.Show("Sorry...No record found", "", MessageBoxButtons.OK, MessageBoxIcon.Information)
                If rdr IsNot Nothing Then
                    rdr.Close()
                End If
                con.Close()
                Exit Sub
            End If
            con.Close()
            ' The check's connection is closed before ChartX runs. The order ChartX, then
            ' ShowDialog, means the chart is prepared before the form appears.
            frmBestSellingItems_Chart.ChartX()
            frmBestSellingItems_Chart.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as the best-selling items handler: an invoice check over the whole-day range,
    ''' then ChartX and a modal ShowDialog on the least-selling items chart form.
    ''' </summary>
    Private Sub btnLeastSellingItems_Click(sender As System.Object, e As System.EventArgs) Handles btnLeastSellingItems.Click
        Try
            con = New SqlConnection(cs)
            con.Open()
            Dim query As String
            query = "select inv_ID from InvoiceInfo where InvoiceDate >=@d1 and InvoiceDate < @d2"
            cmd = New SqlCommand(query)
            cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "Date").Value = dtpDateFrom.Value.Date
            cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "Date").Value = dtpDateTo.Value.Date.AddDays(1)
            cmd.Connection = con
            cmd.CommandTimeout = 0
            rdr = cmd.ExecuteReader
            If rdr.Read = False Then
                MessageBox.Show("Sorry...No record found", "", MessageBoxButtons.OK, MessageBoxIcon.Information)
                If rdr IsNot Nothing Then
                    rdr.Close()
                End If
                con.Close()
                Exit Sub
            End If
            con.Close()
            ' ChartX is called on the default instance, so each click prepares and shows the same
            ' chart form object again.
            frmLeastSellingItems_Chart.ChartX()
            frmLeastSellingItems_Chart.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Invoice check over the range, then the best-selling categories chart is prepared with ChartX
    ''' and shown modally.
    ''' </summary>
    Private Sub btnBestSellingCategories_Click(sender As System.Object, e As System.EventArgs) Handles btnBestSellingCategories.Click
        Try
            con = New SqlConnection(cs)
            con.Open()
            Dim query As String
            query = "select inv_ID from InvoiceInfo where InvoiceDate >=@d1 and InvoiceDate < @d2"
            cmd = New SqlCommand(query)
            cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "Date").Value = dtpDateFrom.Value.Date
            cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "Date").Value = dtpDateTo.Value.Date.AddDays(1)
            cmd.Connection = con
            cmd.CommandTimeout = 0
            rdr = cmd.ExecuteReader
            If rdr.Read = False Then
                MessageBox.Show("Sorry...No record found", "", MessageBoxButtons.OK, MessageBoxIcon.Information)
                If rdr IsNot Nothing Then
                    rdr.Close()
                End If
                con.Close()
                Exit Sub
            End If
            con.Close()
            frmBestSellingCategories_Chart.ChartX()
            frmBestSellingCategories_Chart.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Invoice check over the range, then the least-selling categories chart is prepared with
    ''' ChartX and shown modally.
    ''' </summary>
    Private Sub btnLeastSellingCategories_Click(sender As System.Object, e As System.EventArgs) Handles btnLeastSellingCategories.Click
        Try
            con = New SqlConnection(cs)
            con.Open()
            Dim query As String
            query = "select inv_ID from InvoiceInfo where InvoiceDate >=@d1 and InvoiceDate < @d2"
            cmd = New SqlCommand(query)
            cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "Date").Value = dtpDateFrom.Value.Date
            cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "Date").Value = dtpDateTo.Value.Date.AddDays(1)
            cmd.Connection = con
            cmd.CommandTimeout = 0
            rdr = cmd.ExecuteReader
            If rdr.Read = False Then
                MessageBox.Show("Sorry...No record found", "", MessageBoxButtons.OK, MessageBoxIcon.Information)
                If rdr IsNot Nothing Then
                    rdr.Close()
                End If
                con.Close()
                Exit Sub
            End If
            con.Close()
            frmLeastSellingCategories_Chart.ChartX()
            frmLeastSellingCategories_Chart.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Runs for btnMostSalesByOperator. It checks for any invoice in the range, then prepares and
    ''' shows frmMostSalesByUser_Chart.
    ''' </summary>
    Private Sub btnMostSalesByOperator_Click(sender As System.Object, e As System.EventArgs) Handles btnMostSalesByOperator.Click
        Try
            con = New SqlConnection(cs)
            con.Open()
            Dim query As String
            query = "select inv_ID from InvoiceInfo where InvoiceDate >=@d1 and InvoiceDate < @d2"
            cmd = New SqlCommand(query)
            cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "Date").Value = dtpDateFrom.Value.Date
            cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "Date").Value = dtpDateTo.Value.Date.AddDays(1)
            cmd.Connection = con
            cmd.CommandTimeout = 0
            rdr = cmd.ExecuteReader
            If rdr.Read = False Then
                MessageBox.Show("Sorry...No record found", "", MessageBoxButtons.OK, MessageBoxIcon.Information)
                If rdr IsNot Nothing Then
                    rdr.Close()
                End If
                con.Close()
                Exit Sub
            End If
            con.Close()
            frmMostSalesByUser_Chart.ChartX()
            frmMostSalesByUser_Chart.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Runs for btnProductLedger: resets the frmProductsLedger default instance and shows it
    ''' modally, with no date check.
    ''' </summary>
    Private Sub btnProductLedger_Click(sender As System.Object, e As System.EventArgs) Handles btnProductLedger.Click
        frmProductsLedger.Reset()
        frmProductsLedger.ShowDialog()
    End Sub

    ''' <summary>
    ''' Credit card sales ledger. It gives one row per Invoice_Payment row in mode 'Credit Card' in
    ''' the range, with invoice number, date, mode, amount and year. The rows are shown in
    ''' rptSalesByPaymentMode, titled through p3.
    ''' </summary>
    Private Sub btnCCSL_Click(sender As System.Object, e As System.EventArgs) Handles btnCCSL.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            Timer1.Enabled = True
            con = New SqlConnection(cs)
            con.Open()
            Dim query As String
            ' The check joins payments and filters on the mode. It stops the handler when invoices
            ' exist but none has a 'Credit Card' payment row.
            query = "Select Inv_ID from InvoiceInfo INNER JOIN Invoice_Payment ON InvoiceInfo.Inv_ID=Invoice_Payment.InvoiceID where InvoiceDate > = @d1 and InvoiceDate < @d2 and PaymentMode='Credit Card'"
            cmd = New SqlCommand(query)
            cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "Date").Value = dtpDateFrom.Value.Date
            cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "Date").Value = dtpDateTo.Value.Date.AddDays(1)
            cmd.Connection = con
            cmd.CommandTimeout = 0
            rdr = cmd.ExecuteReader
            If rdr.Read = False Then
                MessageBox.Show("Sorry...No record found", "", MessageBoxButtons.OK, MessageBoxIcon.Information)
                If rdr IsNot Nothing Then
                    rdr.Close()
                End If
                con.Close()
                Exit Sub
            End If
            con.Close()
            con = New SqlConnection(cs)
            con.Open()
            ' An invoice paid partly by credit card appears with only that part's Amount. An
            ' invoice with two credit card rows appears twice. Year(InvoiceDate) has no alias, so
            ' the DataTable names that column Column1.
            cmd = New SqlCommand("Select InvoiceNo,InvoiceDate,PaymentMode,Amount,Year(InvoiceDate) from InvoiceInfo INNER JOIN Invoice_Payment ON InvoiceInfo.Inv_ID=Invoice_Payment.InvoiceID where InvoiceDate > = @d1 and InvoiceDate < @d2 and PaymentMode='Credit Card' order by InvoiceDate", con)
            cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "Date").Value = dtpDateFrom.Value.Date
            cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "Date").Value = dtpDateTo.Value.Date.AddDays(1)
            cmd.CommandTimeout = 0
            adp = New SqlDataAdapter(cmd)
            dtable = New DataTable()
            adp.Fill(dtable)
            ds = New DataSet()
            ds.Tables.Add(dtable)
            ' Every payment-mode ledger handler writes this same file name, so the file holds the
            ' schema from whichever one ran last.
            ds.WriteXmlSchema("SalesByPaymentModeXZ.xml")
            Dim report As New rptSalesByPaymentMode
            report.SetDataSource(ds)
            report.SetParameterValue("p1", dtpDateFrom.Value.Date)
            report.SetParameterValue("p2", dtpDateTo.Value.Date)
            ' The ledgers that share rptSalesByPaymentMode differ only in their mode filter and in
            ' this title passed as p3.
            report.SetParameterValue("p3", "Credit Card Sales Ledger")
            con.Close()
            frmReport.CrystalReportViewer1.ReportSource = report
            frmReport.ShowDialog()
            report.Dispose()
            report.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Cash sales ledger. It takes the same columns as the card ledger for mode 'Cash' and shows
    ''' them in rptSalesByPaymentModeByCash, which also receives the change total as p4.
    ''' </summary>
    Private Sub btnCSL_Click(sender As System.Object, e As System.EventArgs) Handles btnCSL.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            Timer1.Enabled = True
            con = New SqlConnection(cs)
            con.Open()
            Dim query As String
            query = "Select Inv_ID from InvoiceInfo INNER JOIN Invoice_Payment ON InvoiceInfo.Inv_ID=Invoice_Payment.InvoiceID where InvoiceDate > = @d1 and InvoiceDate < @d2 and PaymentMode='Cash'"
            cmd = New SqlCommand(query)
            cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "Date").Value = dtpDateFrom.Value.Date
            cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "Date").Value = dtpDateTo.Value.Date.AddDays(1)
            cmd.Connection = con
            cmd.CommandTimeout = 0
            rdr = cmd.ExecuteReader
            If rdr.Read = False Then
                MessageBox.Show("Sorry...No record found", "", MessageBoxButtons.OK, MessageBoxIcon.Information)
                If rdr IsNot Nothing Then
                    rdr.Close()
                End If
                con.Close()
                Exit Sub
            End If
            con.Close()
            con = New SqlConnection(cs)
            con.Open()
            cmd = New SqlCommand("Select InvoiceNo,InvoiceDate,PaymentMode,Amount,Year(InvoiceDate) from InvoiceInfo INNER JOIN Invoice_Payment ON InvoiceInfo.Inv_ID=Invoice_Payment.InvoiceID where InvoiceDate > = @d1 and InvoiceDate < @d2 and PaymentMode='Cash' order by InvoiceDate", con)
            cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "Date").Value = dtpDateFrom.Value.Date
            cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "Date").Value = dtpDateTo.Value.Date.AddDays(1)
            cmd.CommandTimeout = 0
            adp = New SqlDataAdapter(cmd)
            dtable = New DataTable()
            adp.Fill(dtable)
            ds = New DataSet()
            ds.Tables.Add(dtable)
            ds.WriteXmlSchema("SalesByPaymentModeXZ.xml")
            con.Close()
            ' The DataSet is attached to the report before the change total is read. The report's
            ' parameters are filled in afterwards.
            Dim report As New rptSalesByPaymentModeByCash
            report.SetDataSource(ds)

            con = New SqlConnection(cs)
            con.Open()
            cmd = con.CreateCommand()
            ' p4 comes from the change summed over all payment rows in the range, not just the
            ' 'Cash' ones. It is the same figure the all-modes ledger passes.
            cmd.CommandText = "SELECT IsNULL(Sum(Change),0) from InvoiceInfo,Invoice_Payment where InvoiceInfo.Inv_ID=Invoice_Payment.InvoiceID and InvoiceDate >=@d1 and InvoiceDate < @d2"
            cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateFrom.Value.Date
            cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateTo.Value.Date.AddDays(1)
            cmd.CommandTimeout = 0
            rdr = cmd.ExecuteReader
            If rdr.Read = True Then
                b3 = rdr.GetValue(0)
            Else
                b3 = 0
            End If
            If rdr IsNot Nothing Then
                rdr.Close()
            End If
            If con.State = ConnectionState.Open Then
                con.Close()
            End If


            report.SetParameterValue("p1", dtpDateFrom.Value.Date)
            report.SetParameterValue("p2", dtpDateTo.Value.Date)
            report.SetParameterValue("p3", "Cash Sales Ledger")

            ' Example: change of 20 on one invoice and 5 on another in the range gives p4 = 25,
            ' whatever modes those payments used.
            report.SetParameterValue("p4", b3)

            frmReport.CrystalReportViewer1.ReportSource = report
            frmReport.ShowDialog()
            report.Dispose()
            report.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Debit card sales ledger: payment rows in mode 'Debit Card', shown in the shared
    ''' rptSalesByPaymentMode with its own title.
    ''' </summary>
    Private Sub btnDCSL_Click(sender As System.Object, e As System.EventArgs) Handles btnDCSL.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            Timer1.Enabled = True
            con = New SqlConnection(cs)
            con.Open()
            Dim query As String
            query = "Select Inv_ID from InvoiceInfo INNER JOIN Invoice_Payment ON InvoiceInfo.Inv_ID=Invoice_Payment.InvoiceID where InvoiceDate > = @d1 and InvoiceDate < @d2 and PaymentMode='Debit Card'"
            cmd = New SqlCommand(query)
            cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "Date").Value = dtpDateFrom.Value.Date
            cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "Date").Value = dtpDateTo.Value.Date.AddDays(1)
            cmd.Connection = con
            cmd.CommandTimeout = 0
            rdr = cmd.ExecuteReader
            If rdr.Read = False Then
                MessageBox.Show("Sorry...No record found", "", MessageBoxButtons.OK, MessageBoxIcon.Information)
                If rdr IsNot Nothing Then
                    rdr.Close()
                End If
                con.Close()
                Exit Sub
            End If
            con.Close()
            con = New SqlConnection(cs)
            con.Open()
            ' Filters on the exact mode text 'Debit Card'. A payment stored under another spelling
            ' falls into the wallet ledger instead, because that ledger's list excludes only the
            ' exact names.
            cmd = New SqlCommand("Select InvoiceNo,InvoiceDate,PaymentMode,Amount,Year(InvoiceDate) from InvoiceInfo INNER JOIN Invoice_Payment ON InvoiceInfo.Inv_ID=Invoice_Payment.InvoiceID where InvoiceDate > = @d1 and InvoiceDate < @d2 and PaymentMode='Debit Card' order by InvoiceDate", con)
            cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "Date").Value = dtpDateFrom.Value.Date
            cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "Date").Value = dtpDateTo.Value.Date.AddDays(1)
            cmd.CommandTimeout = 0
            adp = New SqlDataAdapter(cmd)
            dtable = New DataTable()
            adp.Fill(dtable)
            ds = New DataSet()
            ds.Tables.Add(dtable)
            ds.WriteXmlSchema("SalesByPaymentModeXZ.xml")
            Dim report As New rptSalesByPaymentMode
            report.SetDataSource(ds)
            report.SetParameterValue("p1", dtpDateFrom.Value.Date)
            report.SetParameterValue("p2", dtpDateTo.Value.Date)
            report.SetParameterValue("p3", "Debit Card Sales Ledger")
            con.Close()
            frmReport.CrystalReportViewer1.ReportSource = report
            frmReport.ShowDialog()
            report.Dispose()
            report.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Wallet sales ledger. It has no list of modes to include: any payment row whose mode is not
    ''' one of the five named ones lands here.
    ''' </summary>
    Private Sub btnWSL_Click(sender As System.Object, e As System.EventArgs) Handles btnWSL.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            Timer1.Enabled = True
            con = New SqlConnection(cs)
            con.Open()
            Dim query As String
            ' This NOT IN list must match the one in the report query below. If they differ, the
            ' check and the report disagree about which rows exist. A newly introduced mode name
            ' appears in this ledger until it is added to both lists.
            query = "Select Inv_ID from InvoiceInfo INNER JOIN Invoice_Payment ON InvoiceInfo.Inv_ID=Invoice_Payment.InvoiceID where InvoiceDate > = @d1 and InvoiceDate < @d2 and PaymentMode not in ('Credit Card','Debit Card','Cash','Credit Customer','Loyalty Card')"
            cmd = New SqlCommand(query)
            cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "Date").Value = dtpDateFrom.Value.Date
            cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "Date").Value = dtpDateTo.Value.Date.AddDays(1)
            cmd.Connection = con
            cmd.CommandTimeout = 0
            rdr = cmd.ExecuteReader
            If rdr.Read = False Then
                MessageBox.Show("Sorry...No record found", "", MessageBoxButtons.OK, MessageBoxIcon.Information)
                If rdr IsNot Nothing Then
                    rdr.Close()
                End If
                con.Close()
                Exit Sub
            End If
            con.Close()
            con = New SqlConnection(cs)
            con.Open()
            cmd = New SqlCommand("Select InvoiceNo,InvoiceDate,PaymentMode,Amount,Year(InvoiceDate) from InvoiceInfo INNER JOIN Invoice_Payment ON InvoiceInfo.Inv_ID=Invoice_Payment.InvoiceID where InvoiceDate > = @d1 and InvoiceDate < @d2 and PaymentMode not in ('Credit Card','Debit Card','Cash','Credit Customer','Loyalty Card') order by InvoiceDate", con)
            cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "Date").Value = dtpDateFrom.Value.Date
            cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "Date").Value = dtpDateTo.Value.Date.AddDays(1)
            cmd.CommandTimeout = 0
            adp = New SqlDataAdapter(cmd)
            dtable = New DataTable()
            adp.Fill(dtable)
            ds = New DataSet()
            ds.Tables.Add(dtable)
            ds.WriteXmlSchema("SalesByPaymentModeXZ.xml")
            Dim report As New rptSalesByPaymentMode
            report.SetDataSource(ds)
            report.SetParameterValue("p1", dtpDateFrom.Value.Date)
            report.SetParameterValue("p2", dtpDateTo.Value.Date)
            report.SetParameterValue("p3", "Wallet Sales Ledger")
            con.Close()
            frmReport.CrystalReportViewer1.ReportSource = report
            frmReport.ShowDialog()
            report.Dispose()
            report.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Credit customer sales ledger: payment rows in mode 'Credit Customer' in the range, shown in
    ''' rptSalesByPaymentMode with its own title.
    ''' </summary>
    Private Sub btnCCCSL_Click(sender As System.Object, e As System.EventArgs) Handles btnCCCSL.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            Timer1.Enabled = True
            con = New SqlConnection(cs)
            con.Open()
            Dim query As String
            query = "Select Inv_ID from InvoiceInfo INNER JOIN Invoice_Payment ON InvoiceInfo.Inv_ID=Invoice_Payment.InvoiceID where InvoiceDate > = @d1 and InvoiceDate < @d2 and PaymentMode='Credit Customer'"
            cmd = New SqlCommand(query)
            cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "Date").Value = dtpDateFrom.Value.Date
            cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "Date").Value = dtpDateTo.Value.Date.AddDays(1)
            cmd.Connection = con
            cmd.CommandTimeout = 0
            rdr = cmd.ExecuteReader
            If rdr.Read = False Then
                MessageBox.Show("Sorry...No record found", "", MessageBoxButtons.OK, MessageBoxIcon.Information)
                If rdr IsNot Nothing Then
                    rdr.Close()
                End If
                con.Close()
                Exit Sub
            End If
            con.Close()
            con = New SqlConnection(cs)
            con.Open()
            ' Amount here is the part of each invoice recorded under 'Credit Customer'. Money
            ' later collected from those customers lives in CreditCustomerPayment and is not part
            ' of this list.
            cmd = New SqlCommand("Select InvoiceNo,InvoiceDate,PaymentMode,Amount,Year(InvoiceDate) from InvoiceInfo INNER JOIN Invoice_Payment ON InvoiceInfo.Inv_ID=Invoice_Payment.InvoiceID where InvoiceDate > = @d1 and InvoiceDate < @d2 and PaymentMode='Credit Customer' order by InvoiceDate", con)
            cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "Date").Value = dtpDateFrom.Value.Date
            cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "Date").Value = dtpDateTo.Value.Date.AddDays(1)
            cmd.CommandTimeout = 0
            adp = New SqlDataAdapter(cmd)
            dtable = New DataTable()
            adp.Fill(dtable)
            ds = New DataSet()
            ds.Tables.Add(dtable)
            ds.WriteXmlSchema("SalesByPaymentModeXZ.xml")
            Dim report As New rptSalesByPaymentMode
            report.SetDataSource(ds)
            report.SetParameterValue("p1", dtpDateFrom.Value.Date)
            report.SetParameterValue("p2", dtpDateTo.Value.Date)
            report.SetParameterValue("p3", "Credit Customer Sales Ledger")
            con.Close()
            frmReport.CrystalReportViewer1.ReportSource = report
            frmReport.ShowDialog()
            report.Dispose()
            report.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' All-modes sales ledger. Every payment row in the range, of any mode, goes into the
    ''' cash-style report, with the change total as p4.
    ''' </summary>
    Private Sub btnALLPMSL_Click(sender As System.Object, e As System.EventArgs) Handles btnALLPMSL.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            Timer1.Enabled = True
            con = New SqlConnection(cs)
            con.Open()
            Dim query As String
            ' Joining payments means an invoice with no payment row does not by itself let this
            ' check pass.
            query = "Select Inv_ID from InvoiceInfo INNER JOIN Invoice_Payment ON InvoiceInfo.Inv_ID=Invoice_Payment.InvoiceID where InvoiceDate > = @d1 and InvoiceDate < @d2"
            cmd = New SqlCommand(query)
            cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "Date").Value = dtpDateFrom.Value.Date
            cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "Date").Value = dtpDateTo.Value.Date.AddDays(1)
            cmd.Connection = con
            cmd.CommandTimeout = 0
            rdr = cmd.ExecuteReader
            If rdr.Read = False Then
                MessageBox.Show("Sorry...No record found", "", MessageBoxButtons.OK, MessageBoxIcon.Information)
                If rdr IsNot Nothing Then
                    rdr.Close()
                End If
                con.Close()
                Exit Sub
            End If
            con.Close()
            con = New SqlConnection(cs)
            con.Open()
            cmd = New SqlCommand("Select InvoiceNo,InvoiceDate,PaymentMode,Amount,Year(InvoiceDate) from InvoiceInfo INNER JOIN Invoice_Payment ON InvoiceInfo.Inv_ID=Invoice_Payment.InvoiceID where InvoiceDate > = @d1 and InvoiceDate < @d2 order by InvoiceDate", con)
            cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "Date").Value = dtpDateFrom.Value.Date
            cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "Date").Value = dtpDateTo.Value.Date.AddDays(1)
            cmd.CommandTimeout = 0
            adp = New SqlDataAdapter(cmd)
            dtable = New DataTable()
            adp.Fill(dtable)
            ds = New DataSet()
            ds.Tables.Add(dtable)
            ds.WriteXmlSchema("SalesByPaymentModeXZ.xml")
            con.Close()
            ' The all-modes list uses the report type the cash ledger uses, so it also carries p4.
            ' The other ledgers use rptSalesByPaymentMode and pass no p4.
            Dim report As New rptSalesByPaymentModeByCash
            report.SetDataSource(ds)

            con = New SqlConnection(cs)
            con.Open()
            cmd = con.CreateCommand()
            cmd.CommandText = "SELECT IsNULL(Sum(Change),0) from InvoiceInfo,Invoice_Payment where InvoiceInfo.Inv_ID=Invoice_Payment.InvoiceID and InvoiceDate >=@d1 and InvoiceDate < @d2"
            cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateFrom.Value.Date
            cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateTo.Value.Date.AddDays(1)
            cmd.CommandTimeout = 0
            rdr = cmd.ExecuteReader
            If rdr.Read = True Then
                b3 = rdr.GetValue(0)
            Else
                b3 = 0
            End If
            If rdr IsNot Nothing Then
                rdr.Close()
            End If
            If con.State = ConnectionState.Open Then
                con.Close()
            End If

            report.SetParameterValue("p1", dtpDateFrom.Value.Date)
            report.SetParameterValue("p2", dtpDateTo.Value.Date)
            report.SetParameterValue("p3", "All Payment Modes Sales Ledger")
            report.SetParameterValue("p4", b3)

            frmReport.CrystalReportViewer1.ReportSource = report
            frmReport.ShowDialog()
            report.Dispose()
            report.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Product sales summary for the range. It groups invoice lines by category, product, barcode
    ''' and rates, adds the invoice-level discount total X1, and shows rptSales1.
    ''' </summary>
    Private Sub btnViewReport3_Click(sender As System.Object, e As System.EventArgs) Handles btnViewReport3.Click
        Try
            con = New SqlConnection(cs)
            con.Open()
            Dim query As String
            query = "select Inv_ID from InvoiceInfo where InvoiceDate >=@d1 and InvoiceDate < @d2"
            cmd = New SqlCommand(query)
            cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "Date").Value = dtpDateFrom.Value.Date
            cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "Date").Value = dtpDateTo.Value.Date.AddDays(1)
            cmd.Connection = con
            cmd.CommandTimeout = 0
            rdr = cmd.ExecuteReader
            If rdr.Read = False Then
                MessageBox.Show("Sorry...No record found", "", MessageBoxButtons.OK, MessageBoxIcon.Information)
                If rdr IsNot Nothing Then
                    rdr.Close()
                End If
                con.Close()
                Exit Sub
            End If

            ' Here the wait cursor starts only after the check passes, so the no-record path
            ' leaves the cursor as it was.
            Me.Cursor = Cursors.WaitCursor
            Timer1.Enabled = True
            con.Close()
            con = New SqlConnection(cs)
            con.Open()
            ' Each distinct combination of Category, ProductName, line barcode, PurchaseRate and
            ' SalesRate forms one row. Example: a product sold at rate 10 and later at rate 12 in
            ' the range gives two rows with separate sums. Count(distinct ProductID) counts the
            ' products folded into each row.
            cmd = New SqlCommand("Select Category,ProductName,Invoice_Product.Barcode,Count(distinct ProductID),SUM(Qty),SUM(VAT),PurchaseRate,SalesRate,SUM(Discount),SUM(Margin),SUM(TotalAmount) from InvoiceInfo INNER JOIN Invoice_Product ON InvoiceInfo.Inv_ID=Invoice_Product.InvoiceID INNER JOIN Product ON Invoice_Product.ProductID=Product.PID where InvoiceDate >=@d1 and InvoiceDate < @d2 group by Category,ProductName,Invoice_Product.Barcode,PurchaseRate,SalesRate", con)
            cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "Date").Value = dtpDateFrom.Value.Date
            cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "Date").Value = dtpDateTo.Value.Date.AddDays(1)
            adp = New SqlDataAdapter(cmd)
            ' The timeout is set after the adapter is created. The adapter holds this same command
            ' object, so the setting still applies at Fill.
            cmd.CommandTimeout = 0
            dtable = New DataTable()
            adp.Fill(dtable)
            con.Close()
            ds = New DataSet()
            ds.Tables.Add(dtable)
            ds.WriteXmlSchema("POSReport3NewX.xml")
            Dim report As New rptSales1
            report.SetDataSource(ds)

            con = New SqlConnection(cs)
            con.Open()
            ' X1 is the sum of invoice-header DiscAmt in the range. ISNULL gives 0 when no invoice
            ' matches, so the Double field never receives a DBNull.
            Dim sql As String = "Select ISNULL(SUM(DiscAmt),0) FROM InvoiceInfo where InvoiceDate >=@d1 and InvoiceDate < @d2"
            cmd = New SqlCommand(sql)
            cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "Date").Value = dtpDateFrom.Value.Date
            cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "Date").Value = dtpDateTo.Value.Date.AddDays(1)
            cmd.Connection = con
            cmd.CommandTimeout = 0
            rdr = cmd.ExecuteReader
            If rdr.Read = True Then
                X1 = rdr.GetValue(0)
            Else
                X1 = 0
            End If
            con.Close()

            ' X1 reaches the report as a parameter separate from the grouped rows, so the report
            ' gets the header discounts as one figure.
            report.SetParameterValue("p1", dtpDateFrom.Value.Date)
            report.SetParameterValue("p2", dtpDateTo.Value.Date)
            report.SetParameterValue("X1", X1)
            frmReport.CrystalReportViewer1.ReportSource = report
            frmReport.ShowDialog()


            report.Close()
            report.Dispose()


        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Runs for btnViewReport1. It builds the seven-table summary over the exact times in
    ''' DateTimePicker2 and DateTimePicker1 and shows rptRPOSX3 in frmPOSReport_CRViewerX2. The
    ''' steps and queries follow the btnViewReportX1 summary, plus a per-product table.
    ''' </summary>
    Private Sub Button1_Click_1(sender As System.Object, e As System.EventArgs) Handles btnViewReport1.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            Timer1.Enabled = True

            con = New SqlConnection(cs)
            con.Open()

            Dim cmdX As SqlCommand
            Dim cmdA As SqlCommand
            Dim cmdB As SqlCommand
            Dim cmdC As SqlCommand
            Dim cmdD As SqlCommand
            Dim cmdE As SqlCommand
            Dim cmdF As SqlCommand
            Dim cmdG As SqlCommand
            Dim ds As DataSet


            Dim query As String
            query = "select inv_ID from InvoiceInfo where InvoiceDate >=@d1 and InvoiceDate < @d2"
            cmdE = New SqlCommand(query)
            ' The start comes from DateTimePicker2 and the end from DateTimePicker1, both with
            ' their time of day and no extra day. Example: 08:00 and 20:00 on the same day take
            ' invoices from 08:00 up to but not including 20:00. If DateTimePicker1 is not later
            ' than DateTimePicker2, nothing matches and the handler stops at the message.
            cmdE.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = DateTimePicker2.Value
            cmdE.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = DateTimePicker1.Value
            cmdE.Connection = con
            cmdE.CommandTimeout = 0
            rdr = cmdE.ExecuteReader
            If rdr.Read = False Then
                MessageBox.Show("Sorry..No record found between selected dates", "", MessageBoxButtons.OK, MessageBoxIcon.Information)
                If rdr IsNot Nothing Then
                    rdr.Close()
                End If
                con.Close()
                Exit Sub
            End If

            con.Close()
            con = New SqlConnection(cs)
            con.Open()
            cmdX = New SqlCommand("SELECT * from Company", con)
            cmdX.CommandTimeout = 0
            Dim adpX As New SqlDataAdapter(cmdX)
            ' Every command in this handler binds the same two picker values. Changing which
            ' picker is the start means changing every pair of parameters below, including the
            ' single totals.
            cmdA = New SqlCommand("SELECT Registration.UserID,Sum(GrandTotal) as [GrandTotal] from Registration,POS_OpeningCash,InvoiceInfo where Registration.UserID=POS_OpeningCash.UserID and InvoiceInfo.OpenID=POS_OpeningCash.OpenID and InvoiceDate >=@d1 and InvoiceDate < @d2 group by Registration.UserID order by 1", con)
            cmdA.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = DateTimePicker2.Value
            cmdA.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = DateTimePicker1.Value
            cmdA.CommandTimeout = 0
            Dim adpA As New SqlDataAdapter(cmdA)
            cmdB = New SqlCommand("SELECT Category,Sum(TotalAmount) as Total from InvoiceInfo INNER JOIN Invoice_Product ON InvoiceInfo.Inv_ID = Invoice_Product.InvoiceID INNER JOIN Product ON Invoice_Product.ProductID = Product.PID INNER JOIN Category ON Product.Category = Category.CategoryName where InvoiceDate >=@d3 and InvoiceDate < @d4 group by Category order by 1", con)
            cmdB.Parameters.Add("@d3", SqlDbType.DateTime, 30, "DateIN").Value = DateTimePicker2.Value
            cmdB.Parameters.Add("@d4", SqlDbType.DateTime, 30, "DateIN").Value = DateTimePicker1.Value
            cmdB.CommandTimeout = 0
            Dim adpB As New SqlDataAdapter(cmdB)
            cmdC = New SqlCommand("SELECT Category,Sum(Qty) as TotalQuantity from InvoiceInfo INNER JOIN Invoice_Product ON InvoiceInfo.Inv_ID = Invoice_Product.InvoiceID INNER JOIN Product ON Invoice_Product.ProductID = Product.PID INNER JOIN Category ON Product.Category = Category.CategoryName where InvoiceDate >=@d5 and InvoiceDate < @d6 group by Category order by 1", con)
            cmdC.Parameters.Add("@d5", SqlDbType.DateTime, 30, "DateIN").Value = DateTimePicker2.Value
            cmdC.Parameters.Add("@d6", SqlDbType.DateTime, 30, "DateIN").Value = DateTimePicker1.Value
            cmdC.CommandTimeout = 0
            Dim adpC As New SqlDataAdapter(cmdC)
            ' cmdD adds per-product quantity and amount grouped by ProductName, a table the
            ' btnViewReportX1 summary does not have. Products sharing a name are merged into one
            ' row.
            cmdD = New SqlCommand("SELECT ProductName,Sum(Qty) as [Quantity],Sum(TotalAmount) as [Amount] from InvoiceInfo INNER JOIN Invoice_Product ON InvoiceInfo.Inv_ID = Invoice_Product.InvoiceID INNER JOIN Product ON Invoice_Product.ProductID = Product.PID where InvoiceDate >=@d7 and InvoiceDate < @d8 group by ProductName order by 1", con)
            cmdD.Parameters.Add("@d7", SqlDbType.DateTime, 30, "DateIN").Value = DateTimePicker2.Value
            cmdD.Parameters.Add("@d8", SqlDbType.DateTime, 30, "DateIN").Value = DateTimePicker1.Value
            cmdD.CommandTimeout = 0
            Dim adpD As New SqlDataAdapter(cmdD)
            cmdF = New SqlCommand("SELECT PaymentMode,Sum(Amount) as [GrandTotal] from InvoiceInfo,Invoice_Payment where InvoiceInfo.Inv_ID=Invoice_Payment.InvoiceID and InvoiceDate >=@d11 and InvoiceDate < @d12 group by PaymentMode order by 1", con)
            cmdF.Parameters.Add("@d11", SqlDbType.DateTime, 30, "DateIN").Value = DateTimePicker2.Value
            cmdF.Parameters.Add("@d12", SqlDbType.DateTime, 30, "DateIN").Value = DateTimePicker1.Value
            cmdF.CommandTimeout = 0
            Dim adpF As New SqlDataAdapter(cmdF)
            cmdG = New SqlCommand("SELECT TillDetails,Sum(GrandTotal) as [GrandTotal] from POS_OpeningCash,InvoiceInfo where InvoiceInfo.OpenID=POS_OpeningCash.OpenID and InvoiceDate >=@d9 and InvoiceDate < @d10 group by TillDetails order by 1", con)
            cmdG.Parameters.Add("@d9", SqlDbType.DateTime, 30, "DateIN").Value = DateTimePicker2.Value
            cmdG.Parameters.Add("@d10", SqlDbType.DateTime, 30, "DateIN").Value = DateTimePicker1.Value
            cmdG.CommandTimeout = 0
            Dim adpG As New SqlDataAdapter(cmdG)
            ' Sales Return
            con = New SqlConnection(cs)
            con.Open()
            cmdX = con.CreateCommand()
            ' The same seven single totals as in the btnViewReportX1 summary are read here with
            ' the exact-time range, each on its own connection. The SalesReturn, Voucher, Payment
            ' and CreditCustomerPayment filters use their own Date columns.
            cmdX.CommandText = "SELECT IsNULL(Sum(GrandTotal),0) from SalesReturn where Date >=@d1 and Date < @d2"
            cmdX.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = DateTimePicker2.Value
            cmdX.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = DateTimePicker1.Value
            cmdX.CommandTimeout = 0
            rdr = cmdX.ExecuteReader
            If rdr.Read = True Then
                b2 = rdr.GetValue(0)
            Else
                b2 = 0
            End If
            If rdr IsNot Nothing Then
                rdr.Close()
            End If
            If con.State = ConnectionState.Open Then
                con.Close()
            End If


            con = New SqlConnection(cs)
            con.Open()
            cmdX = con.CreateCommand()
            cmdX.CommandText = "SELECT IsNULL(Sum(GrandTotal),0) from Voucher where Date >=@d1 and Date < @d2 and PaymentMode='By Cash'"
            cmdX.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = DateTimePicker2.Value
            cmdX.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = DateTimePicker1.Value
            cmdX.CommandTimeout = 0
            rdr = cmdX.ExecuteReader
            If rdr.Read = True Then
                V1 = rdr.GetValue(0)
            Else
                V1 = 0
            End If
            If rdr IsNot Nothing Then
                rdr.Close()
            End If
            If con.State = ConnectionState.Open Then
                con.Close()
            End If

            con = New SqlConnection(cs)
            con.Open()
            cmdX = con.CreateCommand()
            cmdX.CommandText = "SELECT IsNULL(Sum(Amount),0) from Payment where Date >=@d1 and Date < @d2 and PaymentMode='By Cash'"
            cmdX.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = DateTimePicker2.Value
            cmdX.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = DateTimePicker1.Value
            cmdX.CommandTimeout = 0
            rdr = cmdX.ExecuteReader
            If rdr.Read = True Then
                PM1 = rdr.GetValue(0)
            Else
                PM1 = 0
            End If
            If rdr IsNot Nothing Then
                rdr.Close()
            End If
            If con.State = ConnectionState.Open Then
                con.Close()
            End If

            con = New SqlConnection(cs)
            con.Open()
            cmdX = con.CreateCommand()
            cmdX.CommandText = "SELECT IsNULL(Sum(Amount),0) from CreditCustomerPayment where Date >=@d1 and Date < @d2 and PaymentMode='By Cash'"
            cmdX.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = DateTimePicker2.Value
            cmdX.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = DateTimePicker1.Value
            cmdX.CommandTimeout = 0
            rdr = cmdX.ExecuteReader
            If rdr.Read = True Then
                R1 = rdr.GetValue(0)
            Else
                R1 = 0
            End If
            If rdr IsNot Nothing Then
                rdr.Close()
            End If
            If con.State = ConnectionState.Open Then
                con.Close()
            End If


            con = New SqlConnection(cs)
            con.Open()
            cmdX = con.CreateCommand()
            cmdX.CommandText = "SELECT IsNULL(Sum(Amount),0) from InvoiceInfo,Invoice_Payment where InvoiceInfo.Inv_ID=Invoice_Payment.InvoiceID and InvoiceDate >=@d1 and InvoiceDate < @d2 and PaymentMode='Cash'"
            cmdX.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = DateTimePicker2.Value
            cmdX.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = DateTimePicker1.Value
            cmdX.CommandTimeout = 0
            rdr = cmdX.ExecuteReader
            If rdr.Read = True Then
                C1 = rdr.GetValue(0)
            Else
                C1 = 0
            End If
            If rdr IsNot Nothing Then
                rdr.Close()
            End If
            If con.State = ConnectionState.Open Then
                con.Close()
            End If

            con = New SqlConnection(cs)
            con.Open()
            cmdX = con.CreateCommand()
            cmdX.CommandText = "SELECT IsNULL(Sum(Change),0) from InvoiceInfo,Invoice_Payment where InvoiceInfo.Inv_ID=Invoice_Payment.InvoiceID and InvoiceDate >=@d1 and InvoiceDate < @d2"
            cmdX.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = DateTimePicker2.Value
            cmdX.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = DateTimePicker1.Value
            cmdX.CommandTimeout = 0
            rdr = cmdX.ExecuteReader
            If rdr.Read = True Then
                b3 = rdr.GetValue(0)
            Else
                b3 = 0
            End If
            If rdr IsNot Nothing Then
                rdr.Close()
            End If
            If con.State = ConnectionState.Open Then
                con.Close()
            End If

            con = New SqlConnection(cs)
            con.Open()
            cmdX = con.CreateCommand()
            cmdX.CommandText = "SELECT IsNULL(Sum(DiscAmt),0) from InvoiceInfo where InvoiceDate >=@d1 and InvoiceDate < @d2"
            cmdX.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = DateTimePicker2.Value
            cmdX.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = DateTimePicker1.Value
            cmdX.CommandTimeout = 0
            rdr = cmdX.ExecuteReader
            If rdr.Read = True Then
                b4 = rdr.GetValue(0)
            Else
                b4 = 0
            End If
            If rdr IsNot Nothing Then
                rdr.Close()
            End If
            If con.State = ConnectionState.Open Then
                con.Close()
            End If


            Dim dt01 As New DataTable
            Dim dt02 As New DataTable
            Dim dt03 As New DataTable
            Dim dt04 As New DataTable
            Dim dt05 As New DataTable
            Dim dt06 As New DataTable
            Dim dt07 As New DataTable

            ' The seven tables become Table1 to Table7 in this order. The product table sits
            ' fifth, between category quantities and payment modes, so the table numbering differs
            ' from the six-table summary.
            adpX.Fill(dt01)
            adpA.Fill(dt02)
            adpB.Fill(dt03)
            adpC.Fill(dt04)
            adpD.Fill(dt05)
            adpF.Fill(dt06)
            adpG.Fill(dt07)
            ' The adapters shared the connection opened before the Company command. con now refers
            ' to the last total's connection, so that shared one is closed through cmdA.
            cmdA.Connection.Close()
            ds = New DataSet
            ds.Tables.Add(dt01)
            ds.Tables.Add(dt02)
            ds.Tables.Add(dt03)
            ds.Tables.Add(dt04)
            ds.Tables.Add(dt05)
            ds.Tables.Add(dt06)
            ds.Tables.Add(dt07)
            ds.WriteXmlSchema("POSReportI.xml")

            Dim report As New rptRPOSX3
            ' rptRPOSX3 must have subreports at indexes 0 to 5. Each is given the same seven-table
            ' DataSet.
            report.Subreports(0).SetDataSource(ds)
            report.Subreports(1).SetDataSource(ds)
            report.Subreports(2).SetDataSource(ds)
            report.Subreports(3).SetDataSource(ds)
            report.Subreports(4).SetDataSource(ds)
            report.Subreports(5).SetDataSource(ds)

            report.SetDataSource(ds)
            report.SetParameterValue("p1", DateTimePicker2.Value)
            report.SetParameterValue("p2", DateTimePicker1.Value)
            report.SetParameterValue("SR", b2)
            ' p7 and p8 both carry the change total, and p9 and p10 both carry the discount total.
            report.SetParameterValue("p7", b3)
            report.SetParameterValue("p8", b3)
            report.SetParameterValue("p9", b4)
            report.SetParameterValue("p10", b4)

            ' Example: cash payments of 300 and change of 45 over the chosen times give C1 = 255.
            report.SetParameterValue("C1", C1 - b3)
            report.SetParameterValue("PM1", PM1)
            report.SetParameterValue("V1", V1)
            report.SetParameterValue("R1", R1)
            ' The viewer receives the exact times, start from DateTimePicker2 and end from
            ' DateTimePicker1, along with an empty email box.
            frmPOSReport_CRViewerX2.dtpDateFrom.Value = DateTimePicker2.Value
            frmPOSReport_CRViewerX2.dtpDateTo.Value = DateTimePicker1.Value
            frmPOSReport_CRViewerX2.txtEmailID.Text = ""
            frmPOSReport_CRViewerX2.CrystalReportViewer1.ReportSource = report
            frmPOSReport_CRViewerX2.ShowDialog()
            report.Close()
            report.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Per-day sales history for the whole-day range, shown in rptSalesHistory. Unlike most
    ''' handlers, no existence check runs first, so an empty range still opens the report with no
    ''' rows.
    ''' </summary>
    Private Sub btnSalesHistory_Click(sender As System.Object, e As System.EventArgs) Handles btnSalesHistory.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            Timer1.Enabled = True


            con = New SqlConnection(cs)
            con.Open()
            ' The first part gives, per calendar day, gross sales, invoice count, header
            ' discounts, 'Credit Customer' amounts as Credit, and card amounts as KNET. Each
            ' invoice contributes once because the payment subquery groups by InvoiceID. The
            ' second and third parts add a row per day for credit customer receipts and for
            ' purchases net of PreviousDue, with zeros elsewhere. A day with sales and a receipt
            ' yields two rows. UNION drops rows that are exact duplicates. Invoices with no
            ' payment row are left out by the inner join.
            cmd = New SqlCommand("SELECT CAST(InvoiceInfo.InvoiceDate AS DATE) as [Business Day],Sum(GrandTotal) AS [Gross Sales],Count(InvoiceInfo.Inv_ID) as TotalTrans,SUM(DiscAmt) as Discount,SUM(PaymentSummary.Credit) as Credit,0 as CreditPayment,SUM(PaymentSummary.KNET) as KNET,0 as Purchase FROM InvoiceInfo INNER JOIN (SELECT InvoiceID,SUM(Case when Invoice_Payment.PaymentMode  in ('Credit Customer') then Invoice_Payment.Amount else 0 end) AS Credit,SUM(Case when Invoice_Payment.PaymentMode  in ('Credit Card','Debit Card') then Invoice_Payment.Amount else 0 end) AS KNET FROM  Invoice_Payment GROUP  BY InvoiceID) AS PaymentSummary ON InvoiceInfo.Inv_ID = PaymentSummary.InvoiceID where InvoiceDate >=@d1 and InvoiceDate < @d2 GROUP  BY CAST(InvoiceInfo.InvoiceDate AS DATE) UNION Select CAST(Date AS DATE),0,0,0,0,SUM(Amount) as CreditPayment,0,0 from CreditCustomerPayment where Date >=@d1 and Date < @d2 group by CAST(Date AS DATE) UNION Select CAST(Date AS DATE),0,0,0,0,0,0,SUM(Purchase.GrandTotal-PreviousDue) as Purchases from Purchase where Date >=@d1 and Date < @d2 group by CAST(Date AS DATE) order by 1", con)
            cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateFrom.Value.Date
            ' @d1 and @d2 appear in all three parts of the union. One value per name serves every
            ' place it appears.
            cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateTo.Value.Date.AddDays(1)
            cmd.CommandTimeout = 0
            adp = New SqlDataAdapter(cmd)
            dtable = New DataTable()
            adp.Fill(dtable)
            con.Close()
            ds = New DataSet()
            ds.Tables.Add(dtable)
            ds.WriteXmlSchema("SalesHistoryReport.xml")

            ' The report receives one table, Table1, whose day rows may repeat per source. p1 and
            ' p2 carry the picked dates.
            Dim report As New rptSalesHistory
            report.SetDataSource(ds)
            report.SetParameterValue("p1", dtpDateFrom.Value.Date)
            report.SetParameterValue("p2", dtpDateTo.Value.Date)

            frmReport.CrystalReportViewer1.ReportSource = report
            frmReport.ShowDialog()
            report.Close()
            report.Dispose()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Runs for Button2. It builds the same seven-table summary as btnViewReport1, but over whole
    ''' days from dtpDateFrom and dtpDateTo. It shows rptRPOS in frmPOSReport_CRViewerX2.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            Timer1.Enabled = True
            con = New SqlConnection(cs)
            con.Open()

            Dim cmdX As SqlCommand
            Dim cmdA As SqlCommand
            Dim cmdB As SqlCommand
            Dim cmdC As SqlCommand
            Dim cmdD As SqlCommand
            Dim cmdE As SqlCommand
            Dim cmdF As SqlCommand
            Dim cmdG As SqlCommand
            Dim ds As DataSet


            Dim query As String
            query = "select Inv_ID from InvoiceInfo where InvoiceDate >=@d1 and InvoiceDate < @d2"
            cmdE = New SqlCommand(query)
            ' Whole-day range again: @d1 is From at midnight and @d2 is midnight after To. Every
            ' command below uses the same pair of values under different parameter names.
            cmdE.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateFrom.Value.Date
            cmdE.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateTo.Value.Date.AddDays(1)
            cmdE.Connection = con
            cmdE.CommandTimeout = 0
            rdr = cmdE.ExecuteReader
            If rdr.Read = False Then
                MessageBox.Show("Sorry..No record found between selected dates", "", MessageBoxButtons.OK, MessageBoxIcon.Information)
                If rdr IsNot Nothing Then
                    rdr.Close()
                End If
                con.Close()
                Exit Sub
            End If

            con.Close()
            con = New SqlConnection(cs)
            con.Open()
            ' As in the other summaries, these adapters only store their commands here. They all
            ' run at the Fill calls below, on the connection opened just above.
            cmdX = New SqlCommand("SELECT * from Company", con)
            cmdX.CommandTimeout = 0
            Dim adpX As New SqlDataAdapter(cmdX)
            cmdA = New SqlCommand("SELECT Registration.UserID,Sum(GrandTotal) as [GrandTotal] from Registration,POS_OpeningCash,InvoiceInfo where Registration.UserID=POS_OpeningCash.UserID and InvoiceInfo.OpenID=POS_OpeningCash.OpenID and InvoiceDate >=@d1 and InvoiceDate < @d2 group by Registration.UserID order by 1", con)
            cmdA.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateFrom.Value.Date
            cmdA.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateTo.Value.Date.AddDays(1)
            cmdA.CommandTimeout = 0
            Dim adpA As New SqlDataAdapter(cmdA)
            cmdB = New SqlCommand("SELECT Category,Sum(TotalAmount) as Total from InvoiceInfo INNER JOIN Invoice_Product ON InvoiceInfo.Inv_ID = Invoice_Product.InvoiceID INNER JOIN Product ON Invoice_Product.ProductID = Product.PID INNER JOIN Category ON Product.Category = Category.CategoryName where InvoiceDate >=@d3 and InvoiceDate < @d4 group by Category order by 1", con)
            cmdB.Parameters.Add("@d3", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateFrom.Value.Date
            cmdB.Parameters.Add("@d4", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateTo.Value.Date.AddDays(1)
            cmdB.CommandTimeout = 0
            Dim adpB As New SqlDataAdapter(cmdB)
            cmdC = New SqlCommand("SELECT Category,Sum(Qty) as TotalQuantity from InvoiceInfo INNER JOIN Invoice_Product ON InvoiceInfo.Inv_ID = Invoice_Product.InvoiceID INNER JOIN Product ON Invoice_Product.ProductID = Product.PID INNER JOIN Category ON Product.Category = Category.CategoryName where InvoiceDate >=@d5 and InvoiceDate < @d6 group by Category order by 1", con)
            cmdC.Parameters.Add("@d5", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateFrom.Value.Date
            cmdC.Parameters.Add("@d6", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateTo.Value.Date.AddDays(1)
            cmdC.CommandTimeout = 0
            Dim adpC As New SqlDataAdapter(cmdC)
            ' The per-product table becomes the fifth table, as in the btnViewReport1 summary, so
            ' both seven-table reports see the same layout.
            cmdD = New SqlCommand("SELECT ProductName,Sum(Qty) as [Quantity],Sum(TotalAmount) as [Amount] from InvoiceInfo INNER JOIN Invoice_Product ON InvoiceInfo.Inv_ID = Invoice_Product.InvoiceID INNER JOIN Product ON Invoice_Product.ProductID = Product.PID where InvoiceDate >=@d7 and InvoiceDate < @d8 group by ProductName order by 1", con)
            cmdD.Parameters.Add("@d7", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateFrom.Value.Date
            cmdD.Parameters.Add("@d8", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateTo.Value.Date.AddDays(1)
            cmdD.CommandTimeout = 0
            Dim adpD As New SqlDataAdapter(cmdD)
            cmdF = New SqlCommand("SELECT PaymentMode,Sum(Amount) as [GrandTotal] from InvoiceInfo,Invoice_Payment where InvoiceInfo.Inv_ID=Invoice_Payment.InvoiceID and InvoiceDate >=@d11 and InvoiceDate < @d12 group by PaymentMode order by 1", con)
            cmdF.Parameters.Add("@d11", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateFrom.Value.Date
            cmdF.Parameters.Add("@d12", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateTo.Value.Date.AddDays(1)
            cmdF.CommandTimeout = 0
            Dim adpF As New SqlDataAdapter(cmdF)
            cmdG = New SqlCommand("SELECT TillDetails,Sum(GrandTotal) as [GrandTotal] from POS_OpeningCash,InvoiceInfo where InvoiceInfo.OpenID=POS_OpeningCash.OpenID and InvoiceDate >=@d9 and InvoiceDate < @d10 group by TillDetails order by 1", con)
            cmdG.Parameters.Add("@d9", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateFrom.Value.Date
            cmdG.Parameters.Add("@d10", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateTo.Value.Date.AddDays(1)
            cmdG.CommandTimeout = 0
            Dim adpG As New SqlDataAdapter(cmdG)
            ' Sales Return
            con = New SqlConnection(cs)
            con.Open()
            cmdX = con.CreateCommand()
            ' The totals below match those of the other summaries, read over the whole-day range.
            ' Each runs on its own connection, closed after its reader.
            cmdX.CommandText = "SELECT IsNULL(Sum(GrandTotal),0) from SalesReturn where Date >=@d1 and Date < @d2"
            cmdX.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateFrom.Value.Date
            cmdX.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateTo.Value.Date.AddDays(1)
            cmdX.CommandTimeout = 0
            rdr = cmdX.ExecuteReader
            If rdr.Read = True Then
                b2 = rdr.GetValue(0)
            Else
                b2 = 0
            End If
            If rdr IsNot Nothing Then
                rdr.Close()
            End If
            If con.State = ConnectionState.Open Then
                con.Close()
            End If


            con = New SqlConnection(cs)
            con.Open()
            cmdX = con.CreateCommand()
            cmdX.CommandText = "SELECT IsNULL(Sum(GrandTotal),0) from Voucher where Date >=@d1 and Date < @d2 and PaymentMode='By Cash'"
            cmdX.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateFrom.Value.Date
            cmdX.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateTo.Value.Date.AddDays(1)
            cmdX.CommandTimeout = 0
            rdr = cmdX.ExecuteReader
            If rdr.Read = True Then
                V1 = rdr.GetValue(0)
            Else
                V1 = 0
            End If
            If rdr IsNot Nothing Then
                rdr.Close()
            End If
            If con.State = ConnectionState.Open Then
                con.Close()
            End If

            con = New SqlConnection(cs)
            con.Open()
            cmdX = con.CreateCommand()
            cmdX.CommandText = "SELECT IsNULL(Sum(Amount),0) from Payment where Date >=@d1 and Date < @d2 and PaymentMode='By Cash'"
            cmdX.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateFrom.Value.Date
            cmdX.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateTo.Value.Date.AddDays(1)
            cmdX.CommandTimeout = 0
            rdr = cmdX.ExecuteReader
            If rdr.Read = True Then
                PM1 = rdr.GetValue(0)
            Else
                PM1 = 0
            End If
            If rdr IsNot Nothing Then
                rdr.Close()
            End If
            If con.State = ConnectionState.Open Then
                con.Close()
            End If

            con = New SqlConnection(cs)
            con.Open()
            cmdX = con.CreateCommand()
            cmdX.CommandText = "SELECT IsNULL(Sum(Amount),0) from CreditCustomerPayment where Date >=@d1 and Date < @d2 and PaymentMode='By Cash'"
            cmdX.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateFrom.Value.Date
            cmdX.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateTo.Value.Date.AddDays(1)
            cmdX.CommandTimeout = 0
            rdr = cmdX.ExecuteReader
            If rdr.Read = True Then
                R1 = rdr.GetValue(0)
            Else
                R1 = 0
            End If
            If rdr IsNot Nothing Then
                rdr.Close()
            End If
            If con.State = ConnectionState.Open Then
                con.Close()
            End If

            con = New SqlConnection(cs)
            con.Open()
            cmdX = con.CreateCommand()
            ' C1 counts only payments in mode 'Cash'. b3, read next, covers change across all
            ' modes.
            cmdX.CommandText = "SELECT IsNULL(Sum(Amount),0) from InvoiceInfo,Invoice_Payment where InvoiceInfo.Inv_ID=Invoice_Payment.InvoiceID and InvoiceDate >=@d1 and InvoiceDate < @d2 and PaymentMode='Cash'"
            cmdX.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateFrom.Value.Date
            cmdX.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateTo.Value.Date.AddDays(1)
            cmdX.CommandTimeout = 0
            rdr = cmdX.ExecuteReader
            If rdr.Read = True Then
                C1 = rdr.GetValue(0)
            Else
                C1 = 0
            End If
            If rdr IsNot Nothing Then
                rdr.Close()
            End If
            If con.State = ConnectionState.Open Then
                con.Close()
            End If


            con = New SqlConnection(cs)
            con.Open()
            cmdX = con.CreateCommand()
            cmdX.CommandText = "SELECT IsNULL(Sum(Change),0) from InvoiceInfo,Invoice_Payment where InvoiceInfo.Inv_ID=Invoice_Payment.InvoiceID and InvoiceDate >=@d1 and InvoiceDate < @d2"
            cmdX.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateFrom.Value.Date
            cmdX.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateTo.Value.Date.AddDays(1)
            cmdX.CommandTimeout = 0
            rdr = cmdX.ExecuteReader
            If rdr.Read = True Then
                b3 = rdr.GetValue(0)
            Else
                b3 = 0
            End If
            If rdr IsNot Nothing Then
                rdr.Close()
            End If
            If con.State = ConnectionState.Open Then
                con.Close()
            End If

            con = New SqlConnection(cs)
            con.Open()
            cmdX = con.CreateCommand()
            ' b4 sums invoice-header discounts over the range and is passed twice below, as p9 and
            ' p10.
            cmdX.CommandText = "SELECT IsNULL(Sum(DiscAmt),0) from InvoiceInfo where InvoiceDate >=@d1 and InvoiceDate < @d2"
            cmdX.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateFrom.Value.Date
            cmdX.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateTo.Value.Date.AddDays(1)
            cmdX.CommandTimeout = 0
            rdr = cmdX.ExecuteReader
            If rdr.Read = True Then
                b4 = rdr.GetValue(0)
            Else
                b4 = 0
            End If
            If rdr IsNot Nothing Then
                rdr.Close()
            End If
            If con.State = ConnectionState.Open Then
                con.Close()
            End If


            Dim dt01 As New DataTable
            Dim dt02 As New DataTable
            Dim dt03 As New DataTable
            Dim dt04 As New DataTable
            Dim dt05 As New DataTable
            Dim dt06 As New DataTable
            Dim dt07 As New DataTable

            ' Fill order matches the Add order below, which fixes the names Table1 to Table7 the
            ' report receives.
            adpX.Fill(dt01)
            adpA.Fill(dt02)
            adpB.Fill(dt03)
            adpC.Fill(dt04)
            adpD.Fill(dt05)
            adpF.Fill(dt06)
            adpG.Fill(dt07)
            ' Closes the connection the seven adapters share. con had already been replaced by the
            ' totals' connections.
            cmdA.Connection.Close()
            ds = New DataSet
            ds.Tables.Add(dt01)
            ds.Tables.Add(dt02)
            ds.Tables.Add(dt03)
            ds.Tables.Add(dt04)
            ds.Tables.Add(dt05)
            ds.Tables.Add(dt06)
            ds.Tables.Add(dt07)
            ds.WriteXmlSchema("POSReportI.xml")

            ' rptRPOS must have subreports at indexes 0 to 5. Each receives the same DataSet as
            ' the main report.
            Dim report As New rptRPOS
            report.Subreports(0).SetDataSource(ds)
            report.Subreports(1).SetDataSource(ds)
            report.Subreports(2).SetDataSource(ds)
            report.Subreports(3).SetDataSource(ds)
            report.Subreports(4).SetDataSource(ds)
            report.Subreports(5).SetDataSource(ds)

            report.SetDataSource(ds)
            report.SetParameterValue("p1", dtpDateFrom.Value.Date)
            report.SetParameterValue("p2", dtpDateTo.Value.Date)
            report.SetParameterValue("SR", b2)
            report.SetParameterValue("p7", b3)
            report.SetParameterValue("p8", b3)
            report.SetParameterValue("p9", b4)
            report.SetParameterValue("p10", b4)
            ' C1 is cash received net of all change. Example: cash of 500 and change of 60 over
            ' the range give C1 = 440.
            report.SetParameterValue("C1", C1 - b3)
            report.SetParameterValue("PM1", PM1)
            report.SetParameterValue("V1", V1)
            report.SetParameterValue("R1", R1)
            ' This viewer gets the whole-day range (To's date plus one day, as its queries end before To). Its email box is cleared before showing.
            frmPOSReport_CRViewerX2.dtpDateFrom.Value = dtpDateFrom.Value.Date
            frmPOSReport_CRViewerX2.dtpDateTo.Value = dtpDateTo.Value.Date.AddDays(1)
            frmPOSReport_CRViewerX2.txtEmailID.Text = ""
            frmPOSReport_CRViewerX2.CrystalReportViewer1.ReportSource = report
            frmPOSReport_CRViewerX2.ShowDialog()
            report.Close()
            report.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
