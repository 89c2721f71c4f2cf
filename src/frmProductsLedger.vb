Imports System.Data.SqlClient
''' <summary>
''' Products ledger: each product's quantity in (purchases) and out (sales) in the date range.
''' </summary>
Public Class frmProductsLedger

    ''' <summary>
    ''' Clears the grid; nothing loads until Get Data is pressed.
    ''' </summary>
    Public Sub Reset()
        dtpDateFrom.Value = Today
        dtpDateTo.Value = Today
        DataGridView1.DataSource = Nothing
    End Sub

    Private Sub btnReset_Click(sender As Object, e As EventArgs) Handles btnReset.Click
        Reset()
    End Sub

    Private Sub btnGetData_Click(sender As Object, e As EventArgs) Handles btnGetData.Click
        Try
            con = New SqlConnection(cs)
            con.Open()
            ' Every product is listed, including one with no movement, because the quantities come
            ' from subqueries run for each Product row; IsNULL turns a product with no purchases
            ' or sales in the range into 0. Both subqueries share @d1 and @d2, with purchases
            ' filtered on Date and sales on InvoiceDate.
            cmd = New SqlCommand("SELECT ProductCode as [Code],ProductName as [Product],(SELECT IsNULL(Sum(Qty),0) from Purchase INNER JOIN Purchase_Join ON Purchase.ST_ID=Purchase_Join.PurchaseID where Purchase_Join.ProductID=Product.PID and Date >=@d1 and Date < @d2) as [Qty In],(SELECT IsNULL(Sum(Qty),0) from InvoiceInfo INNER JOIN Invoice_Product ON InvoiceInfo.Inv_ID=Invoice_Product.InvoiceID where Invoice_Product.ProductID=Product.PID and InvoiceDate >=@d1 and InvoiceDate < @d2) as [Qty Out] from Product order by ProductName", con)
            cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "Date").Value = dtpDateFrom.Value.Date
            ' The upper bound is excluded and falls at the start of the day after the To date, so
            ' the whole To day is counted.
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
