' Builds and refreshes the totals of a quotation form from its entry text boxes and its item grid.
' Compute handles the single item being entered and then calls GridCalc for the quantity, VAT and
' item-count labels. The CellValueChanged handler does the same line arithmetic on an edited grid
' row and writes the results back into the row. GrandTotal sums the rows, and Calc applies the
' bill discount and round-off to give the shown total. The Get… and Read… methods load settings
' through the shared con, cmd and rdr fields, each opening and closing its own connection.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports MessagingToolkit.QRCode.Codec
Imports Telerik.WinControls
Imports MetroFramework

Partial Public Class frmQuotation
    Inherits Form

    Public Sub auto()
        Try

            ' txtInvID gets the bare generated ID, while the invoice label wraps a second
            ' GenerateID call in the prefix and suffix boxes.
            txtInvID.Text = GenerateID()

            lblInvoiceNo.Text = txtPrefix.Text + GenerateID() + txtSuffix.Text


        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Computes amount, discount, VAT, line total and margin for the item in the entry boxes. Which
    ''' formula applies depends on txtTaxType, which GetSalesTaxType sets.
    ''' </summary>
    Public Sub Compute()
        ' Any text other than "Inclusive", including the "Exclusive" default, takes the Else
        ' branch.
        If txtTaxType.Text = "Inclusive" Then
            Dim Amt As Double
            Amt = Val(txtQtyX.Text) * Val(txtSalesRate.Text)
            Amt = Math.Round(Amt, 2)
            txtAmount.Text = Amt
            Dim d As Double
            ' Index 0 of the item-discount combo makes the percentage drive the amount. Index 1
            ' makes the amount drive the percentage.
            If frmSetItemDiscount.cmbDiscountType.SelectedIndex = 0 Then
                d = Val(txtAmount.Text) * Val(txtDiscountPer.Text) / 100
                txtDiscountAmount.Text = d.ToString("F")
            End If
            If frmSetItemDiscount.cmbDiscountType.SelectedIndex = 1 Then
                ' For example, a discount of 10 on an amount of 200 gives 5. With an amount of 0,
                ' Double division yields NaN or infinity rather than throwing.
                d = Val(txtDiscountAmount.Text) * 100 / Val(txtAmount.Text)
                d = Math.Round(d, 4)
                txtDiscountPer.Text = d
            End If

            Dim disamt As Double = Val(txtAmount.Text) - Val(txtDiscountAmount.Text)

            Dim x As Double
            ' Inclusive prices already contain VAT, so the VAT is taken out of the discounted
            ' amount. For example, 115 at 15% gives 115 - 115/1.15 = 15.00.
            x = disamt - (disamt / ((1 + Val(txtVAT.Text) / 100)))
            txtVATAmount.Text = x.ToString("F")
            Dim t As Double
            ' The total stays the discounted amount, because the VAT is already inside it.
            t = (disamt)
            t = Math.Round(t, 2)
            txtTotalAmount.Text = t
            ' Margin here is (sales rate - purchase rate) × qty, less the discount.
            txtMargin.Text = (Val(txtSalesRate.Text) - Val(txtPurchaseRate.Text)) * Val(txtQtyX.Text) - Val(txtDiscountAmount.Text)
            GridCalc()
        Else
            Dim Amt As Double
            Amt = Val(txtQtyX.Text) * Val(txtSalesRate.Text)
            Amt = Math.Round(Amt, 2)
            txtAmount.Text = Amt
            Dim d As Double
            If frmSetItemDiscount.cmbDiscountType.SelectedIndex = 0 Then
                d = Val(txtAmount.Text) * Val(txtDiscountPer.Text) / 100
                txtDiscountAmount.Text = d.ToString("F")
            End If
            If frmSetItemDiscount.cmbDiscountType.SelectedIndex = 1 Then
                d = Val(txtDiscountAmount.Text) * 100 / Val(txtAmount.Text)
                d = Math.Round(d, 4)
                txtDiscountPer.Text = d
            End If

            Dim disamt As Double = Val(txtAmount.Text) - Val(txtDiscountAmount.Text)
            Dim vat As Double
            ' Exclusive VAT is added on top. For example, 100 at 15% gives 15.00, and the line
            ' total becomes 115.00.
            vat = Val(txtVAT.Text) * Val(disamt) / 100
            txtVATAmount.Text = vat.ToString("F")
            Dim t As Double
            t = (Val(txtAmount.Text) + Val(txtVATAmount.Text)) - Val(txtDiscountAmount.Text)
            t = Math.Round(t, 2)
            txtTotalAmount.Text = t
            ' In this branch the margin is (sales rate - purchase rate) × qty, with no discount
            ' taken off.
            txtMargin.Text = (Val(txtSalesRate.Text) - Val(txtPurchaseRate.Text)) * Val(txtQtyX.Text)
            GridCalc()
        End If

    End Sub
    ''' <summary>
    ''' Walks every grid row to total the quantity (column 4) and the VAT (column 11). It also
    ''' counts only rows whose quantity is above zero, so rows zeroed by Remove in Update mode drop
    ''' out of the item count.
    ''' </summary>
    Public Sub GridCalc()
        Dim q, d As Decimal
        Dim i As Integer
        q = 0
        d = 0
        Dim row As DataGridViewRow
        i = 0
        For Each row In DataGridView1.Rows
            q += row.Cells(4).Value 'qty
            d += row.Cells(11).Value 'VAT

            If Val(row.Cells(4).Value) > 0 Then
                i = i + 1
            End If
        Next
        lblQty.Text = q
        lblVAT.Text = Math.Round(d, 2).ToString("F")
        lblItems.Text = i
    End Sub

    ''' <summary>
    ''' Reads the sales-tax mode from the first Setting row. If the table has no row, it falls back
    ''' to "Exclusive".
    ''' </summary>
    Public Sub GetSalesTaxType()
        Try
            con = New SqlClient.SqlConnection(cs)
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandText = "SELECT RTRIM(SalesTax) from Setting"
            rdr = cmd.ExecuteReader
            If rdr.Read Then
                txtTaxType.Text = rdr.GetValue(0)
            Else
                txtTaxType.Text = "Exclusive"
            End If
            If Not rdr Is Nothing Then
                rdr.Close()
            End If
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Copies the company currency code into txtCurrencyCode. When no Company row exists, the box
    ''' keeps its current text.
    ''' </summary>
    Public Sub GetBaseCurrency()
        Try
            con = New SqlClient.SqlConnection(cs)
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandText = "SELECT RTRIM(CurrencyCode) from Company"
            rdr = cmd.ExecuteReader
            If rdr.Read Then
                txtCurrencyCode.Text = rdr.GetValue(0)
            End If
            If Not rdr Is Nothing Then
                rdr.Close()
            End If
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Fills txtCardProcessingFee from the LicenseNo column of the first Company row, or with 0
    ''' when there is no row.
    ''' </summary>
    Public Sub GetCPFee()
        Try
            con = New SqlClient.SqlConnection(cs)
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandText = "SELECT RTRIM(LicenseNo) from Company"
            rdr = cmd.ExecuteReader
            If rdr.Read Then
                txtCardProcessingFee.Text = rdr.GetValue(0)
            Else
                txtCardProcessingFee.Text = 0
            End If
            If Not rdr Is Nothing Then
                rdr.Close()
            End If
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Each change to the quantity box recomputes the entry line, including the change made by
    ''' Clear.
    ''' </summary>
    Private Sub txtQtyX_TextChanged(sender As Object, e As EventArgs) Handles txtQtyX.TextChanged
        Compute()
    End Sub
    ''' <summary>
    ''' Adds up column 13 (the line total) of every row. If a cell fails to convert, a message is
    ''' shown and the partial sum so far is returned.
    ''' </summary>
    Public Function GrandTotal() As Double
        Dim value1 As Double = 0
        Try
            Dim row As DataGridViewRow
            For Each row In DataGridView1.Rows
                value1 += row.Cells(13).Value 'TotalAmount
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Return value1
    End Function
    ''' <summary>
    ''' Resets the entry boxes for the next item. The discount and VAT boxes go back to "0.00" and
    ''' the quantity goes back to 1.
    ''' </summary>
    Public Sub Clear()
        txtBarcode.Text = ""
        txtProductID.Text = ""
        txtProductCode.Text = ""
        txtProductName.Text = ""
        txtMfgDate.Text = ""
        txtSalesRate.Text = ""
        txtExpiryDate.Text = ""
        txtAmount.Text = ""
        txtDiscountPer.Text = "0.00"
        txtDiscountAmount.Text = "0.00"
        txtVAT.Text = "0.00"
        txtVATAmount.Text = "0.00"
        txtMarginPer.Text = "0.00"
        ' Changing the quantity raises TextChanged, so Compute runs on the now-empty rate and
        ' writes an amount of 0.
        txtQtyX.Text = 1
        btnAdd.Enabled = True
        ' The num1–num5 fields are set back to zero with the other entry state.
        num1 = 0.0
        num2 = 0.0
        num3 = 0.0
        num4 = 0.0
        num5 = 0.0
        fqty.Text = 0
        txtBarcode.Focus()
    End Sub

    ' Mono raises CellValueChanged on every Value set, even of an equal value, so the sets below
    ' would call this handler again without end; a nested call is skipped.
    Private InCellValueChanged As Boolean
    ''' <summary>
    ''' Recalculates the edited row's discount, VAT, total and margin, then the grand total. The
    ''' row's amount is staged through txtAmount, so the entry box shows that row's amount
    ''' afterwards.
    ''' </summary>
    Private Sub DataGridView1_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellValueChanged
        If InCellValueChanged Then Exit Sub
        InCellValueChanged = True
        Try
            ' The row arithmetic runs only while the grid has at least one row.
            If DataGridView1.Rows.Count > 0 Then

                'Tax type inclusive
                If txtTaxType.Text = "Inclusive" Then
                    Dim Amt As Double
                    Amt = Val(DataGridView1.Rows(e.RowIndex).Cells("Qty").Value) * Val(DataGridView1.Rows(e.RowIndex).Cells("SalesRate").Value)
                    Amt = Math.Round(Amt, 2)
                    txtAmount.Text = Amt
                    Dim d As Double
                    ' Uses the same discount-type rule as Compute, but reads and writes the row's
                    ' Discount and DiscountPer cells.
                    If frmSetItemDiscount.cmbDiscountType.SelectedIndex = 0 Then
                        d = Val(txtAmount.Text) * Val(DataGridView1.Rows(e.RowIndex).Cells("DiscountPer").Value) / 100
                        DataGridView1.Rows(e.RowIndex).Cells("Discount").Value = d.ToString("F")
                    End If
                    If frmSetItemDiscount.cmbDiscountType.SelectedIndex = 1 Then
                        d = Val(DataGridView1.Rows(e.RowIndex).Cells("Discount").Value) * 100 / Val(txtAmount.Text)
                        d = Math.Round(d, 4)
                        DataGridView1.Rows(e.RowIndex).Cells("DiscountPer").Value = d
                    End If

                    Dim disamt As Double = Val(txtAmount.Text) - Val(DataGridView1.Rows(e.RowIndex).Cells("Discount").Value)
                    Dim x As Double
                    x = disamt - (disamt / ((1 + Val(DataGridView1.Rows(e.RowIndex).Cells("VATPer").Value) / 100)))
                    DataGridView1.Rows(e.RowIndex).Cells("VATAmt").Value = x.ToString("F")
                    Dim t As Double
                    t = (Val(txtAmount.Text) - Val(DataGridView1.Rows(e.RowIndex).Cells("Discount").Value))
                    t = Math.Round(t, 2)
                    ' TotalAmount must be written before GrandTotal and Calc run, because both
                    ' read column 13.
                    DataGridView1.Rows(e.RowIndex).Cells("TotalAmount").Value = t
                    Dim fm As Double
                    fm = ((Val(DataGridView1.Rows(e.RowIndex).Cells("SalesRate").Value) - Val(DataGridView1.Rows(e.RowIndex).Cells("PurchaseRate").Value)) * Val(DataGridView1.Rows(e.RowIndex).Cells("Qty").Value)) - Val(DataGridView1.Rows(e.RowIndex).Cells("Discount").Value)
                    fm = Math.Round(fm, 2)
                    DataGridView1.Rows(e.RowIndex).Cells("clMargin").Value = fm
                    Dim GrT As Double = 0
                    GrT = GrandTotal()
                    GrT = Math.Round(GrT, 2)
                    ' Calc overwrites this label right away with the bill discount and round-off
                    ' applied.
                    lblGrandTotal.Text = GrT
                    Calc()
                    txtBarcode.Focus()
                Else
                    Dim Amt As Double
                    Amt = Val(DataGridView1.Rows(e.RowIndex).Cells("Qty").Value) * Val(DataGridView1.Rows(e.RowIndex).Cells("SalesRate").Value)
                    Amt = Math.Round(Amt, 2)
                    txtAmount.Text = Amt
                    Dim d As Double
                    If frmSetItemDiscount.cmbDiscountType.SelectedIndex = 0 Then
                        d = Val(txtAmount.Text) * Val(DataGridView1.Rows(e.RowIndex).Cells("DiscountPer").Value) / 100
                        DataGridView1.Rows(e.RowIndex).Cells("Discount").Value = d.ToString("F")
                    End If
                    If frmSetItemDiscount.cmbDiscountType.SelectedIndex = 1 Then
                        d = Val(DataGridView1.Rows(e.RowIndex).Cells("Discount").Value) * 100 / Val(txtAmount.Text)
                        d = Math.Round(d, 4)
                        DataGridView1.Rows(e.RowIndex).Cells("DiscountPer").Value = d
                    End If


                    Dim disamt As Double = Val(txtAmount.Text) - Val(DataGridView1.Rows(e.RowIndex).Cells("Discount").Value)
                    Dim vat As Double
                    vat = Val(DataGridView1.Rows(e.RowIndex).Cells("VATPer").Value) * Val(disamt) / 100
                    DataGridView1.Rows(e.RowIndex).Cells("VATAmt").Value = vat.ToString("F")
                    Dim t As Double
                    ' Exclusive total is amount + VAT - discount. For example, 100 + 15 - 5 =
                    ' 110.00.
                    t = (Val(txtAmount.Text) + Val(DataGridView1.Rows(e.RowIndex).Cells("VATAmt").Value)) - Val(DataGridView1.Rows(e.RowIndex).Cells("Discount").Value)
                    t = Math.Round(t, 2)
                    DataGridView1.Rows(e.RowIndex).Cells("TotalAmount").Value = t
                    Dim fm As Double
                    fm = ((Val(DataGridView1.Rows(e.RowIndex).Cells("SalesRate").Value) - Val(DataGridView1.Rows(e.RowIndex).Cells("PurchaseRate").Value)) * Val(DataGridView1.Rows(e.RowIndex).Cells("Qty").Value)) - Val(DataGridView1.Rows(e.RowIndex).Cells("Discount").Value)
                    fm = Math.Round(fm, 2)
                    DataGridView1.Rows(e.RowIndex).Cells("clMargin").Value = fm
                    Dim GrT As Double = 0
                    GrT = GrandTotal()
                    GrT = Math.Round(GrT, 2)
                    lblGrandTotal.Text = GrT
                    Calc()
                    txtBarcode.Focus()
                End If

                ' Selected rows with a quantity of zero or less are painted red, and all other
                ' selected rows are painted white.
                For Each r As DataGridViewRow In DataGridView1.SelectedRows
                    If Val(r.Cells(4).Value) > 0 Then
                        r.DefaultCellStyle.BackColor = Color.White
                    Else
                        r.DefaultCellStyle.BackColor = Color.Red
                    End If
                Next
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' The guard is cleared in Finally, so a failed calculation does not block later edits.
            InCellValueChanged = False
        End Try
    End Sub
    ''' <summary>
    ''' A click on a non-empty grid enables row deletion. Remove disables it again in the non-Update
    ''' path.
    ''' </summary>
    Private Sub DataGridView1_MouseClick(sender As Object, e As MouseEventArgs) Handles DataGridView1.MouseClick
        If DataGridView1.Rows.Count > 0 Then
            btnDeleteRow.Enabled = True
        End If
    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        Dim screenw As Integer = Screen.PrimaryScreen.Bounds.Width
        ' Refreshes the clock label on each timer tick, using the day name, full date and 12-hour
        ' time.
        lblDateTime.Text = Now.ToString("dddd, dd MMMM yyyy hh:mm:ss tt")
    End Sub

    Private Sub btnMinimize_Click(sender As Object, e As EventArgs)
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub btnKeyboard_Click(sender As Object, e As EventArgs) Handles btnKeyboard.Click
        OSKeyboard()
    End Sub
    ''' <summary>
    ''' Maps F1–F12 onto the toolbar buttons through PerformClick. F4 only fires while the delete
    ''' button is enabled.
    ''' </summary>
    Private Sub frmPOS_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then
            e.Handled = True
            btnNewBill.PerformClick()
        End If
        If e.KeyCode = Keys.F2 Then
            e.Handled = True
            btnSave.PerformClick()
        End If
        If e.KeyCode = Keys.F3 Then
            e.Handled = True
            btnScanItems.PerformClick()
        End If
        If e.KeyCode = Keys.F4 And btnDeleteRow.Enabled = True Then
            e.Handled = True
            btnDeleteRow.PerformClick()
        End If
        If e.KeyCode = Keys.F5 Then
            e.Handled = True
            btnChangeQty.PerformClick()
        End If
        If e.KeyCode = Keys.F6 Then
            e.Handled = True
            btnChangeRate.PerformClick()
        End If
        If e.KeyCode = Keys.F7 Then
            e.Handled = True
            btnItemDiscount.PerformClick()
        End If
        If e.KeyCode = Keys.F8 Then
            e.Handled = True
            btnBillDiscount.PerformClick()
        End If
        If e.KeyCode = Keys.F9 Then
            e.Handled = True
            btnBillNote.PerformClick()
        End If
        If e.KeyCode = Keys.F10 Then
            e.Handled = True
            btnQList.PerformClick()
        End If
        If e.KeyCode = Keys.F11 Then
            e.Handled = True
            btnPrint.PerformClick()
        End If
        If e.KeyCode = Keys.F12 Then
            e.Handled = True
            btnUpdate.PerformClick()
        End If

    End Sub
    ''' <summary>
    ''' In Update mode the selected row stays in the grid and its quantity is set to 0. This raises
    ''' CellValueChanged, which recomputes that row, and GridCalc then stops counting it. In other
    ''' modes the row under the current cell is removed outright.
    ''' </summary>
    Public Sub Remove()
        Try
            If DataGridView1.Rows.Count > 0 Then
                If lblBillMode.Text = "Update" Then
                    txtBarcode.Focus()

                    ' This line takes the first selected row, which may differ from the row
                    ' holding the current cell used in the other branch.
                    Dim row As DataGridViewRow = DataGridView1.SelectedRows(0)

                    row.Cells(4).Value = 0

                    Calc()
                    GridCalc()
                    Clear()
                Else
                    Dim currentRowIndex = DataGridView1.CurrentCell.RowIndex
                    DataGridView1.Rows.RemoveAt(currentRowIndex)

                    Dim GrT As Double = 0
                    GrT = GrandTotal()
                    GrT = Math.Round(GrT, 2)
                    lblGrandTotal.Text = GrT
                    Compute()
                    Calc()
                    btnDeleteRow.Enabled = False
                    ' Once the grid is empty, the bill discount boxes are reset so no discount
                    ' carries into the next bill.
                    If DataGridView1.Rows.Count = 0 Then
                        txtEBDiscountAmount.Text = "0.00"
                        txtEBDiscountPer.Text = "0.00"
                    End If
                    txtBarcode.Focus()
                End If

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub btnScanItems_Click(sender As Object, e As EventArgs) Handles btnScanItems.Click
        txtBarcode.Text = ""
        txtBarcode.Focus()
    End Sub
    Private Sub btnDeleteRow_Click(sender As Object, e As EventArgs) Handles btnDeleteRow.Click
        Remove()
    End Sub
    ''' <summary>
    ''' Looks up the PT value of the POSPrinterSetting row whose TillID equals this machine's DNS
    ''' host name. If no row matches, txtMIS keeps its current text.
    ''' </summary>
    Public Sub ReadMenuItemsSetting()
        Try
            con = New SqlClient.SqlConnection(cs)
            con.Open()
            Dim sql As String
            sql = "Select RTRIM(PT) from POSPrinterSetting where TillID=@d1"
            cmd = New SqlClient.SqlCommand(sql)
            cmd.Connection = con
            cmd.Parameters.AddWithValue("@d1", System.Net.Dns.GetHostName)
            rdr = cmd.ExecuteReader
            If rdr.Read Then
                txtMIS.Text = rdr.GetValue(0).ToString
            End If
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Applies the bill-level discount to GrandTotal and writes the final figure to lblGrandTotal.
    ''' It also enables only the discount box that currently drives the calculation.
    ''' </summary>
    Public Sub Calc()
        Try
            If frmSetBillDiscount.cmbDiscountType.SelectedIndex = 0 Then
                txtEBDiscountPer.Enabled = True
                txtEBDiscountAmount.Enabled = False
                Dim d As Double
                ' For example, a grand total of 500 at 10% gives a bill discount of 50.00.
                d = (GrandTotal() * Val(txtEBDiscountPer.Text)) / 100
                txtEBDiscountAmount.Text = d.ToString("F")
            ElseIf frmSetBillDiscount.cmbDiscountType.SelectedIndex = 1 Then
                txtEBDiscountPer.Enabled = False
                txtEBDiscountAmount.Enabled = True
                Dim d As Double
                ' Here the percentage is derived from the amount: 50 off 500 gives 10.
                d = Val(txtEBDiscountAmount.Text) * 100 / Val(GrandTotal())
                d = Math.Round(d, 4)
                txtEBDiscountPer.Text = d
            End If

            Dim z As Double
            ' Final total is grand total - bill discount + round-off. For example, 500 - 50 + 0.20
            ' = 450.20.
            z = GrandTotal() - Val(txtEBDiscountAmount.Text) + Val(txtRoundOff.Text)
            z = Math.Round(z, 2)
            lblGrandTotal.Text = z.ToString("F")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Starts a new bill by calling Reset.
    ''' </summary>
    Private Sub btnNewBill_Click(sender As Object, e As EventArgs) Handles btnNewBill.Click
        Reset()
        Reset()

    End Sub

End Class
