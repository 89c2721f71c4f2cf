Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports RetailPOS

' The POS Report screen, opened from frmMainMenu, and the reports, viewers, charts and ledgers it opens.
Public Class POSReportTests
    Implements IDisposable

    ''' <summary>
    ''' Today's date in the form the report text uses, for matching whole lines.
    ''' </summary>
    Private ReadOnly Day As String = Today.ToString("yyyy-MM-dd")

    ''' <summary>
    ''' xUnit builds a new instance for each test, so this seeding runs before every test and
    ''' Dispose after it.
    ''' </summary>
    Public Sub New()
        Db.Fresh()
        Dialogs.Reset()
        ' Two invoices today: INV-1 at 10:00 (2 Cola at 50, cash 120, change 20, discount 5) and
        ' INV-2 at 14:00 (1 Cola at 60, credit card); a purchase of 10 Cola (500, of which 120 earlier dues).
        Db.Exec("insert into Category (CategoryName) values ('Drinks')")
        Db.Exec("insert into Product (PID, ProductCode, ProductName, Category) values (1, 'P1', 'Cola', 'Drinks')")
        ' Both invoices point to this opening-cash row through OpenID, and that is how "Till 1"
        ' reaches the reports.
        Db.Exec("insert into POS_OpeningCash (OpenID, TillDetails, UserID, OpeningDate) values (1, 'Till 1', 'admin', @p0)", Today)
        Db.Exec("insert into InvoiceInfo (Inv_ID, InvoiceNo, InvoiceDate, OpenID, DiscAmt, GrandTotal, Change) values (1, 'INV-1', @p0, 1, 5, 100, 20), (2, 'INV-2', @p1, 1, 0, 60, 0)", Today.AddHours(10), Today.AddHours(14))
        Db.Exec("insert into Invoice_Product (InvoiceID, ProductID, Barcode, SalesRate, Qty, TotalAmount, PurchaseRate, Discount, VAT, Margin) values (1, 1, '111', 50, 2, 100, 30, 0, 0, 40), (2, 1, '111', 60, 1, 60, 30, 0, 0, 30)")
        Db.Exec("insert into Invoice_Payment (InvoiceID, PaymentMode, Amount) values (1, 'Cash', 120), (2, 'Credit Card', 60)")
        ' PreviousDue 120 plus SubTotal 380 makes the 500 total, and only the 380 is stock bought
        ' today.
        Db.Exec("insert into Purchase (ST_ID, InvoiceNo, Date, PurchaseType, Supplier_ID, SubTotal, DiscountPer, Discount, PreviousDue, FreightCharges, OtherCharges, Total, RoundOff, GrandTotal, TotalPayment, PaymentDue) values (1, 'PU-1', @p0, 'Cash', 1, 380, 0, 0, 120, 0, 0, 500, 0, 500, 500, 0)", Today.AddHours(9))
        Db.Exec("insert into Purchase_Join (PurchaseID, ProductID, Qty, Price, TotalAmount, Warehouse_Store) values (1, 1, 10, 38, 380, 'Store')")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Forms.frmPOSReport.Close()
        Forms.frmMainMenu.Close()
        ' The modal screens are only hidden when closed; setting a default instance to Nothing disposes it.
        Forms.frmReport = Nothing
        Forms.frmPOSReport_CRViewerX1 = Nothing
        Forms.frmPOSReport_CRViewerX2 = Nothing
        Forms.frmBestSellingItems_Chart = Nothing
        Forms.frmPOSRecord2 = Nothing
        Forms.frmProductsLedger = Nothing
        Forms.frmCustomDialog15 = Nothing
    End Sub

    Private Sub SignInAndOpen(user As String, password As String)
        SignIn(user, password)
        Forms.frmMainMenu.btnPOSReport.PerformClick()
    End Sub

    ' Clicks the button; when the modal T opens, runs act on it, reads what it shows, and closes it.
    Private Function Shown(Of T As Form)(button As Button, read As Func(Of T, Object), Optional act As Action(Of T) = Nothing) As String
        ' Stays Nothing if the dialog never opens.
        Dim text As String = Nothing
        ' BeginInvoke posts the work, so it runs once the modal's message loop is pumping.
        ' PerformClick returns only after f.Close ends the modal, so text is set by then.
        Dialogs.Handle(Of T)(Sub(f) f.BeginInvoke(Sub()
                                                      If act IsNot Nothing Then act(f)
                                                      text = read(f).ToString()
                                                      f.Close()
                                                  End Sub))
        button.PerformClick()
        Return text
    End Function

    Private Function Report(button As Button) As String
        ' The viewer's report source renders as text: the report name, then one "name = value"
        ' line per parameter, then tab-separated rows.
        Return Shown(Of frmReport)(button, Function(f) f.CrystalReportViewer1.ReportSource)
    End Function

    <Fact>
    Public Sub InvoiceListReportHasTheRangesInvoicesAndDates()
        SignInAndOpen("admin", "admin")
        Dim text = Report(Forms.frmPOSReport.btnViewReport2)
        ' By default the invoice list covers today only, so both range parameters are today at
        ' midnight.
        Assert.StartsWith("rptSales" & vbCrLf & "p1 = " & Day & " 00:00:00" & vbCrLf & "p2 = " & Day & " 00:00:00", text)
        Assert.Contains(vbTab & "INV-1" & vbTab & Day & " 10:00:00" & vbTab & "100", text)
        Assert.Contains(vbTab & "INV-2" & vbTab & Day & " 14:00:00" & vbTab & "60", text)
        Assert.Contains("Till 1", text)
    End Sub

    <Fact>
    Public Sub SummaryWithoutItemsShowsInViewerX1WithCashNetOfChange()
        SignInAndOpen("admin", "admin")
        Dim text = Shown(Of frmPOSReport_CRViewerX1)(Forms.frmPOSReport.btnViewReportX1, Function(f) f.CrystalReportViewer1.ReportSource)
        Assert.StartsWith("rptRPOSX1", text)
        ' p7 is INV-1's change of 20 and p9 its discount of 5. C1 is cash net of change: 120 paid
        ' - 20 = 100.
        Assert.Contains("p7 = 20" & vbCrLf & "p9 = 5" & vbCrLf & "C1 = 100", text)
        Assert.Contains("Subreport5", text)
        Assert.DoesNotContain("Cola", text)
    End Sub

    <Fact>
    Public Sub SummaryByExactTimesShowsInViewerX2()
        SignInAndOpen("admin", "admin")
        ' The 9:00 to 11:00 window holds INV-1 only, so the report shows 2 Cola for 100 and leaves
        ' out INV-2's card payment.
        Forms.frmPOSReport.DateTimePicker2.Value = Today.AddHours(9)
        Forms.frmPOSReport.DateTimePicker1.Value = Today.AddHours(11)
        Dim text = Shown(Of frmPOSReport_CRViewerX2)(Forms.frmPOSReport.btnViewReport1, Function(f) f.CrystalReportViewer1.ReportSource)
        Assert.StartsWith("rptRPOSX3" & vbCrLf & "p1 = " & Day & " 09:00:00" & vbCrLf & "p2 = " & Day & " 11:00:00", text)
        Assert.Contains("Cola" & vbTab & "2" & vbTab & "100", text)
        Assert.Contains("Subreport6", text)
        Assert.DoesNotContain("Credit Card", text)
    End Sub

    <Fact>
    Public Sub SummaryWithSoldItemsShowsInViewerX2ForWholeDaysAndPrintsThem()
        Dim file = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Printer", "Default.txt")
        If IO.File.Exists(file) Then IO.File.Delete(file)
        SignInAndOpen("admin", "admin")
        ' Button2 takes whole days: 2 + 1 = 3 Cola for 100 + 60 = 160. Printing from the viewer
        ' writes the rptRPOSX3 report to the default printer's file.
        Dim text = Shown(Of frmPOSReport_CRViewerX2)(Forms.frmPOSReport.Button2, Function(f) f.CrystalReportViewer1.ReportSource, Sub(f) f.btnPrint.PerformClick())
        Assert.StartsWith("rptRPOS" & vbCrLf & "p1 = " & Day & " 00:00:00", text)
        Assert.Contains("Cola" & vbTab & "3" & vbTab & "160", text)
        Dim printed = IO.File.ReadAllText(file)
        Assert.StartsWith("rptRPOSX3" & vbCrLf & "p1 = " & Day & " 00:00:00", printed)
        Assert.Contains("Cola" & vbTab & "3" & vbTab & "160", printed)
    End Sub

    <Fact>
    Public Sub ProductSalesSummaryGroupsByRateWithInvoiceDiscount()
        SignInAndOpen("admin", "admin")
        Dim text = Report(Forms.frmPOSReport.btnViewReport3)
        Assert.StartsWith("rptSales1", text)
        ' X1 carries INV-1's discount of 5. Cola appears on two lines, one per sales rate (50 and
        ' 60).
        Assert.Contains("X1 = 5", text)
        Assert.Contains("Drinks" & vbTab & "Cola" & vbTab & "111" & vbTab & "1" & vbTab & "2", text)
        Assert.Contains("Drinks" & vbTab & "Cola" & vbTab & "111" & vbTab & "1" & vbTab & "1", text)
    End Sub

    <Fact>
    Public Sub PaymentModeLedgersListOnlyTheirModeAndCashAddsChange()
        SignInAndOpen("admin", "admin")
        Dim card = Report(Forms.frmPOSReport.btnCCSL)
        Assert.StartsWith("rptSalesByPaymentMode" & vbCrLf, card)
        ' Each ledger's title goes in p3, and the card ledger lists only INV-2, the invoice paid
        ' by card.
        Assert.Contains("p3 = Credit Card Sales Ledger", card)
        Assert.Contains("INV-2", card)
        Assert.DoesNotContain("INV-1", card)

        Dim cash = Report(Forms.frmPOSReport.btnCSL)
        Assert.StartsWith("rptSalesByPaymentModeByCash", cash)
        ' The cash ledger uses its own report and adds p4, INV-1's change of 20.
        Assert.Contains("p3 = Cash Sales Ledger" & vbCrLf & "p4 = 20", cash)
        Assert.Contains("INV-1", cash)
        Assert.DoesNotContain("INV-2", cash)
    End Sub

    <Fact>
    Public Sub SalesHistoryHasADayLineForSalesAndOneForPurchases()
        SignInAndOpen("admin", "admin")
        Dim text = Report(Forms.frmPOSReport.btnSalesHistory)
        Assert.StartsWith("rptSalesHistory", text)
        ' Only lines dated today are kept: one for sales and one for purchases.
        Dim lines = text.Split({vbCrLf}, StringSplitOptions.None).Where(Function(l) l.StartsWith(Day)).ToList()
        Assert.Equal(2, lines.Count)
        ' The sales line sums the two invoices (100 + 60 = 160), and the purchase line holds only
        ' 380, the SubTotal, not the 500 total.
        Assert.Contains(lines, Function(l) l.Split(vbTab).Skip(1).Select(Function(v) Val(v)).SequenceEqual({160.0, 2, 5, 0, 0, 60, 0}))
        Assert.Contains(lines, Function(l) l.Split(vbTab).Skip(1).Select(Function(v) Val(v)).SequenceEqual({0.0, 0, 0, 0, 0, 0, 380}))
    End Sub

    <Fact>
    Public Sub BestSellingItemsChartHasAPointPerProduct()
        SignInAndOpen("admin", "admin")
        Dim points = Shown(Of frmBestSellingItems_Chart)(Forms.frmPOSReport.btnBestSellingItems,
            Function(f) String.Join(";", f.Chart1.Series("Items").Points.Select(Function(p) p.AxisLabel & "=" & p.YValues(0))))
        ' One point per product, valued by units sold: 2 + 1 = 3.
        Assert.Equal("Cola=3", points)
    End Sub

    <Fact>
    Public Sub LedgersListSoldItemsAndProductQuantitiesInAndOut()
        SignInAndOpen("admin", "admin")
        Dim sold = Shown(Of frmPOSRecord2)(Forms.frmPOSReport.btnSalesItemLedger,
            Function(f) String.Join(";", f.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(0).Value & "," & r.Cells(2).Value & "," & r.Cells(5).Value)),
            Sub(f) f.btnGetData.PerformClick())
        ' Both ledgers load rows only after GetData. The sales ledger has one row per invoice
        ' line: invoice, product and quantity.
        Assert.Equal("INV-1,Cola,2;INV-2,Cola,1", sold)

        Dim stock = Shown(Of frmProductsLedger)(Forms.frmPOSReport.btnProductLedger,
            Function(f) String.Join(";", f.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(1).Value & "," & Val(r.Cells(2).Value) & "," & Val(r.Cells(3).Value))),
            Sub(f) f.btnGetData.PerformClick())
        ' The stock ledger reads 10 in from the purchase and 3 out from the two sales.
        Assert.Equal("Cola,10,3", stock)
    End Sub

    ' A one-message SMTP server on 127.0.0.1; the message's DATA lines go into received.
    Private Function StartSmtp(received As Text.StringBuilder) As Integer
        ' Port 0 lets the system pick a free port, which is read back once listening starts and
        ' returned for EmailSetting.
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Dim serve As New Threading.Thread(
            Sub()
                ' Replies 250 to every command except DATA (354) and QUIT (221). A lone "." ends
                ' the message body.
                Using client = listener.AcceptTcpClient(), stream = client.GetStream(), r As New StreamReader(stream), w As New StreamWriter(stream) With {.AutoFlush = True, .NewLine = vbCrLf}
                    w.WriteLine("220 localhost")
                    Dim inData = False
                    Do
                        Dim line = r.ReadLine()
                        ' A null line means the client closed the connection.
                        If line Is Nothing Then Exit Do
                        If inData AndAlso line = "." Then
                            inData = False
                            w.WriteLine("250 OK")
                        ElseIf inData Then
                            received.AppendLine(line)
                        ElseIf line.StartsWith("DATA") Then
                            inData = True
                            w.WriteLine("354 Go ahead")
                        ElseIf line.StartsWith("QUIT") Then
                            w.WriteLine("221 Bye")
                            Exit Do
                        Else
                            w.WriteLine("250 OK")
                        End If
                    Loop
                End Using
                ' The listener stops after one session, so it takes a single message.
                listener.Stop()
            End Sub) With {.IsBackground = True}
        serve.Start()
        Return CType(listener.LocalEndpoint, IPEndPoint).Port
    End Function

    <Fact>
    Public Sub SendEmailMailsTheReportAsPdfOrSaysNoAccountIsSetUp()
        SignInAndOpen("admin", "admin")
        Dim send = Sub(f As frmPOSReport_CRViewerX1)
                       f.txtEmailID.Text = "boss@example.com"
                       f.btnSendMail.PerformClick()
                   End Sub
        Dim noAccount = False
        ' With no email account set up, the viewer opens frmCustomDialog15, which this handler
        ' notes and closes.
        Dialogs.Handle(Of frmCustomDialog15)(Sub(f)
                                                 noAccount = True
                                                 f.Close()
                                             End Sub)
        Shown(Of frmPOSReport_CRViewerX1)(Forms.frmPOSReport.btnViewReportX1, Function(f) f.Text, send)
        Assert.True(noAccount)

        ' The folder the viewer exports to, beside the program (its installation holds it).
        Directory.CreateDirectory(Path.Combine(Path.GetDirectoryName(GetType(frmReport).Assembly.Location), "PDF Reports"))
        Dim received As New Text.StringBuilder()
        ' The password is stored through Encrypt, and the port comes from the local SMTP server
        ' just started.
        Db.Exec("insert into EmailSetting (Username, Password, SMTPAddress, Port, IsDefault, IsActive) values ('shop@example.com', @p0, '127.0.0.1', @p1, 'Yes', 'Yes')", Encrypt("secret"), StartSmtp(received))
        Shown(Of frmPOSReport_CRViewerX1)(Forms.frmPOSReport.btnViewReportX1, Function(f) f.Text, send)
        Assert.Equal("Successfully sent", Dialogs.LastMessage())
        Dim mail = received.ToString()
        Assert.Contains("boss@example.com", mail)
        Assert.Contains("POS Report", mail)
        Assert.Contains("JVBERi0xLj", mail) ' base64 of "%PDF-1."
    End Sub

    <Fact>
    Public Sub PrintWritesTheSummaryToThisTillsPrinter()
        Dim file = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Printer", "Till Printer.txt")
        If IO.File.Exists(file) Then IO.File.Delete(file)
        ' A printer set for this host name, so the summary is printed on this till's printer file.
        Db.Exec("insert into PosPrinterSetting (PrinterName, IsEnabled, TillID) values ('Till Printer', 'Yes', @p0)", Dns.GetHostName())
        SignInAndOpen("admin", "admin")
        Shown(Of frmPOSReport_CRViewerX1)(Forms.frmPOSReport.btnViewReportX1, Function(f) f.Text, Sub(f) f.btnPrint.PerformClick())
        Dim printed = IO.File.ReadAllText(file)
        ' The X1 viewer prints the rptRPOSX2 report, which carries the same cash-net C1 of 100.
        Assert.StartsWith("rptRPOSX2", printed)
        Assert.Contains("C1 = 100", printed)
    End Sub

    <Fact>
    Public Sub RangeWithoutInvoicesSaysNoRecordFound()
        SignInAndOpen("admin", "admin")
        ' btnDCSL finds no record even in today's range.
        Forms.frmPOSReport.btnDCSL.PerformClick()
        Assert.Equal("Sorry...No record found", Dialogs.LastMessage())
        Forms.frmPOSReport.dtpDateFrom.Value = Today.AddDays(-10)
        ' No invoice falls on the day ten days ago.
        Forms.frmPOSReport.dtpDateTo.Value = Today.AddDays(-10)
        Forms.frmPOSReport.btnViewReport2.PerformClick()
        Assert.Equal("Sorry...No record found", Dialogs.LastMessage())
        Forms.frmPOSReport.btnViewReportX1.PerformClick()
        ' The X1 summary uses its own wording for the empty range.
        Assert.Equal("Sorry..No record found between selected dates", Dialogs.LastMessage())
        ' Exactly one message per click, three in all.
        Assert.Equal(3, Dialogs.Messages.Count)
    End Sub

    <Fact>
    Public Sub UserWithoutPOSReportRightGetsDisabledButtons()
        Db.Exec("insert into Registration (UserID, UserType, Password) values ('clerk', 'User', @p0)", Encrypt("clerk"))
        ' With only a 'POS Report 1' view right, btnViewReport1 stays on and the other checked
        ' buttons are off.
        Db.Exec("insert into UserRights (ModuleName, UR_View, UserID) values ('POS Report 1', 1, 'clerk')")
        SignInAndOpen("clerk", "clerk")
        Assert.Equal("clerk", Forms.frmPOSReport.lblUserID.Text)
        Assert.False(Forms.frmPOSReport.btnViewReport2.Enabled)
        Assert.False(Forms.frmPOSReport.btnViewReportX1.Enabled)
        Assert.False(Forms.frmPOSReport.btnSalesHistory.Enabled)
        Assert.False(Forms.frmPOSReport.btnProductLedger.Enabled)
        Assert.True(Forms.frmPOSReport.btnViewReport1.Enabled)
    End Sub
End Class
