Imports System.Data.SqlClient
''' <summary>
''' POS record: the sales invoices of a date range; the selected one can be reprinted
''' (frmCustomDialogX3) or given its delivery note (frmSetDeliveryNote).
''' </summary>
Public Class frmPOSRecord

    ''' <summary>
    ''' Both dates are reset to today and the data loads at once, so opening the record shows
    ''' today's invoices.
    ''' </summary>
    Public Sub Reset()
        dtpDateFrom.Value = Today
        dtpDateTo.Value = Today
        GetData()
    End Sub

    ''' <summary>
    ''' The grid is bound to a new DataTable on each call, which replaces the previous result
    ''' instead of adding to it.
    ''' </summary>
    Sub GetData()
        Try
            con = New SqlConnection(cs)
            con.Open()
            cmd = New SqlCommand("SELECT InvoiceNo as [Invoice No.],InvoiceDate as [Date],CName as [Customer],GrandTotal as [Grand Total],DN as [DN No.],DeliveryMethod as [Delivery Method],DispatchDate as [Dispatch Date] from InvoiceInfo where InvoiceDate >=@d1 and InvoiceDate < @d2 order by InvoiceDate", con)
            cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "Date").Value = dtpDateFrom.Value.Date
            ' The upper bound is midnight at the start of the day after the To date and is
            ' excluded, so every time on the To day counts. From and To both set to today cover
            ' today from 00:00 up to, but not including, tomorrow at 00:00.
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

    Private Sub btnGetData_Click(sender As Object, e As EventArgs) Handles btnGetData.Click
        GetData()
    End Sub

    ''' <summary>
    ''' Column 0 is the invoice number, the first column of GetData's query, and it is all the
    ''' reprint dialog receives.
    ''' </summary>
    Private Sub btnReprint_Click(sender As Object, e As EventArgs) Handles btnReprint.Click
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        frmCustomDialogX3.txtInvoiceNo.Text = DataGridView1.CurrentRow.Cells(0).Value.ToString()
        frmCustomDialogX3.ShowDialog()
    End Sub

    Private Sub btnDeliveryNote_Click(sender As Object, e As EventArgs) Handles btnDeliveryNote.Click
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        Dim row As DataGridViewRow = DataGridView1.CurrentRow
        ' Columns 4 to 6 are DN, delivery method and dispatch date, in GetData's column order. A
        ' NULL DN or method shows as empty text, since DBNull.ToString gives an empty string.
        frmSetDeliveryNote.txtInvoiceNo.Text = row.Cells(0).Value.ToString()
        frmSetDeliveryNote.txtDN.Text = row.Cells(4).Value.ToString()
        frmSetDeliveryNote.txtDeliveryMethod.Text = row.Cells(5).Value.ToString()
        ' An invoice with no dispatch date yet opens the dialog showing today's date.
        frmSetDeliveryNote.dtpDispatchDate.Value = If(IsDBNull(row.Cells(6).Value), Today, row.Cells(6).Value)
        frmSetDeliveryNote.ShowDialog()
    End Sub
End Class
