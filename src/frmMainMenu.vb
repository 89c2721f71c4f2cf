Imports System.Data.SqlClient

Public Class frmMainMenu

    ''' <summary>
    ''' An unknown user ID (Nothing) and a NULL stored password are refused before Decrypt is
    ''' called, because OrElse stops at the first test that is true.
    ''' </summary>
    Private Sub btnSignIn_Click(sender As Object, e As EventArgs) Handles btnSignIn.Click
        ' Or evaluates both sides, and either empty field stops sign-in. The user ID is trimmed
        ' but the password is not.
        If txtUserID.Text.Trim() = "" Or txtPassword.Text = "" Then
            MessageBox.Show("Please enter user id and password", "Sign In", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        Dim stored As Object
        Using conn As New SqlConnection(cs)
            conn.Open()
            Using c As New SqlCommand("select Password from Registration where UserID=@d1", conn)
                c.Parameters.AddWithValue("@d1", txtUserID.Text.Trim())
                stored = c.ExecuteScalar()
            End Using
        End Using
        If stored Is Nothing OrElse IsDBNull(stored) OrElse Decrypt(stored) <> txtPassword.Text Then
            MessageBox.Show("Invalid user id or password", "Sign In", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        ' From here on, lblUser holds the signed-in user, and the buttons below pass it on to the
        ' screens they open.
        lblUser.Text = txtUserID.Text.Trim()
        txtPassword.Text = ""
        pnlScreens.Enabled = True
        ' These two buttons follow the UR_View flag of the matching UserRights module; a user with
        ' no row for a module gets a disabled button.
        btnPOSRecord.Enabled = IsViewAllowed(lblUser.Text, "POS Record")
        btnAccountingReport.Enabled = IsViewAllowed(lblUser.Text, "Accounting Report")
    End Sub

    Private Sub btnDashboard_Click(sender As Object, e As EventArgs) Handles btnDashboard.Click
        frmDashboard.Show()
    End Sub

    Private Sub btnPOSRecord_Click(sender As Object, e As EventArgs) Handles btnPOSRecord.Click
        ' Reset runs before Show, so the record list already holds today's invoices when it
        ' appears. frmVATCalc and frmUserRights below are shown first and reset afterwards.
        frmPOSRecord.Reset()
        frmPOSRecord.Show()
    End Sub

    Private Sub btnVATCalc_Click(sender As Object, e As EventArgs) Handles btnVATCalc.Click
        frmVATCalc.Show()
        frmVATCalc.Reset()
    End Sub

    Private Sub btnAccountingReport_Click(sender As Object, e As EventArgs) Handles btnAccountingReport.Click
        frmAccountingReport.Show()
    End Sub

    Private Sub btnUserRights_Click(sender As Object, e As EventArgs) Handles btnUserRights.Click
        frmUserRights.Show()
        frmUserRights.Reset()
    End Sub

    Private Sub btnPOSReport_Click(sender As Object, e As EventArgs) Handles btnPOSReport.Click
        frmPOSReport.lblUserID.Text = lblUser.Text
        frmPOSReport.Reset()
        frmPOSReport.Show()
    End Sub

    Private Sub btnSalesEInvoice_Click(sender As Object, e As EventArgs) Handles btnSalesEInvoice.Click
        frmSalesEInvoiceX1.Show()
        frmSalesEInvoiceX1.Reset()
    End Sub

    Private Sub btnCreditNoteEInvoice_Click(sender As Object, e As EventArgs) Handles btnCreditNoteEInvoice.Click
        frmCreditNoteEInvoice.Show()
        frmCreditNoteEInvoice.Reset()
    End Sub

    Private Sub btnEInvoiceSetting_Click(sender As Object, e As EventArgs) Handles btnEInvoiceSetting.Click
        frmEInvoiceSetting.Show()
    End Sub

    Private Sub btnInvoiceCode_Click(sender As Object, e As EventArgs) Handles btnInvoiceCode.Click
        frmInvoiceCode.Show()
    End Sub

    Private Sub btnQuotation_Click(sender As Object, e As EventArgs) Handles btnQuotation.Click
        frmQuotationButtonUI.lblUser.Text = lblUser.Text
        frmQuotationButtonUI.Show()
    End Sub
End Class
