''' <summary>
''' Bill discount as a percentage or an amount, written into the form that lblSet names.
''' </summary>
Public Class frmSetBillDiscount

    Private Sub btnOkay_Click(sender As Object, e As EventArgs) Handles btnOkay.Click
        Try
            ' An empty box stops here with focus back on it. Non-numeric text gets through, and
            ' Val yields its leading number, or 0.
            If txtDiscount.Text = "" Then
                MessageBox.Show("Please enter the discount", "Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
                txtDiscount.Focus()
                Exit Sub
            End If
            ' Only "Q" is handled; with any other lblSet value the click does nothing and this
            ' form stays open.
            If lblSet.Text = "Q" Then
                ' Index 0 writes the percentage field and any other index writes the amount field;
                ' Calc then runs in either case.
                If cmbDiscountType.SelectedIndex = 0 Then
                    frmQuotation.txtEBDiscountPer.Text = Val(txtDiscount.Text)
                Else
                    frmQuotation.txtEBDiscountAmount.Text = Val(txtDiscount.Text)
                End If
                frmQuotation.Calc()
                frmQuotation.txtBarcode.Focus()
                Me.Close()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
