''' <summary>
''' Note of the bill of the form that lblSet names.
''' </summary>
Public Class frmBillNote

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        If lblSet.Text = "Q" Then
            frmQuotation.txtBillNote.Text = txtNotes.Text
            frmQuotation.txtBarcode.Focus()
        End If
        Me.Close()
    End Sub
End Class
