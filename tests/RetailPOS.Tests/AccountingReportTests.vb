Imports System.Reflection
Imports RetailPOS

''' <summary>
''' Drives the accounting report's two dashboards and the user rights screen from frmMainMenu. Rows
''' are seeded through Db, and the modal dashboards and message boxes are answered through Dialogs.
''' </summary>
Public Class AccountingReportTests

    ' Signs in as admin on frmMainMenu and clicks one of its screen buttons.
    Private Sub OpenFromMenu(ByVal button As Button)
        SignIn()
        button.PerformClick()
    End Sub

    ' One row of each kind inside March 2024 (the last one late on the 31st), and an invoice on 1 April.
    Private Sub SeedMarch()
        ' d2 falls at 18:00 on the last day, so a range ending on 31 March must still take in rows
        ' from late that day, while the 1 April invoice must stay out.
        Dim d1 As New DateTime(2024, 3, 5, 10, 0, 0), d2 As New DateTime(2024, 3, 31, 18, 0, 0)
        ' Invoice 1 pays 1150 in cash and gives 150 change, which yields cash sales of 1000.
        ' Invoice 3, dated 1 April, carries 9999 so that any leak past the range shows at once.
        Db.Exec("insert into InvoiceInfo(Inv_ID,InvoiceNo,InvoiceDate,GrandTotal,Change) values (1,'1',@p0,1000,150),(2,'2',@p1,500,0),(3,'3',@p2,9999,1)", d1, d2, New DateTime(2024, 4, 1))
        ' Invoice 2's five non-cash modes add up to its 500 grand total (200 + 100 + 120 + 50 +
        ' 30).
        Db.Exec("insert into Invoice_Payment(InvoiceID,PaymentMode,Amount) values (1,'Cash',1150),(2,'Credit Card',200),(2,'Debit Card',100),(2,'Credit Customer',120),(2,'Loyalty Card',50),(2,'Wallet',30),(3,'Cash',10000)")
        ' In-range VAT is 15 + 5 + 2.5 = 22.5, and invoice 3's VAT of 100 must not be counted.
        Db.Exec("insert into Invoice_Product(InvoiceID,ProductID,VAT) values (1,7,15),(2,7,5),(2,8,2.5),(3,9,100)")
        ' The purchase figure comes out as GrandTotal less PreviousDue, 300 − 100 = 200; its VAT
        ' of 12 shows on Dashboard2's first tab.
        Db.Exec("insert into Purchase(ST_ID,InvoiceNo,Date,PurchaseType,Supplier_ID,SubTotal,DiscountPer,Discount,PreviousDue,FreightCharges,OtherCharges,Total,RoundOff,GrandTotal,TotalPayment,PaymentDue,VAT) values (1,'P1',@p0,'Cash',1,0,0,0,100,0,0,0,0,300,0,0,12)", d1)
        Db.Exec("insert into Voucher(ID,Date,GrandTotal) values (1,@p0,40)", d1)
        Db.Exec("insert into SalesReturn(SR_ID,Date,GrandTotal) values (1,@p0,30)", d1)
        Db.Exec("insert into PurchaseReturn(PR_ID,Date,GrandTotal) values (1,@p0,20)", d2)
        Db.Exec("insert into CreditCustomerPayment(Date,Amount) values (@p0,60)", d1)
        Db.Exec("insert into Payment(Date,Amount) values (@p0,70)", d1)
        Db.Exec("insert into PurchaseOrder(PO_ID,Date,GrandTotal) values (1,@p0,80)", d1)
        ' Only the open quotation, 90, is counted; the canceled one for 5 is left out.
        Db.Exec("insert into Quotation(Inv_ID,InvoiceNo,InvoiceDate,GrandTotal,Status) values (1,'Q1',@p0,90,'Open'),(2,'Q2',@p0,5,'Canceled')", d1)
        Db.Exec("insert into Customer(CC_ID,RegistrationDate) values (1,@p0)", d1)
        Db.Exec("insert into CreditCustomer(CC_ID,CreditCustomerID,RegistrationDate,Active) values (1,'CC1',@p0,'Yes')", d1)
        Db.Exec("insert into Supplier(ID,SupplierID) values (1,'S1')")
        ' These give a supplier balance of 5000 − 3000 = 2000 and a credit customer balance of
        ' 4000 − 1500 = 2500, both on Dashboard2's third tab.
        Db.Exec("insert into LedgerBook(Date,PartyID,Debit,Credit) values (@p0,'S1',3000,5000),(@p0,'CC1',4000,1500)", d1)
        Db.Exec("insert into Payroll(ID,PaymentDate,NetPay) values (1,@p0,700)", d1)
        ' Payroll and Payroll_MB are summed, so 700 + 300 = 1000.
        Db.Exec("insert into Payroll_MB(ID,PaymentDate,NetPay) values (1,@p0,300)", d2)
        OpenFromMenu(Forms.frmMainMenu.btnAccountingReport)
        ' The range is set only after the click that opens the screen, so the dashboard buttons
        ' read these dates.
        Forms.frmAccountingReport.dtpDateFrom.Value = New DateTime(2024, 3, 1)
        Forms.frmAccountingReport.dtpDateTo.Value = New DateTime(2024, 3, 31)
    End Sub

    ''' <summary>
    ''' Disposing frmMainMenu makes the next Forms.frmMainMenu access build a new default instance,
    ''' so the next test gets a fresh menu.
    ''' </summary>
    Private Sub CloseAll()
        Forms.frmAccountingReport.Close()
        Forms.frmMainMenu.Close()
        Forms.frmMainMenu.Dispose()
    End Sub

    ''' <summary>
    ''' C formats every amount with FormatCurrency to 2 places, so expectations match the label text
    ''' under the current culture.
    ''' </summary>
    Private Function C(ByVal ParamArray values As Double()) As String()
        Return values.Select(Function(v) FormatCurrency(v, 2)).ToArray()
    End Function

    <Fact>
    Public Sub Dashboard1ShowsTheRangeTotalsInLabelsAndChart()
        Db.Fresh()
        Dialogs.Reset()
        SeedMarch()
        ' Both arrays are filled inside the handler, which runs while the modal dashboard is open,
        ' and they are checked only once the click returns.
        Dim labels As String() = Nothing, points As Double() = Nothing
        Dialogs.Handle(Of frmDashboard1)(Sub(f)
                                              labels = {f.lblCashSales.Text, f.lblSales.Text, f.lblPurchase.Text, f.lblReceipt.Text, f.lblQuotations.Text, f.lblExpenses.Text, f.lblPurchaseOrders.Text, f.lblSalesReturn.Text, f.lblPurchaseReturn.Text, f.lblPayments.Text}
                                              points = f.Chart1.Series("Transactions").Points.Select(Function(p) p.YValues(0)).ToArray()
                                              DashboardTests.AssertFiguresUnderTheirHeadings(f)
                                              f.Close()
                                          End Sub)
        Forms.frmAccountingReport.btnDashboard1.PerformClick()
        ' In order: cash sales 1000, sales 1000 + 500 = 1500, purchase 200, receipt 60, quotations
        ' 90, expenses 40, purchase orders 80, sales return 30, purchase return 20 (dated d2) and
        ' payments 70.
        Assert.Equal(C(1000, 1500, 200, 60, 90, 40, 80, 30, 20, 70), labels)
        ' The chart holds the same figures as the labels, in the same order.
        Assert.Equal({1000.0, 1500, 200, 60, 90, 40, 80, 30, 20, 70}, points)
        Forms.frmDashboard1.Dispose()
        CloseAll()
    End Sub

    <Fact>
    Public Sub Dashboard2FillsTheTilesOfEachTab()
        Db.Fresh()
        Dialogs.Reset()
        SeedMarch()
        Dim tabs As New List(Of String())
        Dialogs.Handle(Of frmDashboard2)(Sub(f)
                                              For Each page As TabPage In f.TabControl1.TabPages
                                                  ' Each page's first control holds the tiles. The
                                                  ' text after a tile's last line feed is its figure,
                                                  ' so the heading lines are dropped.
                                                  tabs.Add(page.Controls(0).Controls.Cast(Of Control).Select(Function(b) b.Text.Split(CChar(vbLf)).Last()).ToArray())
                                              Next
                                              f.Close()
                                          End Sub)
        Forms.frmAccountingReport.btnDashboard2.PerformClick()
        ' The first tab opens with "2", then cash sales, then sales 1500, VAT 22.5, receipt 60,
        ' purchase 200, purchase VAT 12, expenses 40, purchase orders 80, purchase return 20,
        ' sales return 30 and payments 70.
        Assert.Equal({"2", FormatCurrency(1000, 2)}.Concat(C(1500, 22.5, 60, 200, 12, 40, 80, 20, 30, 70)), tabs(0))
        Assert.Equal(C(200, 100, 30, 120, 50).Concat({"1", "1", "2", "1", "1", "1", "1"}), tabs(1))
        ' The third tab shows quotations 90, supplier balance 2000, credit customer balance 2500
        ' and payroll 1000.
        Assert.Equal(C(90, 2000, 2500, 1000), tabs(2))
        Forms.frmDashboard2.Dispose()
        CloseAll()
    End Sub

    <Fact>
    Public Sub UserRightsGrantsUpdatesAndDeletesTheRightsOfAUser()
        Db.Fresh()
        Dialogs.Reset()
        Db.Exec("insert into Registration(UserID,UserType,Password,Name) values ('u1','User',@p0,'User One')", Encrypt("x"))
        Db.Exec("insert into Registration(UserID,UserType,Password,Name) values ('u2','User',@p0,'User Two')", Encrypt("x"))
        OpenFromMenu(Forms.frmMainMenu.btnUserRights)
        Dim f As frmUserRights = Forms.frmUserRights
        f.cmbUserID.SelectedItem = "u1"
        Assert.Equal("User One", f.txtName.Text)
        ' The grid lists 35 modules, with Quotation as the last row.
        Assert.Equal(35, f.dgw.Rows.Count)
        Assert.Equal("Quotation", f.dgw.Rows(34).Cells(0).Value)
        ' Save starts enabled because u1 has no UserRights rows yet.
        Assert.True(f.btnSave.Enabled)

        ' A click on the Save header box ticks the whole Save column.
        Dim header As CheckBox = GetType(frmUserRights).GetField("HeaderCheckBox1", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
        header.Checked = True
        ' OnMouseClick is protected on Control, so reflection invokes it to raise the click the
        ' form listens for.
        GetType(Control).GetMethod("OnMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(header, {New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)})
        Assert.All(f.dgw.Rows.Cast(Of DataGridViewRow), Sub(r) Assert.True(r.Cells("chkSave").Value))

        f.btnSave.PerformClick()
        Assert.Equal("Successfully granted", Dialogs.LastMessage())
        ' One UserRights row is written for each grid row.
        Assert.Equal(35, CInt(Db.Scalar("select count(*) from UserRights where UserID='u1'")))
        Assert.True(IsSaveAllowed("u1", "Product Master"))
        ' Only the Save column was ticked, so View stays off.
        Assert.False(IsViewAllowed("u1", "Product Master"))

        f.cmbUserID.SelectedItem = "u1"
        ' Now that u1 has rights, picking it again disables Save.
        Assert.False(f.btnSave.Enabled)
        ' A user without rights, picked next, gets Save back instead of Update.
        f.cmbUserID.SelectedItem = "u2"
        Assert.True(f.btnSave.Enabled)
        Assert.False(f.btnUpdate.Enabled)
        f.cmbUserID.SelectedItem = "u1"
        ' Unticking cell 1 of row 10 removes Product Master's save right, while other rows such as
        ' Category keep theirs.
        f.dgw.Rows(10).Cells(1).Value = False
        f.btnUpdate.PerformClick()
        Assert.Equal("Successfully Updated", Dialogs.LastMessage())
        Assert.False(IsSaveAllowed("u1", "Product Master"))
        Assert.True(IsSaveAllowed("u1", "Category"))

        f.cmbUserID.SelectedItem = "u1"
        ' The timer in Dialogs closes the confirmation box with Yes, so the delete goes ahead.
        Dialogs.Answer = DialogResult.Yes
        f.btnDelete.PerformClick()
        Assert.Equal("Successfully deleted", Dialogs.LastMessage())
        Assert.Equal(0, CInt(Db.Scalar("select count(*) from UserRights where UserID='u1'")))

        ' The same user again, granted meanwhile from another screen: Save refuses.
        f.cmbUserID.SelectedItem = "u1"
        ' The row is inserted after u1 was picked, so Save is still enabled and the refusal comes
        ' only from the check made at save time.
        Db.Exec("insert into UserRights(ModuleName,UR_Save,UserID) values ('Quotation',1,'u1')")
        f.btnSave.PerformClick()
        Assert.Equal("Record Already Exists", Dialogs.LastMessage())
        ' The refused save writes nothing, so the single inserted row remains.
        Assert.Equal(1, CInt(Db.Scalar("select count(*) from UserRights where UserID='u1'")))
        f.Close()
        Forms.frmMainMenu.Close()
        Forms.frmMainMenu.Dispose()
    End Sub
End Class
