' Builds and prints quotations: it loads category buttons and settings, fills the cart grid from
' the product entry fields, applies promotional free quantities, sends bill discount and rate
' changes through an admin check, and prints a saved quotation through a Crystal report. Form load
' calls Reset, the settings readers and FillCategory before it sets up the scrolling flow panels.
' Most methods reuse the form-level con, cmd and rdr fields and open a new connection on each
' call. Grid cells are read by column index: 0 product ID, 3 barcode, 4 quantity, 7 rate, 8
' discount percent, 9 discount amount, 13 total amount and 19 free quantity. Compute and Calc
' refresh the totals after each cart change.
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports CButtonLib
Imports System.Net
Imports System.Math
Imports System.Net.Mail
Partial Public Class frmQuotation
    Inherits Form

    ''' <summary>
    ''' Reads each distinct trimmed category name with its stored color, sorted by name, and clears
    ''' the panel. It then creates one rounded 120x60 button per row, records it in UserButtons,
    ''' adds it to the panel and wires it to btnCategory_Click.
    ''' </summary>
    Sub FillCategory()
        Try
            con = New SqlConnection(cs)
            con.Open()
            Dim Query As String
            Query = "select distinct RTRIM(CategoryName),BColor from Category order by 1"
            cmd = New SqlClient.SqlCommand(Query)
            cmd.Connection = con
            cmd.CommandTimeout = 0
            rdr = cmd.ExecuteReader
            flpItemsCategory.Controls.Clear()
            While rdr.Read
                Dim btn2 As New CButtonLib.CButton
                btn2.Text = rdr.GetValue(0)
                ' The color is stored as a signed ARGB integer. Val turns non-numeric text into 0,
                ' which FromArgb reads as fully transparent black.
                Dim clr As Color = Color.FromArgb(CInt(Val(rdr.GetValue(1))))
                Dim cornerRadius As Integer = 5
                btn2.TextAlign = ContentAlignment.MiddleCenter
                Dim myBlend = New CButtonLib.cBlendItems()
                ' One particular stored value gets a three-color gradient. Every other value gets
                ' a flat fill made of three identical stops.
                If Val(rdr.GetValue(1)) = -12490271 Then
                    myBlend.iColor = New Color() {Color.AliceBlue, Color.RoyalBlue, Color.Navy}
                Else
                    myBlend.iColor = New Color() {clr, clr, clr}
                End If
                ' The stop positions (start, middle, end) pair one-to-one with the three colors
                ' above, so both arrays must keep the same length.
                myBlend.iPoint = {0.0F, 0.5F, 1.0F}
                btn2.ColorFillBlend = myBlend
                ' All sets every corner, and the four single-corner assignments then repeat the
                ' same radius.
                btn2.Corners.All = cornerRadius
                btn2.Corners.LowerLeft = cornerRadius
                btn2.Corners.LowerRight = cornerRadius
                btn2.Corners.UpperLeft = cornerRadius
                btn2.Corners.UpperRight = cornerRadius
                btn2.ForeColor = Color.White
                btn2.Width = 120
                btn2.Height = 60
                btn2.Font = New Font("Microsoft Sans Serif", 9, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                UserButtons.Add(btn2)
                flpItemsCategory.Controls.Add(btn2)
                AddHandler btn2.Click, AddressOf btnCategory_Click
            End While
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Looks up a WS='Yes' printer setting whose TillID equals this machine's host name. Any
    ''' matching row starts Timer3; no match stops it.
    ''' </summary>
    Sub IsEnableWS()
        Try
            Dim Query As String
            con = New SqlConnection(cs)
            con.Open()
            Query = "SELECT RTRIM(WSPortNo),RTRIM(WS) from POSprinterSetting where TillID=@d1 and WS='Yes'"
            cmd = New SqlClient.SqlCommand(Query)
            cmd.Parameters.AddWithValue("@d1", Dns.GetHostName())
            cmd.Connection = con
            rdr = cmd.ExecuteReader
            If rdr.Read Then
                Timer3.Start()
            Else
                Timer3.Stop()
            End If
            If Not rdr Is Nothing Then rdr.Close()
            If con.State = ConnectionState.Open Then con.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Order matters here: Reset runs first, then the settings are read, and only then are the
    ''' category buttons built and the panels set up.
    ''' </summary>
    Private Sub frmPOS_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Reset()
        IsEnableWS()
        ReadWSSetting()
        ReadMenuItemsSetting()
        FillCategory()
        ' AutoScroll is switched off so the scroll bar properties can be set, then switched on
        ' again so the panel still scrolls when its buttons overflow.
        flpItemsCategory.HorizontalScroll.Maximum = 0
        flpItemsCategory.AutoScroll = False
        flpItemsCategory.VerticalScroll.Visible = False
        flpItemsCategory.AutoScroll = True
        CheckURPOS(lblUID.Text)
        flpItems_BV.HorizontalScroll.Maximum = 0
        flpItems_BV.AutoScroll = False
        flpItems_BV.VerticalScroll.Visible = False
        flpItems_BV.AutoScroll = True
        ' Focus goes to the barcode box so that keyed or scanned input lands there first.
        txtBarcode.Focus()
    End Sub

    ''' <summary>
    ''' With an empty cart, this warns and returns. An admin user (a Registration row with UserType
    ''' 'admin') goes straight to the bill discount dialog. Other users are sent to the PIN prompt
    ''' only when txtAskPIN holds "Yes"; otherwise they also get the dialog directly.
    ''' </summary>
    Private Sub btnGetCash_Click(sender As Object, e As EventArgs) Handles btnBillDiscount.Click
        If DataGridView1.Rows.Count = 0 Then
            MessageBox.Show("sorry no product added to cart", "", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        Try
            If DataGridView1.Rows.Count > 0 Then
                con = New SqlConnection(cs)
                con.Open()
                cmd = con.CreateCommand()
                cmd.CommandText = "SELECT RTRIM(UserID) from Registration where UserID=@d1 and UserType='admin'"
                cmd.Parameters.AddWithValue("@d1", lblUID.Text)
                rdr = cmd.ExecuteReader
                If rdr.Read Then
                    ' lblSet is set to "Q" to mark the request as coming from the quotation form.
                    ' The discount type is reset to its first entry and the amount box is emptied.
                    frmSetBillDiscount.cmbDiscountType.SelectedIndex = 0
                    frmSetBillDiscount.txtDiscount.Text = ""
                    frmSetBillDiscount.lblSet.Text = "Q"
                    frmSetBillDiscount.txtDiscount.Focus()
                    frmSetBillDiscount.ShowDialog()
                Else
                    If txtAskPIN.Text = "Yes" Then
                        frmConfirmAdmin.cmbLoginType.SelectedIndex = 0
                        ' Clearing PasswordChar lets the "ENTER PIN" placeholder show as plain
                        ' text.
                        frmConfirmAdmin.Password.PasswordChar = ""
                        frmConfirmAdmin.Password.Text = "ENTER PIN"
                        frmConfirmAdmin.lblSet.Text = "Bill Discount Q"
                        frmConfirmAdmin.ShowDialog()
                    Else
                        frmSetBillDiscount.cmbDiscountType.SelectedIndex = 0
                        frmSetBillDiscount.txtDiscount.Text = ""
                        frmSetBillDiscount.lblSet.Text = "Q"
                        frmSetBillDiscount.txtDiscount.Focus()
                        frmSetBillDiscount.ShowDialog()
                    End If
                End If
                If Not rdr Is Nothing Then rdr.Close()
                If con.State = ConnectionState.Open Then con.Close()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Adds the product now in the entry fields to the cart. A row with the same product ID and
    ''' barcode is merged: quantity and amounts are added, and the rate and percentages are
    ''' replaced. Otherwise a new row is appended. In both paths, an active, unexpired promotion for
    ''' the product recalculates the free quantity and the discount percent.
    ''' </summary>
    Sub AddDataToGrid()
        For Each row As DataGridViewRow In DataGridView1.Rows
            ' The ID cell holds a number, so comparing it with the text box depends on VB's
            ' late-bound conversion.
            If row.Cells(0).Value = txtProductID.Text And row.Cells(3).Value = txtBarcode.Text Then
                row.Cells(0).Value = Val(txtProductID.Text)
                row.Cells(1).Value = txtProductCode.Text
                row.Cells(2).Value = txtProductName.Text
                row.Cells(3).Value = txtBarcode.Text
                row.Cells(4).Value = Val(row.Cells(4).Value) + Val(txtQtyX.Text)
                ' Free units already granted (column 19) are subtracted, so they never earn
                ' further free units. For example, a row holding 10 with 2 free, plus 1 more,
                ' gives 11 - 2 = 9 paid units.
                QtyForFreeQty = Val(row.Cells(4).Value) - row.Cells(19).Value
                con = New SqlConnection(cs)
                con.Open()
                Dim sql As String
                ' Only the first matching promotion row is read. Its MinQty and FreeQty drive the
                ' free-unit rule.
                sql = "select MinQty,FreeQty from Promotion where Active='Yes' and ExpiryDate >= CAST(GETDATE() as DATE)  and ProductID=@d1"
                cmd = New SqlClient.SqlCommand(sql)
                cmd.Parameters.AddWithValue("@d1", Val(row.Cells(0).Value))
                cmd.Connection = con
                cmd.CommandTimeout = 0
                Dim dr2 As SqlDataReader = cmd.ExecuteReader()
                If dr2.Read Then
                    ' Free units = floor(FreeQty × paid / MinQty). With MinQty 5, FreeQty 1 and 12
                    ' paid, that is floor(12/5) = 2, and the row quantity becomes 14.
                    If QtyForFreeQty >= Val(dr2.GetValue(0)) Then
                        fqty.Text = Math.Floor(Val(dr2.GetValue(1)) * QtyForFreeQty / Val(dr2.GetValue(0)))
                        row.Cells(19).Value = fqty.Text
                        row.Cells(4).Value = QtyForFreeQty + CDbl(fqty.Text)
                        ' Free units are turned into a percent discount on the whole row. At rate
                        ' 10 with 14 units and 2 free: 140 total, 20 free value, and (20/140)×100
                        ' = 14.29%.
                        TotalQty = Val(row.Cells(4).Value) * Val(row.Cells(7).Value)
                        TotalFQty = Val(row.Cells(7).Value) * Val(row.Cells(19).Value.ToString)
                        newTotalRate = TotalQty - TotalFQty
                        DASDiscount = ((TotalQty - newTotalRate) / TotalQty) * 100
                        DASDiscount = Math.Round(DASDiscount, 2)
                        frmSetItemDiscount.cmbDiscountType.SelectedIndex = 0
                        row.Cells(8).Value = DASDiscount
                        ' The percent is copied into txtDiscountPer, so the assignment to column 8
                        ' below keeps the promotion percent rather than the earlier typed value.
                        txtDiscountPer.Text = DASDiscount
                    Else
                        ' Below the minimum, no free units are recorded.
                        row.Cells(19).Value = 0
                    End If
                End If
                con.Close()
                row.Cells(5).Value = txtMfgDate.Text
                row.Cells(6).Value = txtExpiryDate.Text
                row.Cells(7).Value = Val(txtSalesRate.Text)
                row.Cells(8).Value = Val(txtDiscountPer.Text)
                ' The discount amount, VAT amount and total are added to the row's running values.
                ' The rate, VAT percent, unit and margin percent are overwritten.
                row.Cells(9).Value = Val(row.Cells(9).Value) + Val(txtDiscountAmount.Text)
                row.Cells(10).Value = Val(txtVAT.Text)
                row.Cells(11).Value = Val(row.Cells(11).Value) + Val(txtVATAmount.Text)
                row.Cells(12).Value = lblUnit.Text
                row.Cells(13).Value = Val(row.Cells(13).Value) + Val(txtTotalAmount.Text)
                row.Cells(14).Value = Val(txtPurchaseRate.Text)
                row.Cells(16).Value = Val(txtMarginPer.Text)
                ' Totals are refreshed, the last row is selected and the entry fields are cleared.
                ' The early exit stops a duplicate row from being appended below.
                Compute()
                Dim GTotal As Double = 0
                GTotal = Me.GrandTotal
                GTotal = Math.Round(GTotal, 2)
                lblGrandTotal.Text = GTotal.ToString("F")
                Calc()
                DataGridView1.CurrentCell = DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(2)
                Clear()
                Exit Sub
            End If
        Next
        ' The new row starts with column 17 empty and the last two columns at 0, so the promotion
        ' pass below sees no free units yet.
        DataGridView1.Rows.Add(Val(txtProductID.Text), txtProductCode.Text, txtProductName.Text, txtBarcode.Text,
                               Val(txtQtyX.Text), txtMfgDate.Text, txtExpiryDate.Text, Val(txtSalesRate.Text),
                               Val(txtDiscountPer.Text), Val(txtDiscountAmount.Text), Val(txtVAT.Text), Val(txtVATAmount.Text),
                               lblUnit.Text, Val(txtTotalAmount.Text), Val(txtPurchaseRate.Text), Val(txtMargin.Text), Val(txtMarginPer.Text), "", 0, 0)
        ' The new row is found again by product ID and barcode so the same promotion rule can be
        ' applied to it.
        For Each row As DataGridViewRow In DataGridView1.Rows
            If row.Cells(0).Value = txtProductID.Text And row.Cells(3).Value = txtBarcode.Text Then
                ' The quantity is reset to the entered amount. With column 19 at 0, all of it
                ' counts as paid.
                row.Cells(4).Value = txtQtyX.Text
                QtyForFreeQty = Val(row.Cells(4).Value) - row.Cells(19).Value
                con = New SqlConnection(cs)
                con.Open()
                Dim sql As String
                sql = "select MinQty,FreeQty from Promotion where Active='Yes' and ExpiryDate >= CAST(GETDATE() as DATE)  and ProductID=@d1"
                cmd = New SqlClient.SqlCommand(sql)
                cmd.Parameters.AddWithValue("@d1", Val(row.Cells(0).Value))
                cmd.Connection = con
                cmd.CommandTimeout = 0
                Dim dr2 As SqlDataReader = cmd.ExecuteReader()
                If dr2.Read Then
                    If QtyForFreeQty >= Val(dr2.GetValue(0)) Then
                        fqty.Text = Math.Floor(Val(dr2.GetValue(1)) * QtyForFreeQty / Val(dr2.GetValue(0)))
                        row.Cells(19).Value = fqty.Text
                        row.Cells(4).Value = QtyForFreeQty + CDbl(fqty.Text)
                        TotalQty = Val(row.Cells(4).Value) * Val(row.Cells(7).Value)
                        TotalFQty = Val(row.Cells(7).Value) * Val(row.Cells(19).Value.ToString)
                        newTotalRate = TotalQty - TotalFQty
                        DASDiscount = ((TotalQty - newTotalRate) / TotalQty) * 100
                        DASDiscount = Math.Round(DASDiscount, 2)
                        frmSetItemDiscount.cmbDiscountType.SelectedIndex = 0
                        row.Cells(8).Value = DASDiscount
                        txtDiscountPer.Text = DASDiscount
                    Else
                        row.Cells(19).Value = 0
                    End If
                End If
                con.Close()
            End If
        Next
        Compute()
        ' This local variable shadows the form's GrandTotal member, which is why the form's value
        ' is read through Me.
        Dim GrandTotal As Double = 0
        GrandTotal = Me.GrandTotal
        GrandTotal = Math.Round(GrandTotal, 2)
        lblGrandTotal.Text = GrandTotal.ToString("F")
        Calc()
        DataGridView1.CurrentCell = DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(2)
        Clear()
    End Sub
    ''' <summary>
    ''' Opens the quantity dialog, marked with "Q", only when the cart has rows.
    ''' </summary>
    Private Sub btnEditQty_Click(sender As Object, e As EventArgs) Handles btnChangeQty.Click
        If DataGridView1.Rows.Count > 0 Then
            frmChangeQty.lblSet.Text = "Q"
            frmChangeQty.txtQty.Text = ""
            frmChangeQty.txtQty.Focus()
            frmChangeQty.ShowDialog()
        End If
    End Sub


    ''' <summary>
    ''' Shows the quotation whose number is in lblInvoiceNo as a modal Crystal report. The report
    ''' object is closed and disposed once the viewer closes.
    ''' </summary>
    Sub Print()
        Try
            Cursor.Current = Cursors.WaitCursor
            Timer1x.Enabled = True
            Dim objRpt As New rptQuotation()
            Dim cmd As New SqlCommand
            Dim cmd1 As New SqlCommand
            Dim da As New SqlDataAdapter
            Dim da1 As New SqlDataAdapter
            Dim ds As New DataSet
            Dim sqlconn As SqlConnection
            ' sqlconn starts closed, so each Fill call opens it and closes it again.
            sqlconn = New SqlConnection(cs)
            cmd.Connection = sqlconn
            cmd1.Connection = sqlconn
            cmd.CommandText = ("SELECT StreetName,City,District,Quotation.Inv_ID, Quotation.InvoiceNo, Quotation.InvoiceDate, Quotation.CurrencyCode, Quotation.ExchangeRate, Quotation.DiscPer, Quotation.DiscAmt, Quotation.GrandTotal, Quotation.TaxType, Quotation.CustID,Quotation.BillNote, Quotation.CName, Quotation.CCN, Quotation.RoundOff, Quotation.UserID, Quotation.Status, Quotation_Join.IPo_ID, Quotation_Join.InvoiceID, Quotation_Join.ProductID, Quotation_Join.Barcode,Quotation_Join.MfgDate, Quotation_Join.ExpiryDate, Quotation_Join.SalesRate, Quotation_Join.DiscountPer, Quotation_Join.Discount, Quotation_Join.VATPer, Quotation_Join.VAT, Quotation_Join.Qty,Quotation_Join.TotalAmount, Quotation_Join.PurchaseRate, Quotation_Join.Margin, Quotation_Join.SN, Customer.CC_ID, Customer.CustomerID, Customer.Name, Customer.ContactNo, Customer.Address, Customer.TRN, Product.PID, Product.ProductCode, Product.ProductName,Product.Alias,PColor,PSize FROM Quotation INNER JOIN Quotation_Join ON Quotation.Inv_ID = Quotation_Join.InvoiceID INNER JOIN Customer ON Quotation.CustID = Customer.CC_ID INNER JOIN Product ON Quotation_Join.ProductID = Product.PID where InvoiceNo=@d1")
            cmd.Parameters.AddWithValue("@d1", lblInvoiceNo.Text)
            cmd.CommandTimeout = 0
            cmd1.CommandText = ("SELECT * from Company")
            cmd.CommandType = CommandType.Text
            cmd1.CommandType = CommandType.Text
            da.SelectCommand = cmd
            da1.SelectCommand = cmd1
            ' The same joined query fills all four table names, so each report table gets the full
            ' quotation, line, customer and product result set.
            da.Fill(ds, "Quotation")
            da.Fill(ds, "Quotation_Join")
            da.Fill(ds, "Product")
            da.Fill(ds, "Customer")
            ' The Company table receives every row of Company for the report's header fields.
            da1.Fill(ds, "Company")
            objRpt.SetDataSource(ds)
            frmReport.CrystalReportViewer1.ReportSource = objRpt
            frmReport.ShowDialog()
            objRpt.Close()
            objRpt.Dispose()
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    ''' <summary>
    ''' Loads the first Company row into hidden fields. The PAN column goes to txtAskPIN, which
    ''' decides whether non-admins get the PIN prompt. With no row, the defaults are an empty name,
    ''' "No", "No" and 1.
    ''' </summary>
    Sub GetCompanyInfo()
        Try
            con = New SqlConnection(cs)
            con.Open()
            cmd = con.CreateCommand()
            cmd.CommandText = "SELECT RTRIM(CompanyName),RTRIM(CST),RTRIM(PAN),NP from Company"
            rdr = cmd.ExecuteReader
            If rdr.Read Then
                txtCompanyName.Text = rdr.GetValue(0).ToString
                txtCheckTax.Text = rdr.GetValue(1).ToString
                txtAskPIN.Text = rdr.GetValue(2).ToString
                txtNp.Text = rdr.GetValue(3).ToString
            Else
                txtCompanyName.Text = ""
                txtCheckTax.Text = "No"
                txtAskPIN.Text = "No"
                txtNp.Text = 1
            End If
            If Not rdr Is Nothing Then rdr.Close()
            If con.State = ConnectionState.Open Then con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    ''' <summary>
    ''' Any rate change recomputes the line values straight away.
    ''' </summary>
    Private Sub txtSalesRate_TextChanged(sender As Object, e As EventArgs) Handles txtSalesRate.TextChanged
        Compute()
    End Sub

    ''' <summary>
    ''' Passes the current user and the open ID to the sales return form, disables its data fetch
    ''' button and shows it modally.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs)
        frmSalesReturn.lblUser.Text = lblUID.Text
        frmSalesReturn.Reset()
        frmSalesReturn.txtOpenID.Text = txtOpenID.Text
        frmSalesReturn.btnGetData.Enabled = False
        frmSalesReturn.ShowDialog()
    End Sub

    ''' <summary>
    ''' Uses the same admin check and PIN rule as the bill discount, but opens the rate dialog
    ''' marked "Q". When the cart is empty, it does nothing and shows no message.
    ''' </summary>
    Private Sub btnChangeRate_Click(sender As Object, e As EventArgs) Handles btnChangeRate.Click
        Try
            If DataGridView1.Rows.Count > 0 Then
                con = New SqlConnection(cs)
                con.Open()
                cmd = con.CreateCommand()
                cmd.CommandText = "SELECT RTRIM(UserID) from Registration where UserID=@d1 and UserType='admin'"
                cmd.Parameters.AddWithValue("@d1", lblUID.Text)
                rdr = cmd.ExecuteReader
                If rdr.Read Then
                    frmEnterRate.lblSet.Text = "Q"
                    frmEnterRate.txtRate.Text = ""
                    frmEnterRate.txtRate.Focus()
                    frmEnterRate.ShowDialog()
                Else
                    If txtAskPIN.Text = "Yes" Then
                        frmConfirmAdmin.cmbLoginType.SelectedIndex = 0
                        frmConfirmAdmin.Password.PasswordChar = ""
                        frmConfirmAdmin.Password.Text = "ENTER PIN"
                        frmConfirmAdmin.lblSet.Text = "Change Rate Q"
                        frmConfirmAdmin.ShowDialog()
                    Else
                        frmEnterRate.lblSet.Text = "Q"
                        frmEnterRate.txtRate.Text = ""
                        frmEnterRate.txtRate.Focus()
                        frmEnterRate.ShowDialog()
                    End If
                End If
                If Not rdr Is Nothing Then rdr.Close()
                If con.State = ConnectionState.Open Then con.Close()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' A change to either the bill discount percent or the bill discount amount reruns Calc.
    ''' </summary>
    Private Sub txtDiscPer_TextChanged(sender As Object, e As EventArgs) Handles txtEBDiscountPer.TextChanged
        Calc()
    End Sub

    Private Sub txtDiscAmt_TextChanged(sender As Object, e As EventArgs) Handles txtEBDiscountAmount.TextChanged
        Calc()
    End Sub

    ''' <summary>
    ''' Adds up column 9 (item discount amounts) across all rows and rounds the sum to 2 places.
    ''' Writing it into txtEBDiscountAmount raises TextChanged, which reruns Calc. On error, the
    ''' message is shown and the partial sum is returned.
    ''' </summary>
    Function CalcDiscount() As Double
        Dim TotalDiscount As Double = 0
        Try
            For Each rw As DataGridViewRow In DataGridView1.Rows
                TotalDiscount += Val(rw.Cells(9).Value)
            Next
            TotalDiscount = Math.Round(TotalDiscount, 2)
            txtEBDiscountAmount.Text = TotalDiscount
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Return TotalDiscount
    End Function
End Class
