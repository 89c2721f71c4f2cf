Imports System.Reflection
Imports RetailPOS

''' <summary>
''' Each test seeds a fresh database, works the quotation screen through its own buttons and dialog
''' handlers, and then closes or disposes the shared default form in Finally. Closing it makes the
''' next access to Forms.frmQuotation build a new instance, so no grid rows or labels carry over
''' into the next test.
''' </summary>
Public Class QuotationTests

    ' Apple (barcode 111, rate 10, minimum rate 9) and Banana (rate 20) at 15% VAT, in stock and on the Fruit tiles.
    Private Shared Sub Seed()
        ' Starts from an empty database and dialog record, so that LastMessage and Messages
        ' reflect only what this test shows.
        Db.Fresh()
        Dialogs.Reset()
        ' The tax is referred to by its name, VAT15, in each Product row's VATCommodity column.
        Db.Exec("insert into TaxMaster(TaxName,TaxType,Percentage) values ('VAT15','VAT',15)")
        Db.Exec("insert into Category(CategoryName,BColor) values ('Fruit',-16776961)")
        ' MinSalesCost 9 is the floor that the clerk runs into in the rate test; Banana's 0 sets
        ' no floor.
        Db.Exec("insert into Product(PID,ProductCode,ProductName,VATCommodity,Barcode,Category,SalesUnit,PurchaseCost,SalesCost,MarginPer,ShowPS,MinSalesCost,ButtonUIColor) values (1,'P1','Apple','VAT15','111','Fruit','Pcs',8,10,0,'Yes',9,-16776961)")
        Db.Exec("insert into Product(PID,ProductCode,ProductName,VATCommodity,Barcode,Category,SalesUnit,PurchaseCost,SalesCost,MarginPer,ShowPS,MinSalesCost,ButtonUIColor) values (2,'P2','Banana','VAT15','222','Fruit','Kg',15,20,0,'Yes',0,-16776961)")
        ' Both products get stock rows keyed by ProductID and barcode with quantity 50. Cheese,
        ' added later, has none.
        Db.Exec("insert into Temp_Stock_Company(ProductID,Barcode,PurchaseRate,SalesRate,Qty) values (1,'111',8,10,50)")
        Db.Exec("insert into Temp_Stock_Company(ProductID,Barcode,PurchaseRate,SalesRate,Qty) values (2,'222',15,20,50)")
        ' CC_ID 7 is the value that lands in txtCustID when this customer is picked from the list.
        Db.Exec("insert into Customer(CC_ID,CustomerID,Name,ContactNo) values (7,'C-7','Sara','0501234567')")
    End Sub

    ''' <summary>
    ''' The user is set before Reset and Show, so rights and the user label come from it. This is
    ''' what lets the same form act as admin or clerk.
    ''' </summary>
    Private Shared Function Open(user As String) As frmQuotation
        Forms.frmQuotation.lblUID.Text = user
        Forms.frmQuotation.Reset()
        Forms.frmQuotation.Show()
        Return Forms.frmQuotation
    End Function

    ' Types a barcode or name and presses Enter in it.
    Private Shared Sub Scan(q As frmQuotation, text As String)
        q.txtBarcode.Text = text
        ' OnKeyDown is protected on Control, so it is called through reflection. This raises the
        ' text box's KeyDown with Enter, as a real keypress would.
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(q.txtBarcode, {New KeyEventArgs(Keys.Enter)})
    End Sub

    Private Shared Function Cell(q As frmQuotation, row As Integer, col As Integer) As Double
        ' Val reads the leading number with a period as decimal separator whatever the culture, so
        ' cells compare as Doubles.
        Return Val(q.DataGridView1.Rows(row).Cells(col).Value)
    End Function

    <Fact>
    Public Sub NewQuotationFromMainMenuGetsNextNumberWithPrefixAndSuffix()
        Seed()
        ' C5 and C14 give the prefix and suffix around the padded number.
        Db.Exec("insert into InvoiceCode(C5,C14) values ('QT','24')")
        ' With 41 already stored, the next number is expected to be 42, padded to four digits as
        ' QT-0042-24.
        Db.Exec("insert into Quotation(Inv_ID,InvoiceNo,InvoiceDate) values (41,'QT-0041-24',@p0)", Now)
        Dim number As String = Nothing, user As String = Nothing
        ' Registered before the clicks, it runs when the button UI shows the quotation screen. It
        ' captures the labels and closes the form so the click chain can return.
        Dialogs.Handle(Of frmQuotation)(Sub(f)
                                            number = f.lblInvoiceNo.Text
                                            user = f.lblUID.Text
                                            f.btnClose.PerformClick()
                                        End Sub)
        Try
            SignIn()
            Forms.frmMainMenu.btnQuotation.PerformClick()
            Forms.frmQuotationButtonUI.btnNQ.PerformClick()
            Assert.Equal("QT-0042-24", number)
            Assert.Equal("admin", user)
        Finally
            ' Both menus are closed and the quotation form is disposed, so later tests get fresh
            ' default instances.
            Forms.frmQuotationButtonUI.Close()
            Forms.frmMainMenu.Close()
            Forms.frmQuotation.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub ItemsAddedByBarcodeWeighedLabelNameSearchAndTile()
        Seed()
        ' Cheese has no stock row and no category. Its barcode 2100123 is the start of the weighed
        ' label scanned below.
        Db.Exec("insert into Product(PID,ProductCode,ProductName,VATCommodity,Barcode,SalesUnit,PurchaseCost,SalesCost,MarginPer) values (3,'P3','Cheese','VAT15','2100123','Kg',4,5,0)")
        Dim q = Open("admin")
        Try
            Scan(q, "111")
            Assert.Equal("Apple", q.DataGridView1.Rows(0).Cells(2).Value)
            ' Column 13 is the line total including VAT: 10 × 1.15 = 11.5.
            Assert.Equal(11.5, Cell(q, 0, 13))
            ' A weighed label: 12.50 at rate 5 is 2.5 units.
            Scan(q, "210012301250")
            Assert.Equal("Cheese", q.DataGridView1.Rows(1).Cells(2).Value)
            ' The label's trailing 01250 is read as a price of 12.50, and 12.50 / 5 gives 2.5 in
            ' the quantity column.
            Assert.Equal(2.5, Cell(q, 1, 4))
            ' "Ban" is not a barcode, so the find list opens. Its OK takes the match, and Banana
            ' is the only product whose name starts that way.
            Dialogs.Handle(Of frmFindItemQ)(Sub(f) f.btnOK.PerformClick())
            Scan(q, "Ban")
            Assert.Equal("Banana", q.DataGridView1.Rows(2).Cells(2).Value)
            ' 20 × 1.15 = 23.
            Assert.Equal(23.0, Cell(q, 2, 13))
            ' The Fruit category tile, then the Apple tile, adds one more Apple to its line.
            Dim fruit = q.flpItemsCategory.Controls.Cast(Of Button).Single(Function(b) b.Text = "Fruit")
            fruit.PerformClick()
            Dim apple = q.flpItems_BV.Controls.Cast(Of Button).Single(Function(b) b.Text = "Apple")
            apple.PerformClick()
            Assert.Equal(3, q.DataGridView1.Rows.Count)
            ' The Apple tile raises the quantity on the existing first line instead of adding a
            ' fourth row.
            Assert.Equal(2.0, Cell(q, 0, 4))
            ' 2 × 10 × 1.15 = 23, plus 2.5 × 5 × 1.15 = 14.375, plus 23 gives 60.375, which is
            ' shown as 60.38.
            Assert.Equal("60.38", q.lblGrandTotal.Text)
            ' The category shown again replaces its tiles and disposes the old ones.
            fruit.PerformClick()
            ' The reference is kept from before the second click, so it shows the old tile was
            ' disposed rather than reused.
            Assert.True(apple.IsDisposed)
            Dim shown As Boolean
            Dialogs.Handle(Of frmCustomDialog19)(Sub(f)
                                                     shown = True
                                                     f.btnOK.PerformClick()
                                                 End Sub)
            ' "Zzz" matches no barcode and no product name, so the custom not-found dialog is
            ' expected instead of a new row.
            Scan(q, "Zzz")
            Assert.True(shown)
            Assert.Equal(3, q.DataGridView1.Rows.Count)
            ' No plain message was recorded anywhere in the sequence; the not-found case went only
            ' through the custom dialog.
            Assert.Empty(Dialogs.Messages)
        Finally
            q.Close()
        End Try
    End Sub

    <Fact>
    Public Sub PromotionGivesFreeQuantityAsLineDiscount()
        Seed()
        ' The expiry date ten days ahead keeps the promotion active, and MinQty 3 is exactly the
        ' quantity scanned.
        Db.Exec("insert into Promotion(ProductID,MinQty,FreeQty,Active,ExpiryDate) values (1,3,1,'Yes',@p0)", Today.AddDays(10))
        Dim q = Open("admin")
        Try
            ' txtQtyX holds the quantity that the next scan uses.
            q.txtQtyX.Text = "3"
            Scan(q, "111")
            ' 3 paid + 1 free at rate 10: 25% off 40, plus 15% VAT on 30.
            Assert.Equal(4.0, Cell(q, 0, 4))
            ' Column 19 holds the free quantity, and column 8 holds the line discount percent that
            ' pays for it.
            Assert.Equal(1.0, Cell(q, 0, 19))
            Assert.Equal(25.0, Cell(q, 0, 8))
            Assert.Equal("34.50", q.lblGrandTotal.Text)
        Finally
            q.Close()
        End Try
    End Sub

    <Fact>
    Public Sub DeleteLineRemovesItFromTotals()
        Seed()
        Dim q = Open("admin")
        Try
            Scan(q, "111")
            Scan(q, "222")
            ' Delete acts on the row of the current cell, so the Apple line is selected first.
            q.DataGridView1.CurrentCell = q.DataGridView1.Rows(0).Cells(2)
            q.btnDeleteRow.PerformClick()
            Assert.Equal(1, q.DataGridView1.Rows.Count)
            Assert.Equal("Banana", q.DataGridView1.Rows(0).Cells(2).Value)
            ' Only Banana remains: 20 × 1.15 = 23.00.
            Assert.Equal("23.00", q.lblGrandTotal.Text)
        Finally
            q.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ChangeQtyRepricesSelectedLine()
        Seed()
        Dim q = Open("admin")
        Try
            Scan(q, "111")
            ' The handler is registered before the click, because the click opens the quantity
            ' dialog.
            Dialogs.Handle(Of frmChangeQty)(Sub(f)
                                                f.txtQty.Text = "3"
                                                f.btnOK.PerformClick()
                                            End Sub)
            q.btnChangeQty.PerformClick()
            Assert.Equal(3.0, Cell(q, 0, 4))
            ' 3 × 10 × 1.15 = 34.5.
            Assert.Equal(34.5, Cell(q, 0, 13))
            Assert.Equal("34.50", q.lblGrandTotal.Text)
        Finally
            q.Close()
        End Try
    End Sub

    Private Shared Sub EnterRate(rate As String)
        ' Clicked after the helper's tick, so that a message box it shows is closed too.
        Dialogs.Handle(Of frmEnterRate)(Sub(f) f.BeginInvoke(Sub()
                                                                 f.txtRate.Text = rate
                                                                 f.btnOkay.PerformClick()
                                                                 ' Closes the dialog only if OK left it open, for
                                                                 ' example after a refused rate.
                                                                 If f.Visible Then f.Close()
                                                             End Sub))
    End Sub

    <Fact>
    Public Sub ChangeRateByAdminByClerkAboveMinimumAndThroughAdminPin()
        Seed()
        Db.Exec("insert into Registration(UserID,UserType,Password) values ('clerk','User','x')")
        ' The clerk gets rights to both modules, so opening the screen and changing a price are
        ' allowed, and only the minimum-rate rule can refuse.
        For Each m In {"Quotation", "Change Price(POS)"}
            Db.Exec("insert into UserRights(ModuleName,UR_Save,UR_Update,UR_Delete,UR_View,UserID) values (@p0,1,1,1,1,'clerk')", m)
        Next
        ' 1234 is the admin PIN that the confirmation accepts further down.
        Db.Exec("update Registration set PIN='1234' where UserID='admin'")
        Dim q = Open("admin")
        Try
            Scan(q, "111")
            ' The admin may go below the minimum rate (9).
            EnterRate("5")
            q.btnChangeRate.PerformClick()
            ' Column 7 is the rate. 5 × 1.15 = 5.75.
            Assert.Equal(5.0, Cell(q, 0, 7))
            Assert.Equal("5.75", q.lblGrandTotal.Text)
        Finally
            q.Close()
        End Try

        ' The admin's form was closed, so this opens a new instance for the clerk.
        q = Open("clerk")
        Try
            Scan(q, "111")
            EnterRate("8")
            q.btnChangeRate.PerformClick()
            Assert.Equal("Not allowed to change rate less than 9", Dialogs.LastMessage())
            ' The refused rate leaves the line at its original 10.
            Assert.Equal(10.0, Cell(q, 0, 7))

            ' With Company.PAN "Yes" a clerk needs an admin's PIN: a wrong one is refused.
            q.txtAskPIN.Text = "Yes"
            Dim rateShown As Boolean
            Dialogs.Handle(Of frmEnterRate)(Sub(f)
                                                rateShown = True
                                                f.Close()
                                            End Sub)
            ' After a wrong PIN the confirmation is closed by the handler, and the rate dialog
            ' must never appear.
            Dialogs.Handle(Of frmConfirmAdmin)(Sub(f) f.BeginInvoke(Sub()
                                                                    f.Password.Text = "9999"
                                                                    f.btnOK.PerformClick()
                                                                    f.Close()
                                                                End Sub))
            q.btnChangeRate.PerformClick()
            Assert.Equal("Invalid PIN/password", Dialogs.LastMessage())
            Assert.False(rateShown)

            ' 12 is above the minimum, and the correct PIN lets the clerk through to the rate
            ' dialog.
            EnterRate("12")
            Dialogs.Handle(Of frmConfirmAdmin)(Sub(f) f.BeginInvoke(Sub()
                                                                    f.Password.Text = "1234"
                                                                    f.btnOK.PerformClick()
                                                                End Sub))
            q.btnChangeRate.PerformClick()
            Assert.Equal(12.0, Cell(q, 0, 7))
        Finally
            q.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Index 0 is a percentage and index 1 an amount, as the two uses below show.
    ''' </summary>
    Private Shared Sub ItemDiscount(index As Integer, value As String)
        Dialogs.Handle(Of frmSetItemDiscount)(Sub(f)
                                                  f.cmbDiscountType.SelectedIndex = index
                                                  f.txtDiscount.Text = value
                                                  f.btnOkay.PerformClick()
                                              End Sub)
    End Sub

    Private Shared Sub BillDiscount(index As Integer, value As String)
        Dialogs.Handle(Of frmSetBillDiscount)(Sub(f)
                                                  f.cmbDiscountType.SelectedIndex = index
                                                  f.txtDiscount.Text = value
                                                  f.btnOkay.PerformClick()
                                              End Sub)
    End Sub

    <Fact>
    Public Sub ItemDiscountByPercentAndByAmount()
        Seed()
        Dim q = Open("admin")
        Try
            Scan(q, "111")
            ItemDiscount(0, "10")
            q.btnItemDiscount.PerformClick()
            Assert.Equal(1.0, Cell(q, 0, 9))
            ' 10% of rate 10 gives 1.0 in column 9, and (10 − 1) × 1.15 = 10.35.
            Assert.Equal(10.35, Cell(q, 0, 13))
            ItemDiscount(1, "2")
            q.btnItemDiscount.PerformClick()
            ' An amount of 2 on a rate of 10 is stored as 20% in column 8, and (10 − 2) × 1.15 =
            ' 9.20.
            Assert.Equal(20.0, Cell(q, 0, 8))
            Assert.Equal("9.20", q.lblGrandTotal.Text)
        Finally
            q.Close()
        End Try
    End Sub

    <Fact>
    Public Sub BillDiscountByPercentAndByAmount()
        Seed()
        Dim q = Open("admin")
        Try
            Scan(q, "111")
            Scan(q, "222")
            BillDiscount(0, "10")
            q.btnBillDiscount.PerformClick()
            ' The bill discount is taken from the VAT-inclusive sum 11.5 + 23 = 34.5, so 10% is
            ' 3.45 and the total is 31.05.
            Assert.Equal("3.45", q.txtEBDiscountAmount.Text)
            Assert.Equal("31.05", q.lblGrandTotal.Text)
            BillDiscount(1, "4.5")
            q.btnBillDiscount.PerformClick()
            ' 4.5 / 34.5 = 13.0435%, and 34.5 − 4.5 = 30.00.
            Assert.Equal(13.0435, Val(q.txtEBDiscountPer.Text))
            Assert.Equal("30.00", q.lblGrandTotal.Text)
        Finally
            q.Close()
        End Try
    End Sub

    ' Reads and closes the report that the screen shows.
    Private Shared Function ReportShown() As Func(Of String)
        ' The text is set only when the report form appears, so a function is returned and read
        ' after the click has run.
        Dim text As String = Nothing
        Dialogs.Handle(Of frmReport)(Sub(f)
                                         text = f.CrystalReportViewer1.ReportSource.ToString()
                                         f.Close()
                                     End Sub)
        Return Function() text
    End Function

    <Fact>
    Public Sub SaveWithCustomerBillNoteAndSerialNoWritesQuotationAndPrints()
        Seed()
        Dim q = Open("admin")
        Try
            Scan(q, "111")
            ' The list's OK takes the only seeded customer.
            Dialogs.Handle(Of frmCustomersList)(Sub(f) f.btnOK.PerformClick())
            q.btnSelectCustomer.PerformClick()
            Assert.Equal("7", q.txtCustID.Text)
            Assert.Equal("Sara", q.txtCName.Text)
            Assert.Equal("0501234567", q.txtCNN.Text)
            Dialogs.Handle(Of frmBillNote)(Sub(f)
                                               f.txtNotes.Text = "Deliver Sunday"
                                               f.btnOK.PerformClick()
                                           End Sub)
            q.btnBillNote.PerformClick()
            Dialogs.Handle(Of frmSetSN)(Sub(f)
                                            f.txtSN.Text = "SN-1"
                                            f.btnOK.PerformClick()
                                        End Sub)
            q.btnSetSerialNo.PerformClick()
            Dim report = ReportShown()
            q.btnSave.PerformClick()

            Dim h = Db.Table("select InvoiceNo,CustID,CName,CCN,BillNote,GrandTotal,Status from Quotation").Rows
            Assert.Equal(1, h.Count)
            ' With no InvoiceCode row, the number is Q-0001 with no suffix. The grand total is 10
            ' × 1.15 = 11.50.
            Assert.Equal({"Q-0001", "7", "Sara", "0501234567", "Deliver Sunday", "11.50", "Confirmed"}, h(0).ItemArray.Select(Function(v) Convert.ToString(v)).ToArray())
            Dim l = Db.Table("select InvoiceID,ProductID,Qty,SalesRate,TotalAmount,SN from Quotation_Join").Rows
            ' InvoiceID 1 ties the line to the header, and the serial number set through the
            ' dialog is stored on the line.
            Assert.Equal({"1", "1", "1", "10.00", "11.50", "SN-1"}, l(0).ItemArray.Select(Function(v) Convert.ToString(v)).ToArray())
            ' Exactly one log entry mentions the saved number.
            Assert.Equal(1, CInt(Db.Scalar("select count(*) from Logs where Operation like '%Q-0001%'")))
            Assert.StartsWith("rptQuotation", report())
            Assert.Contains("SN-1", report())
            ' The screen is ready for the next quotation.
            Assert.Equal("Q-0002", q.lblInvoiceNo.Text)
            Assert.Equal(0, q.DataGridView1.Rows.Count)
        Finally
            q.Close()
        End Try
    End Sub

    <Fact>
    Public Sub SaveOnAMachineWithDecimalCommasKeepsTheRoundOff()
        Seed()
        Dim q = Open("admin")
        ' The culture is kept so the Finally block can restore it for later tests on this thread.
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        Try
            Scan(q, "111")
            Dialogs.Handle(Of frmCustomersList)(Sub(f) f.btnOK.PerformClick())
            q.btnSelectCustomer.PerformClick()
            q.txtRoundOff.Text = "0.5"
            ' The returned reader is unused, but the handler is still needed to close the report
            ' that the save shows.
            ReportShown()
            ' German formatting writes 0.5 as "0,5", and the stored RoundOff must still read back
            ' as 0.5.
            Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
            q.btnSave.PerformClick()
            Assert.Equal(0.5, CDbl(Db.Scalar("select RoundOff from Quotation")))
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
            q.Close()
        End Try
    End Sub

    <Fact>
    Public Sub SaveWithoutCustomerIsRefusedAndAFailedLineLeavesNoHeader()
        Seed()
        Dim q = Open("admin")
        Try
            Scan(q, "111")
            q.btnSave.PerformClick()
            Assert.Equal("Please select customer.", Dialogs.LastMessage())
            Assert.Equal(0, CInt(Db.Scalar("select count(*) from Quotation")))
            ' A line that can't be written (an empty cell) takes the header back out.
            Dialogs.Handle(Of frmCustomersList)(Sub(f) f.btnOK.PerformClick())
            q.btnSelectCustomer.PerformClick()
            ' A cleared cell makes writing the line throw after the header has been inserted.
            q.DataGridView1.Rows(0).Cells(5).Value = Nothing
            q.btnSave.PerformClick()
            Assert.Equal("Object reference not set to an instance of an object", Dialogs.LastMessage())
            ' The header count is back to 0, so the earlier insert did not remain.
            Assert.Equal(0, CInt(Db.Scalar("select count(*) from Quotation")))
        Finally
            q.Close()
        End Try
    End Sub

    Private Shared Sub PickQuotation()
        ' The OK takes the quotation selected in the list, which is the only one seeded.
        Dialogs.Handle(Of frmQuotationsRecord)(Sub(f) f.btnOK.PerformClick())
    End Sub

    <Fact>
    Public Sub ListLoadsQuotationForUpdateReprintAndCancel()
        Seed()
        Db.Exec("insert into Quotation(Inv_ID,InvoiceNo,InvoiceDate,UserID,GrandTotal,TaxType,DiscPer,DiscAmt,CustID,BillNote,CName,CCN,RoundOff,Status) values (5,'Q-0005',@p0,'admin',23,'Exclusive',0,0,7,'','Sara','0501234567',0,'Confirmed')", Now)
        ' One Banana line matching the header's total: 20 + 3 VAT = 23.
        Db.Exec("insert into Quotation_Join(InvoiceID,ProductID,Barcode,Qty,MfgDate,ExpiryDate,SalesRate,DiscountPer,Discount,VATPer,VAT,TotalAmount,PurchaseRate,Margin,SN,FreeQty) values (5,2,'222',1,'','',20,0,0,15,3,23,15,5,'',0)")
        ' From the quotation menu's list the chosen quotation opens in the quotation screen.
        Forms.frmQuotationButtonUI.lblUser.Text = "admin"
        Forms.frmQuotationButtonUI.Show()
        PickQuotation()
        Forms.frmQuotationButtonUI.btnQL.PerformClick()
        Dim q = Forms.frmQuotation
        Try
            Assert.True(q.Visible)
            Assert.Equal("Q-0005", q.lblInvoiceNo.Text)
            Assert.Equal("Update", q.lblBillMode.Text)
            Assert.Equal("Banana", q.DataGridView1.Rows(0).Cells(2).Value)
            Assert.Equal("23.00", q.lblGrandTotal.Text)
            ' Adds Apple as a second line to the loaded quotation.
            Scan(q, "111")
            ' A line that can't be written (an empty cell) leaves the stored quotation as it was.
            q.DataGridView1.Rows(1).Cells(5).Value = Nothing
            q.btnUpdate.PerformClick()
            Assert.Equal("Object reference not set to an instance of an object", Dialogs.LastMessage())
            Assert.Equal(23.0, CDbl(Db.Scalar("select GrandTotal from Quotation where Inv_ID=5")))
            ' The stored header and its single line are unchanged after the failed update.
            Assert.Equal(1, CInt(Db.Scalar("select count(*) from Quotation_Join where InvoiceID=5")))
            q.DataGridView1.Rows(1).Cells(5).Value = ""
            q.btnUpdate.PerformClick()
            Assert.Equal("Successfully updated", Dialogs.LastMessage())
            ' 23 + 11.5 = 34.5, and both lines are now stored.
            Assert.Equal(34.5, CDbl(Db.Scalar("select GrandTotal from Quotation where Inv_ID=5")))
            Assert.Equal(2, CInt(Db.Scalar("select count(*) from Quotation_Join where InvoiceID=5")))
            Dim report = ReportShown()
            q.btnPrint.PerformClick()
            Assert.Contains("Q-0005", report())
            Assert.Contains("Apple", report())

            ' F10's list, then cancel.
            PickQuotation()
            ' The list, shown again, reloads quotation 5 before it is cancelled.
            q.btnQList.PerformClick()
            q.btnCancelQuotation.PerformClick()
            Assert.Equal("Successfully Canceled", Dialogs.LastMessage())
            ' Cancelling only changes Status; the row itself remains.
            Assert.Equal("Canceled", Db.Scalar("select Status from Quotation where Inv_ID=5"))
        Finally
            q.Close()
            ' The button UI was shown directly, so it is disposed here to give later tests a fresh
            ' instance.
            Forms.frmQuotationButtonUI.Dispose()
        End Try
    End Sub
End Class
