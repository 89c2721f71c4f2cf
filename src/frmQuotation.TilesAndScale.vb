' Builds the quotation screen's product tiles and turns a tile click, or a scale or barcode
' reading that arrives on the serial port, into a filled product row that is added to the grid. It
' also loads the quotation number's prefix and suffix, resets the form for a new quotation and
' works out the next quotation ID. Every method opens its own connection but stores it in the
' shared con, cmd and rdr fields, so a method that calls another one closes its own connection
' first. The txtMIS flag picks which kind of tile btnCategory_Click builds, and btnItems_Click
' reads the same flag to cast the clicked sender, so the flag must not change between building the
' tiles and clicking them. ReadWSSetting must open com2 before com2_DataReceived can receive
' anything.
Imports System.IO.Ports
Imports System.IO
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports MessagingToolkit.QRCode.Codec
Imports System.Drawing.Imaging
Imports ZatcaIntegrationSDK.BLL.ZATCA
Imports System.Security.Cryptography
Imports ZatcaIntegrationSDK.BLL.QrCode
Imports ZatcaIntegrationSDK.BLL

Partial Public Class frmQuotation
    Inherits System.Windows.Forms.Form

    Friend WithEvents SalesRate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DiscountPer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Discount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VATPer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VATAmt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalAmount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PurchaseRate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clMargin As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fqty As TextBox

    ''' <summary>
    ''' Reads only the first row of Invoicecode. For example, C5 = "QT" and C14 = "24" give the
    ''' prefix "QT-" and the suffix "-24". With no row at all, the prefix falls back to "Q-" and
    ''' there is no suffix.
    ''' </summary>
    Sub Invoicecode()
        Try
            con = New SqlClient.SqlConnection(cs)
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandText = "Select RTRIM(C5),RTRIM(C14) from Invoicecode"
            Dim rdr As SqlDataReader = cmd.ExecuteReader
            If rdr.Read Then
                ' A NULL column reads as DBNull, whose ToString is empty, so NULL, blank and
                ' all-space values (after RTRIM) are all treated the same way.
                If rdr.GetValue(0).ToString = "" Then
                    txtPrefix.Text = "Q-"
                Else
                    txtPrefix.Text = rdr.GetValue(0).ToString & "-"
                End If
                If rdr.GetValue(1).ToString = "" Then
                    txtSuffix.Text = ""
                Else
                    txtSuffix.Text = "-" & rdr.GetValue(1).ToString
                End If
            Else
                txtPrefix.Text = "Q-"
                txtSuffix.Text = ""
            End If
            ' The reader is closed before the connection. If an exception is thrown before this
            ' point, the connection is left to the error path.
            rdr?.Close()
            If con.State = ConnectionState.Open Then con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Looks up the user type for the ID in lblUID. When no row matches, txtUserType keeps whatever
    ''' text it already had.
    ''' </summary>
    Sub GetUserType()
        Try
            con = New SqlClient.SqlConnection(cs)
            con.Open()
            Dim str As String
            str = "select RTRIM(UserType) from Registration where UserID=@d1"
            cmd = New SqlClient.SqlCommand(str)
            cmd.Parameters.AddWithValue("@d1", lblUID.Text)
            cmd.Connection = con
            rdr = cmd.ExecuteReader
            If rdr.Read Then
                txtUserType.Text = rdr.GetValue(0)
            End If
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The sender must be a CButton, because its trimmed text is used as the category filter for
    ''' the product query.
    ''' </summary>
    Private Sub btnCategory_Click(sender As Object, e As EventArgs)
        Try
            Dim btn As CButtonLib.CButton = CType(sender, CButtonLib.CButton)
            Dim catname As String = btn.Text.Trim()
            ' The tiles shown before are disposed with their images, which hold their files open,
            ' and dropped from the lists that keep them.
            For Each c As Control In flpItems_BV.Controls.Cast(Of Control).ToList()
                c.Dispose()
            Next
            For Each b As Button In UserButtonsX
                If b.BackgroundImage IsNot Nothing Then b.BackgroundImage.Dispose()
            Next
            UserButtonsX.Clear()
            UserButtons.RemoveAll(Function(b) b.IsDisposed)
            ' With txtMIS set to "Yes", each product gets an image tile made of two plain Buttons
            ' inside a small panel. Otherwise each product gets one coloured CButton. Both kinds
            ' of tile are wired to btnItems_Click.
            If txtMIS.Text = "Yes" Then
                Cursor.Current = Cursors.WaitCursor
                Timer1x.Enabled = True
                con = New SqlClient.SqlConnection(cs)
                con.Open()
                ' DISTINCT on name and image path gives one tile per product even when the product
                ' has several stock rows, unless those rows disagree on the image path.
                Dim str5 As String = "SELECT distinct RTRIM(ProductName),RTRIM(ImagePath) from Temp_Stock_Company INNER JOIN Product ON Product.PID=Temp_Stock_Company.ProductID where ShowPS='Yes' and Category=@d1 order by 1"
                cmd = New SqlClient.SqlCommand(str5)
                cmd.Parameters.AddWithValue("@d1", catname)
                cmd.Connection = con
                ' A CommandTimeout of 0 removes the time limit, so a slow query keeps the wait
                ' cursor up instead of failing.
                cmd.CommandTimeout = 0
                rdr = cmd.ExecuteReader()
                flpItems_BV.Controls.Clear()
                While rdr.Read()

                    Dim flp As New FlowLayoutPanel()
                    flp.Size = New Size(134, 160)
                    flp.BackColor = Color.White
                    flp.BorderStyle = BorderStyle.None
                    flp.FlowDirection = FlowDirection.TopDown

                    Dim btnItem As New Button()
                    Dim btnItemName As New Button()

                    ' btnItems_Click finds the product by the clicked button's Text, so both
                    ' buttons in the tile carry the exact product name.
                    btnItem.Text = rdr.GetValue(0)
                    btnItem.Width = 128
                    btnItem.Height = 110
                    If rdr.GetValue(1).ToString = "" Then
                        btnItem.BackgroundImage = My.Resources._12
                        btnItem.BackgroundImageLayout = ImageLayout.Stretch
                    Else
                        ' The stored image path is appended straight to the startup folder, so it
                        ' has to begin with a path separator. The existence check looks for the
                        ' same file name under the Products Images folder. When that check fails,
                        ' the built-in resource image is used instead.
                        Dim imagePath As String = Application.StartupPath & rdr.GetValue(1).ToString
                        ' Define the destination folder path
                        Dim destinationFolder As String = Application.StartupPath & "\Products Images"
                        ' Get the file name from the source path
                        Dim fileName As String = Path.GetFileName(imagePath)
                        ' Create the destination path by combining the destination folder path with the file name
                        Dim destinationPath As String = Path.Combine(destinationFolder, fileName)
                        If File.Exists(destinationPath) Then
                            btnItem.BackgroundImage = Image.FromFile(Application.StartupPath & rdr.GetValue(1).ToString)
                            btnItem.BackgroundImageLayout = ImageLayout.Stretch
                        Else
                            btnItem.BackgroundImage = My.Resources._12
                            btnItem.BackgroundImageLayout = ImageLayout.Stretch
                        End If
                    End If
                    btnItem.FlatStyle = FlatStyle.Flat
                    btnItem.FlatAppearance.BorderSize = 0
                    btnItem.Text = rdr.GetValue(0)
                    btnItem.Font = New Font("Segoe UI Semibold", 1, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
                    btnItem.TextAlign = ContentAlignment.BottomCenter
                    btnItem.ForeColor = Color.Black

                    btnItemName.Text = rdr.GetValue(0)
                    btnItemName.FlatStyle = FlatStyle.Flat
                    btnItemName.FlatAppearance.BorderSize = 0
                    btnItemName.Width = 128
                    btnItemName.Height = 38
                    btnItemName.Text = rdr.GetValue(0)
                    btnItemName.Font = New Font("Segoe UI Semibold", 7, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
                    btnItemName.TextAlign = ContentAlignment.MiddleCenter
                    btnItemName.ForeColor = Color.White
                    btnItemName.BackColor = Color.RoyalBlue

                    ' Both buttons are recorded so the next category click can dispose them and
                    ' release the image files they hold open.
                    UserButtonsX.Add(btnItem)
                    UserButtonsX.Add(btnItemName)

                    flp.Controls.Add(btnItem)
                    flp.Controls.Add(btnItemName)

                    flpItems_BV.Controls.Add(flp)

                    AddHandler btnItem.Click, AddressOf btnItems_Click
                    AddHandler btnItemName.Click, AddressOf btnItems_Click
                End While
                con.Close()
            Else
                Timer1x.Enabled = True
                Cursor.Current = Cursors.WaitCursor
                con = New SqlClient.SqlConnection(cs)
                con.Open()
                Dim str5 As String = "SELECT distinct RTRIM(ProductName),ButtonUIColor from Product,Temp_Stock_Company where Product.PID=Temp_Stock_Company.ProductID and Category=@d1 and ShowPS='Yes' order by 1"
                cmd = New SqlClient.SqlCommand(str5)
                cmd.Parameters.AddWithValue("@d1", catname)
                cmd.Connection = con
                cmd.CommandTimeout = 0
                rdr = cmd.ExecuteReader()
                flpItems_BV.Controls.Clear()
                Do While rdr.Read = True
                    Dim myButton As New CButtonLib.CButton
                    ' ButtonUIColor holds an ARGB integer. For example, -16776961 gives opaque
                    ' blue. A value that is not numeric reads as 0 through Val, which gives
                    ' transparent black.
                    Dim cColor As Color = System.Drawing.Color.FromArgb(Val(rdr.GetValue(1)))
                    Dim myBlends As New CButtonLib.cBlendItems()
                    ' Three stops of the same colour produce a solid fill rather than a gradient.
                    myBlends.iColor = New Color() {cColor, cColor, cColor}
                    myBlends.iPoint = New Single() {0.0F, 0.5F, 1.0F}
                    myButton.ColorFillBlend = myBlends
                    myButton.Corners.All = CType(5, Short)
                    myButton.Corners.LowerLeft = CType(5, Short)
                    myButton.Corners.LowerRight = CType(5, Short)
                    myButton.Corners.UpperLeft = CType(5, Short)
                    myButton.Corners.UpperRight = CType(5, Short)
                    myButton.ForeColor = System.Drawing.Color.White
                    myButton.Width = 132
                    myButton.Height = 60
                    myButton.Text = rdr.GetValue(0).ToString
                    myButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
                    myButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                    ' UserButtons keeps these tiles, and the next category click removes the
                    ' entries that have been disposed by then.
                    UserButtons.Add(myButton)
                    flpItems_BV.Controls.Add(myButton)
                    AddHandler myButton.Click, AddressOf btnItems_Click
                Loop
                con.Close()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The sender is cast according to txtMIS, matching the kind of tile btnCategory_Click built.
    ''' The product is then loaded by name, priced according to cmbRateType, and passed through
    ''' Compute and AddDataToGrid.
    ''' </summary>
    Private Sub btnItems_Click(sender As Object, e As EventArgs)
        Try
            If txtMIS.Text = "Yes" Then
                Dim btn As Button = CType(sender, Button)
                strX = btn.Text
            Else
                Dim btn1 As CButtonLib.CButton = CType(sender, CButtonLib.CButton)
                strX = btn1.Text
            End If

            con = New SqlClient.SqlConnection(cs)
            con.Open()
            cmd = con.CreateCommand

            ' The column order matters below: 4 is SalesRate, 5 is the VAT percentage, 10 is
            ' PurchaseRate, 11 is MarginPer and 12 to 15 are Rate1 to Rate4. When several stock
            ' rows share a name, only the first row returned is used.
            cmd.CommandText = "SELECT (PID),RTRIM(ProductCode),RTRIM(ProductName),RTRIM(Temp_Stock_Company.Barcode),Temp_Stock_Company.SalesRate,TaxMaster.Percentage,Product.SalesUnit,RTRIM(Temp_Stock_Company.ManufacturingDate),RTRIM(Temp_Stock_Company.ExpiryDate),Temp_Stock_Company.Qty,temp_Stock_Company.PurchaseRate,MarginPer,Rate1,Rate2,Rate3,Rate4 from Product,Temp_Stock_Company,TaxMaster where Product.PID=Temp_Stock_Company.ProductID and TaxMaster.TaxName=Product.VATCommodity and ProductName=@d1"
            cmd.Parameters.AddWithValue("@d1", strX)
            rdr = cmd.ExecuteReader
            If rdr.Read Then
                txtProductID.Text = rdr.GetValue(0).ToString
                txtProductCode.Text = rdr.GetValue(1).ToString
                txtProductName.Text = rdr.GetValue(2).ToString
                txtBarcode.Text = rdr.GetValue(3).ToString
                ' Rate type 0 uses SalesRate. Rate type 1 uses column 11 and charges VAT only when
                ' txtCheckTax is "Yes", otherwise 0. Rate types 2 to 5 use Rate1 to Rate4. Any
                ' other index leaves the previous rate and VAT in place.
                If cmbRateType.SelectedIndex = 0 Then
                    txtSalesRate.Text = rdr.GetValue(4).ToString
                    txtVAT.Text = rdr.GetValue(5).ToString
                ElseIf cmbRateType.SelectedIndex = 1 Then
                    txtSalesRate.Text = rdr.GetValue(11).ToString
                    If txtCheckTax.Text = "Yes" Then
                        txtVAT.Text = rdr.GetValue(5).ToString
                    Else
                        txtVAT.Text = 0
                    End If
                ElseIf cmbRateType.SelectedIndex = 2 Then
                    txtSalesRate.Text = rdr.GetValue(12).ToString
                    txtVAT.Text = rdr.GetValue(5).ToString
                ElseIf cmbRateType.SelectedIndex = 3 Then
                    txtSalesRate.Text = rdr.GetValue(13).ToString
                    txtVAT.Text = rdr.GetValue(5).ToString
                ElseIf cmbRateType.SelectedIndex = 4 Then
                    txtSalesRate.Text = rdr.GetValue(14).ToString
                    txtVAT.Text = rdr.GetValue(5).ToString
                ElseIf cmbRateType.SelectedIndex = 5 Then
                    txtSalesRate.Text = rdr.GetValue(15).ToString
                    txtVAT.Text = rdr.GetValue(5).ToString
                End If
                lblUnit.Text = rdr.GetValue(6).ToString
                txtMfgDate.Text = rdr.GetValue(7).ToString
                txtExpiryDate.Text = rdr.GetValue(8).ToString
                txtPurchaseRate.Text = rdr.GetValue(10).ToString
                ' The margin is always reset to 0 here, whereas the scale path below takes
                ' MarginPer from the database.
                txtMarginPer.Text = 0
                ' The connection is closed before Compute and AddDataToGrid run, because con, cmd
                ' and rdr are form-level fields that other methods reassign.
                con.Close()
                Compute()
                AddDataToGrid()
            End If
            ' This second Close also covers the case where no product matched. Closing a
            ' connection that is already closed does nothing.
            con.Close()
            txtBarcode.Focus()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Looks for a POSprinterSetting row for this machine's host name with WS set to "Yes". Only
    ''' when such a row exists is com2 opened, at 9600 baud with 8 data bits, no parity and one stop
    ''' bit.
    ''' </summary>
    Sub ReadWSSetting()
        Try
            con = New SqlClient.SqlConnection(cs)
            con.Open()
            Dim stx As String = "SELECT RTRIM(WSPortNo),RTRIM(WS) from POSprinterSetting where TillID=@d1 and WS='Yes'"
            cmd = New SqlClient.SqlCommand(stx)
            cmd.Parameters.AddWithValue("@d1", Net.Dns.GetHostName)
            cmd.Connection = con
            rdr = cmd.ExecuteReader
            If rdr.Read Then
                RichTextBox1.Text = ""
                With com2
                    .PortName = rdr.GetValue(0).ToString
                    .BaudRate = 9600
                    .Parity = Parity.None
                    .DataBits = 8
                    .StopBits = StopBits.One
                    .RtsEnable = True
                    .RtsEnable = True
                    .DtrEnable = True
                    .Handshake = IO.Ports.Handshake.None
                    .ReadTimeout = 2000
                    .WriteTimeout = 2000
                End With
                com2.Open()
                ' Sends S01 once the port is open. Whatever the device sends back is handled by
                ' com2_DataReceived.
                com2.WriteLine("S01" + Environment.NewLine)
            End If
            con.Close()
        Catch Ex As Exception
            ' Opening a port that is already open, or one that does not exist, throws an
            ' exception, and it is reported here with its full details.
            MsgBox(Ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' This is raised on the serial port's thread, not the UI thread. It hands itself to the UI
    ''' thread, where the text boxes, the grid and the shared connection fields below are used.
    ''' </summary>
    Private Sub com2_DataReceived(sender As Object, e As SerialDataReceivedEventArgs) Handles com2.DataReceived
        If InvokeRequired Then
            BeginInvoke(New SerialDataReceivedEventHandler(AddressOf com2_DataReceived), sender, e)
            Exit Sub
        End If
        BCode = ""
        System.Windows.Forms.Control.CheckForIllegalCrossThreadCalls = False
        ' Incoming text is appended to RichTextBox1. Each whole line is handled once, and an
        ' unfinished last line stays in the box until the rest of it arrives.
        RichTextBox1.Text += com2.ReadExisting()
        ' CRLF is listed first among the separators, so a CRLF pair counts as one break and not
        ' two. For example, the buffer "S11 01250\r\nS08" splits into "S11 01250" and "S08", and
        ' "S08" stays in the box to wait for the rest of its line.
        Dim lines As String() = RichTextBox1.Text.Split({vbCrLf, vbCr, vbLf}, StringSplitOptions.None)
        RichTextBox1.Text = lines(lines.Length - 1)
        ' When the data ended with a line break, the last element is empty. In that case every
        ' line gets handled here and the box is left empty.
        For Each line As String In lines.Take(lines.Length - 1)
            If line.Contains("S11") Then
                ' The weight is the text after the first four characters, read as grams. For
                ' example, "S11 01250" gives 1250, and 1250 / 1000 gives 1.25 for the quantity.
                ' Text that is not numeric reads as 0.
                Dim Weight As Integer = Val(line.Substring(4))
                Dim Qty123 As Double = Weight / 1000
                Qty123 = Math.Round(Qty123, 3)
                txtQtyX.Text = Qty123
            End If
            ' The barcode is everything after the first three characters, so the tag is expected
            ' at the very start of the line. For example, "S08123456" looks up the barcode
            ' "123456".
            If line.Contains("S08") Then

                con = New SqlClient.SqlConnection(cs)
                con.Open()
                cmd = con.CreateCommand
                cmd.CommandText = "SELECT (PID),RTRIM(ProductCode),RTRIM(ProductName),RTRIM(Temp_Stock_Company.Barcode),Temp_Stock_Company.SalesRate,TaxMaster.Percentage,Product.SalesUnit,RTRIM(Temp_Stock_Company.ManufacturingDate),RTRIM(Temp_Stock_Company.ExpiryDate),Temp_Stock_Company.Qty,temp_Stock_Company.PurchaseRate,MarginPer from Product,Temp_Stock_Company,TaxMaster where Product.PID=Temp_Stock_Company.ProductID and TaxMaster.TaxName=Product.VATCommodity and Temp_Stock_Company.Barcode=@d1"
                cmd.Parameters.AddWithValue("@d1", line.Substring(3))
                rdr = cmd.ExecuteReader
                If rdr.Read Then
                    txtProductID.Text = rdr.GetValue(0).ToString
                    txtProductCode.Text = rdr.GetValue(1).ToString
                    txtProductName.Text = rdr.GetValue(2).ToString
                    txtSalesRate.Text = rdr.GetValue(4).ToString
                    txtVAT.Text = rdr.GetValue(5).ToString
                    lblUnit.Text = rdr.GetValue(6).ToString
                    txtMfgDate.Text = rdr.GetValue(7).ToString
                    txtExpiryDate.Text = rdr.GetValue(8).ToString
                    txtPurchaseRate.Text = rdr.GetValue(10).ToString
                    ' Unlike a tile click, this path always uses SalesRate and the stored margin,
                    ' and it ignores cmbRateType.
                    txtMarginPer.Text = rdr.GetValue(11).ToString
                    con.Close()
                    Compute()
                    ' txtBarcode is set after Compute has run and just before the row is added to
                    ' the grid.
                    txtBarcode.Text = line.Substring(3)
                    AddDataToGrid()
                End If
                con.Close()
            End If
        Next
    End Sub

    ''' <summary>
    ''' Puts the form back into the state for a new quotation. Rate type 0, the permission-based
    ''' button states and the prefix and suffix from Invoicecode are applied last. An exception
    ''' partway through leaves the remaining steps undone.
    ''' </summary>
    Sub Reset()
        Try
            dtpInvoiceDate.Value = Now
            txtTRN.Text = ""
            txtHoldID.Text = ""
            txtEBDiscountPer.Text = "0.00"
            txtEBDiscountAmount.Text = "0.00"
            txtEBDiscountAmount.ReadOnly = True
            txtExchangeRate.Text = 1
            DataGridView1.Rows.Clear()
            btnDeleteRow.Enabled = True
            Clear()
            auto()
            GetCPFee()
            GetBaseCurrency()
            GridCalc()
            GetCompanyInfo()
            GetSalesTaxType()
            lblDateTime.Visible = True
            txtMemberID.Text = ""
            txtCC_ID.Text = ""
            btnBillDiscount.Enabled = True
            dtpInvoiceDate1.Visible = False
            txtCustID.Text = ""
            con = New SqlClient.SqlConnection(cs)
            con.Open()
            Dim str4 As String
            str4 = "select RTRIM(UserType) from Registration where UserID=@d1"
            cmd = New SqlClient.SqlCommand(str4)
            cmd.Parameters.AddWithValue("@d1", lblUID.Text)
            cmd.Connection = con
            ' This repeats the GetUserType lookup, and when no row matches the previous user type
            ' is kept.
            rdr = cmd.ExecuteReader
            If rdr.Read Then
                txtUserType.Text = rdr.GetValue(0).ToString
            End If
            con.Close()
            RichTextBox1.Text = ""
            cmbRateType.SelectedIndex = 0
            txtBillNote.Text = ""
            txtCNN.Text = ""
            txtCName.Text = ""
            lblGrandTotal.Text = "0.00"
            lblVAT.Text = "0.00"
            txtCustID.Text = ""
            txtOperatorName.Text = ""
            txtRoundOff.Text = "0.00"
            btnUpdate.Enabled = False
            btnSelectCustomer.Enabled = True
            ' This is overridden below, where the user's save permission for Quotation decides the
            ' final state of the button.
            btnSave.Enabled = True
            btnPrint.Enabled = False
            lblBillMode.Text = ""
            btnCancelQuotation.Enabled = False
            Invoicecode()
            If IsViewAllowed(lblUID.Text, "Quotation") = True Then
                btnQList.Enabled = True
            Else
                btnQList.Enabled = False
            End If
            If IsSaveAllowed(lblUID.Text, "Quotation") = True Then
                btnSave.Enabled = True
            Else
                btnSave.Enabled = False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the highest Inv_ID, adds 1 and left-pads the result to four digits. For example, an
    ''' empty table gives "0001", 9 gives "0010" and 999 gives "1000". IDs above 9999 come back
    ''' without padding.
    ''' </summary>
    Private Function GenerateID() As String
        con = New SqlClient.SqlConnection(cs)
        Dim iID As String = "0000"

        Try

            con.Open()
            cmd = New SqlClient.SqlCommand("SELECT TOP 1 Inv_ID FROM Quotation ORDER BY Inv_ID DESC", con)
            ' CloseConnection makes closing the reader close con as well, so the success path
            ' needs no separate Close.
            rdr = cmd.ExecuteReader(CommandBehavior.CloseConnection)
            If rdr.HasRows = True Then
                rdr.Read()
                iID = rdr("Inv_ID")
            End If
            rdr.Close()

            ' CDbl parses the text ID, and the sum is stored back into the string as plain digits
            ' with no padding yet, ready for the padding below.
            iID = CDbl(iID) + 1

            If CDbl(iID) <= 9 Then
                iID = "000" & iID
            ElseIf CDbl(iID) <= 99 Then
                iID = "00" & iID
            ElseIf CDbl(iID) <= 999 Then
                iID = "0" & iID
            End If
        Catch ex As Exception
            ' Any failure, including an Inv_ID that is not numeric, returns "0000". That value can
            ' never be produced on the success path, which always starts from at least "0001".
            If con.State = ConnectionState.Open Then con.Close()
            iID = "0000"
        End Try


        Return iID
    End Function

End Class
