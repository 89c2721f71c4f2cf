Imports RetailPOS

' The item-discount dialog on the POS billing screen's selected line (lblSet "POS").
Public Class POSDiscountTests

    <Fact>
    Public Sub ItemDiscountByPercentAndByAmountRepricesTheLineAndTotal()
        Db.Fresh()
        Dialogs.Reset()
        Dim pos = Forms.frmPOS
        pos.Show()
        Try
            pos.lblUID.Text = "admin"
            ' 2 x 50 with 15% VAT added (Setting.SalesTax 'Exclusive').
            pos.DataGridView1.Rows.Add(1, "P1", "Cola", "111", 2, "", "", 50, 0, 0, 15, 0, "", 0, 30, 0, "", "", "", "")
            ' The dialog reprices the selected grid line, so the row is selected before the dialog
            ' opens.
            pos.DataGridView1.Rows(0).Selected = True

            Dim dlg = Forms.frmSetItemDiscount
            dlg.Show()
            dlg.lblSet.Text = "POS"
            ' Index 0 is a percentage: 10% of the 2 x 50 = 100 line is stored as the amount 10.00,
            ' and (100 - 10) x 1.15 gives 103.50.
            dlg.cmbDiscountType.SelectedIndex = 0
            dlg.txtDiscount.Text = "10"
            dlg.btnOkay.PerformClick()
            Assert.Equal("10.00", pos.DataGridView1.Rows(0).Cells("Discount").Value)
            Assert.Equal("103.50", pos.lblGrandTotal.Text)

            dlg = Forms.frmSetItemDiscount
            dlg.Show()
            dlg.lblSet.Text = "POS"
            ' Index 1 is an amount: 20 off 100 is stored as 20% in DiscountPer, and 80 x 1.15
            ' gives 92.00, so the new discount replaces the earlier 10% instead of adding to it.
            dlg.cmbDiscountType.SelectedIndex = 1
            dlg.txtDiscount.Text = "20"
            dlg.btnOkay.PerformClick()
            Assert.Equal(20.0, pos.DataGridView1.Rows(0).Cells("DiscountPer").Value)
            Assert.Equal("92.00", pos.lblGrandTotal.Text)
            ' Neither discount may raise a message.
            Assert.Empty(Dialogs.Messages)
        Finally
            ' Clearing the default instances gives the next test new forms, not ones that still
            ' hold this grid row.
            Forms.frmSetItemDiscount = Nothing
            Forms.frmPOS = Nothing
        End Try
    End Sub

    ' The customer display set on with one monitor: the rate and discount dialogs still reprice.
    <Fact>
    Public Sub CustomerDisplayOnWithOneMonitorStillRepricesTheLine()
        Db.Fresh()
        Dialogs.Reset()
        Dim pos = Forms.frmPOS
        pos.Show()
        Try
            pos.lblUID.Text = "admin"
            pos.txtColoredCustomerDisplay.Text = "Yes"
            pos.DataGridView1.Rows.Add(1, "P1", "Cola", "111", 2, "", "", 50, 0, 0, 15, 0, "", 0, 30, 0, "", "", "", "")
            pos.DataGridView1.Rows(0).Selected = True

            Dim rate = Forms.frmEnterRate
            rate.Show()
            rate.lblSet.Text = "POS"
            ' The new rate reprices the line: 2 x 40 = 80, and 80 x 1.15 = 92.00.
            rate.txtRate.Text = "40"
            rate.btnOkay.PerformClick()
            Assert.Equal("92.00", pos.lblGrandTotal.Text)

            Dim dlg = Forms.frmSetItemDiscount
            dlg.Show()
            dlg.lblSet.Text = "POS"
            ' The 8% applies to the repriced line: 80 x 0.92 = 73.60, and 73.60 x 1.15 = 84.64.
            dlg.cmbDiscountType.SelectedIndex = 0
            dlg.txtDiscount.Text = "8"
            dlg.btnOkay.PerformClick()
            Assert.Equal("84.64", pos.lblGrandTotal.Text)
            Assert.Empty(Dialogs.Messages)
        Finally
            Forms.frmEnterRate = Nothing
            Forms.frmSetItemDiscount = Nothing
            Forms.frmPOS = Nothing
        End Try
    End Sub

    ' A clerk allowed 10% gives an amount discount on either till: 20 on a line of 100 is refused, 5 is given.
    <Fact>
    Public Sub ClerkAmountDiscountAboveTheAllowedPercentIsRefusedOnBothTills()
        Db.Fresh()
        Dialogs.Reset()
        ' The clerk's cap is looked up by user id, which each till takes from lblUID.
        Db.Exec("insert into DiscountSetting(UserID,MaxDiscPerAllowed) values ('clerk',10)")
        For Each till As String In {"POS", "POS1"}
            ' frmPOS1 is held as a frmPOS, so both tills are driven through the same grid and
            ' label names.
            Dim pos As frmPOS = If(till = "POS", Forms.frmPOS, Forms.frmPOS1)
            pos.Show()
            Try
                pos.lblUID.Text = "clerk"
                pos.DataGridView1.Rows.Add(1, "P1", "Cola", "111", 2, "", "", 50, 0, 0, 15, 0, "", 0, 30, 0, "", "", "", "")
                pos.DataGridView1.Rows(0).Selected = True
                For Each amount In {"20", "5"}
                    Dim dlg = Forms.frmSetItemDiscount
                    dlg.Show()
                    ' lblSet names the till whose selected line the dialog reprices.
                    dlg.lblSet.Text = till
                    dlg.cmbDiscountType.SelectedIndex = 1
                    dlg.txtDiscount.Text = amount
                    ' 20 off the 100 line is 20%, above the 10% cap, so it is refused with the
                    ' message. 5 is 5%, so it is given, and 95 x 1.15 = 109.25.
                    dlg.btnOkay.PerformClick()
                    dlg.Close()
                Next
                Assert.Equal({"You are not allowed to give a max discount 10.00 %"}, Dialogs.Messages)
                Assert.Equal(5.0, pos.DataGridView1.Rows(0).Cells("DiscountPer").Value)
                Assert.Equal("109.25", pos.lblGrandTotal.Text)
                ' Clearing the log lets the second till's check see only its own refusal.
                Dialogs.Messages.Clear()
            Finally
                Forms.frmSetItemDiscount = Nothing
                pos.Close()
            End Try
        Next
    End Sub
End Class
