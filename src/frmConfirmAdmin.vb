Imports System.Data.SqlClient

''' <summary>
''' An admin's PIN or password (Registration) lets a non-admin user into the dialog that lblSet
''' names; a wrong one is refused.
''' </summary>
Public Class frmConfirmAdmin

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Try
            If Password.Text = "" Then
                MessageBox.Show("Please enter PIN/password", "", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Password.Focus()
                Exit Sub
            End If
            con = New SqlConnection(cs)
            con.Open()
            ' Index 0 checks the PIN exactly as typed. Any other index checks the password, which
            ' is stored encrypted, so the typed text is encrypted the same way and compared with
            ' the stored value.
            If cmbLoginType.SelectedIndex = 0 Then
                cmd = New SqlCommand("select RTRIM(UserID) from Registration where UserType='Admin' and PIN=@d1", con)
                cmd.Parameters.AddWithValue("@d1", Password.Text)
            Else
                cmd = New SqlCommand("select RTRIM(UserID) from Registration where UserType='Admin' and Password=@d1", con)
                cmd.Parameters.AddWithValue("@d1", Encrypt(Password.Text))
            End If
            rdr = cmd.ExecuteReader()
            ' Only whether a row exists matters: any admin with that PIN or password is accepted,
            ' not only the user who is signed in.
            Dim found As Boolean = rdr.Read()
            con.Close()
            If found = False Then
                MessageBox.Show("Invalid PIN/password", "Access Denied", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Password.Text = ""
                Password.Focus()
                Exit Sub
            End If
            ' This dialog closes before the next one opens. The lblSet value the caller set
            ' chooses which quotation dialog opens, and that dialog is told "Q" through its own
            ' lblSet.
            Me.Close()
            If lblSet.Text = "Change Rate Q" Then
                frmEnterRate.lblSet.Text = "Q"
                frmEnterRate.txtRate.Text = ""
                frmEnterRate.ShowDialog()
            ElseIf lblSet.Text = "Item Discount Q" Then
                ' Discount type 0 is set again each time, the same starting state that
                ' frmQuotation sets when it opens this dialog directly for an admin.
                frmSetItemDiscount.cmbDiscountType.SelectedIndex = 0
                frmSetItemDiscount.txtDiscount.Text = ""
                frmSetItemDiscount.lblSet.Text = "Q"
                frmSetItemDiscount.ShowDialog()
            ElseIf lblSet.Text = "Bill Discount Q" Then
                frmSetBillDiscount.cmbDiscountType.SelectedIndex = 0
                frmSetBillDiscount.txtDiscount.Text = ""
                frmSetBillDiscount.lblSet.Text = "Q"
                frmSetBillDiscount.ShowDialog()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The opener leaves the prompt "ENTER PIN" in the box; it is cleared and masked on entry.
    ''' </summary>
    Private Sub Password_Enter(sender As Object, e As EventArgs) Handles Password.Enter
        ' Only the exact prompt text is cleared, so a PIN already typed is kept when focus comes
        ' back.
        If Password.Text = "ENTER PIN" Then
            Password.Text = ""
            Password.PasswordChar = "*"c
        End If
    End Sub
End Class
