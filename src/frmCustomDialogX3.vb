''' <summary>
''' Lets the user type an invoice number and reprint it in one of four layouts through frmPOS: 80mm,
''' 58mm, A4 or A5. Each print button, or its F1–F4 shortcut, checks the box, hands the text to the
''' matching frmPOS print method, then closes the dialog. F5 and the close button only close the
''' form.
''' </summary>
Public Class frmCustomDialogX3
    Dim s4 As String


    Private Sub btnPrint80mm_Click(sender As Object, e As EventArgs) Handles btnPrint80mm.Click
        ' Only an exactly empty box is rejected, so text of just spaces passes to the print call.
        ' Each print handler repeats this guard.
        If txtInvoiceNo.Text = "" Then
            MessageBox.Show("Please enter invoice no.", "", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtInvoiceNo.Focus()
            Exit Sub
        End If

        ' The number is passed as typed, and the dialog closes right after the call returns.
        frmPOS.Print80mm(CStr(txtInvoiceNo.Text))
        txtInvoiceNo.Focus()
        Me.Close()
    End Sub

    Private Sub btnPrintA4_Click(sender As Object, e As EventArgs) Handles btnPrintA4.Click
        If txtInvoiceNo.Text = "" Then
            MessageBox.Show("Please enter invoice no.", "", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtInvoiceNo.Focus()
            Exit Sub
        End If
        frmPOS.PrintA4(CStr(txtInvoiceNo.Text))
        txtInvoiceNo.Focus()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Wired to btnClose and also reached by F5.
    ''' </summary>
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnClose.Click

        Me.Close()

    End Sub

    Private Sub btnPrintA5_Click(sender As Object, e As EventArgs) Handles btnPrintA5.Click
        If txtInvoiceNo.Text = "" Then
            MessageBox.Show("Please enter invoice no.", "", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtInvoiceNo.Focus()
            Exit Sub
        End If
        frmPOS.PrintA5(CStr(txtInvoiceNo.Text))
        txtInvoiceNo.Focus()
        Me.Close()
    End Sub

    Private Sub frmCustomDialogX1_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' The keys call the click handlers directly, so shortcuts go through the same empty-box
        ' check.
        If e.KeyCode = Keys.F1 Then
            ' Marking the key handled stops further processing of F1 by the form.
            e.Handled = True
            btnPrint80mm_Click(Me, EventArgs.Empty)
        End If
        If e.KeyCode = Keys.F2 Then
            e.Handled = True
            btnPrintA4_Click(Me, EventArgs.Empty)
        End If
        If e.KeyCode = Keys.F3 Then
            e.Handled = True
            btnPrintA5_Click(Me, EventArgs.Empty)
        End If
        If e.KeyCode = Keys.F4 Then
            e.Handled = True
            btnPrint58mm_Click(Me, EventArgs.Empty)
        End If
        If e.KeyCode = Keys.F5 Then
            e.Handled = True
            btnSave_Click(Me, EventArgs.Empty)
        End If
    End Sub

    Private Sub btnPrint58mm_Click(sender As Object, e As EventArgs) Handles btnPrint58mm.Click
        If txtInvoiceNo.Text = "" Then
            MessageBox.Show("Please enter invoice no.", "", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtInvoiceNo.Focus()
            Exit Sub
        End If

        frmPOS.Print58mm(CStr(txtInvoiceNo.Text))
        txtInvoiceNo.Focus()
        Me.Close()
    End Sub


End Class
