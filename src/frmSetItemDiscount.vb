''' <summary>
''' Applies a discount typed on this form to the selected line of a grid on another open form, which
''' is chosen by the text of lblSet ("POS", "POS1" or "Q"). The value goes into cell 8 as a
''' percentage or into cell 9 as an amount, depending on the discount type combo. On the two POS
''' forms, a user other than the admin spellings is checked against their MaxDiscPerAllowed row in
''' DiscountSetting, and a rejected discount zeroes both cells. An accepted change runs the caller's
''' Clear, Compute and Calc in that order and closes this form, and when a colored customer display
''' and a second screen are present, the row there is replaced. Discount text comes from the
''' keyboard, filtered by txtRate_KeyPress, or from the on-screen keypad buttons, which share the
''' sign_Indicator state.
''' </summary>
Public Class frmSetItemDiscount
    ''' <summary>
    ''' While 0, keypad buttons append to txtDiscount; at 1 the next digit or 00 replaces the text
    ''' and sets it back to 0, and the dot button adds nothing.
    ''' </summary>
    Dim sign_Indicator As Integer = 0
    Dim variable1, variable2 As Double
    Private Sub btnOkay_Click(sender As Object, e As EventArgs) Handles btnOkay.Click
        Try

            ' Only empty text is caught here; text such as "." passes, and Val reads it as 0.
            If txtDiscount.Text = "" Then
                MessageBox.Show("Please enter the discount", "Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
                txtDiscount.Focus()
                Exit Sub
            End If

            ' Each of the three branches tests lblSet on its own; text matching none of them
            ' leaves the form open with nothing changed.
            If lblSet.Text = "POS" Then

                If frmPOS.DataGridView1.Rows.Count > 0 Then
                    ' This is the row the discount applies to; with no selected row, this index
                    ' throws and the Catch shows the message.
                    Dim dr As DataGridViewRow = frmPOS.DataGridView1.SelectedRows(0)

                    ' Index 0 stores the typed value as the percentage in cell 8; any other index
                    ' stores it as an amount in cell 9 and derives cell 8 from it.
                    If cmbDiscountType.SelectedIndex = 0 Then
                        dr.Cells(8).Value = Val(txtDiscount.Text)
                    Else
                        dr.Cells(9).Value = Val(txtDiscount.Text)
                        ' The amount as a percentage of the line, as Compute works it out, so that the limit below holds for it too.
                        dr.Cells(8).Value = Math.Round(Val(dr.Cells(9).Value) * 100 / Math.Round(Val(dr.Cells("Qty").Value) * Val(dr.Cells("SalesRate").Value), 2), 4)
                    End If
                    ' Only these three exact spellings skip the limit check below; any other user
                    ' ID, including other mixes of case, is checked.
                    If frmPOS.lblUID.Text = "admin" Or frmPOS.lblUID.Text = "Admin" Or frmPOS.lblUID.Text = "ADMIN" Then

                    Else

                        ' A zero percentage needs no limit check, so no connection is opened for
                        ' it.
                        If Val(dr.Cells(8).Value) > 0 Then
                            con = New SqlClient.SqlConnection(cs)
                            con.Open()
                            Dim strSelect As String = "select MaxDiscPerAllowed from DiscountSetting where UserID=@d1"
                            cmd = New SqlClient.SqlCommand(strSelect)
                            cmd.Parameters.AddWithValue("@d1", frmPOS.lblUID.Text)
                            cmd.Connection = con
                            rdr = cmd.ExecuteReader
                            ' No DiscountSetting row for the user means no discount at all: both
                            ' cells go back to 0, and the form stays open for another value.
                            If rdr.Read() = False Then
                                MessageBox.Show(Me, "You are not allowed to give a discount...", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                dr.Cells(8).Value = 0
                                dr.Cells(9).Value = 0
                                txtDiscount.Text = ""
                                rdr.Close()
                                con.Close()
                                Exit Sub
                            Else
                                ' Worked case: Qty 3 at SalesRate 12.50 gives a 37.50 line, and an
                                ' amount of 5 gives cell 8 the value 13.3333, which exceeds a
                                ' limit of 10 and is rejected, while a limit of 15 lets it
                                ' through.
                                If Val(dr.Cells(8).Value) > Val(rdr.GetValue(0)) Then
                                    MessageBox.Show(Me, "You are not allowed to give a max discount " & Val(rdr.GetValue(0)).ToString("F") & " %", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                    dr.Cells(8).Value = 0
                                    dr.Cells(9).Value = 0
                                    txtDiscount.Text = ""
                                    rdr.Close()
                                    con.Close()
                                    Exit Sub
                                End If
                            End If
                            con.Close()
                        End If
                    End If
                    frmPOS.txtBarcode.Focus()
                    ' The secondary display's row is addressed by the current cell's row index,
                    ' taken after the discount is stored.
                    Dim rowindex As Integer = frmPOS.DataGridView1.CurrentCell.RowIndex
                    If frmPOS.txtColoredCustomerDisplay.Text = "Yes" AndAlso Screen.AllScreens.Length > 1 Then
                        ' The old display row is removed here and a fresh one is inserted at the
                        ' same index below, so the display keeps the grid's row order.
                        frmSecondaryDisplay.DataGridView1.Rows.RemoveAt(rowindex)
                    End If
                    If frmPOS.txtColoredCustomerDisplay.Text = "Yes" AndAlso Screen.AllScreens.Length > 1 Then
                        Dim secondScreen = Screen.AllScreens(1)
                        frmSecondaryDisplay.StartPosition = FormStartPosition.Manual
                        frmSecondaryDisplay.Location = secondScreen.Bounds.Location + New Point(100, 100)
                        ' The new display row carries cells 2, 4 and 13 of the discounted row,
                        ' read after cells 8 and 9 were set.
                        frmSecondaryDisplay.DataGridView1.Rows.Insert(rowindex, New Object() {dr.Cells(2).Value.ToString(), Val(dr.Cells(4).Value), Val(dr.Cells(13).Value)})
                        ' The total shown is the grand total label as it stands now, before
                        ' Compute and Calc run below.
                        frmSecondaryDisplay.lblTotal.Text = Val(frmPOS.lblGrandTotal.Text).ToString("F")
                        frmSecondaryDisplay.DataGridView1.CurrentCell = frmSecondaryDisplay.DataGridView1.Rows(rowindex).Cells(0)
                        frmSecondaryDisplay.Show()
                    End If

                    frmPOS.Clear()
                End If
                ' Compute and Calc run even when the grid has no rows, and the form then closes.
                frmPOS.Compute()
                frmPOS.Calc()
                Me.Close()
            End If

            ' The same steps as the POS branch, run against frmPOS1 and its user label.
            If lblSet.Text = "POS1" Then

                If frmPOS1.DataGridView1.Rows.Count > 0 Then
                    Dim dr As DataGridViewRow = frmPOS1.DataGridView1.SelectedRows(0)

                    If cmbDiscountType.SelectedIndex = 0 Then
                        dr.Cells(8).Value = Val(txtDiscount.Text)
                    Else
                        dr.Cells(9).Value = Val(txtDiscount.Text)
                        ' The amount as a percentage of the line, as Compute works it out, so that the limit below holds for it too.
                        dr.Cells(8).Value = Math.Round(Val(dr.Cells(9).Value) * 100 / Math.Round(Val(dr.Cells("Qty").Value) * Val(dr.Cells("SalesRate").Value), 2), 4)
                    End If

                    If frmPOS1.lblUID.Text = "admin" Or frmPOS1.lblUID.Text = "Admin" Or frmPOS1.lblUID.Text = "ADMIN" Then

                    Else

                        If Val(dr.Cells(8).Value) > 0 Then
                            con = New SqlClient.SqlConnection(cs)
                            con.Open()
                            Dim strSelect As String = "select MaxDiscPerAllowed from DiscountSetting where UserID=@d1"
                            cmd = New SqlClient.SqlCommand(strSelect)
                            cmd.Parameters.AddWithValue("@d1", frmPOS1.lblUID.Text)
                            cmd.Connection = con
                            rdr = cmd.ExecuteReader
                            If rdr.Read() = False Then
                                MessageBox.Show(Me, "You are not allowed to give a discount...", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                dr.Cells(8).Value = 0
                                dr.Cells(9).Value = 0
                                txtDiscount.Text = ""
                                rdr.Close()
                                con.Close()
                                Exit Sub
                            Else
                                If Val(dr.Cells(8).Value) > Val(rdr.GetValue(0)) Then
                                    MessageBox.Show(Me, "You are not allowed to give a max discount " & Val(rdr.GetValue(0)).ToString("F") & " %", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                    dr.Cells(8).Value = 0
                                    dr.Cells(9).Value = 0
                                    txtDiscount.Text = ""
                                    rdr.Close()
                                    con.Close()
                                    Exit Sub
                                End If
                            End If
                            con.Close()
                        End If
                    End If
                    frmPOS1.txtBarcode.Focus()
                    Dim rowindex As Integer = frmPOS1.DataGridView1.CurrentCell.RowIndex
                    If frmPOS1.txtColoredCustomerDisplay.Text = "Yes" AndAlso Screen.AllScreens.Length > 1 Then
                        frmSecondaryDisplay.DataGridView1.Rows.RemoveAt(rowindex)
                    End If
                    If frmPOS1.txtColoredCustomerDisplay.Text = "Yes" AndAlso Screen.AllScreens.Length > 1 Then
                        Dim secondScreen = Screen.AllScreens(1)
                        frmSecondaryDisplay.StartPosition = FormStartPosition.Manual
                        frmSecondaryDisplay.Location = secondScreen.Bounds.Location + New Point(100, 100)
                        frmSecondaryDisplay.DataGridView1.Rows.Insert(rowindex, New Object() {dr.Cells(2).Value.ToString(), Val(dr.Cells(4).Value), Val(dr.Cells(13).Value)})
                        frmSecondaryDisplay.lblTotal.Text = Val(frmPOS1.lblGrandTotal.Text).ToString("F")
                        frmSecondaryDisplay.DataGridView1.CurrentCell = frmSecondaryDisplay.DataGridView1.Rows(rowindex).Cells(0)
                        frmSecondaryDisplay.Show()
                    End If
                    frmPOS1.Clear()
                End If
                frmPOS1.Compute()
                frmPOS1.Calc()
                Me.Close()
            End If

            ' Quotations get no user limit check, and an amount typed into cell 9 leaves cell 8 as
            ' it was.
            If lblSet.Text = "Q" Then
                If frmQuotation.DataGridView1.Rows.Count > 0 Then
                    frmQuotation.txtBarcode.Focus()
                    Dim dr As DataGridViewRow = frmQuotation.DataGridView1.SelectedRows(0)


                    If cmbDiscountType.SelectedIndex = 0 Then
                        dr.Cells(8).Value = Val(txtDiscount.Text)
                    Else
                        dr.Cells(9).Value = Val(txtDiscount.Text)
                    End If

                    frmQuotation.Clear()
                End If
                frmQuotation.Compute()
                frmQuotation.Calc()
                Me.Close()
            End If
        Catch ex As Exception
            ' Any exception, including a failed connection or query, is shown here and the form
            ' stays open.
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Filters keys typed into txtDiscount by checking the text as it would be after the key;
    ''' keypad buttons set Text directly and are not filtered here.
    ''' </summary>
    Private Sub txtRate_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtDiscount.KeyPress


        Dim c As Char = e.KeyChar

        ' Control keys such as Backspace pass through unchanged.
        If Char.IsControl(c) Then
        ElseIf Char.IsDigit(c) OrElse c = "."c Then

            ' Simulate the text after key press
            Dim textAfterKeyPress As String = txtDiscount.Text
            Dim selectionStart As Integer = txtDiscount.SelectionStart
            Dim selectionLength As Integer = txtDiscount.SelectionLength
            ' The key replaces any selected text; for example, "125" with "2" selected and "9"
            ' typed gives "195".
            textAfterKeyPress = textAfterKeyPress.Substring(0, selectionStart) & c &
                                textAfterKeyPress.Substring(selectionStart + selectionLength)

            ' Check if the integer text exceeds 16 characters
            Dim integerPart As Long
            ' Only dot-free text parses as Long, so this caps a whole number at 16 characters and
            ' the 17th digit is refused.
            If Long.TryParse(textAfterKeyPress, integerPart) AndAlso textAfterKeyPress.Length > 16 Then
                e.Handled = True ' Prevent adding more digits to the integer part
                Exit Sub
            End If

            ' Check if the decimal part exceeds 2 digits
            If textAfterKeyPress.IndexOf("."c) <> textAfterKeyPress.LastIndexOf("."c) Then
                e.Handled = True ' Prevent a second period
                Exit Sub
            End If
            Dim decimalValue As Double
            ' A dot earlier than the third-last character means three or more decimals: "12.34"
            ' (dot at 2, length 5) passes, while "12.345" (dot at 2, which is less than 3) is
            ' refused.
            If Double.TryParse(textAfterKeyPress, decimalValue) AndAlso textAfterKeyPress.IndexOf("."c) >= 0 AndAlso textAfterKeyPress.IndexOf("."c) < textAfterKeyPress.Length - 3 Then
                e.Handled = True ' Prevent adding more decimal digits
                Exit Sub
            End If
        Else
            ' The character is not a digit or a period
            e.Handled = True
            Exit Sub

        End If

    End Sub

    ''' <summary>
    ''' Digit buttons 0 to 9 all follow this pattern: append the digit, or replace the text when
    ''' sign_Indicator is 1, then set fl.
    ''' </summary>
    Private Sub btnTA1_Click(sender As Object, e As EventArgs) Handles btnTA1.Click
        If sign_Indicator = 0 Then
            txtDiscount.Text = txtDiscount.Text + Convert.ToString(1)
        ElseIf sign_Indicator = 1 Then
            txtDiscount.Text = Convert.ToString(1)
            sign_Indicator = 0
        End If
        fl = True
    End Sub

    Private Sub btnTA2_Click(sender As Object, e As EventArgs) Handles btnTA2.Click
        If sign_Indicator = 0 Then
            txtDiscount.Text = txtDiscount.Text + Convert.ToString(2)
        ElseIf sign_Indicator = 1 Then
            txtDiscount.Text = Convert.ToString(2)
            sign_Indicator = 0
        End If
        fl = True
    End Sub

    Private Sub btnTA3_Click(sender As Object, e As EventArgs) Handles btnTA3.Click
        If sign_Indicator = 0 Then
            txtDiscount.Text = txtDiscount.Text + Convert.ToString(3)
        ElseIf sign_Indicator = 1 Then
            txtDiscount.Text = Convert.ToString(3)
            sign_Indicator = 0
        End If
        fl = True
    End Sub

    Private Sub btnTA4_Click(sender As Object, e As EventArgs) Handles btnTA4.Click
        If sign_Indicator = 0 Then
            txtDiscount.Text = txtDiscount.Text + Convert.ToString(4)
        ElseIf sign_Indicator = 1 Then
            txtDiscount.Text = Convert.ToString(4)
            sign_Indicator = 0
        End If
        fl = True
    End Sub

    Private Sub btnTA5_Click(sender As Object, e As EventArgs) Handles btnTA5.Click
        If sign_Indicator = 0 Then
            txtDiscount.Text = txtDiscount.Text + Convert.ToString(5)
        ElseIf sign_Indicator = 1 Then
            txtDiscount.Text = Convert.ToString(5)
            sign_Indicator = 0
        End If
        fl = True
    End Sub

    Private Sub btnTA6_Click(sender As Object, e As EventArgs) Handles btnTA6.Click
        If sign_Indicator = 0 Then
            txtDiscount.Text = txtDiscount.Text + Convert.ToString(6)
        ElseIf sign_Indicator = 1 Then
            txtDiscount.Text = Convert.ToString(6)
            sign_Indicator = 0
        End If
        fl = True
    End Sub

    Private Sub btnTA7_Click(sender As Object, e As EventArgs) Handles btnTA7.Click
        If sign_Indicator = 0 Then
            txtDiscount.Text = txtDiscount.Text + Convert.ToString(7)
        ElseIf sign_Indicator = 1 Then
            txtDiscount.Text = Convert.ToString(7)
            sign_Indicator = 0
        End If
        fl = True
    End Sub

    Private Sub btnTA8_Click(sender As Object, e As EventArgs) Handles btnTA8.Click
        If sign_Indicator = 0 Then
            txtDiscount.Text = txtDiscount.Text + Convert.ToString(8)
        ElseIf sign_Indicator = 1 Then
            txtDiscount.Text = Convert.ToString(8)
            sign_Indicator = 0
        End If
        fl = True
    End Sub

    Private Sub btnTA9_Click(sender As Object, e As EventArgs) Handles btnTA9.Click
        If sign_Indicator = 0 Then
            txtDiscount.Text = txtDiscount.Text + Convert.ToString(9)
        ElseIf sign_Indicator = 1 Then
            txtDiscount.Text = Convert.ToString(9)
            sign_Indicator = 0
        End If
        fl = True
    End Sub

    Private Sub btnTA0_Click(sender As Object, e As EventArgs) Handles btnTA0.Click
        If sign_Indicator = 0 Then
            txtDiscount.Text = txtDiscount.Text + Convert.ToString(0)
        ElseIf sign_Indicator = 1 Then
            txtDiscount.Text = Convert.ToString(0)
            sign_Indicator = 0
        End If
        fl = True
    End Sub

    ''' <summary>
    ''' Set True by each keypad digit button and by btn00.
    ''' </summary>
    Dim fl As Boolean = False
    Dim s As String

    Dim x As String
    ''' <summary>
    ''' Backspace for the keypad copies every character but the last into x; for example, "12.5"
    ''' becomes "12.", and empty or one-character text becomes empty.
    ''' </summary>
    Private Sub btnX_Click(sender As Object, e As EventArgs) Handles btnX.Click
        s = txtDiscount.Text
        For i = 0 To s.Length - 2
            x = x + s(i)
        Next
        txtDiscount.Text = x
        ' x is a field, so it must be emptied here, or the next press would prepend the previous
        ' result.
        x = ""
    End Sub


    Private Sub btnCancel_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub btnDOT_Click(sender As Object, e As EventArgs) Handles btnDOT.Click
        Dim lp1 As Integer = 0
        Dim test As Char = New Char
        Dim dotposition As Integer = 0
        Dim last As Integer = txtDiscount.Text.Length - 1

        ' Adds one dot at most: the scan sets dotposition if a dot is already present, and on
        ' empty text the loop doesn't run and "." is added.
        If Not sign_Indicator = 1 Then
            'find no of dot if typed
            For lp1 = 0 To last
                test = txtDiscount.Text(lp1)
                If test = "." Then
                    dotposition = 1
                End If
            Next

            If Not dotposition = 1 Then
                txtDiscount.Text = txtDiscount.Text + Convert.ToString(".")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Appends two zeros in one press, with the same replace rule as the digit buttons; no length
    ''' or decimal limit from KeyPress applies.
    ''' </summary>
    Private Sub btn00_Click(sender As Object, e As EventArgs) Handles btn00.Click
        If sign_Indicator = 0 Then
            txtDiscount.Text = txtDiscount.Text + Convert.ToString("00")
        ElseIf sign_Indicator = 1 Then
            txtDiscount.Text = Convert.ToString("00")
            sign_Indicator = 0
        End If
        fl = True
    End Sub

    ''' <summary>
    ''' Closes without touching the grid row.
    ''' </summary>
    Private Sub btnCancel_Click_1(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub frmSetBillDiscount_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Starting at index 0 makes a typed value go into cell 8 as a percentage unless the user
        ' picks another type.
        cmbDiscountType.SelectedIndex = 0
    End Sub
End Class
