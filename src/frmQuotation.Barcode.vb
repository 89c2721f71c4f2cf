' Handles the quotation form's item entry: a code typed or scanned into txtBarcode is matched
' against Product data and loaded into the entry fields, then handed to Compute and AddDataToGrid,
' which add the item line. Lookup runs in a fixed order and stops at the first hit: codes starting
' with "2100" split into an item part and a price part, other codes try the main Barcode column,
' then the alternate columns B1 to B5, then a product-name prefix search that opens frmFindItemQ.
' Every database step reuses the shared con, cmd and rdr objects and reads them by column
' position, so each query's column order must stay as it is. The other handlers tag shared dialogs
' with "Q" before opening them modally, keep the totals current, and scroll the two item panels.
Imports System.Data.SqlClient
Partial Public Class frmQuotation
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' CalcSubTotal multiplies columns 4 and 7 of each row, and btnSetSerialNo_Click reads column
    ''' 17, so these column positions must not change.
    ''' </summary>
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents txtProductName As System.Windows.Forms.TextBox
    Friend WithEvents txtProductCode As System.Windows.Forms.TextBox
    Friend WithEvents lblUnit As System.Windows.Forms.Label
    Friend WithEvents txtExpiryDate As System.Windows.Forms.TextBox
    Friend WithEvents txtMfgDate As System.Windows.Forms.TextBox
    Friend WithEvents txtVAT As System.Windows.Forms.TextBox
    Friend WithEvents lblUser As System.Windows.Forms.Label
    Friend WithEvents txtProductID As System.Windows.Forms.TextBox
    Friend WithEvents txtSalesRate As System.Windows.Forms.TextBox
    Friend WithEvents txtPurchaseRate As System.Windows.Forms.TextBox
    Friend WithEvents txtSubTotal As System.Windows.Forms.TextBox
    ''' <summary>
    ''' txtSubB1 gets the first seven characters of a "2100" code, which are used to find the
    ''' product. txtSubB2 gets the next five, which become the price.
    ''' </summary>
    Friend WithEvents txtSubB1 As System.Windows.Forms.TextBox
    Friend WithEvents txtSubB2 As System.Windows.Forms.TextBox
    Friend WithEvents txtSalesRatePerKG As System.Windows.Forms.TextBox
    Friend WithEvents txtMarginPer As System.Windows.Forms.TextBox
    Friend WithEvents lblUID As System.Windows.Forms.Label
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    ''' <summary>
    ''' Holds the item quantity. btnC_Click resets it to 1. For "2100" codes it is worked out from
    ''' the price, and for B1–B5 matches it is read from the matching Q column.
    ''' </summary>
    Friend WithEvents txtQtyX As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Keeps the last full code that matched the "2100" prefix. It is overwritten on each such
    ''' scan.
    ''' </summary>
    Public literal1 As String
    ''' <summary>
    ''' Adds up column 4 times column 7 over all grid rows, rounds to 2 decimals, and shows the sum
    ''' in txtSubTotal. Example: rows 2 × 10.5 and 3 × 4 give 33.00. Val reads only the leading
    ''' number of a value, so a non-numeric cell counts as 0, and an empty grid gives 0.
    ''' </summary>
    Public Function CalcSubTotal() As Double
        Dim sub_total As Double = 0
        Try

            For Each row As DataGridViewRow In DataGridView1.Rows
                sub_total += Val(row.Cells(4).Value) * Val(row.Cells(7).Value)
            Next

            sub_total = Math.Round(sub_total, 2)
            txtSubTotal.Text = sub_total

        Catch ex As Exception
            ' After an error the message is shown and the sum built so far is returned without
            ' rounding.
            MsgBox(ex.Message)
        End Try
        Return sub_total
    End Function

    ''' <summary>
    ''' Opens the quotation records list as a modal dialog for the current user. Reset runs before
    ''' ShowDialog, so the list is refreshed before it appears.
    ''' </summary>
    Private Sub btnPOSRecord_Click(sender As Object, e As EventArgs) Handles btnQList.Click
        frmQuotationsRecord.lblUser.Text = lblUID.Text
        frmQuotationsRecord.lblSet.Text = "Q"
        frmQuotationsRecord.Reset()
        frmQuotationsRecord.ShowDialog()
    End Sub

    ''' <summary>
    ''' The dependent figures are worked out again whenever the grand total text changes.
    ''' </summary>
    Private Sub lblGrandTotal_TextChanged(sender As Object, e As EventArgs) Handles lblGrandTotal.TextChanged
        Calc()
    End Sub

    ''' <summary>
    ''' Clears the note text and sets the quantity back to 1, ready for the next item.
    ''' </summary>
    Private Sub btnC_Click(sender As Object, e As EventArgs) Handles btnC.Click
        RichTextBox1.Text = ""
        txtQtyX.Text = 1
    End Sub

    ''' <summary>
    ''' Setting this keeps the value within the category panel's scroll range before applying it.
    ''' Example: with a range of 0–500, setting 600 stores 500. PerformLayout then redraws the
    ''' panel.
    ''' </summary>
    Public Property ScrollValue As Integer

        Set(v_sv As Integer)
            ' sv is the backing value the getter returns, so it holds the clamped value and not
            ' the raw input.
            sv = v_sv
            'Check validity of scroll value
            If sv < flpItemsCategory.VerticalScroll.Minimum Then sv = flpItemsCategory.VerticalScroll.Minimum
            If sv > flpItemsCategory.VerticalScroll.Maximum Then sv = flpItemsCategory.VerticalScroll.Maximum
            'Store scroll value
            flpItemsCategory.VerticalScroll.Value = sv
            'Layout scrollable panel
            flpItemsCategory.PerformLayout()
        End Set

        Get
            Return sv
        End Get

    End Property

