Imports System.Data.SqlClient
''' <summary>
''' Sales items ledger: every item sold in the date range, with its invoice no. and date.
''' </summary>
Public Class frmPOSRecord2

    ''' <summary>
    ''' Unlike frmPOSRecord, this clears the grid instead of loading it, so rows appear only after
    ''' Get Data.
    ''' </summary>
    Public Sub Reset()
        dtpDateFrom.Value = Today
        dtpDateTo.Value = Today
        DataGridView1.DataSource = Nothing
    End Sub

    Private Sub btnReset_Click(sender As Object, e As EventArgs) Handles btnReset.Click
        Reset()
    End Sub

    ''' <summary>
    ''' Returns one row per invoice line, joined to its invoice for the number and date and to
    ''' Product for the name. Because the joins are inner joins, a line whose product row is missing
    ''' is left out.
    ''' </summary>
    Private Sub btnGetData_Click(sender As Object, e As EventArgs) Handles btnGetData.Click
        Try
            con = New SqlConnection(cs)
            con.Open()
            cmd = New SqlCommand("SELECT InvoiceNo as [Invoice No.],InvoiceDate as [Date],ProductName as [Product],Invoice_Product.Barcode,Invoice_Product.SalesRate as [Rate],Qty,Discount,VAT,TotalAmount as [Amount] from InvoiceInfo INNER JOIN Invoice_Product ON InvoiceInfo.Inv_ID=Invoice_Product.InvoiceID INNER JOIN Product ON Invoice_Product.ProductID=Product.PID where InvoiceDate >=@d1 and InvoiceDate < @d2 order by InvoiceDate", con)
            cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "Date").Value = dtpDateFrom.Value.Date
            ' The upper bound is the start of the day after the To date and is excluded, so the
            ' same From and To date cover that whole day.
            cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "Date").Value = dtpDateTo.Value.Date.AddDays(1)
            adp = New SqlDataAdapter(cmd)
            dtable = New DataTable()
            adp.Fill(dtable)
            con.Close()
            DataGridView1.DataSource = dtable
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
