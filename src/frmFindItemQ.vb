''' <summary>
''' Products whose name starts with the text entered in frmQuotation (filled by the caller); the
''' chosen row is added to the quotation as a scanned item is.
''' </summary>
Public Class frmFindItemQ

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click, DataGridView1.CellDoubleClick
        Try
            If DataGridView1.SelectedRows.Count = 0 Then Exit Sub
            Dim row As DataGridViewRow = DataGridView1.SelectedRows(0)
            With frmQuotation
                .txtProductID.Text = row.Cells(0).Value.ToString
                .txtProductCode.Text = row.Cells(1).Value.ToString
                .txtProductName.Text = row.Cells(2).Value.ToString
                .txtBarcode.Text = row.Cells(3).Value.ToString
                ' Rate type 0 takes SalesRate, 1 MarginPer (taxed only when txtCheckTax is
                ' "Yes"), 2 to 5 Rate1 to Rate4 (columns 12 to 15).
                .txtSalesRate.Text = row.Cells(4).Value.ToString
                .txtVAT.Text = row.Cells(6).Value.ToString
                If .cmbRateType.SelectedIndex = 1 Then
                    .txtSalesRate.Text = row.Cells(5).Value.ToString
                    If .txtCheckTax.Text <> "Yes" Then .txtVAT.Text = 0
                ElseIf .cmbRateType.SelectedIndex >= 2 Then
                    .txtSalesRate.Text = row.Cells(10 + .cmbRateType.SelectedIndex).Value.ToString
                End If
                .lblUnit.Text = row.Cells(7).Value.ToString
                .txtMfgDate.Text = row.Cells(8).Value.ToString
                .txtExpiryDate.Text = row.Cells(9).Value.ToString
                .txtPurchaseRate.Text = row.Cells(11).Value.ToString
                .Compute()
                .AddDataToGrid()
            End With
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
