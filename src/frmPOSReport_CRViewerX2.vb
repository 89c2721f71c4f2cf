' Builds a point-of-sale summary report for the date range picked on the form, and can mail the
' report held by the viewer as a PDF. The print handler first checks that some invoice falls in
' the range. It then fills one DataSet from seven grouped queries and stores seven scalar totals
' in the class fields, and hands both to a Crystal report that it passes to GetPrinterName. The
' mail handler stops when no email settings exist, then exports the viewer's report to pdfFile and
' sends it through the default active SMTP account. Both handlers set a wait cursor that Timer1
' restores on its first tick.
Imports System.Data.SqlClient
Imports CrystalDecisions.Shared

Public Class frmPOSReport_CRViewerX2

    ''' <summary>
    ''' Sum of SalesReturn GrandTotal in the range, passed as report parameter SR. Like the other
    ''' totals, it keeps the previous print's value until the next query overwrites it.
    ''' </summary>
    Dim b2 As Double
    ''' <summary>
    ''' Sum of Change over all invoice payment rows in the range, whatever their mode, later
    ''' subtracted from C1.
    ''' </summary>
    Dim b3 As Double
    ''' <summary>
    ''' Sum of invoice DiscAmt in the range, passed twice as p9 and p10.
    ''' </summary>
    Dim b4 As Double
    ''' <summary>
    ''' Sum of invoice payments whose mode is exactly 'Cash', before change is deducted.
    ''' </summary>
    Dim C1 As Double
    ''' <summary>
    ''' Sum of Payment rows paid 'By Cash'.
    ''' </summary>
    Dim PM1 As Double
    ''' <summary>
    ''' Sum of Voucher GrandTotal paid 'By Cash'.
    ''' </summary>
    Dim V1 As Double
    ''' <summary>
    ''' Sum of CreditCustomerPayment rows paid 'By Cash'.
    ''' </summary>
    Dim R1 As Double
    ''' <summary>
    ''' Built once when the form instance is created, so every send from the same open form writes
    ''' and attaches the same file with the same dd-MM-yyyy_HH-mm-ss stamp, replacing the earlier
    ''' export.
    ''' </summary>
    Dim pdfFile As String = My.Application.Info.DirectoryPath + "\PDF Reports\RetailPOSReport " + Date.Now.ToString("dd-MM-yyyy_HH-mm-ss") + ".Pdf"

    Private Sub btnSendMail_Click(sender As Object, e As EventArgs) Handles btnSendMail.Click
        Try
            ' Only an empty box is rejected; spaces or a malformed address pass through to the
            ' send.
            If txtEmailID.Text = "" Then
                MessageBox.Show("Please enter Email ID", "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                txtEmailID.Focus()
                Return
            Else
                con = New SqlConnection(cs)
                con.Open()
                ' HAVING count(*) <= 0 returns its single row only when EmailSetting is empty, so
                ' rdr.Read is True exactly when no mail account is configured.
                Dim Sql1 = "select count(*) from EmailSetting Having count(*) <=0 "
                cmd = New SqlCommand(Sql1)
                cmd.Connection = con
                rdr = cmd.ExecuteReader
                If rdr.Read Then
                    frmCustomDialog15.ShowDialog()
                    If rdr IsNot Nothing Then
                        rdr.Close()
                    End If
                    con.Close()
                    Return
                End If
                con.Close()

                ' When the connection check returns False, the handler ends without any message.
                If CheckForInternetConnection() = True Then
                    Me.Cursor = Cursors.WaitCursor
                    Timer1.Enabled = True
                    con = New SqlConnection(cs)
                    con.Open()
                    ' Only a row flagged both default and active is used; if none exists, nothing
                    ' is exported or sent and no message is shown.
                    Dim Sql As String = "select RTRIM(Username),RTRIM(Password),RTRIM(SMTPAddress),(Port) from EmailSetting where IsDefault='Yes' and IsActive='Yes'"
                    cmd = New SqlCommand(Sql)
                    cmd.Connection = con
                    Dim rs As SqlDataReader = cmd.ExecuteReader
                    Try
                        If rs.Read Then
                            ' Exports whatever report the viewer currently holds; if ReportSource
                            ' is Nothing the call throws and the outer Catch shows the error.
                            CrystalReportViewer1.ReportSource.ExportToDisk(ExportFormatType.PortableDocFormat, pdfFile)
                            ' Arguments in order: account username as sender, recipient, body,
                            ' attachment path, subject, SMTP host, port, the username again as
                            ' login, and the decrypted stored password.
                            SendMail1(rs.GetValue(0), Me.txtEmailID.Text, "Please find the attachment below", pdfFile, "POS Report", rs.GetValue(2), rs.GetValue(3), rs.GetValue(0), Decrypt(rs.GetValue(1)))
                            If rs IsNot Nothing Then
                                rs.Close()
                            End If
                            MessageBox.Show("Successfully sent", "Mail", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        End If
                    Finally
                        ' Runs even when the export or send throws, so the reader and connection
                        ' are always released; closing the reader a second time after the earlier
                        ' Close has no effect.
                        rs.Close()
                        con.Close()
                    End Try
                End If

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' One-shot: the timer disables itself, so each Enable gives exactly one cursor reset.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Me.Cursor = Cursors.Default
        Timer1.Enabled = False
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        Try

            Me.Cursor = Cursors.WaitCursor
            Timer1.Enabled = True
            con = New SqlConnection(cs)
            con.Open()
            Dim sqlD As String
            ' The range is half-open, from inclusive and to exclusive, and the picker values
            ' include time of day; when From and To hold the same value the range is empty and the
            ' no-record message appears. Only the existence of a row is checked.
            sqlD = "select inv_ID from InvoiceInfo where InvoiceDate >=@d1 and InvoiceDate < @d2"
            Dim cmd1 As New SqlCommand(sqlD)
            cmd1.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateFrom.Value
            cmd1.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateTo.Value
            cmd1.Connection = con
            cmd1.CommandTimeout = 0
            rdr = cmd1.ExecuteReader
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
            Dim Query As String = "SELECT * from Company"
            con = New SqlConnection(cs)
            ' This connection serves all seven adapter commands below. con is reassigned at the
            ' scalar queries, so this connection is closed later through cmdCashiered.Connection.
            con.Open()
            Dim cmdC As New SqlCommand(Query, con)
            cmdC.CommandTimeout = 0
            Dim daC As New SqlDataAdapter(cmdC)
            ' Per-user grand totals reached through opening-cash sessions; the inner joins drop
            ' invoices whose OpenID or user has no match.
            Dim Query3 As String = "SELECT Registration.UserID,Sum(GrandTotal) as [GrandTotal] from Registration,POS_OpeningCash,InvoiceInfo where Registration.UserID=POS_OpeningCash.UserID and InvoiceInfo.OpenID=POS_OpeningCash.OpenID and InvoiceDate >=@d1 and InvoiceDate < @d2 group by Registration.UserID order by 1"

            Dim cmdCashiered As New SqlCommand(Query3, con)
            cmdCashiered.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateFrom.Value
            cmdCashiered.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateTo.Value
            cmdCashiered.CommandTimeout = 0
            Dim daCashiered As New SqlDataAdapter(cmdCashiered)
            ' Amount per category; Product.Category is matched to Category.CategoryName, so
            ' products whose category has no Category row are left out.
            Dim Query1 As String = "SELECT Category,Sum(TotalAmount) as Total from InvoiceInfo INNER JOIN Invoice_Product ON InvoiceInfo.Inv_ID = Invoice_Product.InvoiceID INNER JOIN Product ON Invoice_Product.ProductID = Product.PID INNER JOIN Category ON Product.Category = Category.CategoryName where InvoiceDate >=@d3 and InvoiceDate < @d4 group by Category order by 1"
            Dim cmdSalesByCat As New SqlCommand(Query1, con)
            cmdSalesByCat.Parameters.Add("@d3", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateFrom.Value
            cmdSalesByCat.Parameters.Add("@d4", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateTo.Value
            cmdSalesByCat.CommandTimeout = 0
            Dim daSalesByCat As New SqlDataAdapter(cmdSalesByCat)
            ' The same joins as the query above, summing quantity instead of amount.
            Dim Query2 As String = "SELECT Category,Sum(Qty) as TotalQuantity from InvoiceInfo INNER JOIN Invoice_Product ON InvoiceInfo.Inv_ID = Invoice_Product.InvoiceID INNER JOIN Product ON Invoice_Product.ProductID = Product.PID INNER JOIN Category ON Product.Category = Category.CategoryName where InvoiceDate >=@d5 and InvoiceDate < @d6 group by Category order by 1"
            Dim cmdSoldbyCat As New SqlCommand(Query2, con)
            cmdSoldbyCat.Parameters.Add("@d5", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateFrom.Value
            cmdSoldbyCat.Parameters.Add("@d6", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateTo.Value
            cmdSoldbyCat.CommandTimeout = 0
            Dim daSoldbyCat As New SqlDataAdapter(cmdSoldbyCat)

            ' Per-product totals without the Category join, so products left out of the category
            ' sections still appear here.
            Dim Query4 As String = "SELECT ProductName,Sum(Qty) as [Quantity],Sum(TotalAmount) as [Amount] from InvoiceInfo INNER JOIN Invoice_Product ON InvoiceInfo.Inv_ID = Invoice_Product.InvoiceID INNER JOIN Product ON Invoice_Product.ProductID = Product.PID where InvoiceDate >=@d7 and InvoiceDate < @d8 group by ProductName order by 1"
            Dim cmdSalesByitem As New SqlCommand(Query4, con)
            cmdSalesByitem.Parameters.Add("@d7", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateFrom.Value
            cmdSalesByitem.Parameters.Add("@d8", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateTo.Value
            cmdSalesByitem.CommandTimeout = 0
            Dim daSalesByitem As New SqlDataAdapter(cmdSalesByitem)

            ' An invoice paid with several modes adds to each of those modes.
            Dim Query6 As String = "SELECT PaymentMode,Sum(Amount) as [GrandTotal] from InvoiceInfo,Invoice_Payment where InvoiceInfo.Inv_ID=Invoice_Payment.InvoiceID and InvoiceDate >=@d11 and InvoiceDate < @d12 group by PaymentMode order by 1"
            Dim cmdSalesByPaymode As New SqlCommand(Query6, con)
            cmdSalesByPaymode.Parameters.Add("@d11", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateFrom.Value
            cmdSalesByPaymode.Parameters.Add("@d12", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateTo.Value
            cmdSalesByPaymode.CommandTimeout = 0
            Dim daSalesByPaymode As New SqlDataAdapter(cmdSalesByPaymode)

            Dim Query5 As String = "SELECT TillDetails,Sum(GrandTotal) as [GrandTotal] from POS_OpeningCash,InvoiceInfo where InvoiceInfo.OpenID=POS_OpeningCash.OpenID and InvoiceDate >=@d9 and InvoiceDate < @d10 group by TillDetails order by 1"
            Dim cmdSalesByTill As New SqlCommand(Query5, con)
            cmdSalesByTill.Parameters.Add("@d9", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateFrom.Value
            cmdSalesByTill.Parameters.Add("@d10", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateTo.Value
            cmdSalesByTill.CommandTimeout = 0
            Dim daSalesByTill As New SqlDataAdapter(cmdSalesByTill)

            ' Each scalar total below opens, reads and closes its own connection, leaving the
            ' adapters' connection untouched.
            con = New SqlConnection(cs)
            con.Open()
            cmdC = con.CreateCommand
            ' ISNULL turns an empty sum into 0, so a row always comes back and the Else branch is
            ' only a fallback. GetValue returns Object, which is converted implicitly to Double.
            cmdC.CommandText = "SELECT IsNULL(Sum(GrandTotal),0) from SalesReturn where Date >=@d1 and Date < @d2"
            cmdC.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateFrom.Value
            cmdC.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateTo.Value
            cmdC.CommandTimeout = 0
            rdr = cmdC.ExecuteReader
            If rdr.Read Then
                b2 = rdr.GetValue(0)
            Else
                b2 = 0.0
            End If
            If rdr IsNot Nothing Then
                rdr.Close()
            End If
            If con.State = ConnectionState.Open Then
                con.Close()
            End If

            con = New SqlConnection(cs)
            con.Open()
            cmdC = con.CreateCommand
            ' Voucher, Payment and CreditCustomerPayment filter on 'By Cash', while the invoice
            ' payment query below filters on 'Cash'; the literals must match the stored values
            ' exactly.
            cmdC.CommandText = "SELECT IsNULL(Sum(GrandTotal),0) from Voucher where Date >=@d1 and Date < @d2 and PaymentMode='By Cash'"
            cmdC.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateFrom.Value
            cmdC.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateTo.Value
            cmdC.CommandTimeout = 0
            rdr = cmdC.ExecuteReader
            If rdr.Read Then
                V1 = rdr.GetValue(0)
            Else
                V1 = 0.0
            End If
            If rdr IsNot Nothing Then
                rdr.Close()
            End If
            If con.State = ConnectionState.Open Then
                con.Close()
            End If

            con = New SqlConnection(cs)
            con.Open()
            cmdC = con.CreateCommand
            cmdC.CommandText = "SELECT IsNULL(Sum(Amount),0) from Payment where Date >=@d1 and Date < @d2 and PaymentMode='By Cash'"
            cmdC.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateFrom.Value
            cmdC.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateTo.Value
            cmdC.CommandTimeout = 0
            rdr = cmdC.ExecuteReader
            If rdr.Read Then
                PM1 = rdr.GetValue(0)
            Else
                PM1 = 0.0
            End If
            If rdr IsNot Nothing Then
                rdr.Close()
            End If
            If con.State = ConnectionState.Open Then
                con.Close()
            End If

            con = New SqlConnection(cs)
            con.Open()
            cmdC = con.CreateCommand
            cmdC.CommandText = "SELECT IsNULL(Sum(Amount),0) from CreditCustomerPayment where Date >=@d1 and Date < @d2 and PaymentMode='By Cash'"
            cmdC.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateFrom.Value
            cmdC.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateTo.Value
            cmdC.CommandTimeout = 0
            rdr = cmdC.ExecuteReader
            If rdr.Read Then
                R1 = rdr.GetValue(0)
            Else
                R1 = 0.0
            End If
            If rdr IsNot Nothing Then
                rdr.Close()
            End If
            If con.State = ConnectionState.Open Then
                con.Close()
            End If

            con = New SqlConnection(cs)
            con.Open()
            cmdC = con.CreateCommand
            cmdC.CommandText = "SELECT IsNULL(Sum(Amount),0) from InvoiceInfo,Invoice_Payment where InvoiceInfo.Inv_ID=Invoice_Payment.InvoiceID and InvoiceDate >=@d1 and InvoiceDate < @d2 and PaymentMode='Cash'"
            cmdC.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateFrom.Value
            cmdC.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateTo.Value
            cmdC.CommandTimeout = 0
            rdr = cmdC.ExecuteReader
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

            con = New SqlConnection(cs)
            con.Open()
            cmdC = con.CreateCommand
            ' Change is summed over every payment row in the range, not only cash rows.
            cmdC.CommandText = "SELECT IsNULL(Sum(Change),0) from InvoiceInfo,Invoice_Payment where InvoiceInfo.Inv_ID=Invoice_Payment.InvoiceID and InvoiceDate >=@d1 and InvoiceDate < @d2"
            cmdC.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateFrom.Value
            cmdC.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateTo.Value
            cmdC.CommandTimeout = 0
            rdr = cmdC.ExecuteReader
            If rdr.Read Then
                b3 = rdr.GetValue(0)
            Else
                b3 = 0.0
            End If
            If rdr IsNot Nothing Then
                rdr.Close()
            End If
            If con.State = ConnectionState.Open Then
                con.Close()
            End If

            con = New SqlConnection(cs)
            con.Open()
            cmdC = con.CreateCommand
            cmdC.CommandText = "SELECT IsNULL(Sum(DiscAmt),0) from InvoiceInfo where InvoiceDate >=@d1 and InvoiceDate < @d2"
            cmdC.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateFrom.Value
            cmdC.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = dtpDateTo.Value
            cmdC.CommandTimeout = 0
            rdr = cmdC.ExecuteReader
            If rdr.Read Then
                b4 = rdr.GetValue(0)
            Else
                b4 = 0.0
            End If
            If rdr IsNot Nothing Then
                rdr.Close()
            End If
            If con.State = ConnectionState.Open Then
                con.Close()
            End If

            Dim dtCompany As New DataTable
            Dim dtCashiered As New DataTable
            Dim dtSalesByCat As New DataTable
            Dim dtSoldbyCat As New DataTable
            Dim dtSalesByitem As New DataTable
            Dim dtSalesByPaymode As New DataTable
            Dim dtSalesByTill As New DataTable

            ' The adapters reuse the already open first connection and leave it open, so all seven
            ' fills run on it in this order.
            daC.Fill(dtCompany)
            daCashiered.Fill(dtCashiered)
            daSalesByCat.Fill(dtSalesByCat)
            daSoldbyCat.Fill(dtSoldbyCat)
            daSalesByitem.Fill(dtSalesByitem)
            daSalesByPaymode.Fill(dtSalesByPaymode)
            daSalesByTill.Fill(dtSalesByTill)
            ' Closes the first connection, which is no longer reachable through con.
            cmdCashiered.Connection.Close()


            Dim ds As New DataSet
            ' Tables with no name receive default names Table1 to Table7 in add order, so
            ' reordering these lines changes which name each result carries.
            ds.Tables.Add(dtCompany)
            ds.Tables.Add(dtCashiered)
            ds.Tables.Add(dtSalesByCat)
            ds.Tables.Add(dtSoldbyCat)
            ds.Tables.Add(dtSalesByitem)
            ds.Tables.Add(dtSalesByPaymode)
            ds.Tables.Add(dtSalesByTill)
            ' The schema file is written to the current working directory and overwritten on every
            ' print.
            ds.WriteXmlSchema("POSReportI.xml")

            Dim RP As New rptRPOSX3
            ' All six subreports, indexes 0 to 5, receive the whole DataSet; an index beyond the
            ' report's subreport count throws.
            RP.Subreports(0).SetDataSource(ds)
            RP.Subreports(1).SetDataSource(ds)
            RP.Subreports(2).SetDataSource(ds)
            RP.Subreports(3).SetDataSource(ds)
            RP.Subreports(4).SetDataSource(ds)
            RP.Subreports(5).SetDataSource(ds)
            RP.SetDataSource(ds)
            RP.SetParameterValue("p1", dtpDateFrom.Value)
            RP.SetParameterValue("p2", dtpDateTo.Value)
            RP.SetParameterValue("SR", b2)
            ' p7 and p8 both get the change total, and p9 and p10 both get the discount total.
            RP.SetParameterValue("p7", b3)
            RP.SetParameterValue("p8", b3)
            RP.SetParameterValue("p9", b4)
            RP.SetParameterValue("p10", b4)
            ' Cash received minus change handed back: for example C1 of 500 with b3 of 20 passes
            ' 480.
            RP.SetParameterValue("C1", C1 - b3)
            RP.SetParameterValue("PM1", PM1)
            RP.SetParameterValue("V1", V1)
            RP.SetParameterValue("R1", R1)
            ' Receives this machine's host name and the filled report. RP is closed and disposed
            ' right after, so any work on the report must finish within this call.
            GetPrinterName(System.Net.Dns.GetHostName, RP)
            RP.Close()
            RP.Dispose()
        Catch ex As Exception
            ' Any failure in the steps above lands here. The wait cursor stays until Timer1 ticks,
            ' since the timer was enabled at the start.
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
