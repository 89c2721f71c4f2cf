' Records dispatch details for one invoice: the user enters a delivery note number, a delivery
' method and a dispatch date, and saving writes them onto the InvoiceInfo row whose InvoiceNo
' matches txtInvoiceNo. Pressing Enter moves focus through the fields. The save path uses the
' shared cs connection string and the con and cmd variables.
Imports System
Imports System.Windows.Forms
Imports System.Data.OleDb
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Imports System.Data.SqlClient
Public Class frmSetDeliveryNote
    Private Sub frmSetDeliveryNote_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Moves forward through tab-stop controls, including nested ones, and does not wrap
            ' past the last control.
            Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
        End If
    End Sub

    Private Sub btnDeliveryNote_Click(sender As Object, e As EventArgs) Handles btnDeliveryNote.Click
        Try
            ' Trim makes a whitespace-only entry count as empty, so it is rejected before any
            ' connection opens.
            If Len(Trim(txtDN.Text)) = 0 Then
                MessageBox.Show("Please enter DN No.", "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                txtDN.Focus()
                Exit Sub
            End If
            If Len(Trim(txtDeliveryMethod.Text)) = 0 Then
                MessageBox.Show("Please enter devlivery method", "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                txtDeliveryMethod.Focus()
                Exit Sub
            End If
            con = New SqlConnection(cs)
            con.Open()
            Dim s2 As String = "Update InvoiceInfo set DN=@d1, DeliveryMethod=@d2, DispatchDate=@d3 where InvoiceNo=@d4"
            cmd = New SqlCommand(s2)
            cmd.Connection = con
            cmd.Parameters.AddWithValue("@d1", txtDN.Text)
            cmd.Parameters.AddWithValue("@d2", txtDeliveryMethod.Text)
            ' Date drops the time part, so only the calendar day is saved.
            cmd.Parameters.AddWithValue("@d3", Me.dtpDispatchDate.Value.Date)
            cmd.Parameters.AddWithValue("@d4", txtInvoiceNo.Text)
            cmd.ExecuteReader()
            con.Close()
            MessageBox.Show("Successfully updated", "Record", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Catch ex As Exception
            ' Closes the connection on failure.
            If con IsNot Nothing Then con.Close()
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        ' Cancel writes nothing to InvoiceInfo.
        frmPOSRecord.Reset()
        Me.Close()
    End Sub
End Class
