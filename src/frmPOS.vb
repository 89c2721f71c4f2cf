Imports System.Data.SqlClient
''' <summary>
''' POS billing screen: the sale lines (same grid layout as frmQuotation's), their totals and the
''' invoice printing that its dialogs (frmEnterRate, frmSetItemDiscount, frmSetSN,
''' frmCustomDialogX/X1/X3) call.
''' </summary>
Public Class frmPOS

    ''' <summary>
    ''' Loads three settings into hidden boxes. NP goes through Val, so a missing company row gives
    ''' 0. The tax mode is the one Compute checks for "Inclusive". The customer-display setting
    ''' comes from the printer row whose TillID is this machine's host name. Appending "" turns a
    ''' missing value into empty text.
    ''' </summary>
    Private Sub frmPOS_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            con = New SqlConnection(cs)
            con.Open()
            cmd = New SqlCommand("SELECT NP from Company", con)
            txtNp.Text = Val(cmd.ExecuteScalar() & "")
            cmd = New SqlCommand("SELECT RTRIM(SalesTax) from Setting", con)
            txtTaxType.Text = cmd.ExecuteScalar() & ""
            cmd = New SqlCommand("SELECT RTRIM(CCD) from POSPrinterSetting where TillID=@d1", con)
            cmd.Parameters.AddWithValue("@d1", System.Net.Dns.GetHostName)
            txtColoredCustomerDisplay.Text = cmd.ExecuteScalar() & ""
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Takes the user from lblUID; when no row matches, txtUserType keeps its previous text.
    ''' </summary>
    Sub GetUserType()
        Try
            con = New SqlConnection(cs)
            con.Open()
            cmd = New SqlCommand("select RTRIM(UserType) from Registration where UserID=@d1", con)
            cmd.Parameters.AddWithValue("@d1", lblUID.Text)
            rdr = cmd.ExecuteReader
            If rdr.Read Then
                txtUserType.Text = rdr.GetValue(0)
            End If
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' num1 to num5 are module fields, so clearing them here also clears the values seen by the
    ''' other billing screens.
    ''' </summary>
    Public Sub Clear()
        txtBarcode.Text = ""
        num1 = 0.0
        num2 = 0.0
        num3 = 0.0
        num4 = 0.0
        num5 = 0.0
        txtBarcode.Focus()
    End Sub

    ''' <summary>
    ''' Reprices every line as frmQuotation prices a changed line: amount = qty x rate, less the
    ''' line discount (from its % or its amount, as frmSetItemDiscount was last set); VAT carved out of (Inclusive) or added to (otherwise) the discounted amount.
    ''' </summary>
    Public Sub Compute()
        For Each row As DataGridViewRow In DataGridView1.Rows
            ' Amt is rounded to 2 places before any discount or VAT is worked out.
            Dim Amt As Double = Math.Round(Val(row.Cells("Qty").Value) * Val(row.Cells("SalesRate").Value), 2)
            If frmSetItemDiscount.cmbDiscountType.SelectedIndex = 0 Then
                row.Cells("Discount").Value = (Amt * Val(row.Cells("DiscountPer").Value) / 100).ToString("F")
            ElseIf frmSetItemDiscount.cmbDiscountType.SelectedIndex = 1 Then
                row.Cells("DiscountPer").Value = Math.Round(Val(row.Cells("Discount").Value) * 100 / Amt, 4)
            End If
            Dim disamt As Double = Amt - Val(row.Cells("Discount").Value)
            Dim t As Double
            ' Example: qty 2 at rate 50 gives Amt 100, and 10% off gives a discount of 10.00 and a
            ' discounted amount of 90. Inclusive at 5% VAT: VAT = 90 - 90/1.05 = 4.29 and the
            ' total stays 90. Otherwise: VAT = 4.50 and the total = 100 + 4.50 - 10 = 94.50.
            If txtTaxType.Text = "Inclusive" Then
                row.Cells("VATAmt").Value = (disamt - (disamt / ((1 + Val(row.Cells("VATPer").Value) / 100)))).ToString("F")
                t = Amt - Val(row.Cells("Discount").Value)
            Else
                row.Cells("VATAmt").Value = (Val(row.Cells("VATPer").Value) * disamt / 100).ToString("F")
                t = (Amt + Val(row.Cells("VATAmt").Value)) - Val(row.Cells("Discount").Value)
            End If
            row.Cells("TotalAmount").Value = Math.Round(t, 2)
            ' Margin is (sales rate - purchase rate) x qty, less the line discount, and VAT is
            ' left out. With a purchase rate of 40 in the example above it is 10 x 2 - 10 = 10.
            row.Cells("clMargin").Value = Math.Round(((Val(row.Cells("SalesRate").Value) - Val(row.Cells("PurchaseRate").Value)) * Val(row.Cells("Qty").Value)) - Val(row.Cells("Discount").Value), 2)
        Next
    End Sub

    ''' <summary>
    ''' Uses column index 13, while Compute writes the column by the name "TotalAmount"; both refer
    ''' to the same column only while TotalAmount stays at index 13.
    ''' </summary>
    Public Function GrandTotal() As Double
        Dim value1 As Double = 0
        For Each row As DataGridViewRow In DataGridView1.Rows
            value1 += Val(row.Cells(13).Value) 'TotalAmount
        Next
        Return value1
    End Function

    ''' <summary>
    ''' Uses the state frmSetBillDiscount was last left in. Type 0 works out the amount from the
    ''' percentage and type 1 the percentage from the amount. Example: lines totalling 200 at 5%
    ''' with a round-off of 0.40 give 10.00 off and a grand total of 200 - 10 + 0.40 = 190.40.
    ''' </summary>
    Public Sub Calc()
        Try
            If frmSetBillDiscount.cmbDiscountType.SelectedIndex = 0 Then
                txtEBDiscountAmount.Text = (GrandTotal() * Val(txtEBDiscountPer.Text) / 100).ToString("F")
            ElseIf frmSetBillDiscount.cmbDiscountType.SelectedIndex = 1 Then
                txtEBDiscountPer.Text = Math.Round(Val(txtEBDiscountAmount.Text) * 100 / GrandTotal(), 4)
            End If
            Dim z As Double
            z = GrandTotal() - Val(txtEBDiscountAmount.Text) + Val(txtRoundOff.Text)
            z = Math.Round(z, 2)
            lblGrandTotal.Text = z.ToString("F")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The invoice with that number (its lines with their products, its payments, the company) in
    ''' the given report, printed on this till's printer.
    ''' </summary>
    Sub PrintInvoice(report As CrystalDecisions.CrystalReports.Engine.ReportDocument, invoiceNo As String)
        ' Fills one DataSet with three named tables: the invoice lines joined to their invoice and
        ' products under "InvoiceInfo", the payments under "Invoice_Payment", and the company. The
        ' adapters open and close con themselves during Fill. The cursor is restored in Finally,
        ' even when printing fails.
        Try
            Cursor = Cursors.WaitCursor
            con = New SqlConnection(cs)
            cmd = New SqlCommand("SELECT InvoiceInfo.Inv_ID, InvoiceNo, InvoiceDate, CurrencyCode, DiscPer, DiscAmt, GrandTotal, TaxType, Cash, Change, CName, CCN, BillNote, RoundOff, Invoice_Product.Barcode, Invoice_Product.SalesRate, Invoice_Product.DiscountPer, Invoice_Product.Discount, Invoice_Product.VATPer, Invoice_Product.VAT, Invoice_Product.Qty, Invoice_Product.TotalAmount, Invoice_Product.SN, Product.ProductCode, Product.ProductName FROM InvoiceInfo INNER JOIN Invoice_Product ON InvoiceInfo.Inv_ID = Invoice_Product.InvoiceID INNER JOIN Product ON Invoice_Product.ProductID = Product.PID where InvoiceNo=@d1", con)
            cmd.Parameters.AddWithValue("@d1", invoiceNo)
            cmd2 = New SqlCommand("SELECT PaymentMode, Amount FROM InvoiceInfo INNER JOIN Invoice_Payment ON InvoiceInfo.Inv_ID = Invoice_Payment.InvoiceID where InvoiceNo=@d1", con)
            cmd2.Parameters.AddWithValue("@d1", invoiceNo)
            ds = New DataSet()
            adp = New SqlDataAdapter(cmd)
            adp.Fill(ds, "InvoiceInfo")
            adp2 = New SqlDataAdapter(cmd2)
            adp2.Fill(ds, "Invoice_Payment")
            adp = New SqlDataAdapter(New SqlCommand("SELECT * from Company", con))
            adp.Fill(ds, "Company")
            report.SetDataSource(ds)
            ' The till is identified by host name, the same key that frmPOS_Load uses to look up
            ' POSPrinterSetting.
            GetPrinterName(System.Net.Dns.GetHostName, report)
            report.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Each paper size only picks the report layout; loading the data and printing are shared
    ''' through PrintInvoice.
    ''' </summary>
    Public Sub Print80mm(invoiceNo As String)
        PrintInvoice(New rptInvoice80mm(), invoiceNo)
    End Sub

    Public Sub Print58mm(invoiceNo As String)
        PrintInvoice(New rptInvoice58mm(), invoiceNo)
    End Sub

    Public Sub PrintA4(invoiceNo As String)
        PrintInvoice(New rptInvoiceA4(), invoiceNo)
    End Sub

    Public Sub PrintA5(invoiceNo As String)
        PrintInvoice(New rptInvoiceA5(), invoiceNo)
    End Sub
End Class
