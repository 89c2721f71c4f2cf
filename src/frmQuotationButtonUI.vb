Public Class frmQuotationButtonUI

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Copies the hidden user label before Reset and modal ShowDialog, which blocks until the
    ''' quotation screen closes.
    ''' </summary>
    Private Sub btnHB_Click(sender As Object, e As EventArgs) Handles btnNQ.Click
        frmQuotation.lblUID.Text = lblUser.Text
        frmQuotation.Reset()
        frmQuotation.ShowDialog()
    End Sub

    ''' <summary>
    ''' Passes both hidden labels in the same order.
    ''' </summary>
    Private Sub btnMB_Click(sender As Object, e As EventArgs) Handles btnQL.Click
        frmQuotationsRecord1.lblSet.Text = lblSet.Text
        frmQuotationsRecord1.lblUser.Text = lblUser.Text
        frmQuotationsRecord1.Reset()
        frmQuotationsRecord1.ShowDialog()
    End Sub

End Class
