' Saves, revises and cancels quotations, using the form's text boxes for Quotation header rows and
' each real row of DataGridView1 for Quotation_Join line rows. Save and update run the same input
' checks and confirm a Company row exists. Each then opens a new connection, writes the header and
' every line inside one transaction, commits, and only then calls LogFunc. Update replaces the
' lines by deleting every Quotation_Join row for the invoice ID and reinserting the grid, so the
' grid becomes the complete line set. Cancel only changes the header Status, with no transaction,
' and every handler's Finally closes the shared con field however it exits.
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Drawing.Printing
Partial Public Class frmQuotation
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the quotation's numeric key. Each handler reads it with Val, so blank or non-numeric
    ''' text becomes 0, and the same value fills Inv_ID on the header and InvoiceID on every line.
    ''' </summary>
    Friend WithEvents txtInvID As System.Windows.Forms.TextBox
    Friend WithEvents txtCurrencyCode As System.Windows.Forms.TextBox
    Friend WithEvents txtTaxType As System.Windows.Forms.TextBox
    Friend WithEvents txtEBDiscountPer As System.Windows.Forms.TextBox
    Friend WithEvents txtEBDiscountAmount As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The save handler sets this to Now just before the insert, so the stored InvoiceDate is the
    ''' moment of saving rather than any date picked earlier.
    ''' </summary>
    Friend WithEvents dtpInvoiceDate1 As System.Windows.Forms.DateTimePicker
    ''' <summary>
    ''' Read with Val, so a value of 0 (blank, or text such as "abc") stops both save and update
    ''' with "Please select customer."
    ''' </summary>
    Friend WithEvents txtCustID As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Parsed with Val, which reads a leading number and stops at the first other character:
    ''' "-3.50" gives -3.5 and blocks saving, while "0" passes.
    ''' </summary>
    Friend WithEvents lblGrandTotal As System.Windows.Forms.Label

    Private Delegate Sub del()
    ''' <summary>
    ''' Rewrites an existing quotation, but only GrandTotal, DiscPer, DiscAmt, BillNote and RoundOff
    ''' change on the header, so date, customer, currency and tax type keep their stored values.
    ''' </summary>
    Private Sub btnUpdate_Click(sender As System.Object, e As System.EventArgs) Handles btnUpdate.Click
        Dim sql As String
        Dim sql2 As String
        Dim LogDetail As String


        If Me.lblInvoiceNo.Text = "" Then
            MessageBox.Show("Please enter invoice no.", "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Me.lblInvoiceNo.Focus()
            Exit Sub
        End If
        If Val(Me.txtCustID.Text) = 0 Then
            MessageBox.Show("Please select customer.", "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        ' Only an empty row collection is caught here. The loops further down also skip the grid's
        ' placeholder new row, so a grid holding only that row passes this check yet writes no
        ' lines.
        If DataGridView1.Rows.Count = 0 Then
            MessageBox.Show("sorry no product added to cart", "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        If Val(lblGrandTotal.Text) < 0 Then
            MessageBox.Show("Grand total must be greater than or equal to zero", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' The header update, the delete and the inserts share one transaction. If a step fails
        ' partway, closing the connection before Commit rolls the earlier steps back.
        Try
            con = New SqlConnection(cs)
            con.Open()

            ' Only the existence of a row matters here; no column of the result is read.
            sql = "select * from Company"
            cmd = New SqlCommand(sql)
            cmd.Connection = con
            rdr = cmd.ExecuteReader
            If (rdr.Read() = False) Then
                MessageBox.Show("Add company profile first in master entry", "", MessageBoxButtons.OK, MessageBoxIcon.Information)
                If rdr IsNot Nothing Then rdr.Close()
                ' Exit Sub inside Try still runs Finally, so con is closed on this path too.
                Exit Sub
            End If
            rdr.Close()
            con.Close()

            ' The check connection is closed first, and the transaction then starts on a new
            ' connection of its own.
            con = New SqlConnection(cs)
            con.Open()
            Dim trans As SqlTransaction = con.BeginTransaction()

            sql = "Update Quotation set GrandTotal=@d1,DiscPer=@d2,DiscAmt=@d3,BillNote=@d4,RoundOff=@d5 where Inv_ID=@d6"
            cmd = New SqlCommand(sql)
            cmd.Parameters.AddWithValue("@d6", Val(Me.txtInvID.Text))
            cmd.Parameters.AddWithValue("@d1", Val(Me.lblGrandTotal.Text))
            cmd.Parameters.AddWithValue("@d2", Val(Me.txtEBDiscountPer.Text))
            cmd.Parameters.AddWithValue("@d3", Val(Me.txtEBDiscountAmount.Text))
            cmd.Parameters.AddWithValue("@d4", Me.txtBillNote.Text)
            cmd.Parameters.AddWithValue("@d5", Val(Me.txtRoundOff.Text))
            cmd.Connection = con
            cmd.Transaction = trans
            ' Zero removes the command time limit, so a slow write waits instead of failing with a
            ' timeout.
            cmd.CommandTimeout = 0
            cmd.ExecuteNonQuery()

            ' Every existing line for the invoice is removed before the grid is reinserted;
            ' without this delete, each update would add a second copy of every unchanged line.
            ' The ID is built into the text from Val, so "42" gives "...InvoiceID=42".
            sql = "Delete from Quotation_Join where InvoiceID=" & Val(Me.txtInvID.Text) & ""
            cmd = New SqlCommand(sql)
            cmd.Connection = con
            cmd.Transaction = trans
            cmd.CommandTimeout = 0
            cmd.ExecuteNonQuery()

            sql2 = "insert into Quotation_Join( InvoiceID, ProductID, Barcode,Qty, MfgDate, ExpiryDate, SalesRate, DiscountPer, Discount, VATPer, VAT, TotalAmount,PurchaseRate,Margin,SN,FreeQty) VALUES (@d16 ,@d1,@d2,@d3,@d4,@d5,@d6,@d7,@d8,@d9,@d10,@d11,@d12,@d13,@d14,@d15)"
            cmd = New SqlCommand(sql2)
            cmd.Connection = con
            cmd.Transaction = trans
            cmd.Prepare()
            ' One command object serves every row; its parameters are added fresh for each row and
            ' cleared after ExecuteNonQuery.
            For Each dr As DataGridViewRow In DataGridView1.Rows
                If dr.IsNewRow = False Then
                    ' Cells 1, 2, 12, 16 and 18 are not stored. Numeric columns go through Val, so
                    ' an empty cell becomes 0, while cells 5, 6, 17 and 19 are sent as text.
                    ' Calling ToString on a cell whose Value is Nothing throws, which abandons the
                    ' whole update before Commit.
                    cmd.Parameters.AddWithValue("@d1", Val(dr.Cells(0).Value))
                    cmd.Parameters.AddWithValue("@d2", dr.Cells(3).Value)
                    cmd.Parameters.AddWithValue("@d3", Val(dr.Cells(4).Value))
                    cmd.Parameters.AddWithValue("@d4", dr.Cells(5).Value.ToString)
                    cmd.Parameters.AddWithValue("@d5", dr.Cells(6).Value.ToString)
                    cmd.Parameters.AddWithValue("@d6", Val(dr.Cells(7).Value))
                    cmd.Parameters.AddWithValue("@d7", Val(dr.Cells(8).Value))
                    cmd.Parameters.AddWithValue("@d8", Val(dr.Cells(9).Value))
                    cmd.Parameters.AddWithValue("@d9", Val(dr.Cells(10).Value))
                    cmd.Parameters.AddWithValue("@d10", Val(dr.Cells(11).Value))
                    cmd.Parameters.AddWithValue("@d11", Val(dr.Cells(13).Value))
                    cmd.Parameters.AddWithValue("@d12", Val(dr.Cells(14).Value))
                    cmd.Parameters.AddWithValue("@d13", Val(dr.Cells(15).Value))
                    cmd.Parameters.AddWithValue("@d14", dr.Cells(17).Value.ToString)
                    cmd.Parameters.AddWithValue("@d15", dr.Cells(19).Value.ToString)
                    cmd.Parameters.AddWithValue("@d16", Val(Me.txtInvID.Text))
                    cmd.CommandTimeout = 0
                    cmd.ExecuteNonQuery()
                    ' AddWithValue appends, so without this clear the next row's command would
                    ' carry each parameter name twice and SQL Server would reject the statement.
                    cmd.Parameters.Clear()
                End If

            Next
            ' LogFunc runs only after this commit, so a failed write leaves no log entry. If
            ' logging itself throws, the quotation is already saved and the error box still
            ' appears.
            trans.Commit()


            'adding to log

            LogDetail = "Updated the quotation having quotation no. '" & Me.lblInvoiceNo.Text & "'"
            LogFunc(lblUID.Text, LogDetail)
            'adding to log
            MessageBox.Show("Successfully updated", "Quotation", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' After a successful update the same edit can't be sent again from this button, and
            ' printing becomes available.
            btnUpdate.Enabled = False
            btnPrint.Enabled = True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If con IsNot Nothing Then con.Close()
        End Try
    End Sub

    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Saves the form as a new quotation with Status 'Confirmed'. It runs the same input and
    ''' company checks as the update, then the header insert, the line inserts, the commit, the log
    ''' entry and the print.
    ''' </summary>
    Private Sub btnSettle_Click(sender As System.Object, e As System.EventArgs) Handles btnSave.Click
        Dim sql As String
        Dim sql1 As String
        Dim LogDetail As String


        If Me.lblInvoiceNo.Text = "" Then
            MessageBox.Show("Please enter invoice no.", "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Me.lblInvoiceNo.Focus()
            Exit Sub
        End If
        If Val(Me.txtCustID.Text) = 0 Then
            MessageBox.Show("Please select customer.", "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        If DataGridView1.Rows.Count = 0 Then
            MessageBox.Show("sorry no product added to cart", "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        If Val(lblGrandTotal.Text) < 0 Then
            MessageBox.Show("Grand total must be greater than or equal to zero", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If


        Try
            con = New SqlConnection(cs)
            con.Open()

            sql = "select * from Company"
            cmd = New SqlCommand(sql)
            cmd.Connection = con
            rdr = cmd.ExecuteReader
            If (rdr.Read() = False) Then
                MessageBox.Show("Add company profile first in master entry", "", MessageBoxButtons.OK, MessageBoxIcon.Information)
                If rdr IsNot Nothing Then rdr.Close()
                Exit Sub
            End If
            rdr.Close()
            con.Close()

            ' Runs between the company check and the insert, so anything it places in the form's
            ' fields is what the insert then reads.
            Auto()

            Me.dtpInvoiceDate1.Value = Now

            con = New SqlConnection(cs)
            con.Open()
            ' The header and its lines share one transaction: if a line fails, closing the
            ' connection before Commit takes the header back out as well.
            Dim trans As SqlTransaction = con.BeginTransaction()


            ' CustID and RoundOff are written into the SQL text rather than passed as parameters.
            ' RoundOff is formatted with the invariant culture so 0.25 always appears as "0.25"; a
            ' comma separator would split it into two values and break the column count.
            ' ExchangeRate is always 0 and Status always 'Confirmed'. The names skip @d5, @d9,
            ' @d10 and @d12, which is fine because names only need to match between the text and
            ' AddWithValue.
            sql = "insert into Quotation(Inv_ID, InvoiceNo, InvoiceDate,UserID, CurrencyCode, ExchangeRate, GrandTotal,TaxType,DiscPer,DiscAmt,CustID,BillNote,CName,CCN,RoundOff,Status) Values (@d1,@d2,@d3,@d4,@d6,@d7,@d8,@d11,@d13,@d14," & Val(Me.txtCustID.Text) & ",@d15,@d16,@d17," & Val(Me.txtRoundOff.Text).ToString(System.Globalization.CultureInfo.InvariantCulture) & ",'Confirmed')"
            cmd = New SqlCommand(sql)
            cmd.Parameters.AddWithValue("@d1", Val(Me.txtInvID.Text))
            cmd.Parameters.AddWithValue("@d2", Me.lblInvoiceNo.Text)
            cmd.Parameters.AddWithValue("@d3", Me.dtpInvoiceDate1.Value)
            cmd.Parameters.AddWithValue("@d4", Me.lblUID.Text)
            cmd.Parameters.AddWithValue("@d6", Me.txtCurrencyCode.Text)
            cmd.Parameters.AddWithValue("@d7", 0)
            cmd.Parameters.AddWithValue("@d8", Val(Me.lblGrandTotal.Text))
            cmd.Parameters.AddWithValue("@d11", Me.txtTaxType.Text)
            cmd.Parameters.AddWithValue("@d13", Val(Me.txtEBDiscountPer.Text))
            cmd.Parameters.AddWithValue("@d14", Val(Me.txtEBDiscountAmount.Text))
            cmd.Parameters.AddWithValue("@d15", Me.txtBillNote.Text)
            cmd.Parameters.AddWithValue("@d16", Me.txtCName.Text)
            cmd.Parameters.AddWithValue("@d17", Me.txtCNN.Text)
            cmd.Connection = con
            cmd.Transaction = trans
            cmd.CommandTimeout = 0
            cmd.ExecuteNonQuery()

            ' Uses the same column list and cell mapping as the update's line insert, so a change
            ' to either must be copied to the other.
            sql1 = "insert into Quotation_Join( InvoiceID, ProductID, Barcode,Qty, MfgDate, ExpiryDate, SalesRate, DiscountPer, Discount, VATPer, VAT, TotalAmount,PurchaseRate,Margin,SN,FreeQty) VALUES (@d16 ,@d1,@d2,@d3,@d4,@d5,@d6,@d7,@d8,@d9,@d10,@d11,@d12,@d13,@d14,@d15)"

            cmd = New SqlCommand(sql1)
            cmd.Connection = con
            cmd.Transaction = trans
            cmd.Prepare()
            For Each dr As DataGridViewRow In DataGridView1.Rows
                If dr.IsNewRow = False Then
                    cmd.Parameters.AddWithValue("@d1", Val(dr.Cells(0).Value))
                    cmd.Parameters.AddWithValue("@d2", dr.Cells(3).Value)
                    cmd.Parameters.AddWithValue("@d3", Val(dr.Cells(4).Value))
                    cmd.Parameters.AddWithValue("@d4", dr.Cells(5).Value.ToString)
                    cmd.Parameters.AddWithValue("@d5", dr.Cells(6).Value.ToString)
                    cmd.Parameters.AddWithValue("@d6", Val(dr.Cells(7).Value))
                    cmd.Parameters.AddWithValue("@d7", Val(dr.Cells(8).Value))
                    cmd.Parameters.AddWithValue("@d8", Val(dr.Cells(9).Value))
                    cmd.Parameters.AddWithValue("@d9", Val(dr.Cells(10).Value))
                    cmd.Parameters.AddWithValue("@d10", Val(dr.Cells(11).Value))
                    cmd.Parameters.AddWithValue("@d11", Val(dr.Cells(13).Value))
                    cmd.Parameters.AddWithValue("@d12", Val(dr.Cells(14).Value))
                    cmd.Parameters.AddWithValue("@d13", Val(dr.Cells(15).Value))
                    cmd.Parameters.AddWithValue("@d14", dr.Cells(17).Value.ToString)
                    cmd.Parameters.AddWithValue("@d15", dr.Cells(19).Value.ToString)
                    cmd.Parameters.AddWithValue("@d16", Val(Me.txtInvID.Text))
                    cmd.CommandTimeout = 0
                    cmd.ExecuteNonQuery()
                    cmd.Parameters.Clear()
                End If

            Next
            trans.Commit()

            LogDetail = "added the new quotation having quotation no. '" & Me.lblInvoiceNo.Text & "'"
            LogFunc(lblUID.Text, LogDetail)
            'adding to log
            Print()
            Reset()

            Reset()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If con IsNot Nothing Then con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Enabled after a successful update, this runs the same Print-then-Reset sequence that follows
    ''' a new save.
    ''' </summary>
    Private Sub btnPrint_Click(sender As System.Object, e As System.EventArgs) Handles btnPrint.Click
        Print()
        Reset()
        Reset()

    End Sub
    ''' <summary>
    ''' Marks the quotation 'Canceled' without deleting it or its Quotation_Join lines, in a single
    ''' statement outside any transaction. The invoice ID is not checked first: a blank txtInvID
    ''' becomes 0 through Val, and the update then targets Inv_ID 0.
    ''' </summary>
    Private Sub btnCancelQuotation_Click(sender As System.Object, e As System.EventArgs) Handles btnCancelQuotation.Click

        Dim sql As String
        Dim LogDetail As String

        Try
            con = New SqlConnection(cs)
            con.Open()

            sql = "Update Quotation set Status='Canceled' where Inv_ID=@d1"
            cmd = New SqlCommand(sql)
            cmd.Parameters.AddWithValue("@d1", Val(Me.txtInvID.Text))
            cmd.Connection = con
            cmd.CommandTimeout = 0
            cmd.ExecuteNonQuery()
            ' Closed before logging; the second Close in Finally has no effect on an already
            ' closed SqlConnection.
            con.Close()
            'adding to log

            LogDetail = "Canceled the quotation having quotation no. '" & Me.lblInvoiceNo.Text & "'"
            ' Logged, and followed by the success message, whether or not any row matched, since
            ' the count returned by ExecuteNonQuery is not checked.
            LogFunc(lblUID.Text, LogDetail)
            'adding to log

            MessageBox.Show("Successfully Canceled", "Quotation", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Reset()
            Reset()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If con IsNot Nothing Then con.Close()
        End Try

    End Sub

End Class
