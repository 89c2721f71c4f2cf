' Sales return of a work period (txtOpenID); only what frmQuotation's Button1_Click uses.
Public Class frmSalesReturn
    Sub Reset()
        txtOpenID.Text = ""
        btnGetData.Enabled = True
    End Sub
End Class
