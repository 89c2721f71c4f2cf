''' <summary>
''' New quantity for the selected line of the form that lblSet names.
''' </summary>
Public Class frmChangeQty

    ''' <summary>
    ''' Only the "Q" caller is handled; with any other lblSet value the dialog stays open.
    ''' </summary>
    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Try
            If txtQty.Text = "" Then
                MessageBox.Show("Please enter the quantity", "Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
                txtQty.Focus()
                Exit Sub
            End If
            If lblSet.Text = "Q" Then
                If frmQuotation.DataGridView1.Rows.Count > 0 Then
                    frmQuotation.txtBarcode.Focus()
                    Dim row As DataGridViewRow = frmQuotation.DataGridView1.SelectedRows(0)
                    ' Cell 4 holds the line quantity. The new value replaces it rather than adding
                    ' to it, and text that is not a number becomes 0 through Val.
                    row.Cells(4).Value = Val(txtQty.Text)
                    frmQuotation.Clear()
                End If
                ' Runs even when the grid is empty, so frmQuotation's totals are refreshed before
                ' this dialog closes.
                frmQuotation.Compute()
                frmQuotation.Calc()
                Me.Close()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
