''' <summary>
''' Writes a typed serial number into column 17 of the selected row in one of three forms' grids,
''' picked by lblSet's text ("POS", "POS1" or "Q"), then returns focus to that form's barcode box
''' and closes; reset clears the entry for another try.
''' </summary>
Public Class frmSetSN
    Sub reset()
        txtSN.Text = ""
        txtSN.Focus()
    End Sub
    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        Call reset()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Try
            ' Empty input stops here, leaving the form open and no grid changed.
            If txtSN.Text = "" Then
                MessageBox.Show("Please enter serial no.", "Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Call txtSN.Focus()
                Exit Sub
            End If

            If lblSet.Text = "POS" Then
                If frmPOS.DataGridView1.Rows.Count > 0 Then
                    frmPOS.txtBarcode.Focus()
                    ' Throws if no row is selected, and the Catch below reports it.
                    Dim row As DataGridViewRow = frmPOS.DataGridView1.SelectedRows(0)
                    row.Cells(17).Value = txtSN.Text
                    Me.Close()
                End If
            End If


            If lblSet.Text = "POS1" Then
                If frmPOS1.DataGridView1.Rows.Count > 0 Then
                    frmPOS1.txtBarcode.Focus()
                    Dim row As DataGridViewRow = frmPOS1.DataGridView1.SelectedRows(0)
                    row.Cells(17).Value = txtSN.Text
                    Me.Close()
                End If
            End If


            If lblSet.Text = "Q" Then
                If frmQuotation.DataGridView1.Rows.Count > 0 Then
                    frmQuotation.txtBarcode.Focus()
                    Dim row As DataGridViewRow = frmQuotation.DataGridView1.SelectedRows(0)
                    row.Cells(17).Value = txtSN.Text
                    Me.Close()
                End If
            End If
            ' Also runs when no branch matched or the grid was empty, leaving the form open with a
            ' blank box.
            txtSN.Text = ""
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
