' A Windows form for editing the single company record used for e-invoicing. On load, Getdata
' reads the first Company row into the text boxes. The save button checks that the required fields
' are filled and the right length, then writes every box back to that row by its ID. After a
' successful save, it reloads from the database. Both paths share the con, cmd and rdr variables
' and show any exception in an error box.
Imports System.Data.SqlClient

Public Class frmEInvoiceSetting
    Private Sub frmInvCode_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Getdata()
    End Sub
  
    ''' <summary>
    ''' Fills the form from the Company table. Only the first row returned is used; if there are no
    ''' rows, every box keeps its current text.
    ''' </summary>
    Private Sub Getdata()
        Try
            con = New SqlConnection(ConnectionString.ReadCS())
            con.Open()
            cmd = con.CreateCommand
            ' RTRIM strips trailing spaces so padded column values don't carry blanks into the
            ' text boxes. The column order must match the GetValue indexes 0 to 9 below.
            cmd.CommandText = "SELECT ID,RTRIM(RegName), RTRIM(BuildingNo), RTRIM(StreetName), RTRIM(City1), RTRIM(District), RTRIM(PI), RTRIM(PinCode), RTRIM(CRN), RTRIM(TIN) from Company"
            ' A timeout of 0 lets the query wait with no time limit.
            cmd.CommandTimeout = 0
            rdr = cmd.ExecuteReader
            If rdr.Read Then
                ' The ID is kept in txtID so the save handler can target the same row in its WHERE
                ' clause.
                txtID.Text = rdr.GetValue(0)
                txtRegistrationName.Text = rdr.GetValue(1).ToString
                txtBuildingNo.Text = rdr.GetValue(2).ToString
                txtStreetName.Text = rdr.GetValue(3).ToString
                txtCityName.Text = rdr.GetValue(4).ToString
                txtDistrict.Text = rdr.GetValue(5).ToString
                txtPI.Text = rdr.GetValue(6).ToString
                txtPostalCode.Text = rdr.GetValue(7).ToString
                txtCRN.Text = rdr.GetValue(8).ToString
                txtTRN.Text = rdr.GetValue(9).ToString
              
            End If
            If Not rdr Is Nothing Then
                rdr.Close()
            End If
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Checks the fields in a fixed order and stops at the first failure, showing a warning and
    ''' focusing that box. Only then does it update the row.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If txtRegistrationName.Text = "" Then
            MessageBox.Show("الرجاء إدخال اسم المؤسسة / الشركة", "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txtRegistrationName.Focus()
            Exit Sub
        End If
        If txtBuildingNo.Text = "" Then
            MessageBox.Show("الرجاء إدخال رقم المبنى", "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txtBuildingNo.Focus()
            Exit Sub
        End If
        ' The length check counts characters exactly. For example, "123" or "12345" is rejected,
        ' while "1234" passes.
        If Not txtBuildingNo.Text.Length = 4 Then
            MessageBox.Show("يجب أن يتكون رقم المبنى من 4 أرقام", "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txtBuildingNo.Focus()
            Exit Sub
        End If
        If txtStreetName.Text = "" Then
            MessageBox.Show("الرجاء إدخال اسم الشارع", "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txtStreetName.Focus()
            Exit Sub
        End If
        If txtCityName.Text = "" Then
            MessageBox.Show("الرجاء إدخال اسم المدينة", "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txtCityName.Focus()
            Exit Sub
        End If
        If txtDistrict.Text = "" Then
            MessageBox.Show("الرجاء إدخال الحي", "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txtDistrict.Focus()
            Exit Sub
        End If
         If txtPostalCode.Text = "" Then
            MessageBox.Show("الرجاء إدخال الرمز البريدي", "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txtPostalCode.Focus()
            Exit Sub
        End If
        If txtPI.Text = "" Then
            MessageBox.Show("الرجاء إدخال معرف قطعة الأرض", "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txtPI.Focus()
            Exit Sub
        End If
        ' The postal code must be exactly 5 characters. This runs only after the plot identifier
        ' check has passed.
        If Not txtPostalCode.Text.Length = 5 Then
            MessageBox.Show("يجب أن يتكون الرمز البريدي من 5 أرقام", "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txtPostalCode.Focus()
            Exit Sub
        End If
        Try
            con = New SqlConnection(ConnectionString.cs)
            con.Open()
            Dim que As String
           que = "Update Company set RegName=@d2,BuildingNo=@d3,StreetName=@d4,City1=@d5,District=@d6,PI=@d7,PinCode=@d8,CRN=@d9,TIN=@d10 where ID=@d1"
            cmd = New SqlCommand(que)
            cmd.Connection = con
            ' Val converts the stored ID to a number. If txtID is empty, Val returns 0, so the
            ' update matches only a row whose ID is 0.
            cmd.Parameters.AddWithValue("@d1", Val(txtID.Text))
            cmd.Parameters.AddWithValue("@d2", txtRegistrationName.Text)
            cmd.Parameters.AddWithValue("@d3", txtBuildingNo.Text)
            cmd.Parameters.AddWithValue("@d4", txtStreetName.Text)
            cmd.Parameters.AddWithValue("@d5", txtCityName.Text)
            cmd.Parameters.AddWithValue("@d6", txtDistrict.Text)
            cmd.Parameters.AddWithValue("@d7", txtPI.Text)
            cmd.Parameters.AddWithValue("@d8", txtPostalCode.Text)
            cmd.Parameters.AddWithValue("@d9", txtCRN.Text)
            cmd.Parameters.AddWithValue("@d10", txtTRN.Text)
            cmd.ExecuteNonQuery()
            con.Close()
          
            MessageBox.Show("حفظ بنجاح", "بيانات", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Re-reads the row so the boxes show the values as stored, trimmed.
            Getdata()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub frmInvoiceCode_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Enter moves focus to the next tab-stop control. Because wrap is False, focus stays put
        ' on the last control.
        If e.KeyCode = Keys.Enter Then SelectNextControl(ActiveControl, True, True, True, False)
    End Sub

    ''' <summary>
    ''' Shared key filter for the five numeric boxes.
    ''' </summary>
    Private Sub txtBuildingNo_KeyPress(sender As Object, e As KeyPressEventArgs) _
    Handles txtBuildingNo.KeyPress, txtPI.KeyPress, txtPostalCode.KeyPress, txtCRN.KeyPress, txtTRN.KeyPress
        ' Rejects any character outside '0' (48) to '9' (57), except backspace (8), which is
        ' allowed so users can still delete.
        If (e.KeyChar < Chr(48) Or e.KeyChar > Chr(57)) And e.KeyChar <> Chr(8) Then e.Handled = True
    End Sub
End Class
