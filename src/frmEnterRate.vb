Imports System.Data.SqlClient
''' <summary>
''' Keypad dialog for a new unit rate. It writes straight into the grid of the form chosen by
''' lblSet, then recalculates that form and closes.
''' </summary>
Public Class frmEnterRate
    Dim sign_Indicator As Integer = 0
    Dim variable1, variable2 As Double
    Dim fl As Boolean = False
    Dim s As String
    Dim x As String


    Private Sub btnOkay_Click(sender As Object, e As EventArgs) Handles btnOkay.Click

        Try
            ' Only an empty box is rejected here. Text such as "." passes, and Val reads it as 0.
            If txtRate.Text = "" Then
                Call MessageBox.Show("Please enter the rate", "Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
                txtRate.Focus()
                Exit Sub
            End If
            ' The hidden lblSet label picks which form's grid receives the rate. Only "POS",
            ' "POS1" and "Q" act, and any other value leaves the dialog open with nothing changed.
            If lblSet.Text = "POS" Then
                If frmPOS.DataGridView1.Rows.Count > 0 Then
                    ' With no selected row this throws, and the Catch reports it while the dialog
                    ' stays open.
                    Dim row As DataGridViewRow = frmPOS.DataGridView1.SelectedRows(0)
                    frmPOS.GetUserType()
                    If frmPOS.txtUserType.Text <> "Admin" Then
                        ' Only non-admin users are held to the minimum, looked up by the product
                        ' key in cell 0. Val reads the leading number, so with a minimum of 50,
                        ' "49.5" is refused and "50" is accepted.
                        If Val(txtRate.Text) < GetMinSalesRate(Val(row.Cells(0).Value)) Then
                            MessageBox.Show("Not allowed to change rate less than " & GetMinSalesRate(Val(row.Cells(0).Value)), "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            txtRate.Text = ""
                            txtRate.Focus()
                            Exit Sub
                        End If
                    End If
                    frmPOS.txtBarcode.Focus()
                    ' The cell gets the text exactly as typed, not the parsed number.
                    row.Cells(7).Value = txtRate.Text
                    '**************************CUSTOMER DISPLAY*********************************
                    If frmPOS.txtColoredCustomerDisplay.Text = "Yes" AndAlso Screen.AllScreens.Length > 1 Then

                        Dim index As Integer
                        ' The row index comes from CurrentCell, not from the selected row. The
                        ' secondary grid is written at that same index, so both grids must hold
                        ' their rows in the same order.
                        index = frmPOS.DataGridView1.CurrentCell.RowIndex
                        'addding data to the secondary monitor gridview
                        Dim obj As Screen = Screen.AllScreens(1)
                        ' Screen.AllScreens(1) above needs a second monitor, so this block is
                        ' skipped when only one monitor is present, and Compute, Calc and Close
                        ' still run.
                        frmSecondaryDisplay.StartPosition = FormStartPosition.Manual
                        frmSecondaryDisplay.Location = obj.Bounds.Location + New Point(100, 100)
                        frmSecondaryDisplay.DataGridView1.Rows(index).Cells(0).Value = frmPOS.DataGridView1.Rows(index).Cells(2).Value
                        frmSecondaryDisplay.DataGridView1.Rows(index).Cells(1).Value = Val(frmPOS.DataGridView1.Rows(index).Cells(4).Value)
                        frmSecondaryDisplay.DataGridView1.Rows(index).Cells(2).Value = Val(frmPOS.DataGridView1.Rows(index).Cells(13).Value)
                        ' lblGrandTotal is read here, before Compute and Calc run below, so the
                        ' customer screen shows the total as it stood before this rate change. "F"
                        ' gives two decimals, so 1234.5 shows as "1234.50".
                        frmSecondaryDisplay.lblTotal.Text = (Val(frmPOS.lblGrandTotal.Text)).ToString("F")
                        frmSecondaryDisplay.DataGridView1.CurrentCell = frmSecondaryDisplay.DataGridView1.Rows(frmSecondaryDisplay.DataGridView1.Rows.Count - 1).Cells(0)
                        frmSecondaryDisplay.Show()
                    End If

                    '*******************************End Of Customer Display*********************************
                    frmPOS.Clear()
                End If
                frmPOS.Compute()
                frmPOS.Calc()
                ' Compute and Calc run even for an empty grid. Rows(Count - 1) is then Rows(-1),
                ' which throws into the Catch and keeps the dialog open.
                frmPOS.DataGridView1.CurrentCell = frmPOS.DataGridView1.Rows(frmPOS.DataGridView1.Rows.Count - 1).Cells(2)
                txtRate.Text = ""
                Me.Close()
            End If
            '*****************POS1******************

            If lblSet.Text = "POS1" Then
                If frmPOS1.DataGridView1.Rows.Count > 0 Then
                    Dim row As DataGridViewRow = frmPOS1.DataGridView1.SelectedRows(0)
                    frmPOS1.GetUserType()
                    If frmPOS1.txtUserType.Text <> "Admin" Then
                        If Val(txtRate.Text) < GetMinSalesRate(Val(row.Cells(0).Value)) Then
                            MessageBox.Show("Not allowed to change rate less than " & GetMinSalesRate(Val(row.Cells(0).Value)), "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            txtRate.Text = ""
                            txtRate.Focus()
                            Exit Sub
                        End If
                    End If
                    frmPOS1.txtBarcode.Focus()
                    row.Cells(7).Value = txtRate.Text
                    '******************************CUSTOMER DISPLAY******************
                    If frmPOS1.txtColoredCustomerDisplay.Text = "Yes" AndAlso Screen.AllScreens.Length > 1 Then

                        Dim index As Integer
                        index = frmPOS1.DataGridView1.CurrentCell.RowIndex
                        'addding data to the secondary monitor gridview
                        Dim obj As Screen = Screen.AllScreens(1)
                        frmSecondaryDisplay.StartPosition = FormStartPosition.Manual
                        frmSecondaryDisplay.Location = obj.Bounds.Location + New Point(100, 100)
                        frmSecondaryDisplay.DataGridView1.Rows(index).Cells(0).Value = frmPOS1.DataGridView1.Rows(index).Cells(2).Value
                        frmSecondaryDisplay.DataGridView1.Rows(index).Cells(1).Value = Val(frmPOS1.DataGridView1.Rows(index).Cells(4).Value)
                        frmSecondaryDisplay.DataGridView1.Rows(index).Cells(2).Value = Val(frmPOS1.DataGridView1.Rows(index).Cells(13).Value)
                        frmSecondaryDisplay.lblTotal.Text = (Val(frmPOS1.lblGrandTotal.Text)).ToString("F")
                        frmSecondaryDisplay.DataGridView1.CurrentCell = frmSecondaryDisplay.DataGridView1.Rows(frmSecondaryDisplay.DataGridView1.Rows.Count - 1).Cells(0)
                        frmSecondaryDisplay.Show()
                    End If
                    '******************END OF CUSTOMER DISPLAY **********************
                    frmPOS1.Clear()
                End If
                frmPOS1.Compute()
                frmPOS1.Calc()
                frmPOS1.DataGridView1.CurrentCell = frmPOS1.DataGridView1.Rows(frmPOS1.DataGridView1.Rows.Count - 1).Cells(2)
                txtRate.Text = ""
                Me.Close()
            End If
            'QUOTATION
            If lblSet.Text = "Q" Then
                If frmQuotation.DataGridView1.Rows.Count > 0 Then
                    Dim row As DataGridViewRow = frmQuotation.DataGridView1.SelectedRows(0)
                    frmQuotation.GetUserType()
                    If frmQuotation.txtUserType.Text <> "Admin" Then
                        If Val(txtRate.Text) < GetMinSalesRate(Val(row.Cells(0).Value)) Then
                            MessageBox.Show("Not allowed to change rate less than " & GetMinSalesRate(Val(row.Cells(0).Value)), "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            txtRate.Text = ""
                            txtRate.Focus()
                            Exit Sub
                        End If
                    End If
                    frmQuotation.txtBarcode.Focus()
                    row.Cells(7).Value = txtRate.Text
                    ' The quotation path has no customer display step.
                    frmQuotation.Clear()
                End If
                frmQuotation.Compute()
                frmQuotation.Calc()
                frmQuotation.DataGridView1.CurrentCell = frmQuotation.DataGridView1.Rows(frmQuotation.DataGridView1.Rows.Count - 1).Cells(2)
                txtRate.Text = ""
                Me.Close()
            End If
        Catch ex As Exception
            ' Every failure ends here with a message. The dialog is not closed, so the user can
            ' correct the entry or press ESC.
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Only keyboard input passes through this check. The on-screen keypad buttons write
    ''' txtRate.Text directly and skip it.
    ''' </summary>
    Private Sub txtRate_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtRate.KeyPress
        Dim keyChar As Char = e.KeyChar

        If Char.IsControl(keyChar) Then
            ' Allow control characters (e.g., backspace, delete)
        ElseIf Char.IsDigit(keyChar) OrElse keyChar = "."c Then
            ' Get the updated text after inserting the pressed key
            Dim updatedText As String = txtRate.Text
            Dim selectionStart As Integer = txtRate.SelectionStart
            Dim selectionLength As Integer = txtRate.SelectionLength
            ' This builds the text as it would read once the key replaces the current selection.
            ' For example, "12.5" with the caret at 4 and the key '0' gives "12.50".
            updatedText = updatedText.Substring(0, selectionStart) & keyChar & updatedText.Substring(selectionStart + selectionLength)

            ' Check the length of the resulting number
            Dim number As Decimal
            If Decimal.TryParse(updatedText, number) AndAlso updatedText.Length > 16 Then
                e.Handled = True
            Else
                ' Check decimal places limit
                If updatedText.IndexOf("."c) <> updatedText.LastIndexOf("."c) OrElse (updatedText.IndexOf("."c) >= 0 AndAlso updatedText.IndexOf("."c) < updatedText.Length - 3) Then
                    ' Block a second dot or a third decimal digit
                    e.Handled = True
                End If
            End If
        Else
            ' Block all other characters
            e.Handled = True
        End If
    End Sub


    'Numeric Button events
    Private Sub btnTA1_Click(sender As Object, e As EventArgs) Handles btnTA1.Click
        'Checking whether any content is already present in the display
        If sign_Indicator = 0 Then
            'Concatenates 1 in the display
            txtRate.Text = txtRate.Text & Convert.ToString(1)
        ElseIf sign_Indicator = 1 Then
            txtRate.Text = Convert.ToString(1)
            sign_Indicator = 0
        End If
        fl = True
    End Sub
    Private Sub btnTA2_Click(sender As Object, e As EventArgs) Handles btnTA2.Click
        'Checking whether any content is already present in the display
        If sign_Indicator = 0 Then
            'Concatenates 2 in the display
            txtRate.Text = txtRate.Text & Convert.ToString(2)
        ElseIf sign_Indicator = 1 Then
            'Display 2 in the display
            txtRate.Text = Convert.ToString(2)
            sign_Indicator = 0
        End If
        fl = True
    End Sub
    Private Sub btnTA3_Click(sender As Object, e As EventArgs) Handles btnTA3.Click
        'Checking whether any content is already present in the display
        If sign_Indicator = 0 Then
            'Concatenates 3 in the display
            txtRate.Text = txtRate.Text & Convert.ToString(3)
        ElseIf sign_Indicator = 1 Then
            'Display 3 in the display
            txtRate.Text = Convert.ToString(3)
            sign_Indicator = 0
        End If
        fl = True
    End Sub
    Private Sub btnTA4_Click(sender As Object, e As EventArgs) Handles btnTA4.Click
        'Checking whether any content is already present in the display
        If sign_Indicator = 0 Then
            'Concatenates 4 in the display
            txtRate.Text = txtRate.Text & Convert.ToString(4)
        ElseIf sign_Indicator = 1 Then
            'Display 4 in the display
            txtRate.Text = Convert.ToString(4)
            sign_Indicator = 0
        End If
        fl = True
    End Sub
    Private Sub btnTA5_Click(sender As Object, e As EventArgs) Handles btnTA5.Click
        'Checking whether any content is already present in the display
        If sign_Indicator = 0 Then
            'Concatenates 5 in the display
            txtRate.Text = txtRate.Text & Convert.ToString(5)
        ElseIf sign_Indicator = 1 Then
            'Display 5 in the display
            txtRate.Text = Convert.ToString(5)
            sign_Indicator = 0
        End If
        fl = True
    End Sub
    Private Sub btnTA6_Click(sender As Object, e As EventArgs) Handles btnTA6.Click
        'Checking whether any content is already present in the display
        If sign_Indicator = 0 Then
            'Concatenates 6 in the display
            txtRate.Text = txtRate.Text & Convert.ToString(6)
        ElseIf sign_Indicator = 1 Then
            'Display 6 in the display
            txtRate.Text = Convert.ToString(6)
            sign_Indicator = 0
        End If
        fl = True
    End Sub
    Private Sub btnTA7_Click(sender As Object, e As EventArgs) Handles btnTA7.Click
        'Checking whether any content is already present in the display
        If sign_Indicator = 0 Then
            'Concatenates 7 in the display
            txtRate.Text = txtRate.Text & Convert.ToString(7)
        ElseIf sign_Indicator = 1 Then
            'Display 7 in the display
            txtRate.Text = Convert.ToString(7)
            sign_Indicator = 0
        End If
        fl = True
    End Sub
    Private Sub btnTA8_Click(sender As Object, e As EventArgs) Handles btnTA8.Click
        'Checking whether any content is already present in the display
        If sign_Indicator = 0 Then
            'Concatenates 8 in the display
            txtRate.Text = txtRate.Text & Convert.ToString(8)
        ElseIf sign_Indicator = 1 Then
            'Display 8 in the display
            txtRate.Text = Convert.ToString(8)
            sign_Indicator = 0
        End If
        fl = True
    End Sub
    Private Sub btnTA9_Click(sender As Object, e As EventArgs) Handles btnTA9.Click
        'Checking whether any content is already present in the display
        If sign_Indicator = 0 Then
            'Concatenates 9 in the display
            txtRate.Text = txtRate.Text & Convert.ToString(9)
        ElseIf sign_Indicator = 1 Then
            'Display 9 in the display
            txtRate.Text = Convert.ToString(9)
            sign_Indicator = 0
        End If
        fl = True
    End Sub
    Private Sub btnTA0_Click(sender As Object, e As EventArgs) Handles btnTA0.Click
        'Checking whether any content is already present in the display
        If sign_Indicator = 0 Then
            'Concatenates 0 in the display
            txtRate.Text = txtRate.Text & Convert.ToString(0)
        ElseIf sign_Indicator = 1 Then
            'Display 0 in the display
            txtRate.Text = Convert.ToString(0)
            sign_Indicator = 0
        End If
        fl = True
    End Sub
    'Removing the last character from the display
    Private Sub btnX_Click(sender As Object, e As EventArgs) Handles btnX.Click
        ' Copies every character except the last into x. "12.5" becomes "12.", and an empty box
        ' stays empty because the loop does not run.
        s = txtRate.Text
        Dim i As Integer
        'Getting the length of input string
        Dim le As Integer = s.Length

        For i = 0 To le - 2
            x = x + s(i)
        Next
        txtRate.Text = x
        ' x is a field, so it must be emptied here or the next CE press would start from the old
        ' text.
        x = ""
    End Sub
    'Canceling The Operations 

    Private Sub btnCancel_Click(sender As Object, e As EventArgs)

        Me.Close()

    End Sub

    ''' <summary>
    ''' Appends a dot only when the text has none. "12" becomes "12.", and "12.5" is left unchanged.
    ''' On an empty box it gives ".", which Val later reads as 0.
    ''' </summary>
    Private Sub btnDOT_Click(sender As Object, e As EventArgs) Handles btnDOT.Click
        Dim i As Integer = 0
        Dim c As Char
        Dim dotcount As Integer = 0
        Dim le As Integer = txtRate.Text.Length - 1
        If sign_Indicator = 1 Then
        Else
            For i = 0 To le
                c = txtRate.Text.Chars(i)
                If c = "." Then
                    dotcount = 1
                End If
            Next
            If dotcount = 1 Then
            Else
                txtRate.Text = txtRate.Text & Convert.ToString(".")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Appends two zeros at once, so "5" becomes "500".
    ''' </summary>
    Private Sub btn00_Click(sender As Object, e As EventArgs) Handles btn00.Click
        'Checking whether any content is already present in the display
        If sign_Indicator = 0 Then
            'Concatenates 00 in the display
            txtRate.Text = txtRate.Text & Convert.ToString("00")
        ElseIf sign_Indicator = 1 Then
            'Display 00 in the display
            txtRate.Text = Convert.ToString("00")
            sign_Indicator = 0
        End If
        fl = True
    End Sub
    Private Sub btnCancel_Click_1(sender As Object, e As EventArgs) Handles btnCancel.Click
        ' This leaves "0" in the box rather than a partial entry. The button is also the form's
        ' CancelButton, so the Esc key runs this too.
        txtRate.Text = 0
        Me.Close()
    End Sub

    ''' <summary>
    ''' Focus is set on Shown, when the form is visible, so keyboard typing goes straight into the
    ''' rate box.
    ''' </summary>
    Private Sub frmEnterRate_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        txtRate.Focus()
    End Sub
End Class
