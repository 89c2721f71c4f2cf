' Edits a single row of invoice code settings, shown as two sets of nine text boxes: the first set
' takes at most 4 characters per box and the second at most 7. On load, Getdata reads the first
' row of Invoicecode into the boxes and into txtID. Button4 checks the lengths and then saves. It
' inserts a new row when txtID is empty and otherwise updates the row with that ID, and each path
' calls Getdata again so txtID is filled after the first insert. Two KeyPress handlers limit what
' can be typed, and Enter moves focus forward through the controls.
Imports System.Data.SqlClient

Public Class frmInvoiceCode

    Private Sub frmInvCode_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Filling the boxes here is what decides whether the first save inserts or updates,
        ' because txtID stays empty if the table has no row.
        Getdata()
    End Sub
    ''' <summary>
    ''' Reuses the con, cmd and rdr variables. Column order in the SELECT sets the box mapping:
    ''' index 0 is ID, 1 to 9 go to the 4-character boxes and 10 to 18 go to the 7-character boxes,
    ''' in the same order the save queries use.
    ''' </summary>
    Private Sub Getdata()
        Try
            con = New SqlConnection(ConnectionString.ReadCS)
            con.Open()
            cmd = con.CreateCommand
            ' RTRIM strips trailing blanks, so fixed-width padding does not show up in the boxes
            ' or count toward the length checks on save.
            cmd.CommandText = "SELECT ID,RTRIM(c1), RTRIM(c2), RTRIM(c3), RTRIM(c4), RTRIM(c5), RTRIM(c6), RTRIM(c7), RTRIM(c8), RTRIM(c9), RTRIM(c10), RTRIM(c11), RTRIM(c12), RTRIM(c13), RTRIM(c14), RTRIM(c15), RTRIM(c16), RTRIM(c17), RTRIM(c18) from Invoicecode"
            ' A timeout of zero makes ADO.NET wait indefinitely for the query instead of failing
            ' after the default interval.
            cmd.CommandTimeout = 0
            rdr = cmd.ExecuteReader
            ' Only the first row returned is read. If the table is empty, every box keeps its
            ' current text and txtID stays blank.
            If rdr.Read = True Then
                ' GetValue returns an Object that is converted implicitly to text. A non-empty
                ' txtID is what later switches Button4 from INSERT to UPDATE.
                txtID.Text = rdr.GetValue(0)
                txtSIP.Text = rdr.GetValue(1).ToString
                txtPIP.Text = rdr.GetValue(2).ToString
                txtSRP.Text = rdr.GetValue(3).ToString
                txtPRP.Text = rdr.GetValue(4).ToString
                txtQIP.Text = rdr.GetValue(5).ToString
                txtPOP.Text = rdr.GetValue(6).ToString
                txtRIP.Text = rdr.GetValue(7).ToString
                txtPICP.Text = rdr.GetValue(8).ToString
                txtVP.Text = rdr.GetValue(9).ToString
                txtSIS.Text = rdr.GetValue(10).ToString
                txtPIS.Text = rdr.GetValue(11).ToString
                txtSRS.Text = rdr.GetValue(12).ToString
                txtPRS.Text = rdr.GetValue(13).ToString
                txtQIS.Text = rdr.GetValue(14).ToString
                txtPOS.Text = rdr.GetValue(15).ToString
                txtRIS.Text = rdr.GetValue(16).ToString
                txtPIPS.Text = rdr.GetValue(17).ToString
                txtVS.Text = rdr.GetValue(18).ToString
            End If
            If Not rdr Is Nothing Then
                rdr.Close()
            End If
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
        Catch ex As Exception
            ' Any failure while connecting or reading is only reported to the user, and the boxes
            ' are left as they were.
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Saves the settings. The boxes are checked one at a time in a fixed order, and only the first
    ''' one that is too long is reported and focused. For example, "ABCDE" in txtSIP (5 &gt; 4)
    ''' shows the warning, moves focus to that box and writes nothing. These checks repeat the
    ''' MaxLength limits because those limits are only applied once a key has been pressed in one of
    ''' the boxes.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If txtSIP.Text.Length > 4 Then
            MessageBox.Show("Maximum 4 alphabet characters are allowed in Sale Invoice Code", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtSIP.Focus()
        ElseIf txtPIP.Text.Length > 4 Then
            MessageBox.Show("Maximum 4 alphabet characters are allowed in Purchase Invoice Code", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtPIP.Focus()
        ElseIf txtSRP.Text.Length > 4 Then
            MessageBox.Show("Maximum 4 alphabet characters are allowedin in Sale Return Invoice Code", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtSRP.Focus()
        ElseIf txtPRP.Text.Length > 4 Then
            MessageBox.Show("Maximum 4 alphabet characters are allowed in Purchase Return Invoice Code", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtPRP.Focus()
        ElseIf txtQIP.Text.Length > 4 Then
            MessageBox.Show("Maximum 4 alphabet characters are allowed in Quotation Invoice Code", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtQIP.Focus()
        ElseIf txtPOP.Text.Length > 4 Then
            MessageBox.Show("Maximum 4 alphabet characters are allowed in Purchase Order Invoice Code", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtPOP.Focus()
        ElseIf txtRIP.Text.Length > 4 Then
            MessageBox.Show("Maximum 4 alphabet characters are allowed in Receipt Invoice Code", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtRIP.Focus()
        ElseIf txtPICP.Text.Length > 4 Then
            MessageBox.Show("Maximum 4 alphabet characters are allowed in Payment Invoice Code", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtPICP.Focus()
        ElseIf txtVP.Text.Length > 4 Then
            MessageBox.Show("Maximum 4 alphabet characters are allowed in Expense Invoice Code", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtVP.Focus()
        ElseIf txtSIS.Text.Length > 7 Then
            MessageBox.Show("Maximum 7 alphabet characters are allowed in Sale Invoice Code", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtSIS.Focus()
        ElseIf txtPIS.Text.Length > 7 Then
            MessageBox.Show("Maximum 7 alphabet characters are allowed in Purchase Invoice Code", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtPIS.Focus()
        ElseIf txtSRS.Text.Length > 7 Then
            MessageBox.Show("Maximum 7 alphabet characters are allowedin in Sale Return Invoice Code", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtSRS.Focus()
        ElseIf txtPRS.Text.Length > 7 Then
            MessageBox.Show("Maximum 7 alphabet characters are allowed in Purchase Return Invoice Code", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtPRS.Focus()
        ElseIf txtQIS.Text.Length > 7 Then
            MessageBox.Show("Maximum 7 alphabet characters are allowed in Quotation Invoice Code", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtQIS.Focus()
        ElseIf txtPOS.Text.Length > 7 Then
            MessageBox.Show("Maximum 7 alphabet characters are allowed in Purchase Order Invoice Code", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtPOS.Focus()
        ElseIf txtRIS.Text.Length > 7 Then
            MessageBox.Show("Maximum 7 alphabet characters are allowed in Receipt Invoice Code", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtRIS.Focus()
        ElseIf txtPIPS.Text.Length > 7 Then
            MessageBox.Show("Maximum 7 alphabet characters are allowed in Payment Invoice Code", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtPIPS.Focus()
        ElseIf txtVS.Text.Length > 7 Then
            MessageBox.Show("Maximum 7 alphabet characters are allowed in Expense Invoice Code", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtVS.Focus()
        Else
            Try
                ' An empty txtID means Getdata found no row, so a new one is created. After the
                ' insert, Getdata reloads and fills txtID, so later saves take the UPDATE branch.
                If txtID.Text = "" Then
                    con = New SqlConnection(ConnectionString.ReadCS)
                    con.Open()
                    Dim Query As String
                    ' Parameters @d1 to @d18 map to C1 to C18 in the same box order that Getdata
                    ' reads them.
                    Query = "Insert into Invoicecode (C1,C2,C3,C4,C5,C6,C7,C8,C9,C10,C11,C12,C13,C14,C15,C16,C17,C18) Values (@d1,@d2,@d3,@d4,@d5,@d6,@d7,@d8,@d9,@d10,@d11,@d12,@d13,@d14,@d15,@d16,@d17,@d18)"
                    cmd = New SqlClient.SqlCommand(Query)
                    cmd.Connection = con
                    cmd.Parameters.AddWithValue("@d1", txtSIP.Text)
                    cmd.Parameters.AddWithValue("@d2", txtPIP.Text)
                    cmd.Parameters.AddWithValue("@d3", txtSRP.Text)
                    cmd.Parameters.AddWithValue("@d4", txtPRP.Text)
                    cmd.Parameters.AddWithValue("@d5", txtQIP.Text)
                    cmd.Parameters.AddWithValue("@d6", txtPOP.Text)
                    cmd.Parameters.AddWithValue("@d7", txtRIP.Text)
                    cmd.Parameters.AddWithValue("@d8", txtPICP.Text)
                    cmd.Parameters.AddWithValue("@d9", txtVP.Text)
                    cmd.Parameters.AddWithValue("@d10", txtSIS.Text)
                    cmd.Parameters.AddWithValue("@d11", txtPIS.Text)
                    cmd.Parameters.AddWithValue("@d12", txtSRS.Text)
                    cmd.Parameters.AddWithValue("@d13", txtPRS.Text)
                    cmd.Parameters.AddWithValue("@d14", txtQIS.Text)
                    cmd.Parameters.AddWithValue("@d15", txtPOS.Text)
                    cmd.Parameters.AddWithValue("@d16", txtRIS.Text)
                    cmd.Parameters.AddWithValue("@d17", txtPIPS.Text)
                    cmd.Parameters.AddWithValue("@d18", txtVS.Text)
                    cmd.ExecuteNonQuery()
                    con.Close()
                    MessageBox.Show("Successfully Saved", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Getdata()
                Else
                    ' Updates the row whose ID is in txtID. The value parameters are numbered from
                    ' @d2 to @d19, which is one higher than the column numbers (c1=@d2 through
                    ' c18=@d19), but each box still reaches the same column as in the INSERT.
                    con = New SqlConnection(ConnectionString.ReadCS)
                    con.Open()
                    Dim Query As String
                    Query = "Update Invoicecode set c1=@d2,c2=@d3,c3=@d4,c4=@d5,c5=@d6,c6=@d7,c7=@d8,c8=@d9,c9=@d10,c10=@d11,c11=@d12,c12=@d13,c13=@d14,c14=@d15,c15=@d16,c16=@d17,c17=@d18,c18=@d19 where ID=@d0"
                    cmd = New SqlClient.SqlCommand(Query)
                    cmd.Connection = con
                    ' Val turns the ID text into a number, so "3" becomes 3.
                    cmd.Parameters.AddWithValue("@d0", Val(txtID.Text))
                    cmd.Parameters.AddWithValue("@d2", txtSIP.Text)
                    cmd.Parameters.AddWithValue("@d3", txtPIP.Text)
                    cmd.Parameters.AddWithValue("@d4", txtSRP.Text)
                    cmd.Parameters.AddWithValue("@d5", txtPRP.Text)
                    cmd.Parameters.AddWithValue("@d6", txtQIP.Text)
                    cmd.Parameters.AddWithValue("@d7", txtPOP.Text)
                    cmd.Parameters.AddWithValue("@d8", txtRIP.Text)
                    cmd.Parameters.AddWithValue("@d9", txtPICP.Text)
                    cmd.Parameters.AddWithValue("@d10", txtVP.Text)
                    cmd.Parameters.AddWithValue("@d11", txtSIS.Text)
                    cmd.Parameters.AddWithValue("@d12", txtPIS.Text)
                    cmd.Parameters.AddWithValue("@d13", txtSRS.Text)
                    cmd.Parameters.AddWithValue("@d14", txtPRS.Text)
                    cmd.Parameters.AddWithValue("@d15", txtQIS.Text)
                    cmd.Parameters.AddWithValue("@d16", txtPOS.Text)
                    cmd.Parameters.AddWithValue("@d17", txtRIS.Text)
                    cmd.Parameters.AddWithValue("@d18", txtPIPS.Text)
                    cmd.Parameters.AddWithValue("@d19", txtVS.Text)
                    cmd.ExecuteNonQuery()
                    con.Close()
                    MessageBox.Show("Successfully Saved", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Getdata()
                End If
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Handles KeyPress for every 4-character box. It sets MaxLength on all nine boxes each time
    ''' any of them receives a key, then decides whether to keep the typed character.
    ''' </summary>
    Private Sub Four_Char(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSIP.KeyPress, txtPIP.KeyPress, txtSRP.KeyPress, txtPRP.KeyPress, txtQIP.KeyPress, txtPOP.KeyPress, txtRIP.KeyPress, txtPICP.KeyPress, txtVP.KeyPress
        txtSIP.MaxLength = 4
        txtPIP.MaxLength = 4
        txtSRP.MaxLength = 4
        txtPRP.MaxLength = 4
        txtQIP.MaxLength = 4
        txtPOP.MaxLength = 4
        txtRIP.MaxLength = 4
        txtPICP.MaxLength = 4
        txtVP.MaxLength = 4
        ' Setting Handled to True drops the character. Not binds looser than =, so the first term
        ' is Not (KeyChar = Chr(8)). A key is kept if it is backspace, a hyphen, a separator such
        ' as a space, a letter or a digit. For example, "/" fails all five tests, so Handled
        ' becomes True and the slash is discarded. And is used here without short-circuiting, but
        ' on Booleans it gives the same result as AndAlso.
        e.Handled = Not e.KeyChar = Chr(8) And e.KeyChar <> "-" And Not Char.IsSeparator(e.KeyChar) And Not Char.IsLetter(e.KeyChar) And Not Char.IsDigit(e.KeyChar)
    End Sub
    ''' <summary>
    ''' Handles the 7-character boxes the same way Four_Char handles the 4-character boxes, setting
    ''' MaxLength to 7 on all nine.
    ''' </summary>
    Private Sub Seven_Char(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSIS.KeyPress, txtPIS.KeyPress, txtSRS.KeyPress, txtPRS.KeyPress, txtQIS.KeyPress, txtPOS.KeyPress, txtRIS.KeyPress, txtPIPS.KeyPress, txtVS.KeyPress
        txtSIS.MaxLength = 7
        txtPIS.MaxLength = 7
        txtSRS.MaxLength = 7
        txtPRS.MaxLength = 7
        txtQIS.MaxLength = 7
        txtPOS.MaxLength = 7
        txtRIS.MaxLength = 7
        txtPIPS.MaxLength = 7
        txtVS.MaxLength = 7
        ' Uses the same character filter as Four_Char, so both sets of boxes accept exactly the
        ' same characters.
        e.Handled = Not e.KeyChar = Chr(8) And e.KeyChar <> "-" And Not Char.IsSeparator(e.KeyChar) And Not Char.IsLetter(e.KeyChar) And Not Char.IsDigit(e.KeyChar)
    End Sub
    ''' <summary>
    ''' Enter acts like Tab and moves focus to the next control.
    ''' </summary>
    Private Sub frmInvoiceCode_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' The arguments mean: move forward, stop only on tab stops, include nested controls,
            ' and do not wrap. Pressing Enter on the last control in tab order therefore leaves
            ' focus where it is.
            Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
        End If
    End Sub
End Class
