Imports System.Data.SqlClient

Public Class frmMainMenu

    Private Sub btnSignIn_Click(sender As Object, e As EventArgs) Handles btnSignIn.Click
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
        lblUser.Text = txtUserID.Text.Trim()
        txtPassword.Text = ""
        pnlScreens.Enabled = True
    End Sub

    Private Sub btnDashboard_Click(sender As Object, e As EventArgs) Handles btnDashboard.Click
        frmDashboard.Show()
    End Sub

    Private Sub btnVATCalc_Click(sender As Object, e As EventArgs) Handles btnVATCalc.Click
        frmVATCalc.Show()
        frmVATCalc.Reset()
    End Sub

    Private Sub btnQuotation_Click(sender As Object, e As EventArgs) Handles btnQuotation.Click
        frmQuotationButtonUI.lblUser.Text = lblUser.Text
        frmQuotationButtonUI.Show()
    End Sub
End Class
