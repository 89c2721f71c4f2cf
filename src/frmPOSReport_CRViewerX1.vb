' Builds a point-of-sale summary report for a chosen date range and can email a PDF export of the
' report shown in the viewer. The print handler first checks that invoices exist in the range,
' then prepares six adapter queries for company details and sales grouped by user, category
' (amount and quantity), payment mode and till. It then runs seven single-value totals into the
' class fields. It loads the grouped tables into one DataSet for the main report and its
' subreports, and passes the totals as report parameters. The send handler reads the default
' active email setting and attaches the PDF, and Timer1 restores the cursor both handlers set to
' waiting.
Imports System.Data.SqlClient
Public Class frmPOSReport_CRViewerX1
    ''' <summary>
    ''' These Double fields hold the scalar totals computed in btnPrint_Click, each filled from its
    ''' own query and read back only when the report parameters are set. The values persist between
    ''' clicks but are overwritten on every run that passes the empty-range check.
    ''' </summary>
    Private b2 As Double
    Private b3 As Double
    Private b4 As Double
    Private C1 As Double
    Private PM1 As Double
    Private V1 As Double
    Private R1 As Double
    ''' <summary>
    ''' The timestamped path is built once, when the form instance is created, so every send from
    ''' the same form exports to and attaches the same file name.
    ''' </summary>
    Private pdfFile As String = My.Application.Info.DirectoryPath + "\PDF Reports\" + "RetailPOSReport " + System.DateTime.Now.ToString("dd-MM-yyyy_HH-mm-ss") + ".Pdf"
    Private Sub btnSendMail_Click(sender As Object, e As EventArgs) Handles btnSendMail.Click
        Try
            If txtEmailID.Text = "" Then
                MessageBox.Show("Please enter Email ID", "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                txtEmailID.Focus()
                Exit Sub
            End If
            con = New SqlConnection(cs)
            con.Open()
            Dim str As String
            ' The HAVING clause keeps the single aggregate row only when the count is zero, so
            ' Read returns True exactly when EmailSetting has no rows at all.
            str = "select count(*) from EmailSetting Having count(*) <=0"
            cmd = New SqlCommand(str)
            cmd.Connection = con
            rdr = cmd.ExecuteReader
            If rdr.Read Then
                frmCustomDialog15.ShowDialog()
                If rdr IsNot Nothing Then
                    rdr.Close()
                End If
                con.Close()
                Exit Sub
            End If
            ' The connection is closed before going on to send.
            con.Close()
            ' Sending goes ahead only when the connectivity check passes; otherwise the handler
            ' ends with no message.
            Dim a As Boolean = CheckForInternetConnection()
            If a = True Then
                Me.Cursor = Cursors.WaitCursor
                ' The wait cursor stays until the next Timer1 tick resets it, independent of how
                ' long the send takes.
                Timer1.Enabled = True
                con = New SqlConnection(cs)
                con.Open()
                Dim str3 As String
                ' Only a row flagged both default and active is used. Columns come back in the
                ' order username, password, SMTP address, port, and the indexes passed to
                ' SendMail1 depend on that order.
                str3 = "select RTRIM(Username),RTRIM(Password),RTRIM(SMTPAddress),(Port) from EmailSetting where IsDefault='Yes' and IsActive='Yes'"
                cmd = New SqlCommand(str3)
                cmd.Connection = con
                Dim rdr1 As SqlDataReader
                rdr1 = cmd.ExecuteReader

                ' If no default active setting exists, nothing is exported or sent and no message
                ' is shown.
                If rdr1.Read Then
                    ' This exports whatever report the viewer currently holds, overwriting the
                    ' file at pdfFile if a previous send from this form already wrote it.
                    CrystalReportViewer1.ReportSource.ExportToDisk(CrystalDecisions.Shared.ExportFormatType.PortableDocFormat, pdfFile)
                    ' The stored username is used as both the sender address and the login, the
                    ' SMTP address and port come from columns 2 and 3, and the password column is
                    ' passed through Decrypt before use.
                    Call SendMail1(rdr1.GetValue(0), txtEmailID.Text, "Please find the attachment below", pdfFile, "POS Report", rdr1.GetValue(2), rdr1.GetValue(3), rdr1.GetValue(0), Decrypt(rdr1.GetValue(1)))
                    If rdr1 IsNot Nothing Then
                        rdr1.Close()
                    End If
                    MessageBox.Show("Successfully sent", "Mail", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
                rdr1.Close()
                con.Close()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Tick undoes the wait cursor set by either button and disables the timer, so it fires once
    ''' per click.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Me.Cursor = Cursors.Default
        Timer1.Enabled = False
    End Sub
    ''' <summary>
    ''' All queries share a half-open range: from the start of the From day up to, but not
    ''' including, the start of the day after the To day. Picking day 3 to day 5 therefore covers
    ''' every time on day 5, up to midnight before day 6.
    ''' </summary>
    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            Timer1.Enabled = True
            con = New SqlConnection(cs)
            con.Open()
            Dim str1 As String = "select Inv_ID from InvoiceInfo where InvoiceDate >=@d1 and InvoiceDate < @d2"
            Dim cmd1 As SqlCommand = New SqlCommand(str1)
            cmd1.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateFrom.Value.Date
            cmd1.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateTo.Value.Date.AddDays(1)
            cmd1.Connection = con
            ' A CommandTimeout of zero lets the query run with no time limit.
            cmd1.CommandTimeout = 0
            rdr = cmd1.ExecuteReader
            ' Only the existence of one matching invoice is checked; when there is none, the
            ' handler stops before any report work.
            If Not rdr.Read Then
                MessageBox.Show("Sorry..No record found between selected dates", "", MessageBoxButtons.OK, MessageBoxIcon.Information)
                If rdr IsNot Nothing Then
                    rdr.Close()
                End If
                con.Close()
                Exit Sub
            End If
            rdr.Close()
            con.Close()
            con = New SqlConnection(cs)
            con.Open()
            Dim cmd21 As SqlCommand
            ' The adapters below are only configured here; no query runs until the Fill calls
            ' further down.
            cmd21 = New SqlCommand("SELECT * from Company", con)
            cmd21.CommandTimeout = 0
            Dim da21 As New System.Data.SqlClient.SqlDataAdapter(cmd21)

            Dim cmd2 As SqlCommand
            ' Grand totals are summed per user by linking each invoice to its opening-cash session
            ' and that session to the user.
            cmd2 = New SqlCommand("SELECT Registration.UserID,Sum(GrandTotal) as [GrandTotal] from Registration,POS_OpeningCash,InvoiceInfo where Registration.UserID=POS_OpeningCash.UserID and InvoiceInfo.OpenID=POS_OpeningCash.OpenID and InvoiceDate >=@d1 and InvoiceDate < @d2 group by Registration.UserID order by 1", con)
            cmd2.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateFrom.Value.Date
            cmd2.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateTo.Value.Date.AddDays(1)
            cmd2.CommandTimeout = 0
            Dim da2 As New System.Data.SqlClient.SqlDataAdapter(cmd2)

            Dim cmd3 As SqlCommand
            ' Line amounts are summed per category by joining invoice lines to products and
            ' matching the product's category text to the category name.
            cmd3 = New SqlCommand("SELECT Category,Sum(TotalAmount) as Total from InvoiceInfo INNER JOIN Invoice_Product ON InvoiceInfo.Inv_ID = Invoice_Product.InvoiceID INNER JOIN Product ON Invoice_Product.ProductID = Product.PID INNER JOIN Category ON Product.Category = Category.CategoryName where InvoiceDate >=@d3 and InvoiceDate < @d4 group by Category order by 1", con)
            cmd3.Parameters.Add("@d3", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateFrom.Value.Date
            cmd3.Parameters.Add("@d4", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateTo.Value.Date.AddDays(1)
            cmd3.CommandTimeout = 0
            Dim da3 As New System.Data.SqlClient.SqlDataAdapter(cmd3)

            Dim cmd4 As SqlCommand
            ' Same joins as the category amount query, summing quantity instead, so the two tables
            ' list the same categories in the same order.
            cmd4 = New SqlCommand("SELECT Category,Sum(Qty) as TotalQuantity from InvoiceInfo INNER JOIN Invoice_Product ON InvoiceInfo.Inv_ID = Invoice_Product.InvoiceID INNER JOIN Product ON Invoice_Product.ProductID = Product.PID INNER JOIN Category ON Product.Category = Category.CategoryName where InvoiceDate >=@d5 and InvoiceDate < @d6 group by Category order by 1", con)
            cmd4.Parameters.Add("@d5", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateFrom.Value.Date
            cmd4.Parameters.Add("@d6", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateTo.Value.Date.AddDays(1)
            cmd4.CommandTimeout = 0
            Dim da4 As New System.Data.SqlClient.SqlDataAdapter(cmd4)

            Dim cmd11 As SqlCommand
            cmd11 = New SqlCommand("SELECT PaymentMode,Sum(Amount) as [GrandTotal] from InvoiceInfo,Invoice_Payment where InvoiceInfo.Inv_ID=Invoice_Payment.InvoiceID and InvoiceDate >=@d11 and InvoiceDate < @d12 group by PaymentMode order by 1", con)
            cmd11.Parameters.Add("@d11", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateFrom.Value.Date
            cmd11.Parameters.Add("@d12", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateTo.Value.Date.AddDays(1)
            cmd11.CommandTimeout = 0
            Dim da11 As New System.Data.SqlClient.SqlDataAdapter(cmd11)

            Dim cmd12 As SqlCommand
            ' Grand totals are grouped by the till recorded on each invoice's opening-cash
            ' session.
            cmd12 = New SqlCommand("SELECT TillDetails,Sum(GrandTotal) as [GrandTotal] from POS_OpeningCash,InvoiceInfo where InvoiceInfo.OpenID=POS_OpeningCash.OpenID and InvoiceDate >=@d9 and InvoiceDate < @d10 group by TillDetails order by 1", con)
            cmd12.Parameters.Add("@d9", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateFrom.Value.Date
            cmd12.Parameters.Add("@d10", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateTo.Value.Date.AddDays(1)
            cmd12.CommandTimeout = 0
            Dim da12 As New System.Data.SqlClient.SqlDataAdapter(cmd12)

            Dim cmd13 As SqlCommand
            ' Closing and replacing con leaves the adapters built above holding the old, now
            ' closed connection object. SqlDataAdapter.Fill opens a closed connection itself and
            ' closes it again, so the later Fill calls still work.
            con.Close()
            con = New SqlConnection(cs)
            con.Open()
            cmd13 = con.CreateCommand()
            ' IsNULL makes the sum return 0 instead of NULL when no return falls in the range, so
            ' the Else branch only matters if no row comes back. The value converts implicitly to
            ' Double.
            cmd13.CommandText = "SELECT IsNULL(Sum(GrandTotal),0) from SalesReturn where Date >=@d1 and Date < @d2"
            cmd13.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateFrom.Value.Date
            cmd13.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateTo.Value.Date.AddDays(1)
            cmd13.CommandTimeout = 0
            rdr = cmd13.ExecuteReader
            If rdr.Read Then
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
            cmd13 = con.CreateCommand()
            ' Only vouchers whose payment mode is exactly 'By Cash' are summed; other modes are
            ' excluded from V1.
            cmd13.CommandText = "SELECT IsNULL(Sum(GrandTotal),0) from Voucher where Date >=@d1 and Date < @d2 and PaymentMode='By Cash'"
            cmd13.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateFrom.Value.Date
            cmd13.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateTo.Value.Date.AddDays(1)
            cmd13.CommandTimeout = 0
            rdr = cmd13.ExecuteReader
            If rdr.Read Then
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
            cmd13 = con.CreateCommand()
            ' Cash payments in the range are summed into PM1 with the same 'By Cash' filter.
            cmd13.CommandText = "SELECT IsNULL(Sum(Amount),0) from Payment where Date >=@d1 and Date < @d2 and PaymentMode='By Cash'"
            cmd13.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateFrom.Value.Date
            cmd13.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateTo.Value.Date.AddDays(1)
            cmd13.CommandTimeout = 0
            rdr = cmd13.ExecuteReader
            If rdr.Read Then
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
            cmd13 = con.CreateCommand()
            ' Cash receipts from credit customers in the range are summed into R1.
            cmd13.CommandText = "SELECT IsNULL(Sum(Amount),0) from CreditCustomerPayment where Date >=@d1 and Date < @d2 and PaymentMode='By Cash'"
            cmd13.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateFrom.Value.Date
            cmd13.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateTo.Value.Date.AddDays(1)
            cmd13.CommandTimeout = 0
            rdr = cmd13.ExecuteReader
            If rdr.Read Then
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
            cmd13 = con.CreateCommand()
            ' This filter matches the invoice payment mode 'Cash', a different literal from the
            ' 'By Cash' used in the three queries above.
            cmd13.CommandText = "SELECT IsNULL(Sum(Amount),0) from InvoiceInfo,Invoice_Payment where InvoiceInfo.Inv_ID=Invoice_Payment.InvoiceID and InvoiceDate >=@d1 and InvoiceDate < @d2 and PaymentMode='Cash'"
            cmd13.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateFrom.Value.Date
            cmd13.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateTo.Value.Date.AddDays(1)
            cmd13.CommandTimeout = 0
            rdr = cmd13.ExecuteReader
            If rdr.Read Then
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
            cmd13 = con.CreateCommand()
            ' Change is summed across all payment rows in the range regardless of mode. It is
            ' later subtracted from the cash total.
            cmd13.CommandText = "SELECT IsNULL(Sum(Change),0) from InvoiceInfo,Invoice_Payment where InvoiceInfo.Inv_ID=Invoice_Payment.InvoiceID and InvoiceDate >=@d1 and InvoiceDate < @d2"
            cmd13.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateFrom.Value.Date
            cmd13.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateTo.Value.Date.AddDays(1)
            cmd13.CommandTimeout = 0
            rdr = cmd13.ExecuteReader
            If rdr.Read Then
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
            cmd13 = con.CreateCommand()
            ' Invoice-level discounts in the range are summed into b4.
            cmd13.CommandText = "SELECT IsNULL(Sum(DiscAmt),0) from InvoiceInfo where InvoiceDate >=@d1 and InvoiceDate < @d2"
            cmd13.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateFrom.Value.Date
            cmd13.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateTo.Value.Date.AddDays(1)
            cmd13.CommandTimeout = 0
            rdr = cmd13.ExecuteReader
            If rdr.Read Then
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

            Dim dt21 As DataTable = New DataTable
            Dim dt2 As DataTable = New DataTable
            Dim dt3 As DataTable = New DataTable
            Dim dt4 As DataTable = New DataTable
            Dim dt11 As DataTable = New DataTable
            Dim dt12 As DataTable = New DataTable

            ' Each Fill runs its query against the date parameters set earlier.
            da21.Fill(dt21)
            da2.Fill(dt2)
            da3.Fill(dt3)
            da4.Fill(dt4)
            da11.Fill(dt11)
            da12.Fill(dt12)

            ' Tables receive default names in the order they are added, so reordering the Add
            ' calls changes which data each report table receives.
            Dim DS As New DataSet
            DS.Tables.Add(dt21)
            DS.Tables.Add(dt2)
            DS.Tables.Add(dt3)
            DS.Tables.Add(dt4)
            DS.Tables.Add(dt11)
            DS.Tables.Add(dt12)
            ' The schema file is rewritten on every run, at a relative path resolved against the
            ' process's current directory.
            DS.WriteXmlSchema("POSReportWI.xml")
            Dim rptDoc As New rptRPOSX2

            ' The main report and five subreports are all given the same DataSet, so each picks
            ' the tables it binds to from the one set.
            rptDoc.Subreports(0).SetDataSource(DS)
            rptDoc.Subreports(1).SetDataSource(DS)
            rptDoc.Subreports(2).SetDataSource(DS)
            rptDoc.Subreports(3).SetDataSource(DS)
            rptDoc.Subreports(4).SetDataSource(DS)
            rptDoc.SetDataSource(DS)

            ' p1 and p2 carry the dates as picked, not the exclusive end date used in the queries.
            rptDoc.SetParameterValue("p1", dtpDateFrom.Value.Date)
            rptDoc.SetParameterValue("p2", dtpDateTo.Value.Date)
            rptDoc.SetParameterValue("SR", b2)
            rptDoc.SetParameterValue("p7", b3)
            rptDoc.SetParameterValue("p9", b4)

            ' Net cash is cash payments minus change given; for example cash payments of 500 and
            ' change of 20 give 480.
            rptDoc.SetParameterValue("C1", C1 - b3)
            rptDoc.SetParameterValue("PM1", PM1)
            rptDoc.SetParameterValue("V1", V1)
            rptDoc.SetParameterValue("R1", R1)

            ' The host name and the filled report are handed to GetPrinterName, which must finish
            ' using rptDoc before it returns.
            GetPrinterName(System.Net.Dns.GetHostName, rptDoc)
            ' The document is closed and disposed right after the call, so it is not reused on
            ' later clicks.
            rptDoc.Close()
            rptDoc.Dispose()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
