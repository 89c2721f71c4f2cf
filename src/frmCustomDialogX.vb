''' <summary>
''' A print-choice dialog that sends the current invoice, by its number on the form that lblSet
''' names ("POS" or "POS1"), to that form's 80mm, 58mm, A4 or A5 print routine and then closes. Keys
''' F1 to F5 call the same handlers as the buttons.
''' </summary>
Public Class frmCustomDialogX

    ''' <summary>
    ''' Although named for saving, this is wired to btnClose and reached by F5; it closes without
    ''' printing.
    ''' </summary>
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnPrint80mm_Click(sender As Object, e As EventArgs) Handles btnPrint80mm.Click
        ' If lblSet matches neither name, nothing prints but the dialog still closes.
        If lblSet.Text = "POS" Then
            ' txtNp gives the copy count through Val: "3" runs c = 0, 1, 2 for three prints, "2.5"
            ' gives two, and empty or non-numeric text yields 0, so no copy prints.
            For c As Double = 0 To Val(frmPOS.txtNp.Text) - 1
                frmPOS.Print80mm(frmPOS.lblInvoiceNo.Text)
            Next
        End If
        If lblSet.Text = "POS1" Then
            For c As Double = 0 To Val(frmPOS1.txtNp.Text) - 1
                frmPOS1.Print80mm(frmPOS1.lblInvoiceNo.Text)
            Next
        End If
        Me.Close()
    End Sub

    Private Sub btnPrintA4_Click(sender As Object, e As EventArgs) Handles btnPrintA4.Click
        If lblSet.Text = "POS" Then
            ' A4 prints exactly one copy and does not read txtNp; A5 does the same.
            frmPOS.PrintA4(frmPOS.lblInvoiceNo.Text)
        End If
        If lblSet.Text = "POS1" Then
            frmPOS1.PrintA4(frmPOS1.lblInvoiceNo.Text)
        End If

        Me.Close()
    End Sub

    Private Sub btnPrintA5_Click(sender As Object, e As EventArgs) Handles btnPrintA5.Click
        If lblSet.Text = "POS" Then
            frmPOS.PrintA5(frmPOS.lblInvoiceNo.Text)
        End If
        If lblSet.Text = "POS1" Then
            frmPOS1.PrintA5(frmPOS1.lblInvoiceNo.Text)
        End If

        Me.Close()
    End Sub

    Private Sub frmCustomDialogX_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then
            e.Handled = True
            ' Each handler it calls closes the dialog itself.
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

        If lblSet.Text = "POS" Then
            For c As Double = 0 To Val(frmPOS.txtNp.Text) - 1
                frmPOS.Print58mm(frmPOS.lblInvoiceNo.Text)
            Next
        End If
        If lblSet.Text = "POS1" Then
            For c As Double = 0 To Val(frmPOS1.txtNp.Text) - 1
                frmPOS1.Print58mm(frmPOS1.lblInvoiceNo.Text)
            Next
        End If
        Me.Close()
    End Sub
End Class
