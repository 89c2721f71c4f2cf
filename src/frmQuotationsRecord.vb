Imports System.Data.SqlClient

''' <summary>
''' Quotations of a date range; the chosen one is loaded into frmQuotation for update, print and
''' cancel (lblBillMode "Update").
''' </summary>
Public Class frmQuotationsRecord

    ''' <summary>
    ''' Both pickers go back to today before the reload, so the grid then lists only today's
    ''' quotations.
    ''' </summary>
    Sub Reset()
        dtpDateFrom.Value = Today
        dtpDateTo.Value = Today
        GetData()
    End Sub

    Sub GetData()
        Try
            ' The grid is emptied first so that each call replaces the rows instead of adding to
            ' them.
            DataGridView1.Rows.Clear()
            con = New SqlConnection(cs)
            con.Open()
            ' The range is half-open. When From and To are both today, @d1 is today at midnight
            ' and @d2 is tomorrow at midnight, so a quotation saved late this evening still
            ' appears.
            cmd = New SqlCommand("select Inv_ID,RTRIM(InvoiceNo),InvoiceDate,RTRIM(CName),GrandTotal,RTRIM(Status) from Quotation where InvoiceDate >= @d1 and InvoiceDate < @d2 order by InvoiceDate", con)
            cmd.Parameters.AddWithValue("@d1", dtpDateFrom.Value.Date)
            cmd.Parameters.AddWithValue("@d2", dtpDateTo.Value.Date.AddDays(1))
            rdr = cmd.ExecuteReader()
            While rdr.Read()
                ' Cell 0 holds Inv_ID, which btnOK_Click reads back as the key of the chosen
                ' quotation.
                DataGridView1.Rows.Add(rdr(0), rdr(1), rdr(2), rdr(3), rdr(4), rdr(5))
            End While
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnGetData_Click(sender As Object, e As EventArgs) Handles btnGetData.Click
        GetData()
    End Sub

    ''' <summary>
    ''' The OK button and a double-click on a cell both run this handler; without a selected row it
    ''' does nothing.
    ''' </summary>
    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click, DataGridView1.CellDoubleClick
        If DataGridView1.SelectedRows.Count = 0 Then Exit Sub
        ' Opened from frmQuotationButtonUI, the quotation screen is not open yet: it is opened
        ' (its Load resets it) before the quotation is loaded into it.
        If lblSet.Text <> "Q" Then
            frmQuotation.lblUID.Text = lblUser.Text
            frmQuotation.Show()
        End If
        ' Val turns cell 0 (Inv_ID) into a number for the Integer parameter.
        LoadQuotation(Val(DataGridView1.SelectedRows(0).Cells(0).Value))
        Me.Close()
    End Sub

    Sub LoadQuotation(ByVal InvID As Integer)
        Try
            With frmQuotation
                ' Reset runs before the header and the lines are written, so it cannot clear what
                ' this method loads.
                .Reset()
                con = New SqlConnection(cs)
                con.Open()
                cmd = New SqlCommand("select RTRIM(InvoiceNo),InvoiceDate,CustID,RTRIM(CName),RTRIM(CCN),BillNote,DiscPer,DiscAmt,RoundOff from Quotation where Inv_ID=@d1", con)
                cmd.Parameters.AddWithValue("@d1", InvID)
                rdr = cmd.ExecuteReader()
                ' If no quotation has this InvID, the header fields stay as Reset left them, and
                ' the lines query below still runs.
                If rdr.Read() Then
                    .txtInvID.Text = InvID
                    .lblInvoiceNo.Text = rdr(0).ToString
                    .dtpInvoiceDate1.Value = rdr(1)
                    .txtCustID.Text = rdr(2).ToString
                    .txtCName.Text = rdr(3).ToString
                    .txtCNN.Text = rdr(4).ToString
                    .txtBillNote.Text = rdr(5).ToString
                    ' DBNull.ToString gives an empty string and Val of that is 0, so a missing
                    ' discount or round-off shows as 0.
                    .txtEBDiscountPer.Text = Val(rdr(6).ToString)
                    .txtEBDiscountAmount.Text = Val(rdr(7).ToString)
                    .txtRoundOff.Text = Val(rdr(8).ToString)
                End If
                ' The first reader must be closed before a second ExecuteReader runs on the same
                ' connection.
                rdr.Close()
                ' Columns in the grid's order: 0 product id … 4 qty, 7 rate, 13 total, 17 serial
                ' no., 18 old qty, 19 free qty.
                cmd = New SqlCommand("select ProductID,RTRIM(ProductCode),RTRIM(ProductName),RTRIM(Quotation_Join.Barcode),Qty,MfgDate,ExpiryDate,SalesRate,DiscountPer,Discount,VATPer,VAT,RTRIM(SalesUnit),TotalAmount,PurchaseRate,Margin,MarginPer,SN,Qty,FreeQty from Quotation_Join INNER JOIN Product ON Product.PID=Quotation_Join.ProductID where InvoiceID=@d1 order by IPo_ID", con)
                cmd.Parameters.AddWithValue("@d1", InvID)
                rdr = cmd.ExecuteReader()
                While rdr.Read()
                    ' values(19) has 20 slots (0 to 19), one for each selected column. GetValues
                    ' fills them in select order, so each value lands in the grid column with the
                    ' same index. Qty is selected twice, so qty (4) and old qty (18) both start
                    ' from the stored quantity.
                    Dim values(19) As Object
                    rdr.GetValues(values)
                    .DataGridView1.Rows.Add(values)
                End While
                con.Close()
                ' Calc and GridCalc run only after all lines and discount fields are in place.
                .Calc()
                .GridCalc()
                ' In Update mode Save and customer selection are off while Update, Print and
                ' Cancel are on. The stored date shows in the editable picker instead of the live
                ' date label.
                .lblBillMode.Text = "Update"
                .dtpInvoiceDate1.Visible = True
                .lblDateTime.Visible = False
                .btnSave.Enabled = False
                .btnSelectCustomer.Enabled = False
                .btnUpdate.Enabled = True
                .btnPrint.Enabled = True
                .btnCancelQuotation.Enabled = True
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
