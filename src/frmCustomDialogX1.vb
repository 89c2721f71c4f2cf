''' <summary>
''' Takes an invoice number and prints that invoice in one of four layouts (80mm, A4, A5, 58mm). It
''' does this by calling the matching print method on frmPOS or frmPOS1, chosen by the text of
''' lblSet. Each print handler first rejects an empty invoice box, then dispatches the print and
''' closes the dialog. Function keys F1 to F5 call the same handlers as the buttons, so the form's
''' KeyPreview must be on for them to fire while the text box has focus.
''' </summary>
Public Class frmCustomDialogX1
    ''' <summary>
    ''' Only an exactly empty string is rejected; whitespace-only input goes to the print method
    ''' unchanged.
    ''' </summary>
    Private Sub btnPrint80mm_Click(sender As Object, e As EventArgs) Handles btnPrint80mm.Click
        If txtInvoiceNo.Text = "" Then
            MessageBox.Show("Please enter invoice no.", "", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtInvoiceNo.Focus()
        Else
            ' lblSet is compared as exact text, so at most one branch runs; any other value prints
            ' nothing, yet the dialog still closes below.
            If lblSet.Text = "POS" Then
                Call frmPOS.Print80mm(txtInvoiceNo.Text)
                txtInvoiceNo.Focus()
            End If
            If lblSet.Text = "POS1" Then
                Call frmPOS1.Print80mm(txtInvoiceNo.Text)
                txtInvoiceNo.Focus()
            End If
            ' Reached for every lblSet value once an invoice number is present.
            Me.Close()
        End If
    End Sub

    Private Sub btnPrintA4_Click(sender As Object, e As EventArgs) Handles btnPrintA4.Click
        If txtInvoiceNo.Text = "" Then
            MessageBox.Show("Please enter invoice no.", "", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtInvoiceNo.Focus()
        Else
            If lblSet.Text = "POS" Then
                Call frmPOS.PrintA4(txtInvoiceNo.Text)
                txtInvoiceNo.Focus()
            End If
            If lblSet.Text = "POS1" Then
                Call frmPOS1.PrintA4(txtInvoiceNo.Text)
                txtInvoiceNo.Focus()
            End If
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Wired to btnClose despite its name; F5 also routes here to dismiss without printing.
    ''' </summary>
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnPrintA5_Click(sender As Object, e As EventArgs) Handles btnPrintA5.Click
        If txtInvoiceNo.Text = "" Then
            MessageBox.Show("Please enter invoice no.", "", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtInvoiceNo.Focus()
        Else
            If lblSet.Text = "POS" Then
                Call frmPOS.PrintA5(txtInvoiceNo.Text)
                txtInvoiceNo.Focus()
            End If
            If lblSet.Text = "POS1" Then
                Call frmPOS1.PrintA5(txtInvoiceNo.Text)
                txtInvoiceNo.Focus()
            End If
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' F1 to F4 map to 80mm, A4, A5 and 58mm in that order, and F5 closes; each handler is called
    ''' directly, so it keeps the button's empty-input check.
    ''' </summary>
    Private Sub frmCustomDialogX1_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.F1 Then
            ' Marking the key handled keeps the focused control from also processing it.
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

    Private s4 As String

    ''' <summary>
    ''' Same check, dispatch and close sequence as the other formats, aimed at the 58mm print
    ''' routines.
    ''' </summary>
    Private Sub btnPrint58mm_Click(sender As Object, e As EventArgs) Handles btnPrint58mm.Click
        If txtInvoiceNo.Text = "" Then
            MessageBox.Show("Please enter invoice no.", "", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtInvoiceNo.Focus()
        Else
            If lblSet.Text = "POS" Then
                Call frmPOS.Print58mm(txtInvoiceNo.Text)
                txtInvoiceNo.Focus()
            End If
            If lblSet.Text = "POS1" Then
                Call frmPOS1.Print58mm(txtInvoiceNo.Text)
                txtInvoiceNo.Focus()
            End If
            Me.Close()
        End If
    End Sub
End Class