#Disable Warning
#Enable Warning

    ''' <summary>
    ''' Scrolls the category panel up by 30 small-change steps. Example: position 200 with
    ''' SmallChange 1 moves to 170. AutoScrollPosition takes the new position as a positive Y.
    ''' </summary>
    Private Sub pbTop_Click(sender As Object, e As EventArgs) Handles pbUp.Click

        Dim a1 As Integer = flpItemsCategory.VerticalScroll.Value - (flpItemsCategory.VerticalScroll.SmallChange * 30)
        Dim p As New Point(0, a1)
        flpItemsCategory.AutoScrollPosition = p
    End Sub
    ''' <summary>
    ''' Works like pbTop_Click but adds the 30-step amount to scroll the category panel down.
    ''' </summary>
    Private Sub pbDown_Click(sender As Object, e As EventArgs) Handles pbDown.Click
        Dim a1 As Integer = flpItemsCategory.VerticalScroll.Value + (flpItemsCategory.VerticalScroll.SmallChange * 30)
        Dim p As New Point(0, a1)
        flpItemsCategory.AutoScrollPosition = p
    End Sub
    ''' <summary>
    ''' Scrolls the item panel flpItems_BV up by 30 small-change steps, in the same way as the
    ''' category buttons.
    ''' </summary>
    Private Sub pbI1_Click(sender As Object, e As EventArgs) Handles pbI1.Click
        Dim a1 As Integer = flpItems_BV.VerticalScroll.Value - (flpItems_BV.VerticalScroll.SmallChange * 30)
        Dim p As New Point(0, a1)
        flpItems_BV.AutoScrollPosition = p
    End Sub
    ''' <summary>
    ''' Scrolls the item panel flpItems_BV down by 30 small-change steps.
    ''' </summary>
    Private Sub pbI2_Click(sender As Object, e As EventArgs) Handles pbI2.Click
        Dim a1 As Integer = flpItems_BV.VerticalScroll.Value + (flpItems_BV.VerticalScroll.SmallChange * 30)
        Dim p As New Point(0, a1)
        flpItems_BV.AutoScrollPosition = p
    End Sub

    ''' <summary>
    ''' Opens the bill note dialog with an empty note, tagged "Q" like the other dialogs opened from
    ''' this form.
    ''' </summary>
    Private Sub btnBillNote_Click(sender As Object, e As EventArgs) Handles btnBillNote.Click
        frmBillNote.txtNotes.Text = ""
        frmBillNote.lblSet.Text = "Q"
        frmBillNote.txtNotes.Focus()
        frmBillNote.ShowDialog()
    End Sub

    ''' <summary>
    ''' Works only when the grid has items. An admin user goes straight to the item discount dialog.
    ''' Other users must confirm with a PIN first if txtAskPIN reads "Yes"; otherwise they get the
    ''' discount dialog directly.
    ''' </summary>
    Private Sub btnItemDiscount_Click(sender As Object, e As EventArgs) Handles btnItemDiscount.Click
        Try
            If DataGridView1.Rows.Count > 0 Then

                con = New SqlConnection(cs)
                con.Open()
                cmd = con.CreateCommand
                ' A row comes back only if lblUID holds the ID of a user whose type is 'admin', so
                ' rdr.Read alone decides whether the user is an admin.
                cmd.CommandText = "SELECT RTRIM(UserID) from Registration where UserID=@d1 and UserType='admin'"
                cmd.Parameters.AddWithValue("@d1", lblUID.Text)
                rdr = cmd.ExecuteReader
                If rdr.Read Then
                    ' The dialog opens with the first discount type and an empty amount, so no
                    ' value is carried over from the last discount.
                    frmSetItemDiscount.cmbDiscountType.SelectedIndex = 0
                    frmSetItemDiscount.txtDiscount.Text = ""
                    frmSetItemDiscount.lblSet.Text = "Q"
                    frmSetItemDiscount.txtDiscount.Focus()
                    frmSetItemDiscount.ShowDialog()
                Else
                    If txtAskPIN.Text = "Yes" Then
                        frmConfirmAdmin.cmbLoginType.SelectedIndex = 0
                        frmConfirmAdmin.Password.PasswordChar = ""
                        frmConfirmAdmin.Password.Text = "ENTER PIN"
                        ' The label passed here tells frmConfirmAdmin which action is being
                        ' confirmed.
                        frmConfirmAdmin.lblSet.Text = "Item Discount Q"
                        frmConfirmAdmin.ShowDialog()
                    Else
                        frmSetItemDiscount.cmbDiscountType.SelectedIndex = 0
                        frmSetItemDiscount.txtDiscount.Text = ""
                        frmSetItemDiscount.lblSet.Text = "Q"
                        frmSetItemDiscount.txtDiscount.Focus()
                        frmSetItemDiscount.ShowDialog()
                    End If
                End If
                ' Because the dialogs are modal, the reader and connection are closed only after
                ' the dialog has been closed.
                If Not rdr Is Nothing Then
                    rdr.Close()
                End If
                If con.State = ConnectionState.Open Then
                    con.Close()
                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Acts only on Enter. Lookup order is a "2100" code, then an exact Barcode match, then the
    ''' alternate barcodes B1 to B5, then a name prefix search. Each successful lookup fills the
    ''' entry fields, calls Compute and then AddDataToGrid, and leaves the method.
    ''' </summary>
    Private Sub txtBarcode_KeyDown(sender As Object, e As KeyEventArgs) Handles txtBarcode.KeyDown
        Try

            If e.KeyCode = Keys.Enter Then
                If txtBarcode.Text = "" Then
                    MessageBox.Show("Enter barcode/item name", "", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    txtBarcode.Focus()
                    txtBarcode.Text = ""
                    Exit Sub
                End If
                ' Like is a pattern match here, so any text starting with 2100 takes this path,
                ' even if it later matches in the Barcode column.
                If txtBarcode.Text Like "2100*" Then
                    literal1 = txtBarcode.Text
                    ' Example: "2100123045678" splits into "2100123" for the lookup and "04567"
                    ' for the price.
                    If literal1.Length >= 7 Then
                        txtSubB1.Text = literal1.Substring(0, 7)
                        txtSubB2.Text = literal1.Substring(7, 5)
                    End If
                    con = New SqlConnection(cs)
                    con.Open()
                    cmd = con.CreateCommand
                    cmd.CommandText =
                "SELECT (PID),RTRIM(ProductCode),RTRIM(ProductName),RTRIM(Barcode),SalesCost,TaxMaster.Percentage,RTRIM(Product.SalesUnit),PurchaseCost,MarginPer" &
                " from Product,TaxMaster where TaxMaster.TaxName=Product.VATCommodity and Barcode like @d1"
                    ' The wildcards on both sides match any product whose Barcode contains the
                    ' seven-character item part, and the first row read is used.
                    cmd.Parameters.AddWithValue("@d1", "%" & txtSubB1.Text & "%")

                    rdr = cmd.ExecuteReader
                    If rdr.Read Then
                        txtProductID.Text = rdr.GetValue(0).ToString
                        txtProductCode.Text = rdr.GetValue(1).ToString
                        txtProductName.Text = rdr.GetValue(2).ToString
                        ' Rate type 0 uses SalesCost with its tax. Any other rate type uses column
                        ' 8, MarginPer, as the rate, with tax only if txtCheckTax reads "Yes" and
                        ' 0 otherwise.
                        If cmbRateType.SelectedIndex = 0 Then
                            txtSalesRate.Text = rdr.GetValue(4).ToString
                            txtVAT.Text = rdr.GetValue(5).ToString
                        Else
                            txtSalesRate.Text = rdr.GetValue(8).ToString
                            If txtCheckTax.Text = "Yes" Then
                                txtVAT.Text = rdr.GetValue(5).ToString
                            Else
                                txtVAT.Text = 0
                            End If
                        End If

                        lblUnit.Text = rdr.GetValue(6).ToString

                        txtMfgDate.Text = ""
                        txtExpiryDate.Text = ""
                        txtPurchaseRate.Text = rdr.GetValue(7).ToString
                        txtMarginPer.Text = 0
                        ' The price part counts in hundredths. Example: "04567" → 4567 / 100 =
                        ' 45.67.
                        txtSalesRatePerKG.Text = Val(txtSubB2.Text) / 100
                        Dim ans As Double
                        ' The quantity is the price divided by the rate. Example: 45.67 / 10 =
                        ' 4.567, rounded to 3 decimals. A zero rate gives a non-finite result,
                        ' because Val returns Double.
                        ans = Val(txtSalesRatePerKG.Text) / Val(txtSalesRate.Text)
                        ans = Math.Round(ans, 3)
                        txtQtyX.Text = ans
                        Compute()
                        AddDataToGrid()

                    Else
                        ' If no product contains the item part, the box is cleared for the next
                        ' scan and nothing is added.
                        txtBarcode.Text = ""
                        txtBarcode.Focus()

                    End If
                Else
                    ' Exact match on the main Barcode column. Columns 7 and 8 are empty text and
                    ' column 9 is 0, so the same positions are read here as in the B1–B5 queries.
                    If txtBarcode.Text <> "" Then
                        con = New SqlConnection(cs)
                        con.Open()
                        cmd = con.CreateCommand
                        cmd.CommandText =
                    "SELECT (PID),RTRIM(ProductCode),RTRIM(ProductName),RTRIM(Barcode),SalesCost,TaxMaster.Percentage,Product.SalesUnit,'','',0,PurchaseCost,MarginPer,Rate1,Rate2,Rate3,Rate4" &
                    " from Product,TaxMaster where  TaxMaster.TaxName=Product.VATCommodity and Barcode=@d1"
                        cmd.Parameters.AddWithValue("@d1", txtBarcode.Text)

                        rdr = cmd.ExecuteReader
                        If rdr.Read Then
                            txtProductID.Text = rdr.GetValue(0).ToString
                            txtProductCode.Text = rdr.GetValue(1).ToString
                            txtProductName.Text = rdr.GetValue(2).ToString
                            ' The rate type picks the sale price: 0 SalesCost, 1 column 11
                            ' (MarginPer), 2–5 Rate1–Rate4. Only type 1 leaves out tax, and only
                            ' when txtCheckTax is not "Yes". Any other index leaves the rate and
                            ' VAT fields unchanged.
                            If cmbRateType.SelectedIndex = 0 Then
                                txtSalesRate.Text = rdr.GetValue(4).ToString
                                txtVAT.Text = rdr.GetValue(5).ToString
                            ElseIf cmbRateType.SelectedIndex = 1 Then
                                txtSalesRate.Text = rdr.GetValue(11).ToString
                                If txtCheckTax.Text = "Yes" Then
                                    txtVAT.Text = rdr.GetValue(5).ToString
                                Else
                                    txtVAT.Text = 0
                                End If

                            ElseIf cmbRateType.SelectedIndex = 2 Then
                                txtSalesRate.Text = rdr.GetValue(12).ToString
                                txtVAT.Text = rdr.GetValue(5).ToString
                            ElseIf cmbRateType.SelectedIndex = 3 Then
                                txtSalesRate.Text = rdr.GetValue(13).ToString
                                txtVAT.Text = rdr.GetValue(5).ToString
                            ElseIf cmbRateType.SelectedIndex = 4 Then
                                txtSalesRate.Text = rdr.GetValue(14).ToString
                                txtVAT.Text = rdr.GetValue(5).ToString
                            ElseIf cmbRateType.SelectedIndex = 5 Then
                                txtSalesRate.Text = rdr.GetValue(15).ToString
                                txtVAT.Text = rdr.GetValue(5).ToString
                            End If

                            lblUnit.Text = rdr.GetValue(6).ToString

                            ' These take the empty text the query selects, which clears any dates
                            ' left from an earlier item.
                            txtMfgDate.Text = rdr.GetValue(7).ToString
                            txtExpiryDate.Text = rdr.GetValue(8).ToString
                            txtPurchaseRate.Text = rdr.GetValue(10).ToString


                            Compute()
                            AddDataToGrid()

                            ' Leaving here skips the alternate-barcode and name searches. Without
                            ' a match, control falls through to the next query.
                            Exit Sub
                        End If
                    End If


                    ' Alternate barcode 1 counts only when its A1 flag is 'Yes'. Price P1 replaces
                    ' the sales rate, Q1 sets the quantity, and MarginPer is copied in. Rate type
                    ' and txtCheckTax are not used on this path.
                    If txtBarcode.Text <> "" Then
                        con = New SqlConnection(cs)
                        con.Open()
                        cmd = con.CreateCommand
                        cmd.CommandText =
                    "SELECT (PID),RTRIM(ProductCode),RTRIM(ProductName),RTRIM(Barcode),P1,TaxMaster.Percentage,Product.SalesUnit,'','',0,PurchaseCost,MarginPer,Q1" &
                    " from Product,TaxMaster" &
                    " where TaxMaster.TaxName=Product.VATCommodity and B1=@d1 and A1='Yes'"
                        cmd.Parameters.AddWithValue("@d1", txtBarcode.Text)

                        rdr = cmd.ExecuteReader
                        If rdr.Read Then
                            txtProductID.Text = rdr.GetValue(0).ToString
                            txtProductCode.Text = rdr.GetValue(1).ToString
                            txtProductName.Text = rdr.GetValue(2).ToString
                            txtSalesRate.Text = rdr.GetValue(4).ToString
                            txtVAT.Text = rdr.GetValue(5).ToString
                            lblUnit.Text = rdr.GetValue(6).ToString
                            txtMfgDate.Text = rdr.GetValue(7).ToString
                            txtExpiryDate.Text = rdr.GetValue(8).ToString
                            txtPurchaseRate.Text = rdr.GetValue(10).ToString
                            txtMarginPer.Text = rdr.GetValue(11).ToString
                            txtQtyX.Text = rdr.GetValue(12).ToString
                            Compute()
                            AddDataToGrid()

                            Exit Sub
                        End If
                    End If

                    ' Same as the B1 step, using B2, A2, P2 and Q2.
                    If txtBarcode.Text <> "" Then
                        con = New SqlConnection(cs)
                        con.Open()
                        cmd = con.CreateCommand
                        cmd.CommandText =
                    "SELECT (PID),RTRIM(ProductCode),RTRIM(ProductName),RTRIM(Barcode),P2,TaxMaster.Percentage,Product.SalesUnit,'','',0,PurchaseCost,MarginPer,Q2" &
                    " from Product,TaxMaster" &
                    " where  TaxMaster.TaxName=Product.VATCommodity and B2=@d1 and A2='Yes'"
                        cmd.Parameters.AddWithValue("@d1", txtBarcode.Text)

                        rdr = cmd.ExecuteReader
                        If rdr.Read Then
                            txtProductID.Text = rdr.GetValue(0).ToString
                            txtProductCode.Text = rdr.GetValue(1).ToString
                            txtProductName.Text = rdr.GetValue(2).ToString
                            txtSalesRate.Text = rdr.GetValue(4).ToString
                            txtVAT.Text = rdr.GetValue(5).ToString
                            lblUnit.Text = rdr.GetValue(6).ToString
                            txtMfgDate.Text = rdr.GetValue(7).ToString
                            txtExpiryDate.Text = rdr.GetValue(8).ToString
                            txtPurchaseRate.Text = rdr.GetValue(10).ToString
                            txtMarginPer.Text = rdr.GetValue(11).ToString
                            txtQtyX.Text = rdr.GetValue(12).ToString
                            Compute()
                            AddDataToGrid()

                            Exit Sub
                        End If
                    End If

                    ' Same as the B1 step, using B3, A3, P3 and Q3.
                    If txtBarcode.Text <> "" Then
                        con = New SqlConnection(cs)
                        con.Open()
                        cmd = con.CreateCommand
                        cmd.CommandText =
                    "SELECT (PID),RTRIM(ProductCode),RTRIM(ProductName),RTRIM(Barcode),P3,TaxMaster.Percentage,Product.SalesUnit,'','',0,PurchaseCost,MarginPer,Q3" &
                    " from Product,TaxMaster" &
                    " where  TaxMaster.TaxName=Product.VATCommodity and B3=@d1 and A3='Yes'"
                        cmd.Parameters.AddWithValue("@d1", txtBarcode.Text)

                        rdr = cmd.ExecuteReader
                        If rdr.Read Then
                            txtProductID.Text = rdr.GetValue(0).ToString
                            txtProductCode.Text = rdr.GetValue(1).ToString
                            txtProductName.Text = rdr.GetValue(2).ToString
                            txtSalesRate.Text = rdr.GetValue(4).ToString
                            txtVAT.Text = rdr.GetValue(5).ToString
                            lblUnit.Text = rdr.GetValue(6).ToString
                            txtMfgDate.Text = rdr.GetValue(7).ToString
                            txtExpiryDate.Text = rdr.GetValue(8).ToString
                            txtPurchaseRate.Text = rdr.GetValue(10).ToString
                            txtMarginPer.Text = rdr.GetValue(11).ToString
                            txtQtyX.Text = rdr.GetValue(12).ToString
                            Compute()
                            AddDataToGrid()

                            Exit Sub
                        End If
                    End If

                    ' Same as the B1 step, using B4, A4, P4 and Q4.
                    If txtBarcode.Text <> "" Then
                        con = New SqlConnection(cs)
                        con.Open()
                        cmd = con.CreateCommand
                        cmd.CommandText =
                    "SELECT (PID),RTRIM(ProductCode),RTRIM(ProductName),RTRIM(Barcode),P4,TaxMaster.Percentage,Product.SalesUnit,'','',0,PurchaseCost,MarginPer,Q4" &
                    " from Product,TaxMaster" &
                    " where  TaxMaster.TaxName=Product.VATCommodity and B4=@d1 and A4='Yes'"
                        cmd.Parameters.AddWithValue("@d1", txtBarcode.Text)

                        rdr = cmd.ExecuteReader
                        If rdr.Read Then
                            txtProductID.Text = rdr.GetValue(0).ToString
                            txtProductCode.Text = rdr.GetValue(1).ToString
                            txtProductName.Text = rdr.GetValue(2).ToString
                            txtSalesRate.Text = rdr.GetValue(4).ToString
                            txtVAT.Text = rdr.GetValue(5).ToString
                            lblUnit.Text = rdr.GetValue(6).ToString
                            txtMfgDate.Text = rdr.GetValue(7).ToString
                            txtExpiryDate.Text = rdr.GetValue(8).ToString
                            txtPurchaseRate.Text = rdr.GetValue(10).ToString
                            txtMarginPer.Text = rdr.GetValue(11).ToString
                            txtQtyX.Text = rdr.GetValue(12).ToString
                            Compute()
                            AddDataToGrid()

                            Exit Sub
                        End If
                    End If

                    ' Same as the B1 step, using B5, A5, P5 and Q5. The name search after it runs
                    ' only when this last barcode step also finds nothing.
                    If txtBarcode.Text <> "" Then
                        con = New SqlConnection(cs)
                        con.Open()
                        cmd = con.CreateCommand
                        cmd.CommandText =
                    "SELECT (PID),RTRIM(ProductCode),RTRIM(ProductName),RTRIM(Barcode),P5,TaxMaster.Percentage,Product.SalesUnit,'','',0,PurchaseCost,MarginPer,Q5" &
                    " from Product,TaxMaster" &
                    " where  TaxMaster.TaxName=Product.VATCommodity and B5=@d1 and A5='Yes'"
                        cmd.Parameters.AddWithValue("@d1", txtBarcode.Text)

                        rdr = cmd.ExecuteReader
                        If rdr.Read Then
                            txtProductID.Text = rdr.GetValue(0).ToString
                            txtProductCode.Text = rdr.GetValue(1).ToString
                            txtProductName.Text = rdr.GetValue(2).ToString
                            txtSalesRate.Text = rdr.GetValue(4).ToString
                            txtVAT.Text = rdr.GetValue(5).ToString
                            lblUnit.Text = rdr.GetValue(6).ToString
                            txtMfgDate.Text = rdr.GetValue(7).ToString
                            txtExpiryDate.Text = rdr.GetValue(8).ToString
                            txtPurchaseRate.Text = rdr.GetValue(10).ToString
                            txtMarginPer.Text = rdr.GetValue(11).ToString
                            txtQtyX.Text = rdr.GetValue(12).ToString
                            Compute()
                            AddDataToGrid()

                            Exit Sub
                        End If

                        ' The connection is closed and opened again, so the name search starts on
                        ' a new connection.
                        con.Close()
                        con = New SqlConnection(cs)
                        con.Open()
                        Dim sql As String
                        ' Matches product names that start with the entered text, joined to
                        ' Temp_Stock_Company rows, in name order. The 16 columns are copied by
                        ' position into frmFindItemQ's grid, so its column layout must match this
                        ' order.
                        sql = "SELECT (PID),RTRIM(ProductCode),RTRIM(ProductName),RTRIM(Temp_Stock_Company.Barcode),Temp_Stock_Company.SalesRate,MarginPer,TaxMaster.Percentage," &
                    "RTRIM(Product.SalesUnit),RTRIM(Temp_Stock_Company.ManufacturingDate),RTRIM(Temp_Stock_Company.ExpiryDate),Temp_Stock_Company.Qty,Temp_Stock_Company.PurchaseRate,Rate1,Rate2,Rate3,Rate4" &
                    " from Product,Temp_Stock_Company,TaxMaster where Product.PID=Temp_Stock_Company.ProductID and TaxMaster.TaxName=Product.VATCommodity  and Product.ProductName like @d1 order by ProductName"
                        cmd = New SqlCommand(sql, con)
                        cmd.Parameters.AddWithValue("@d1", txtBarcode.Text & "%")
                        ' A timeout of 0 lets the search run with no time limit.
                        cmd.CommandTimeout = 0
                        ' CloseConnection closes the connection as soon as the reader is closed.
                        rdr = cmd.ExecuteReader(CommandBehavior.CloseConnection)

                        ' Clearing first stops results from an earlier search from mixing with
                        ' this one.
                        frmFindItemQ.DataGridView1.Rows.Clear()
                        Do While rdr.Read()
                            frmFindItemQ.DataGridView1.Rows.Add(rdr(0), rdr(1), rdr(2), rdr(3), rdr(4), rdr(5), rdr(6), rdr(7), rdr(8), rdr(9), rdr(10), rdr(11), rdr(12), rdr(13), rdr(14), rdr(15))
                        Loop
                        con.Close()
                        ' If nothing matched, frmCustomDialog19 is shown instead of an empty list.
                        ' In both cases the entry box is cleared and focused again once the dialog
                        ' closes.
                        If frmFindItemQ.DataGridView1.Rows.Count = 0 Then
                            frmCustomDialog19.lblUser.Text = lblUID.Text
                            frmCustomDialog19.ShowDialog()
                            txtBarcode.Text = ""
                            txtBarcode.Focus()
                        Else
                            frmFindItemQ.ShowDialog()
                            txtBarcode.Text = ""
                            txtBarcode.Focus()
                        End If

                    End If
                End If

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Timer3_Tick(sender As Object, e As EventArgs) Handles Timer3.Tick
        ' Sends the same fixed command text to com2 on every Timer3 tick.
        com2.WriteLine("S11" & Environment.NewLine)
    End Sub

    ''' <summary>
    ''' Runs once per enabling. It sets the cursor back to the default and stops the timer.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1x.Tick
        Cursor.Current = Cursors.Default
        Timer1x.Enabled = False
    End Sub

    ''' <summary>
    ''' Opens the customer list for the current user. The list is reset and tagged "Q" before it is
    ''' shown modally.
    ''' </summary>
    Private Sub btnSelectCustomer_Click(sender As Object, e As EventArgs) Handles btnSelectCustomer.Click
        frmCustomersList.lblUser.Text = lblUID.Text
        frmCustomersList.Reset()
        frmCustomersList.lblSet.Text = "Q"
        frmCustomersList.ShowDialog()
    End Sub

    ''' <summary>
    ''' Pre-fills the serial number dialog with column 17 of the first selected row, so the existing
    ''' value can be edited.
    ''' </summary>
    Private Sub btnSetSerialNo_Click(sender As Object, e As EventArgs) Handles btnSetSerialNo.Click
        If DataGridView1.Rows.Count > 0 Then
            Dim row As DataGridViewRow = DataGridView1.SelectedRows(0)
            frmSetSN.txtSN.Text = row.Cells(17).Value.ToString
            frmSetSN.lblSet.Text = "Q"
            frmSetSN.txtSN.Focus()
            frmSetSN.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' The dependent figures are worked out again whenever the round-off amount changes.
    ''' </summary>
    Private Sub txtRoundOff_TextChanged(sender As Object, e As EventArgs) Handles txtRoundOff.TextChanged
        Calc()
    End Sub

End Class
