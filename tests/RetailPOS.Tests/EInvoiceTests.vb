Imports System.IO
Imports System.Reflection
Imports RetailPOS

''' <summary>
''' Drives the e-invoice screens for sales and credit notes, as well as the settings and invoice
''' code screens. Seed supplies the company, customer and product rows, and InTempDir keeps the XML
''' files written apart.
''' </summary>
Public Class EInvoiceTests
    ''' <summary>
    ''' These strings go into InvoiceType. In the tests, Simplified invoices come back REPORTED and
    ''' Standard ones CLEARED.
    ''' </summary>
    Const Simplified As String = "Simplified tax invoice/فاتورة ضريبية مبسطة"
    Const Standard As String = "Standard tax invoice/فاتورة ضريبية قياسية"
    ''' <summary>
    ''' The PIH that the first generated document of a chain is expected to carry.
    ''' </summary>
    Const FirstPIH As String = "NWZlY2ViNjZmZmM4NmYzOGQ5NTI3ODZjNmQ2OTZjNzljMmRiYzIzOWRkNGU5MWI0NjcyOWQ3M2EyN2ZiNTdlOQ=="

    ' Signs in on frmMainMenu and clicks the screen's button.
    Private Sub Open(ByVal button As Func(Of Button))
        SignIn()
        button().PerformClick()
    End Sub

    ' Selects a row and raises the grid's MouseClick, as a click on it does.
    Private Sub Pick(ByVal grid As DataGridView, ByVal row As Integer)
        ' Setting CurrentCell and Selected before the click lets the screen read the chosen row.
        grid.CurrentCell = grid.Rows(row).Cells(0)
        grid.Rows(row).Selected = True
        ' OnMouseClick is protected, so it is invoked by reflection at point 5,5 inside the grid.
        GetType(Control).GetMethod("OnMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)})
    End Sub

    Private Function Listed(ByVal grid As DataGridView) As String
        ' Column 1 holds the document number, and joining keeps the row order for the comparison.
        Return String.Join(",", grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(1).Value.ToString()))
    End Function

    ' Runs the work with a fresh temporary current directory (the screens write their XML and PIH there).
    Private Sub InTempDir(ByVal work As Action)
        Dim dir As String = Path.Combine(Path.GetTempPath(), "einv-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        Dim old As String = Environment.CurrentDirectory
        Environment.CurrentDirectory = dir
        Try
            work()
        Finally
            ' The old directory is restored first, so the delete does not target the process's
            ' current directory.
            Environment.CurrentDirectory = old
            Directory.Delete(dir, True)
        End Try
    End Sub

    Private Sub Seed()
        Db.Fresh()
        Dialogs.Reset()
        ' The update fills every seller field that Generate checks; one refusal test later blanks
        ' City1.
        Db.Exec("update Company set RegName='Shop', BuildingNo='1234', StreetName='King Rd', City1='Riyadh', District='Olaya', PinCode='12345', TIN='300000000000003', CRN='1010101010', PI='5678'")
        Db.Exec("insert into Customer (CC_ID, Name, ContactNo) values (1, 'Cust', '050')")
        Db.Exec("insert into CreditCustomer (CC_ID, CreditCustomerID, Name, ContactNo, Active) values (1, 'CC-1', 'Credit', '055', 'Yes')")
        Db.Exec("insert into Product (PID, ProductCode, ProductName) values (1, 'P1', 'Pen & Ink'), (2, 'P2', 'Ruler')")
    End Sub

    ' An invoice of today, in the afternoon, with one item (Pen & Ink, 1 x 100 + 15% VAT).
    Private Sub Invoice(ByVal id As Integer, ByVal type As String, Optional ByVal custID As Integer = 0, Optional ByVal member As String = "", Optional ByVal status As String = "")
        ' The issue hour is 12 + id, so invoice 1 is at 13:00 and its file name holds T130000.
        ' CustID 1 links to the Customer named Cust, member CC-1 to the Credit customer, and
        ' neither means walk-in. GrandTotal 115 is 100 plus 15 VAT.
        Db.Exec("insert into InvoiceInfo (Inv_ID, InvoiceNo, InvoiceDate, DiscAmt, GrandTotal, TaxType, Member_ID, CustID, RoundOff, InvoiceType, Inv_Status) values (@p0, @p1, @p2, 0, 115, 'Exclusive', @p3, @p4, 0, @p5, @p6)",
                id, "INV-" & id, Today.AddHours(12 + id), member, custID, type, status)
        Db.Exec("insert into Invoice_Product (InvoiceID, ProductID, SalesRate, DiscountPer, Discount, VATPer, VAT, Qty, TotalAmount) values (@p0, 1, 100, 0, 0, 15, 15, 1, 115)", id)
    End Sub

    Private Sub CreditNote(ByVal id As Integer, ByVal salesID As Integer, Optional ByVal status As String = "")
        ' The credit note follows the same hour rule, so SR-2 is at 14:00. Statuses are stored as
        ' "Cleared" and "Reported" in that case.
        Db.Exec("insert into SalesReturn (SR_ID, SRNo, Date, SalesID, GrandTotal, CN_Inv_Status) values (@p0, @p1, @p2, @p3, 115, @p4)", id, "SR-" & id, Today.AddHours(12 + id), salesID, status)
        Db.Exec("insert into SalesReturn_Join (SalesReturnID, ProductID, Qty, SalesCost, DiscPer, DiscAmt, CGSTPer, CGSTAmt, ReturnQty, TotalAmount) values (@p0, 1, 1, 100, 0, 0, 15, 15, 1, 115)", id)
    End Sub

    ' The XML's issue time is on the 24-hour clock, and its item name reads back unescaped once.
    Private Sub AssertIssueTimeAndItemName(ByVal file As String, ByVal time As String)
        Dim doc = Xml.Linq.XDocument.Load(file)
        Assert.Equal(time, doc.Descendants().First(Function(e) e.Name.LocalName = "IssueTime").Value)
        ' LINQ to XML unescapes the text once, so reading "Pen & Ink" means the file holds the
        ' name escaped exactly once.
        Assert.Equal("Pen & Ink", doc.Descendants().First(Function(e) e.Name.LocalName = "Item").Elements().First(Function(e) e.Name.LocalName = "Name").Value)
    End Sub

    <Fact>
    Public Sub SalesListFiltersCoverWalkInCustomerAndCreditCustomerInvoices()
        Seed()
        Invoice(1, Simplified)
        Invoice(2, Standard, custID:=1)
        Invoice(3, Simplified, member:="CC-1", status:="REPORTED")
        Invoice(4, Standard, status:="CLEARED")
        Open(Function() Forms.frmMainMenu.btnSalesEInvoice)
        Dim f = Forms.frmSalesEInvoiceX1
        f.btnAllInvoices.PerformClick()
        Assert.Equal("INV-1,INV-2,INV-3,INV-4", Listed(f.DataGridView1))
        ' Column 4 shows the Customer name for a custID, and the CreditCustomer name for a member
        ' ID.
        Assert.Equal("Cust", f.DataGridView1.Rows(1).Cells(4).Value)
        Assert.Equal("Credit", f.DataGridView1.Rows(2).Cells(4).Value)
        f.btnX1.PerformClick()
        ' btnX1 lists only invoices with no status yet.
        Assert.Equal("INV-1,INV-2", Listed(f.DataGridView1))
        f.btnSTI.PerformClick()
        ' btnSTI lists Simplified invoices, whatever their status, and btnSTIX lists the Standard
        ' ones.
        Assert.Equal("INV-1,INV-3", Listed(f.DataGridView1))
        f.btnSTIX.PerformClick()
        Assert.Equal("INV-2,INV-4", Listed(f.DataGridView1))
        f.btnRSTI.PerformClick()
        ' btnRSTI lists reported invoices, and btnCSTIX cleared ones.
        Assert.Equal("INV-3", Listed(f.DataGridView1))
        f.btnCSTIX.PerformClick()
        Assert.Equal("INV-4", Listed(f.DataGridView1))
        Assert.Empty(Dialogs.Messages)
        f.Close()
        Forms.frmMainMenu.Close()
    End Sub

    <Fact>
    Public Sub SelectingAnInvoiceListsItsItems()
        Seed()
        Invoice(1, Simplified)
        ' This second item has Qty 0, and the item grid is expected to leave it out.
        Db.Exec("insert into Invoice_Product (InvoiceID, ProductID, SalesRate, DiscountPer, Discount, VATPer, VAT, Qty, TotalAmount) values (1, 2, 10, 0, 0, 15, 0, 0, 0)")
        Dim f = Forms.frmSalesEInvoiceX1
        f.Show()
        f.Reset()
        f.btnAllInvoices.PerformClick()
        Pick(f.DataGridView1, 0)
        Assert.Equal("INV-1", f.lblSelectedInvoice.Text)
        Assert.Equal(1, f.DataGridView2.Rows.Count)
        Dim item = f.DataGridView2.Rows(0)
        ' The item grid shows the name XML-escaped.
        Assert.Equal("Pen &amp; Ink", item.Cells(0).Value)
        ' Cell 2 holds the rate of 100 and cell 5 the VAT of 15.
        Assert.Equal(100D, CDec(item.Cells(2).Value))
        Assert.Equal(15D, CDec(item.Cells(5).Value))
        f.Close()
    End Sub

    <Fact>
    Public Sub GenerateReportsASimplifiedInvoice()
        Seed()
        Invoice(1, Simplified, custID:=1)
        InTempDir(
            Sub()
                Dim f = Forms.frmSalesEInvoiceX1
                f.Show()
                f.Reset()
                f.btnAllInvoices.PerformClick()
                Pick(f.DataGridView1, 0)
                f.btnGenerate.PerformClick()
                Dim r = Db.Table("select InvoiceHash, UUID, PIH, Inv_Status from InvoiceInfo").Rows(0)
                Assert.Equal("REPORTED", r("Inv_Status"))
                Assert.Equal(FirstPIH, r("PIH"))
                ' 44 characters is the Base64 length of a 32-byte value.
                Assert.Equal(44, r("InvoiceHash").ToString().Length)
                Assert.True(Guid.TryParse(r("UUID").ToString(), Nothing))
                Assert.Contains("REPORTED", Dialogs.Messages)
                ' The pattern ends with the 13:00 issue time and the invoice number, so exactly
                ' one file must match.
                AssertIssueTimeAndItemName(Directory.GetFiles(".", "*T130000_INV-1.xml").Single(), "13:00:00")
                f.Close()
            End Sub)
    End Sub

    <Fact>
    Public Sub GenerateClearsStandardInvoicesAndChainsThePIH()
        Seed()
        Invoice(1, Standard)
        Invoice(2, Standard, member:="CC-1")
        InTempDir(
            Sub()
                Dim f = Forms.frmSalesEInvoiceX1
                f.Show()
                f.Reset()
                f.btnAllInvoices.PerformClick()
                Pick(f.DataGridView1, 0)
                f.btnGenerate.PerformClick()
                Pick(f.DataGridView1, 1)
                ' The second invoice's PIH must be the first invoice's hash, which chains them in
                ' generation order.
                f.btnGenerate.PerformClick()
                Dim t = Db.Table("select InvoiceHash, PIH, Inv_Status from InvoiceInfo order by Inv_ID")
                Assert.Equal("CLEARED", t.Rows(0)("Inv_Status"))
                Assert.Equal("CLEARED", t.Rows(1)("Inv_Status"))
                Assert.Equal(t.Rows(0)("InvoiceHash"), t.Rows(1)("PIH"))
                Assert.Equal({"CLEARED", "CLEARED"}, Dialogs.Messages)
                f.Close()
            End Sub)
    End Sub

    <Fact>
    Public Sub GenerateRefusesNoSelectionEmptyOTPAndMissingSellerData()
        Seed()
        Invoice(1, Simplified)
        InTempDir(
            Sub()
                Dim f = Forms.frmSalesEInvoiceX1
                f.Show()
                f.Reset()
                f.btnAllInvoices.PerformClick()
                ' With no row picked, Generate refuses before anything else is checked.
                f.btnGenerate.PerformClick()
                Assert.Equal("Please select sales invoice from grid.", Dialogs.LastMessage())
                Pick(f.DataGridView1, 0)
                f.txtOTP.Text = ""
                f.btnGenerate.PerformClick()
                Assert.Equal("Please enter OTP.", Dialogs.LastMessage())
                f.txtOTP.Text = "12345"
                ' City1 is blanked after a valid OTP is entered, so the seller check is the one
                ' that fails.
                Db.Exec("update Company set City1=''")
                f.btnGenerate.PerformClick()
                Assert.StartsWith("Seller data missing", Dialogs.LastMessage())
                ' None of the three refusals writes a hash or a status.
                Assert.Equal(0, CInt(Db.Scalar("select count(*) from InvoiceInfo where InvoiceHash is not null or Inv_Status<>''")))
                f.Close()
            End Sub)
    End Sub

    <Fact>
    Public Sub CreditNoteListFilters()
        Seed()
        Invoice(1, Simplified)
        Invoice(2, Standard, custID:=1)
        Invoice(3, Simplified, member:="CC-1")
        CreditNote(1, 1)
        CreditNote(2, 2, "Cleared")
        CreditNote(3, 3, "Reported")
        Open(Function() Forms.frmMainMenu.btnCreditNoteEInvoice)
        Dim f = Forms.frmCreditNoteEInvoice
        f.btnAllInvoices.PerformClick()
        Assert.Equal("SR-1,SR-2,SR-3", Listed(f.DataGridView1))
        ' Column 0 shows the document type, and column 5 holds the customer name.
        Assert.Equal("Simplified Credit Note", f.DataGridView1.Rows(0).Cells(0).Value)
        Assert.Equal("Cust", f.DataGridView1.Rows(1).Cells(5).Value)
        Assert.Equal("Credit", f.DataGridView1.Rows(2).Cells(5).Value)
        f.btnX1.PerformClick()
        ' btnX1 keeps only notes with no status. btnSTI lists Simplified notes and btnSTIX lists
        ' Standard ones, even when already cleared.
        Assert.Equal("SR-1", Listed(f.DataGridView1))
        f.btnSTI.PerformClick()
        Assert.Equal("SR-1,SR-3", Listed(f.DataGridView1))
        f.btnSTIX.PerformClick()
        Assert.Equal("SR-2", Listed(f.DataGridView1))
        f.btnRSTI.PerformClick()
        Assert.Equal("SR-3", Listed(f.DataGridView1))
        f.btnCSTIX.PerformClick()
        Assert.Equal("SR-2", Listed(f.DataGridView1))
        Assert.Empty(Dialogs.Messages)
        f.Close()
        Forms.frmMainMenu.Close()
    End Sub

    <Fact>
    Public Sub CreditNoteGenerateReportsSimplifiedClearsStandardAndChainsThePIH()
        Seed()
        Invoice(1, Simplified)
        Invoice(2, Standard, custID:=1)
        CreditNote(1, 1)
        CreditNote(2, 2)
        InTempDir(
            Sub()
                Dim f = Forms.frmCreditNoteEInvoice
                f.Show()
                f.Reset()
                f.btnAllInvoices.PerformClick()
                Pick(f.DataGridView1, 0)
                ' Picking a note fills its items, with the name XML-escaped as in the sales
                ' screen.
                Assert.Equal("Pen &amp; Ink", f.DataGridView2.Rows(0).Cells(0).Value)
                f.btnGenerate.PerformClick()
                Pick(f.DataGridView1, 1)
                f.btnGenerate.PerformClick()
                Dim t = Db.Table("select CN_InvoiceHash, CN_UUID, CN_PIH, CN_Inv_Status from SalesReturn order by SR_ID")
                ' Statuses are stored in mixed case, while the messages shown are upper-case.
                Assert.Equal("Reported", t.Rows(0)("CN_Inv_Status"))
                Assert.Equal("Cleared", t.Rows(1)("CN_Inv_Status"))
                Assert.Equal(FirstPIH, t.Rows(0)("CN_PIH"))
                ' The second note's CN_PIH is the first note's hash.
                Assert.Equal(t.Rows(0)("CN_InvoiceHash"), t.Rows(1)("CN_PIH"))
                Assert.True(Guid.TryParse(t.Rows(1)("CN_UUID").ToString(), Nothing))
                Assert.Equal({"REPORTED", "CLEARED"}, Dialogs.Messages)
                AssertIssueTimeAndItemName(Directory.GetFiles(".", "*T140000_SR-2.xml").Single(), "14:00:00")
                f.Close()
            End Sub)
    End Sub

    <Fact>
    Public Sub CreditNoteGenerateRefusesNoSelectionAndEmptyOTP()
        Seed()
        Invoice(1, Simplified)
        CreditNote(1, 1)
        Dim f = Forms.frmCreditNoteEInvoice
        f.Show()
        f.Reset()
        f.btnAllInvoices.PerformClick()
        f.btnGenerate.PerformClick()
        Assert.Equal("Please select credit note invoice from grid.", Dialogs.LastMessage())
        Pick(f.DataGridView1, 0)
        f.txtOTP.Text = ""
        f.btnGenerate.PerformClick()
        Assert.Equal("Please enter OTP.", Dialogs.LastMessage())
        ' Both refusals leave the status as an empty string and the hash as NULL.
        Assert.Equal("", Db.Scalar("select CN_Inv_Status from SalesReturn"))
        Assert.IsType(Of DBNull)(Db.Scalar("select CN_InvoiceHash from SalesReturn"))
        f.Close()
    End Sub

    <Fact>
    Public Sub EInvoiceSettingLoadsAndSavesTheCompanyRowAndRefusesABuildingNoNotOf4Digits()
        Db.Fresh()
        Dialogs.Reset()
        Db.Exec("update Company set RegName='Shop', BuildingNo='1234', PinCode='12345'")
        Open(Function() Forms.frmMainMenu.btnEInvoiceSetting)
        Dim f = Forms.frmEInvoiceSetting
        Assert.Equal("Shop", f.txtRegistrationName.Text)
        Assert.Equal("1234", f.txtBuildingNo.Text)
        f.txtStreetName.Text = "King Rd"
        f.txtCityName.Text = "Riyadh"
        f.txtDistrict.Text = "Olaya"
        f.txtPI.Text = "5678"
        f.txtCRN.Text = "1010101010"
        f.txtTRN.Text = "300000000000003"
        f.Button4.PerformClick()
        ' Button4 saves and shows this message on success.
        Assert.Equal("حفظ بنجاح", Dialogs.LastMessage())
        Dim r = Db.Table("select RegName, BuildingNo, StreetName, City1, District, PI, PinCode, CRN, TIN from Company").Rows(0)
        ' PinCode keeps the 12345 it was seeded with: the form loads it and saves it back
        ' unchanged.
        Assert.Equal({"Shop", "1234", "King Rd", "Riyadh", "Olaya", "5678", "12345", "1010101010", "300000000000003"}, r.ItemArray.Select(Function(v) v.ToString()).ToArray())

        f.txtBuildingNo.Text = "123"
        f.Button4.PerformClick()
        Assert.Equal("يجب أن يتكون رقم المبنى من 4 أرقام", Dialogs.LastMessage())
        ' The three-digit number is refused, and the stored 1234 stays.
        Assert.Equal("1234", Db.Scalar("select BuildingNo from Company"))
        f.Close()
        Forms.frmMainMenu.Close()
    End Sub

    <Fact>
    Public Sub InvoiceCodeInsertsTheFirstRowUpdatesItAndRefusesAPrefixOver4Characters()
        Db.Fresh()
        Dialogs.Reset()
        Open(Function() Forms.frmMainMenu.btnInvoiceCode)
        Dim f = Forms.frmInvoiceCode
        ' An empty ID means no InvoiceCode row exists, so the first save inserts one and fills
        ' txtID.
        Assert.Equal("", f.txtID.Text)
        f.txtSIP.Text = "INV"
        f.txtVS.Text = "-2024"
        f.Button4.PerformClick()
        Assert.Equal("Successfully Saved", Dialogs.LastMessage())
        Assert.NotEqual("", f.txtID.Text)
        f.txtSIP.Text = "SI"
        f.Button4.PerformClick()
        Dim t = Db.Table("select C1, C18 from InvoiceCode")
        ' The second save updates that same row, changing C1 and keeping C18 from before.
        Assert.Equal(1, t.Rows.Count)
        Assert.Equal("SI", t.Rows(0)("C1"))
        Assert.Equal("-2024", t.Rows(0)("C18"))

        f.txtSIP.Text = "SALES"
        f.Button4.PerformClick()
        Assert.Equal("Maximum 4 alphabet characters are allowed in Sale Invoice Code", Dialogs.LastMessage())
        ' The five-letter prefix is refused, so C1 stays "SI".
        Assert.Equal("SI", Db.Scalar("select C1 from InvoiceCode"))
        f.Close()
        Forms.frmMainMenu.Close()
    End Sub
End Class
