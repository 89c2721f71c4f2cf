''' <summary>
''' Menu form that copies the current user, and for the records view the set label, onto a quotation
''' form, resets that form and opens it modally.
''' </summary>
Public Class frmQuotationButtonUI

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnHB_Click(sender As Object, e As EventArgs) Handles btnNQ.Click
        frmQuotation.lblUID.Text = lblUser.Text
        frmQuotation.Reset()
        ' ShowDialog is modal, so this handler waits here until the quotation form closes.
        frmQuotation.ShowDialog()
    End Sub

    Private Sub btnMB_Click(sender As Object, e As EventArgs) Handles btnQL.Click
        frmQuotationsRecord.lblSet.Text = lblSet.Text
        frmQuotationsRecord.lblUser.Text = lblUser.Text
        frmQuotationsRecord.Reset()
        frmQuotationsRecord.ShowDialog()
    End Sub

End Class
