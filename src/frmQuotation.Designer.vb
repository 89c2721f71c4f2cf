Partial Class frmQuotation
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Label51 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label25 As System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmQuotation))
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.fqty = New System.Windows.Forms.TextBox()
        Me.btnCancelQuotation = New CButtonLib.CButton()
        Me.txtRoundOff = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.btnUpdate = New CButtonLib.CButton()
        Me.lblBillMode = New System.Windows.Forms.Label()
        Me.txtCheckTax = New System.Windows.Forms.TextBox()
        Me.txtAskPIN = New System.Windows.Forms.TextBox()
        Me.txtPrefix = New System.Windows.Forms.TextBox()
        Me.txtSuffix = New System.Windows.Forms.TextBox()
        Me.btnSetSerialNo = New CButtonLib.CButton()
        Me.txtOperatorName = New System.Windows.Forms.TextBox()
        Me.btnSelectCustomer = New CButtonLib.CButton()
        Me.txtNp = New System.Windows.Forms.TextBox()
        Me.txtBarcode = New System.Windows.Forms.TextBox()
        Me.txtCName = New MetroFramework.Controls.MetroTextBox()
        Me.btnSave = New CButtonLib.CButton()
        Me.lblGrandTotal = New System.Windows.Forms.Label()
        Me.lblVAT = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnClose = New CButtonLib.CButton()
        Me.txtMIS = New System.Windows.Forms.TextBox()
        Me.txtCNN = New MetroFramework.Controls.MetroTextBox()
        Me.btnC = New CButtonLib.CButton()
        Me.txtEBDiscountAmount = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtQtyX = New System.Windows.Forms.TextBox()
        Me.txtEBDiscountPer = New System.Windows.Forms.TextBox()
        Me.txtUserType = New System.Windows.Forms.TextBox()
        Me.txtCommissionPer = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.dtpInvoiceDate1 = New System.Windows.Forms.DateTimePicker()
        Me.txtSalesmanID = New System.Windows.Forms.TextBox()
        Me.PortNo = New System.Windows.Forms.TextBox()
        Me.IpAddress = New System.Windows.Forms.TextBox()
        Me.lblQty = New System.Windows.Forms.Label()
        Me.txtColoredCustomerDisplay = New System.Windows.Forms.TextBox()
        Me.lblItems = New System.Windows.Forms.Label()
        Me.PT = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.txtCardProcessingFee = New System.Windows.Forms.TextBox()
        Me.txtCustID = New System.Windows.Forms.TextBox()
        Me.txtMarginPer = New System.Windows.Forms.TextBox()
        Me.txtTRN = New System.Windows.Forms.TextBox()
        Me.txtCommission = New System.Windows.Forms.TextBox()
        Me.txtSM_ID = New System.Windows.Forms.TextBox()
        Me.txtSubB1 = New System.Windows.Forms.TextBox()
        Me.txtSalesRatePerKG = New System.Windows.Forms.TextBox()
        Me.txtSubB2 = New System.Windows.Forms.TextBox()
        Me.txtExchangeRate = New System.Windows.Forms.TextBox()
        Me.lblUser = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.txtCC_ID = New System.Windows.Forms.TextBox()
        Me.txtOpenID = New System.Windows.Forms.TextBox()
        Me.txtMemberID = New System.Windows.Forms.TextBox()
        Me.txtTotalQty = New System.Windows.Forms.TextBox()
        Me.lblUserType = New System.Windows.Forms.Label()
        Me.txtHoldID = New System.Windows.Forms.TextBox()
        Me.txtMargin = New System.Windows.Forms.TextBox()
        Me.txtPurchaseRate = New System.Windows.Forms.TextBox()
        Me.btnAdd = New CButtonLib.CButton()
        Me.txtTaxType = New System.Windows.Forms.TextBox()
        Me.txtCurrencyCode = New System.Windows.Forms.TextBox()
        Me.txtInvID = New System.Windows.Forms.TextBox()
        Me.txtCompanyName = New System.Windows.Forms.TextBox()
        Me.txtDisplayPort = New System.Windows.Forms.TextBox()
        Me.txtProductID = New System.Windows.Forms.TextBox()
        Me.txtTotalAmount = New System.Windows.Forms.TextBox()
        Me.txtQty = New System.Windows.Forms.TextBox()
        Me.dtpInvoiceDate = New System.Windows.Forms.DateTimePicker()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtSalesRate = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txtProductName = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtProductCode = New System.Windows.Forms.TextBox()
        Me.txtDiscountPer = New System.Windows.Forms.TextBox()
        Me.txtVATAmount = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.lblUnit = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.txtDiscountAmount = New System.Windows.Forms.TextBox()
        Me.txtAmount = New System.Windows.Forms.TextBox()
        Me.txtVAT = New System.Windows.Forms.TextBox()
        Me.txtExpiryDate = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtMfgDate = New System.Windows.Forms.TextBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.lblInvoiceNo = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblUID = New System.Windows.Forms.Label()
        Me.lblDateTime = New System.Windows.Forms.Label()
        Me.txtBillNote = New System.Windows.Forms.RichTextBox()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnNewBill = New CButtonLib.CButton()
        Me.btnScanItems = New CButtonLib.CButton()
        Me.btnDeleteRow = New CButtonLib.CButton()
        Me.btnChangeQty = New CButtonLib.CButton()
        Me.btnChangeRate = New CButtonLib.CButton()
        Me.btnItemDiscount = New CButtonLib.CButton()
        Me.btnBillDiscount = New CButtonLib.CButton()
        Me.btnQList = New CButtonLib.CButton()
        Me.btnPrint = New CButtonLib.CButton()
        Me.btnBillNote = New CButtonLib.CButton()
        Me.cmbRateType = New System.Windows.Forms.ComboBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.pbI2 = New System.Windows.Forms.PictureBox()
        Me.pbI1 = New System.Windows.Forms.PictureBox()
        Me.pbDown = New System.Windows.Forms.PictureBox()
        Me.pbUp = New System.Windows.Forms.PictureBox()
        Me.flpItems_BV = New System.Windows.Forms.FlowLayoutPanel()
        Me.txtSubTotal = New System.Windows.Forms.TextBox()
        Me.flpItemsCategory = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.btnKeyboard = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Qty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SalesRate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DiscountPer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Discount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VATPer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VATAmt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalAmount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PurchaseRate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clMargin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1x = New System.Windows.Forms.Timer(Me.components)
        Label51 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label25 = New System.Windows.Forms.Label()
        Label17 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.pbI2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbI1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label51
        '
        Label51.AutoSize = True
        Label51.ForeColor = System.Drawing.Color.Black
        Label51.Location = New System.Drawing.Point(22, 62)
        Label51.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label51.Name = "Label51"
        Label51.Size = New System.Drawing.Size(61, 15)
        Label51.TabIndex = 319
        Label51.Text = "Discount :"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.ForeColor = System.Drawing.Color.Black
        Label6.Location = New System.Drawing.Point(234, 62)
        Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(34, 15)
        Label6.TabIndex = 312
        Label6.Text = "VAT :"
        '
        'Label25
        '
        Label25.AutoSize = True
        Label25.ForeColor = System.Drawing.Color.Black
        Label25.Location = New System.Drawing.Point(721, 63)
        Label25.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label25.Name = "Label25"
        Label25.Size = New System.Drawing.Size(86, 15)
        Label25.TabIndex = 326
        Label25.Text = "Total Amount :"
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.ForeColor = System.Drawing.Color.Black
        Label17.Location = New System.Drawing.Point(429, 64)
        Label17.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(92, 15)
        Label17.TabIndex = 337
        Label17.Text = "Additioanl VAT :"
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.fqty)
        Me.Panel1.Controls.Add(Me.btnCancelQuotation)
        Me.Panel1.Controls.Add(Me.txtRoundOff)
        Me.Panel1.Controls.Add(Me.Label27)
        Me.Panel1.Controls.Add(Me.btnUpdate)
        Me.Panel1.Controls.Add(Me.lblBillMode)
        Me.Panel1.Controls.Add(Me.txtCheckTax)
        Me.Panel1.Controls.Add(Me.txtAskPIN)
        Me.Panel1.Controls.Add(Me.txtPrefix)
        Me.Panel1.Controls.Add(Me.txtSuffix)
        Me.Panel1.Controls.Add(Me.btnSetSerialNo)
        Me.Panel1.Controls.Add(Me.txtOperatorName)
        Me.Panel1.Controls.Add(Me.btnSelectCustomer)
        Me.Panel1.Controls.Add(Me.txtNp)
        Me.Panel1.Controls.Add(Me.txtBarcode)
        Me.Panel1.Controls.Add(Me.txtCName)
        Me.Panel1.Controls.Add(Me.btnSave)
        Me.Panel1.Controls.Add(Me.lblGrandTotal)
        Me.Panel1.Controls.Add(Me.lblVAT)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.btnClose)
        Me.Panel1.Controls.Add(Me.txtMIS)
        Me.Panel1.Controls.Add(Me.txtCNN)
        Me.Panel1.Controls.Add(Me.btnC)
        Me.Panel1.Controls.Add(Me.txtEBDiscountAmount)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.txtQtyX)
        Me.Panel1.Controls.Add(Me.txtEBDiscountPer)
        Me.Panel1.Controls.Add(Me.txtUserType)
        Me.Panel1.Controls.Add(Me.txtCommissionPer)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.dtpInvoiceDate1)
        Me.Panel1.Controls.Add(Me.txtSalesmanID)
        Me.Panel1.Controls.Add(Me.PortNo)
        Me.Panel1.Controls.Add(Me.IpAddress)
        Me.Panel1.Controls.Add(Me.lblQty)
        Me.Panel1.Controls.Add(Me.txtColoredCustomerDisplay)
        Me.Panel1.Controls.Add(Me.lblItems)
        Me.Panel1.Controls.Add(Me.PT)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Controls.Add(Me.txtBillNote)
        Me.Panel1.Controls.Add(Me.TableLayoutPanel3)
        Me.Panel1.Controls.Add(Me.cmbRateType)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Me.RichTextBox1)
        Me.Panel1.Controls.Add(Me.pbI2)
        Me.Panel1.Controls.Add(Me.pbI1)
        Me.Panel1.Controls.Add(Me.pbDown)
        Me.Panel1.Controls.Add(Me.pbUp)
        Me.Panel1.Controls.Add(Me.flpItems_BV)
        Me.Panel1.Controls.Add(Me.txtSubTotal)
        Me.Panel1.Controls.Add(Me.flpItemsCategory)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.btnKeyboard)
        Me.Panel1.Controls.Add(Me.DataGridView1)
        Me.Panel1.Location = New System.Drawing.Point(7, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1003, 652)
        Me.Panel1.TabIndex = 2
        '
        'fqty
        '
        Me.fqty.Location = New System.Drawing.Point(519, 112)
        Me.fqty.Name = "fqty"
        Me.fqty.Size = New System.Drawing.Size(46, 20)
        Me.fqty.TabIndex = 507
        Me.fqty.Visible = False
        '
        'btnCancelQuotation
        '
        Me.btnCancelQuotation.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancelQuotation.BackColor = System.Drawing.Color.Transparent
        Me.btnCancelQuotation.Corners.All = CType(5, Short)
        Me.btnCancelQuotation.Corners.LowerLeft = CType(5, Short)
        Me.btnCancelQuotation.Corners.LowerRight = CType(5, Short)
        Me.btnCancelQuotation.Corners.UpperLeft = CType(5, Short)
        Me.btnCancelQuotation.Corners.UpperRight = CType(5, Short)
        Me.btnCancelQuotation.DesignerSelected = False
        Me.btnCancelQuotation.Enabled = False
        Me.btnCancelQuotation.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancelQuotation.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCancelQuotation.ImageIndex = 0
        Me.btnCancelQuotation.Location = New System.Drawing.Point(230, 563)
        Me.btnCancelQuotation.Name = "btnCancelQuotation"
        Me.btnCancelQuotation.Size = New System.Drawing.Size(124, 52)
        Me.btnCancelQuotation.TabIndex = 505
        Me.btnCancelQuotation.Text = "Cancel" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quotation"
        '
        'txtRoundOff
        '
        Me.txtRoundOff.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRoundOff.BackColor = System.Drawing.SystemColors.Info
        Me.txtRoundOff.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRoundOff.Location = New System.Drawing.Point(490, 584)
        Me.txtRoundOff.Name = "txtRoundOff"
        Me.txtRoundOff.Size = New System.Drawing.Size(96, 29)
        Me.txtRoundOff.TabIndex = 493
        Me.txtRoundOff.Text = "0.00"
        Me.txtRoundOff.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label27
        '
        Me.Label27.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label27.Location = New System.Drawing.Point(490, 562)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(96, 21)
        Me.Label27.TabIndex = 492
        Me.Label27.Text = "Round Off :"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnUpdate
        '
        Me.btnUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpdate.BackColor = System.Drawing.Color.Transparent
        Me.btnUpdate.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnUpdate.Corners.All = CType(5, Short)
        Me.btnUpdate.Corners.LowerLeft = CType(5, Short)
        Me.btnUpdate.Corners.LowerRight = CType(5, Short)
        Me.btnUpdate.Corners.UpperLeft = CType(5, Short)
        Me.btnUpdate.Corners.UpperRight = CType(5, Short)
        Me.btnUpdate.DesignerSelected = False
        Me.btnUpdate.Enabled = False
        Me.btnUpdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdate.Image = CType(resources.GetObject("btnUpdate.Image"), System.Drawing.Image)
        Me.btnUpdate.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnUpdate.ImageIndex = 0
        Me.btnUpdate.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnUpdate.Location = New System.Drawing.Point(360, 563)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(124, 52)
        Me.btnUpdate.TabIndex = 494
        Me.btnUpdate.Text = "Update " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- F12"
        Me.btnUpdate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBillMode
        '
        Me.lblBillMode.AutoSize = True
        Me.lblBillMode.Location = New System.Drawing.Point(469, 102)
        Me.lblBillMode.Name = "lblBillMode"
        Me.lblBillMode.Size = New System.Drawing.Size(39, 13)
        Me.lblBillMode.TabIndex = 504
        Me.lblBillMode.Text = "Label8"
        Me.lblBillMode.Visible = False
        '
        'txtCheckTax
        '
        Me.txtCheckTax.Location = New System.Drawing.Point(514, 101)
        Me.txtCheckTax.Name = "txtCheckTax"
        Me.txtCheckTax.Size = New System.Drawing.Size(65, 20)
        Me.txtCheckTax.TabIndex = 496
        Me.txtCheckTax.Visible = False
        '
        'txtAskPIN
        '
        Me.txtAskPIN.Location = New System.Drawing.Point(514, 98)
        Me.txtAskPIN.Name = "txtAskPIN"
        Me.txtAskPIN.Size = New System.Drawing.Size(51, 20)
        Me.txtAskPIN.TabIndex = 497
        Me.txtAskPIN.Visible = False
        '
        'txtPrefix
        '
        Me.txtPrefix.Location = New System.Drawing.Point(497, 103)
        Me.txtPrefix.Name = "txtPrefix"
        Me.txtPrefix.Size = New System.Drawing.Size(49, 20)
        Me.txtPrefix.TabIndex = 502
        Me.txtPrefix.Visible = False
        '
        'txtSuffix
        '
        Me.txtSuffix.Location = New System.Drawing.Point(497, 101)
        Me.txtSuffix.Name = "txtSuffix"
        Me.txtSuffix.Size = New System.Drawing.Size(56, 20)
        Me.txtSuffix.TabIndex = 503
        Me.txtSuffix.Visible = False
        '
        'btnSetSerialNo
        '
        Me.btnSetSerialNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSetSerialNo.BackColor = System.Drawing.Color.Transparent
        Me.btnSetSerialNo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSetSerialNo.Corners.All = CType(5, Short)
        Me.btnSetSerialNo.Corners.LowerLeft = CType(5, Short)
        Me.btnSetSerialNo.Corners.LowerRight = CType(5, Short)
        Me.btnSetSerialNo.Corners.UpperLeft = CType(5, Short)
        Me.btnSetSerialNo.Corners.UpperRight = CType(5, Short)
        Me.btnSetSerialNo.DesignerSelected = False
        Me.btnSetSerialNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSetSerialNo.ImageIndex = 0
        Me.btnSetSerialNo.Location = New System.Drawing.Point(910, 98)
        Me.btnSetSerialNo.Name = "btnSetSerialNo"
        Me.btnSetSerialNo.Size = New System.Drawing.Size(87, 45)
        Me.btnSetSerialNo.TabIndex = 500
        Me.btnSetSerialNo.Text = "Set SN"
        '
        'txtOperatorName
        '
        Me.txtOperatorName.Location = New System.Drawing.Point(500, 98)
        Me.txtOperatorName.Name = "txtOperatorName"
        Me.txtOperatorName.Size = New System.Drawing.Size(65, 20)
        Me.txtOperatorName.TabIndex = 484
        Me.txtOperatorName.Visible = False
        '
        'btnSelectCustomer
        '
        Me.btnSelectCustomer.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelectCustomer.BackColor = System.Drawing.Color.Transparent
        Me.btnSelectCustomer.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSelectCustomer.Corners.All = CType(5, Short)
        Me.btnSelectCustomer.Corners.LowerLeft = CType(5, Short)
        Me.btnSelectCustomer.Corners.LowerRight = CType(5, Short)
        Me.btnSelectCustomer.Corners.UpperLeft = CType(5, Short)
        Me.btnSelectCustomer.Corners.UpperRight = CType(5, Short)
        Me.btnSelectCustomer.DesignerSelected = False
        Me.btnSelectCustomer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSelectCustomer.ImageIndex = 0
        Me.btnSelectCustomer.Location = New System.Drawing.Point(803, 98)
        Me.btnSelectCustomer.Name = "btnSelectCustomer"
        Me.btnSelectCustomer.Size = New System.Drawing.Size(102, 45)
        Me.btnSelectCustomer.TabIndex = 494
        Me.btnSelectCustomer.Text = "Select " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Customer"
        '
        'txtNp
        '
        Me.txtNp.Location = New System.Drawing.Point(497, 98)
        Me.txtNp.Name = "txtNp"
        Me.txtNp.Size = New System.Drawing.Size(42, 20)
        Me.txtNp.TabIndex = 498
        Me.txtNp.Visible = False
        '
        'txtBarcode
        '
        Me.txtBarcode.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtBarcode.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBarcode.ForeColor = System.Drawing.Color.RoyalBlue
        Me.txtBarcode.Location = New System.Drawing.Point(592, 122)
        Me.txtBarcode.Name = "txtBarcode"
        Me.txtBarcode.Size = New System.Drawing.Size(205, 35)
        Me.txtBarcode.TabIndex = 493
        '
        'txtCName
        '
        Me.txtCName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCName.BackColor = System.Drawing.SystemColors.Control
        '
        '
        '
        Me.txtCName.CustomButton.Image = Nothing
        Me.txtCName.CustomButton.Location = New System.Drawing.Point(171, 1)
        Me.txtCName.CustomButton.Name = ""
        Me.txtCName.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.txtCName.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.txtCName.CustomButton.TabIndex = 1
        Me.txtCName.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.txtCName.CustomButton.UseSelectable = True
        Me.txtCName.CustomButton.Visible = False
        Me.txtCName.Enabled = False
        Me.txtCName.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.txtCName.Lines = New String(-1) {}
        Me.txtCName.Location = New System.Drawing.Point(803, 144)
        Me.txtCName.MaxLength = 32767
        Me.txtCName.Name = "txtCName"
        Me.txtCName.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtCName.PromptText = "Customer Name"
        Me.txtCName.ReadOnly = True
        Me.txtCName.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCName.SelectedText = ""
        Me.txtCName.SelectionLength = 0
        Me.txtCName.SelectionStart = 0
        Me.txtCName.ShortcutsEnabled = True
        Me.txtCName.ShowClearButton = True
        Me.txtCName.Size = New System.Drawing.Size(193, 23)
        Me.txtCName.TabIndex = 492
        Me.txtCName.UseSelectable = True
        Me.txtCName.WaterMark = "Customer Name"
        Me.txtCName.WaterMarkColor = System.Drawing.Color.RoyalBlue
        Me.txtCName.WaterMarkFont = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.BackColor = System.Drawing.Color.Transparent
        Me.btnSave.Corners.All = CType(5, Short)
        Me.btnSave.Corners.LowerLeft = CType(5, Short)
        Me.btnSave.Corners.LowerRight = CType(5, Short)
        Me.btnSave.Corners.UpperLeft = CType(5, Short)
        Me.btnSave.Corners.UpperRight = CType(5, Short)
        Me.btnSave.DesignerSelected = False
        Me.btnSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnSave.ImageIndex = 0
        Me.btnSave.Location = New System.Drawing.Point(851, 559)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(143, 53)
        Me.btnSave.TabIndex = 418
        Me.btnSave.Text = "Save + Print  -F2"
        '
        'lblGrandTotal
        '
        Me.lblGrandTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblGrandTotal.Font = New System.Drawing.Font("Segoe UI", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGrandTotal.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblGrandTotal.Location = New System.Drawing.Point(592, 559)
        Me.lblGrandTotal.Name = "lblGrandTotal"
        Me.lblGrandTotal.Size = New System.Drawing.Size(254, 54)
        Me.lblGrandTotal.TabIndex = 379
        Me.lblGrandTotal.Text = "Total"
        Me.lblGrandTotal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVAT
        '
        Me.lblVAT.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblVAT.AutoSize = True
        Me.lblVAT.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVAT.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblVAT.Location = New System.Drawing.Point(871, 531)
        Me.lblVAT.Name = "lblVAT"
        Me.lblVAT.Size = New System.Drawing.Size(69, 25)
        Me.lblVAT.TabIndex = 489
        Me.lblVAT.Text = "lblVAT"
        Me.lblVAT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label2.Location = New System.Drawing.Point(763, 531)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(105, 25)
        Me.Label2.TabIndex = 488
        Me.Label2.Text = "Total VAT :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.BackColor = System.Drawing.Color.Transparent
        Me.btnClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnClose.Corners.All = CType(5, Short)
        Me.btnClose.Corners.LowerLeft = CType(5, Short)
        Me.btnClose.Corners.LowerRight = CType(5, Short)
        Me.btnClose.Corners.UpperLeft = CType(5, Short)
        Me.btnClose.Corners.UpperRight = CType(5, Short)
        Me.btnClose.DesignerSelected = True
        Me.btnClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnClose.ImageIndex = 0
        Me.btnClose.Location = New System.Drawing.Point(929, 37)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(69, 55)
        Me.btnClose.TabIndex = 461
        Me.btnClose.Text = "Close"
        '
        'txtMIS
        '
        Me.txtMIS.Location = New System.Drawing.Point(521, 103)
        Me.txtMIS.Name = "txtMIS"
        Me.txtMIS.Size = New System.Drawing.Size(42, 20)
        Me.txtMIS.TabIndex = 482
        Me.txtMIS.Visible = False
        '
        'txtCNN
        '
        Me.txtCNN.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCNN.BackColor = System.Drawing.SystemColors.Control
        '
        '
        '
        Me.txtCNN.CustomButton.Image = Nothing
        Me.txtCNN.CustomButton.Location = New System.Drawing.Point(34, 1)
        Me.txtCNN.CustomButton.Name = ""
        Me.txtCNN.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.txtCNN.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.txtCNN.CustomButton.TabIndex = 1
        Me.txtCNN.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.txtCNN.CustomButton.UseSelectable = True
        Me.txtCNN.CustomButton.Visible = False
        Me.txtCNN.Enabled = False
        Me.txtCNN.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.txtCNN.Lines = New String(-1) {}
        Me.txtCNN.Location = New System.Drawing.Point(497, 104)
        Me.txtCNN.MaxLength = 32767
        Me.txtCNN.Name = "txtCNN"
        Me.txtCNN.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtCNN.PromptText = "Contact No."
        Me.txtCNN.ReadOnly = True
        Me.txtCNN.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCNN.SelectedText = ""
        Me.txtCNN.SelectionLength = 0
        Me.txtCNN.SelectionStart = 0
        Me.txtCNN.ShortcutsEnabled = True
        Me.txtCNN.ShowClearButton = True
        Me.txtCNN.Size = New System.Drawing.Size(56, 23)
        Me.txtCNN.TabIndex = 491
        Me.txtCNN.UseSelectable = True
        Me.txtCNN.Visible = False
        Me.txtCNN.WaterMark = "Contact No."
        Me.txtCNN.WaterMarkColor = System.Drawing.Color.RoyalBlue
        Me.txtCNN.WaterMarkFont = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'btnC
        '
        Me.btnC.BackColor = System.Drawing.Color.Transparent
        Me.btnC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnC.Corners.All = CType(5, Short)
        Me.btnC.Corners.LowerLeft = CType(5, Short)
        Me.btnC.Corners.LowerRight = CType(5, Short)
        Me.btnC.Corners.UpperLeft = CType(5, Short)
        Me.btnC.Corners.UpperRight = CType(5, Short)
        Me.btnC.DesignerSelected = False
        Me.btnC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnC.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnC.ImageIndex = 0
        Me.btnC.Location = New System.Drawing.Point(426, 121)
        Me.btnC.Name = "btnC"
        Me.btnC.Size = New System.Drawing.Size(75, 40)
        Me.btnC.TabIndex = 459
        Me.btnC.Text = "Clear"
        '
        'txtEBDiscountAmount
        '
        Me.txtEBDiscountAmount.BackColor = System.Drawing.SystemColors.Info
        Me.txtEBDiscountAmount.Enabled = False
        Me.txtEBDiscountAmount.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEBDiscountAmount.Location = New System.Drawing.Point(454, 169)
        Me.txtEBDiscountAmount.Name = "txtEBDiscountAmount"
        Me.txtEBDiscountAmount.ReadOnly = True
        Me.txtEBDiscountAmount.Size = New System.Drawing.Size(85, 33)
        Me.txtEBDiscountAmount.TabIndex = 378
        Me.txtEBDiscountAmount.Text = "0.00"
        Me.txtEBDiscountAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label12.Location = New System.Drawing.Point(297, 98)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(133, 25)
        Me.Label12.TabIndex = 382
        Me.Label12.Text = "Qty./Weight : "
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.Label13.Location = New System.Drawing.Point(424, 170)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(31, 30)
        Me.Label13.TabIndex = 377
        Me.Label13.Text = "%"
        '
        'txtQtyX
        '
        Me.txtQtyX.BackColor = System.Drawing.Color.PeachPuff
        Me.txtQtyX.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQtyX.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtQtyX.Location = New System.Drawing.Point(301, 126)
        Me.txtQtyX.Name = "txtQtyX"
        Me.txtQtyX.Size = New System.Drawing.Size(119, 35)
        Me.txtQtyX.TabIndex = 383
        Me.txtQtyX.Text = "1"
        Me.txtQtyX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtEBDiscountPer
        '
        Me.txtEBDiscountPer.BackColor = System.Drawing.Color.PapayaWhip
        Me.txtEBDiscountPer.Enabled = False
        Me.txtEBDiscountPer.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEBDiscountPer.Location = New System.Drawing.Point(342, 168)
        Me.txtEBDiscountPer.Name = "txtEBDiscountPer"
        Me.txtEBDiscountPer.ReadOnly = True
        Me.txtEBDiscountPer.Size = New System.Drawing.Size(78, 33)
        Me.txtEBDiscountPer.TabIndex = 375
        Me.txtEBDiscountPer.Text = "0.00"
        Me.txtEBDiscountPer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtUserType
        '
        Me.txtUserType.Location = New System.Drawing.Point(628, 132)
        Me.txtUserType.Name = "txtUserType"
        Me.txtUserType.Size = New System.Drawing.Size(73, 20)
        Me.txtUserType.TabIndex = 466
        Me.txtUserType.Visible = False
        '
        'txtCommissionPer
        '
        Me.txtCommissionPer.BackColor = System.Drawing.SystemColors.Control
        Me.txtCommissionPer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCommissionPer.Location = New System.Drawing.Point(632, 133)
        Me.txtCommissionPer.Name = "txtCommissionPer"
        Me.txtCommissionPer.ReadOnly = True
        Me.txtCommissionPer.Size = New System.Drawing.Size(37, 21)
        Me.txtCommissionPer.TabIndex = 463
        Me.txtCommissionPer.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label3.Location = New System.Drawing.Point(221, 173)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(115, 21)
        Me.Label3.TabIndex = 363
        Me.Label3.Text = "Bill Discount :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpInvoiceDate1
        '
        Me.dtpInvoiceDate1.CustomFormat = "dd/MM/yyyy"
        Me.dtpInvoiceDate1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpInvoiceDate1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpInvoiceDate1.Location = New System.Drawing.Point(628, 137)
        Me.dtpInvoiceDate1.Name = "dtpInvoiceDate1"
        Me.dtpInvoiceDate1.Size = New System.Drawing.Size(62, 26)
        Me.dtpInvoiceDate1.TabIndex = 13
        Me.dtpInvoiceDate1.Visible = False
        '
        'txtSalesmanID
        '
        Me.txtSalesmanID.Location = New System.Drawing.Point(592, 131)
        Me.txtSalesmanID.Name = "txtSalesmanID"
        Me.txtSalesmanID.ReadOnly = True
        Me.txtSalesmanID.Size = New System.Drawing.Size(77, 20)
        Me.txtSalesmanID.TabIndex = 458
        Me.txtSalesmanID.Visible = False
        '
        'PortNo
        '
        Me.PortNo.Location = New System.Drawing.Point(609, 146)
        Me.PortNo.Name = "PortNo"
        Me.PortNo.Size = New System.Drawing.Size(49, 20)
        Me.PortNo.TabIndex = 473
        Me.PortNo.Visible = False
        '
        'IpAddress
        '
        Me.IpAddress.Location = New System.Drawing.Point(581, 129)
        Me.IpAddress.Name = "IpAddress"
        Me.IpAddress.Size = New System.Drawing.Size(49, 20)
        Me.IpAddress.TabIndex = 472
        Me.IpAddress.Visible = False
        '
        'lblQty
        '
        Me.lblQty.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblQty.AutoSize = True
        Me.lblQty.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQty.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblQty.Location = New System.Drawing.Point(696, 531)
        Me.lblQty.Name = "lblQty"
        Me.lblQty.Size = New System.Drawing.Size(26, 25)
        Me.lblQty.TabIndex = 381
        Me.lblQty.Text = "Q"
        Me.lblQty.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtColoredCustomerDisplay
        '
        Me.txtColoredCustomerDisplay.Location = New System.Drawing.Point(575, 133)
        Me.txtColoredCustomerDisplay.Name = "txtColoredCustomerDisplay"
        Me.txtColoredCustomerDisplay.Size = New System.Drawing.Size(81, 20)
        Me.txtColoredCustomerDisplay.TabIndex = 475
        Me.txtColoredCustomerDisplay.Visible = False
        '
        'lblItems
        '
        Me.lblItems.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblItems.AutoSize = True
        Me.lblItems.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblItems.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblItems.Location = New System.Drawing.Point(610, 531)
        Me.lblItems.Name = "lblItems"
        Me.lblItems.Size = New System.Drawing.Size(18, 25)
        Me.lblItems.TabIndex = 380
        Me.lblItems.Text = "I"
        Me.lblItems.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PT
        '
        Me.PT.Location = New System.Drawing.Point(620, 139)
        Me.PT.Name = "PT"
        Me.PT.Size = New System.Drawing.Size(49, 20)
        Me.PT.TabIndex = 471
        Me.PT.Visible = False
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.RoyalBlue
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Controls.Add(Me.txtSalesRatePerKG)
        Me.Panel2.Controls.Add(Me.txtSubB2)
        Me.Panel2.Controls.Add(Me.txtExchangeRate)
        Me.Panel2.Controls.Add(Me.lblUser)
        Me.Panel2.Controls.Add(Me.GroupBox5)
        Me.Panel2.Controls.Add(Me.txtMfgDate)
        Me.Panel2.Location = New System.Drawing.Point(540, 143)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(46, 23)
        Me.Panel2.TabIndex = 0
        Me.Panel2.Visible = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.RoyalBlue
        Me.Panel3.Controls.Add(Me.txtCardProcessingFee)
        Me.Panel3.Controls.Add(Me.txtCustID)
        Me.Panel3.Controls.Add(Me.txtMarginPer)
        Me.Panel3.Controls.Add(Me.txtTRN)
        Me.Panel3.Controls.Add(Me.txtCommission)
        Me.Panel3.Controls.Add(Me.txtSM_ID)
        Me.Panel3.Controls.Add(Me.txtSubB1)
        Me.Panel3.Location = New System.Drawing.Point(276, 40)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(643, 114)
        Me.Panel3.TabIndex = 456
        '
        'txtCardProcessingFee
        '
        Me.txtCardProcessingFee.Location = New System.Drawing.Point(501, -8)
        Me.txtCardProcessingFee.Name = "txtCardProcessingFee"
        Me.txtCardProcessingFee.Size = New System.Drawing.Size(35, 20)
        Me.txtCardProcessingFee.TabIndex = 464
        Me.txtCardProcessingFee.Visible = False
        '
        'txtCustID
        '
        Me.txtCustID.Location = New System.Drawing.Point(494, 0)
        Me.txtCustID.Name = "txtCustID"
        Me.txtCustID.Size = New System.Drawing.Size(100, 20)
        Me.txtCustID.TabIndex = 463
        Me.txtCustID.Visible = False
        '
        'txtMarginPer
        '
        Me.txtMarginPer.Location = New System.Drawing.Point(504, 2)
        Me.txtMarginPer.Name = "txtMarginPer"
        Me.txtMarginPer.Size = New System.Drawing.Size(100, 20)
        Me.txtMarginPer.TabIndex = 465
        Me.txtMarginPer.Visible = False
        '
        'txtTRN
        '
        Me.txtTRN.Location = New System.Drawing.Point(513, -4)
        Me.txtTRN.Name = "txtTRN"
        Me.txtTRN.Size = New System.Drawing.Size(33, 20)
        Me.txtTRN.TabIndex = 460
        Me.txtTRN.Visible = False
        '
        'txtCommission
        '
        Me.txtCommission.BackColor = System.Drawing.SystemColors.Control
        Me.txtCommission.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCommission.Location = New System.Drawing.Point(509, -5)
        Me.txtCommission.Name = "txtCommission"
        Me.txtCommission.ReadOnly = True
        Me.txtCommission.Size = New System.Drawing.Size(70, 21)
        Me.txtCommission.TabIndex = 462
        Me.txtCommission.Visible = False
        '
        'txtSM_ID
        '
        Me.txtSM_ID.BackColor = System.Drawing.SystemColors.Control
        Me.txtSM_ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSM_ID.Location = New System.Drawing.Point(524, -10)
        Me.txtSM_ID.Name = "txtSM_ID"
        Me.txtSM_ID.ReadOnly = True
        Me.txtSM_ID.Size = New System.Drawing.Size(70, 21)
        Me.txtSM_ID.TabIndex = 461
        Me.txtSM_ID.Visible = False
        '
        'txtSubB1
        '
        Me.txtSubB1.Location = New System.Drawing.Point(524, -6)
        Me.txtSubB1.Name = "txtSubB1"
        Me.txtSubB1.Size = New System.Drawing.Size(35, 20)
        Me.txtSubB1.TabIndex = 458
        Me.txtSubB1.Visible = False
        '
        'txtSalesRatePerKG
        '
        Me.txtSalesRatePerKG.Location = New System.Drawing.Point(793, 16)
        Me.txtSalesRatePerKG.Name = "txtSalesRatePerKG"
        Me.txtSalesRatePerKG.Size = New System.Drawing.Size(35, 20)
        Me.txtSalesRatePerKG.TabIndex = 460
        Me.txtSalesRatePerKG.Visible = False
        '
        'txtSubB2
        '
        Me.txtSubB2.Location = New System.Drawing.Point(800, 9)
        Me.txtSubB2.Name = "txtSubB2"
        Me.txtSubB2.Size = New System.Drawing.Size(35, 20)
        Me.txtSubB2.TabIndex = 459
        Me.txtSubB2.Visible = False
        '
        'txtExchangeRate
        '
        Me.txtExchangeRate.BackColor = System.Drawing.SystemColors.Control
        Me.txtExchangeRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExchangeRate.Location = New System.Drawing.Point(658, 9)
        Me.txtExchangeRate.Name = "txtExchangeRate"
        Me.txtExchangeRate.ReadOnly = True
        Me.txtExchangeRate.Size = New System.Drawing.Size(70, 21)
        Me.txtExchangeRate.TabIndex = 2
        Me.txtExchangeRate.Text = "1"
        Me.txtExchangeRate.Visible = False
        '
        'lblUser
        '
        Me.lblUser.AutoSize = True
        Me.lblUser.Location = New System.Drawing.Point(758, 11)
        Me.lblUser.Name = "lblUser"
        Me.lblUser.Size = New System.Drawing.Size(29, 13)
        Me.lblUser.TabIndex = 313
        Me.lblUser.Text = "User"
        Me.lblUser.Visible = False
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox5.Controls.Add(Me.txtCC_ID)
        Me.GroupBox5.Controls.Add(Me.txtOpenID)
        Me.GroupBox5.Controls.Add(Me.txtMemberID)
        Me.GroupBox5.Controls.Add(Me.txtTotalQty)
        Me.GroupBox5.Controls.Add(Me.lblUserType)
        Me.GroupBox5.Controls.Add(Me.txtHoldID)
        Me.GroupBox5.Controls.Add(Me.txtMargin)
        Me.GroupBox5.Controls.Add(Me.txtPurchaseRate)
        Me.GroupBox5.Controls.Add(Me.btnAdd)
        Me.GroupBox5.Controls.Add(Me.txtTaxType)
        Me.GroupBox5.Controls.Add(Me.txtCurrencyCode)
        Me.GroupBox5.Controls.Add(Me.txtInvID)
        Me.GroupBox5.Controls.Add(Me.txtCompanyName)
        Me.GroupBox5.Controls.Add(Me.txtDisplayPort)
        Me.GroupBox5.Controls.Add(Me.txtProductID)
        Me.GroupBox5.Controls.Add(Me.txtTotalAmount)
        Me.GroupBox5.Controls.Add(Me.txtQty)
        Me.GroupBox5.Controls.Add(Me.dtpInvoiceDate)
        Me.GroupBox5.Controls.Add(Me.Label15)
        Me.GroupBox5.Controls.Add(Label17)
        Me.GroupBox5.Controls.Add(Me.Label14)
        Me.GroupBox5.Controls.Add(Me.txtSalesRate)
        Me.GroupBox5.Controls.Add(Me.Label7)
        Me.GroupBox5.Controls.Add(Label25)
        Me.GroupBox5.Controls.Add(Me.Label24)
        Me.GroupBox5.Controls.Add(Me.txtProductName)
        Me.GroupBox5.Controls.Add(Me.Label23)
        Me.GroupBox5.Controls.Add(Me.txtProductCode)
        Me.GroupBox5.Controls.Add(Me.txtDiscountPer)
        Me.GroupBox5.Controls.Add(Label51)
        Me.GroupBox5.Controls.Add(Me.txtVATAmount)
        Me.GroupBox5.Controls.Add(Me.Label58)
        Me.GroupBox5.Controls.Add(Me.lblUnit)
        Me.GroupBox5.Controls.Add(Me.Label21)
        Me.GroupBox5.Controls.Add(Me.Label56)
        Me.GroupBox5.Controls.Add(Me.txtDiscountAmount)
        Me.GroupBox5.Controls.Add(Me.txtAmount)
        Me.GroupBox5.Controls.Add(Me.txtVAT)
        Me.GroupBox5.Controls.Add(Me.txtExpiryDate)
        Me.GroupBox5.Controls.Add(Label6)
        Me.GroupBox5.Controls.Add(Me.Label11)
        Me.GroupBox5.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(900, 11)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(10, 10)
        Me.GroupBox5.TabIndex = 1
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Product Details"
        Me.GroupBox5.Visible = False
        '
        'txtCC_ID
        '
        Me.txtCC_ID.BackColor = System.Drawing.SystemColors.Control
        Me.txtCC_ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCC_ID.Location = New System.Drawing.Point(416, -4)
        Me.txtCC_ID.Name = "txtCC_ID"
        Me.txtCC_ID.ReadOnly = True
        Me.txtCC_ID.Size = New System.Drawing.Size(70, 21)
        Me.txtCC_ID.TabIndex = 323
        '
        'txtOpenID
        '
        Me.txtOpenID.BackColor = System.Drawing.SystemColors.Control
        Me.txtOpenID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOpenID.Location = New System.Drawing.Point(244, -6)
        Me.txtOpenID.Name = "txtOpenID"
        Me.txtOpenID.ReadOnly = True
        Me.txtOpenID.Size = New System.Drawing.Size(70, 21)
        Me.txtOpenID.TabIndex = 320
        Me.txtOpenID.Visible = False
        '
        'txtMemberID
        '
        Me.txtMemberID.BackColor = System.Drawing.SystemColors.Control
        Me.txtMemberID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMemberID.Location = New System.Drawing.Point(413, -7)
        Me.txtMemberID.Name = "txtMemberID"
        Me.txtMemberID.ReadOnly = True
        Me.txtMemberID.Size = New System.Drawing.Size(70, 21)
        Me.txtMemberID.TabIndex = 323
        Me.txtMemberID.Visible = False
        '
        'txtTotalQty
        '
        Me.txtTotalQty.BackColor = System.Drawing.SystemColors.Control
        Me.txtTotalQty.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalQty.Location = New System.Drawing.Point(160, -4)
        Me.txtTotalQty.Name = "txtTotalQty"
        Me.txtTotalQty.ReadOnly = True
        Me.txtTotalQty.Size = New System.Drawing.Size(70, 21)
        Me.txtTotalQty.TabIndex = 321
        Me.txtTotalQty.Visible = False
        '
        'lblUserType
        '
        Me.lblUserType.AutoSize = True
        Me.lblUserType.Location = New System.Drawing.Point(157, 2)
        Me.lblUserType.Name = "lblUserType"
        Me.lblUserType.Size = New System.Drawing.Size(58, 15)
        Me.lblUserType.TabIndex = 315
        Me.lblUserType.Text = "User Type"
        Me.lblUserType.Visible = False
        '
        'txtHoldID
        '
        Me.txtHoldID.BackColor = System.Drawing.SystemColors.Control
        Me.txtHoldID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHoldID.Location = New System.Drawing.Point(196, 0)
        Me.txtHoldID.Name = "txtHoldID"
        Me.txtHoldID.ReadOnly = True
        Me.txtHoldID.Size = New System.Drawing.Size(46, 21)
        Me.txtHoldID.TabIndex = 323
        Me.txtHoldID.Visible = False
        '
        'txtMargin
        '
        Me.txtMargin.BackColor = System.Drawing.SystemColors.Control
        Me.txtMargin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMargin.Location = New System.Drawing.Point(519, -7)
        Me.txtMargin.Name = "txtMargin"
        Me.txtMargin.ReadOnly = True
        Me.txtMargin.Size = New System.Drawing.Size(110, 21)
        Me.txtMargin.TabIndex = 325
        Me.txtMargin.Visible = False
        '
        'txtPurchaseRate
        '
        Me.txtPurchaseRate.BackColor = System.Drawing.SystemColors.Control
        Me.txtPurchaseRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPurchaseRate.Location = New System.Drawing.Point(201, -6)
        Me.txtPurchaseRate.Name = "txtPurchaseRate"
        Me.txtPurchaseRate.ReadOnly = True
        Me.txtPurchaseRate.Size = New System.Drawing.Size(46, 21)
        Me.txtPurchaseRate.TabIndex = 324
        Me.txtPurchaseRate.Visible = False
        '
        'btnAdd
        '
        Me.btnAdd.BackColor = System.Drawing.Color.MidnightBlue
        Me.btnAdd.DesignerSelected = False
        Me.btnAdd.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAdd.ImageIndex = 0
        Me.btnAdd.Location = New System.Drawing.Point(555, -16)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(63, 38)
        Me.btnAdd.TabIndex = 13
        Me.btnAdd.Text = "&Add"
        Me.btnAdd.Visible = False
        '
        'txtTaxType
        '
        Me.txtTaxType.BackColor = System.Drawing.Color.White
        Me.txtTaxType.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTaxType.Location = New System.Drawing.Point(415, -9)
        Me.txtTaxType.Name = "txtTaxType"
        Me.txtTaxType.Size = New System.Drawing.Size(71, 21)
        Me.txtTaxType.TabIndex = 339
        Me.txtTaxType.Visible = False
        '
        'txtCurrencyCode
        '
        Me.txtCurrencyCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCurrencyCode.Location = New System.Drawing.Point(253, -9)
        Me.txtCurrencyCode.Name = "txtCurrencyCode"
        Me.txtCurrencyCode.ReadOnly = True
        Me.txtCurrencyCode.Size = New System.Drawing.Size(33, 24)
        Me.txtCurrencyCode.TabIndex = 5
        Me.txtCurrencyCode.Visible = False
        '
        'txtInvID
        '
        Me.txtInvID.BackColor = System.Drawing.SystemColors.Control
        Me.txtInvID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInvID.Location = New System.Drawing.Point(184, -7)
        Me.txtInvID.Name = "txtInvID"
        Me.txtInvID.ReadOnly = True
        Me.txtInvID.Size = New System.Drawing.Size(70, 21)
        Me.txtInvID.TabIndex = 12
        Me.txtInvID.Visible = False
        '
        'txtCompanyName
        '
        Me.txtCompanyName.Location = New System.Drawing.Point(216, -4)
        Me.txtCompanyName.Name = "txtCompanyName"
        Me.txtCompanyName.Size = New System.Drawing.Size(70, 23)
        Me.txtCompanyName.TabIndex = 438
        Me.txtCompanyName.Visible = False
        '
        'txtDisplayPort
        '
        Me.txtDisplayPort.Location = New System.Drawing.Point(205, -4)
        Me.txtDisplayPort.Name = "txtDisplayPort"
        Me.txtDisplayPort.Size = New System.Drawing.Size(70, 23)
        Me.txtDisplayPort.TabIndex = 437
        Me.txtDisplayPort.Visible = False
        '
        'txtProductID
        '
        Me.txtProductID.BackColor = System.Drawing.SystemColors.Control
        Me.txtProductID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProductID.Location = New System.Drawing.Point(184, 2)
        Me.txtProductID.Name = "txtProductID"
        Me.txtProductID.ReadOnly = True
        Me.txtProductID.Size = New System.Drawing.Size(46, 21)
        Me.txtProductID.TabIndex = 316
        Me.txtProductID.Visible = False
        '
        'txtTotalAmount
        '
        Me.txtTotalAmount.Location = New System.Drawing.Point(283, -3)
        Me.txtTotalAmount.Name = "txtTotalAmount"
        Me.txtTotalAmount.ReadOnly = True
        Me.txtTotalAmount.Size = New System.Drawing.Size(105, 23)
        Me.txtTotalAmount.TabIndex = 12
        Me.txtTotalAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTotalAmount.Visible = False
        '
        'txtQty
        '
        Me.txtQty.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQty.Location = New System.Drawing.Point(257, -9)
        Me.txtQty.Name = "txtQty"
        Me.txtQty.Size = New System.Drawing.Size(76, 23)
        Me.txtQty.TabIndex = 4
        Me.txtQty.Text = "1"
        Me.txtQty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtQty.Visible = False
        '
        'dtpInvoiceDate
        '
        Me.dtpInvoiceDate.CustomFormat = "dd/MM/yyyy"
        Me.dtpInvoiceDate.Enabled = False
        Me.dtpInvoiceDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpInvoiceDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpInvoiceDate.Location = New System.Drawing.Point(296, -9)
        Me.dtpInvoiceDate.Name = "dtpInvoiceDate"
        Me.dtpInvoiceDate.Size = New System.Drawing.Size(113, 24)
        Me.dtpInvoiceDate.TabIndex = 2
        Me.dtpInvoiceDate.Visible = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(521, 81)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(20, 16)
        Me.Label15.TabIndex = 338
        Me.Label15.Text = "%"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(667, 19)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(66, 15)
        Me.Label14.TabIndex = 334
        Me.Label14.Text = "Sales Rate :"
        '
        'txtSalesRate
        '
        Me.txtSalesRate.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSalesRate.Location = New System.Drawing.Point(670, 37)
        Me.txtSalesRate.Name = "txtSalesRate"
        Me.txtSalesRate.ReadOnly = True
        Me.txtSalesRate.Size = New System.Drawing.Size(99, 23)
        Me.txtSalesRate.TabIndex = 5
        Me.txtSalesRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(458, 19)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(65, 15)
        Me.Label7.TabIndex = 332
        Me.Label7.Text = "Batch No. :"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(632, 63)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(59, 15)
        Me.Label24.TabIndex = 324
        Me.Label24.Text = "Quantity :"
        '
        'txtProductName
        '
        Me.txtProductName.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProductName.Location = New System.Drawing.Point(114, 37)
        Me.txtProductName.Name = "txtProductName"
        Me.txtProductName.ReadOnly = True
        Me.txtProductName.Size = New System.Drawing.Size(206, 23)
        Me.txtProductName.TabIndex = 1
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(111, 20)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(90, 15)
        Me.Label23.TabIndex = 321
        Me.Label23.Text = "Product Name :"
        '
        'txtProductCode
        '
        Me.txtProductCode.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProductCode.Location = New System.Drawing.Point(24, 37)
        Me.txtProductCode.Name = "txtProductCode"
        Me.txtProductCode.ReadOnly = True
        Me.txtProductCode.Size = New System.Drawing.Size(84, 23)
        Me.txtProductCode.TabIndex = 0
        '
        'txtDiscountPer
        '
        Me.txtDiscountPer.Location = New System.Drawing.Point(25, 79)
        Me.txtDiscountPer.Name = "txtDiscountPer"
        Me.txtDiscountPer.ReadOnly = True
        Me.txtDiscountPer.Size = New System.Drawing.Size(84, 23)
        Me.txtDiscountPer.TabIndex = 6
        Me.txtDiscountPer.Text = "0.00"
        Me.txtDiscountPer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtVATAmount
        '
        Me.txtVATAmount.Location = New System.Drawing.Point(342, 79)
        Me.txtVATAmount.Name = "txtVATAmount"
        Me.txtVATAmount.ReadOnly = True
        Me.txtVATAmount.Size = New System.Drawing.Size(84, 23)
        Me.txtVATAmount.TabIndex = 9
        Me.txtVATAmount.Text = "0.00"
        Me.txtVATAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(318, 81)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(20, 16)
        Me.Label58.TabIndex = 317
        Me.Label58.Text = "%"
        '
        'lblUnit
        '
        Me.lblUnit.AutoSize = True
        Me.lblUnit.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnit.Location = New System.Drawing.Point(689, 83)
        Me.lblUnit.Name = "lblUnit"
        Me.lblUnit.Size = New System.Drawing.Size(29, 15)
        Me.lblUnit.TabIndex = 96
        Me.lblUnit.Text = "Unit"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(562, 20)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(38, 15)
        Me.Label21.TabIndex = 87
        Me.Label21.Text = "MRP :"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(113, 80)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(20, 16)
        Me.Label56.TabIndex = 316
        Me.Label56.Text = "%"
        '
        'txtDiscountAmount
        '
        Me.txtDiscountAmount.Location = New System.Drawing.Point(137, 80)
        Me.txtDiscountAmount.Name = "txtDiscountAmount"
        Me.txtDiscountAmount.ReadOnly = True
        Me.txtDiscountAmount.Size = New System.Drawing.Size(84, 23)
        Me.txtDiscountAmount.TabIndex = 7
        Me.txtDiscountAmount.Text = "0.00"
        Me.txtDiscountAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAmount
        '
        Me.txtAmount.Location = New System.Drawing.Point(637, -7)
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.ReadOnly = True
        Me.txtAmount.Size = New System.Drawing.Size(44, 23)
        Me.txtAmount.TabIndex = 5
        Me.txtAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmount.Visible = False
        '
        'txtVAT
        '
        Me.txtVAT.Location = New System.Drawing.Point(229, 80)
        Me.txtVAT.Name = "txtVAT"
        Me.txtVAT.ReadOnly = True
        Me.txtVAT.Size = New System.Drawing.Size(84, 23)
        Me.txtVAT.TabIndex = 8
        Me.txtVAT.Text = "0.00"
        Me.txtVAT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtExpiryDate
        '
        Me.txtExpiryDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExpiryDate.Location = New System.Drawing.Point(311, -5)
        Me.txtExpiryDate.Name = "txtExpiryDate"
        Me.txtExpiryDate.ReadOnly = True
        Me.txtExpiryDate.Size = New System.Drawing.Size(23, 20)
        Me.txtExpiryDate.TabIndex = 4
        Me.txtExpiryDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtExpiryDate.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(22, 21)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(85, 15)
        Me.Label11.TabIndex = 95
        Me.Label11.Text = "Product Code :"
        '
        'txtMfgDate
        '
        Me.txtMfgDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMfgDate.Location = New System.Drawing.Point(800, 2)
        Me.txtMfgDate.Name = "txtMfgDate"
        Me.txtMfgDate.ReadOnly = True
        Me.txtMfgDate.Size = New System.Drawing.Size(44, 20)
        Me.txtMfgDate.TabIndex = 2
        Me.txtMfgDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtMfgDate.Visible = False
        '
        'Panel4
        '
        Me.Panel4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel4.BackColor = System.Drawing.Color.RoyalBlue
        Me.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel4.Controls.Add(Me.lblInvoiceNo)
        Me.Panel4.Controls.Add(Me.Label26)
        Me.Panel4.Controls.Add(Me.Label1)
        Me.Panel4.Controls.Add(Me.Label5)
        Me.Panel4.Controls.Add(Me.lblUID)
        Me.Panel4.Controls.Add(Me.lblDateTime)
        Me.Panel4.Location = New System.Drawing.Point(4, 618)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(992, 29)
        Me.Panel4.TabIndex = 478
        '
        'lblInvoiceNo
        '
        Me.lblInvoiceNo.AutoSize = True
        Me.lblInvoiceNo.BackColor = System.Drawing.Color.Transparent
        Me.lblInvoiceNo.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInvoiceNo.ForeColor = System.Drawing.Color.White
        Me.lblInvoiceNo.Location = New System.Drawing.Point(184, 5)
        Me.lblInvoiceNo.Name = "lblInvoiceNo"
        Me.lblInvoiceNo.Size = New System.Drawing.Size(86, 17)
        Me.lblInvoiceNo.TabIndex = 479
        Me.lblInvoiceNo.Text = "lblInvoiceNo"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.Location = New System.Drawing.Point(123, 5)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(55, 17)
        Me.Label26.TabIndex = 479
        Me.Label26.Text = "Q. No. :"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(3, 2)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 21)
        Me.Label1.TabIndex = 319
        Me.Label1.Text = "Quotation"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(308, 5)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(61, 17)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "User ID :"
        '
        'lblUID
        '
        Me.lblUID.AutoSize = True
        Me.lblUID.BackColor = System.Drawing.Color.Transparent
        Me.lblUID.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUID.ForeColor = System.Drawing.Color.White
        Me.lblUID.Location = New System.Drawing.Point(375, 5)
        Me.lblUID.Name = "lblUID"
        Me.lblUID.Size = New System.Drawing.Size(31, 17)
        Me.lblUID.TabIndex = 469
        Me.lblUID.Text = "UID"
        '
        'lblDateTime
        '
        Me.lblDateTime.AutoSize = True
        Me.lblDateTime.BackColor = System.Drawing.Color.Transparent
        Me.lblDateTime.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDateTime.ForeColor = System.Drawing.Color.White
        Me.lblDateTime.Location = New System.Drawing.Point(507, 5)
        Me.lblDateTime.Name = "lblDateTime"
        Me.lblDateTime.Size = New System.Drawing.Size(84, 17)
        Me.lblDateTime.TabIndex = 319
        Me.lblDateTime.Text = "lblDateTime"
        Me.lblDateTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDateTime.Visible = False
        '
        'txtBillNote
        '
        Me.txtBillNote.Location = New System.Drawing.Point(514, 133)
        Me.txtBillNote.Name = "txtBillNote"
        Me.txtBillNote.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.txtBillNote.Size = New System.Drawing.Size(32, 24)
        Me.txtBillNote.TabIndex = 476
        Me.txtBillNote.Text = ""
        Me.txtBillNote.Visible = False
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel3.ColumnCount = 10
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.999999!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.999999!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.999999!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.999999!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.999999!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.999999!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.999999!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.999999!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.999999!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.999999!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.btnNewBill, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.btnScanItems, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.btnDeleteRow, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.btnChangeQty, 3, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.btnChangeRate, 4, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.btnItemDiscount, 5, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.btnBillDiscount, 6, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.btnQList, 8, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.btnPrint, 9, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.btnBillNote, 7, 0)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(920, 92)
        Me.TableLayoutPanel3.TabIndex = 477
        '
        'btnNewBill
        '
        Me.btnNewBill.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNewBill.BackColor = System.Drawing.Color.Transparent
        Me.btnNewBill.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnNewBill.Corners.All = CType(5, Short)
        Me.btnNewBill.Corners.LowerLeft = CType(5, Short)
        Me.btnNewBill.Corners.LowerRight = CType(5, Short)
        Me.btnNewBill.Corners.UpperLeft = CType(5, Short)
        Me.btnNewBill.Corners.UpperRight = CType(5, Short)
        Me.btnNewBill.DesignerSelected = False
        Me.btnNewBill.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNewBill.Image = CType(resources.GetObject("btnNewBill.Image"), System.Drawing.Image)
        Me.btnNewBill.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnNewBill.ImageIndex = 0
        Me.btnNewBill.ImageSize = New System.Drawing.Size(40, 40)
        Me.btnNewBill.Location = New System.Drawing.Point(3, 3)
        Me.btnNewBill.Name = "btnNewBill"
        Me.btnNewBill.Size = New System.Drawing.Size(85, 86)
        Me.btnNewBill.TabIndex = 417
        Me.btnNewBill.Text = "New Quot." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-F1"
        Me.btnNewBill.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'btnScanItems
        '
        Me.btnScanItems.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnScanItems.BackColor = System.Drawing.Color.Transparent
        Me.btnScanItems.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnScanItems.Corners.All = CType(5, Short)
        Me.btnScanItems.Corners.LowerLeft = CType(5, Short)
        Me.btnScanItems.Corners.LowerRight = CType(5, Short)
        Me.btnScanItems.Corners.UpperLeft = CType(5, Short)
        Me.btnScanItems.Corners.UpperRight = CType(5, Short)
        Me.btnScanItems.DesignerSelected = False
        Me.btnScanItems.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnScanItems.Image = CType(resources.GetObject("btnScanItems.Image"), System.Drawing.Image)
        Me.btnScanItems.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnScanItems.ImageIndex = 0
        Me.btnScanItems.ImageSize = New System.Drawing.Size(40, 40)
        Me.btnScanItems.Location = New System.Drawing.Point(94, 3)
        Me.btnScanItems.Name = "btnScanItems"
        Me.btnScanItems.Size = New System.Drawing.Size(85, 86)
        Me.btnScanItems.TabIndex = 427
        Me.btnScanItems.Text = "Scan Items" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-F3"
        Me.btnScanItems.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'btnDeleteRow
        '
        Me.btnDeleteRow.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDeleteRow.BackColor = System.Drawing.Color.Transparent
        Me.btnDeleteRow.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnDeleteRow.Corners.All = CType(5, Short)
        Me.btnDeleteRow.Corners.LowerLeft = CType(5, Short)
        Me.btnDeleteRow.Corners.LowerRight = CType(5, Short)
        Me.btnDeleteRow.Corners.UpperLeft = CType(5, Short)
        Me.btnDeleteRow.Corners.UpperRight = CType(5, Short)
        Me.btnDeleteRow.DesignerSelected = False
        Me.btnDeleteRow.Enabled = False
        Me.btnDeleteRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDeleteRow.Image = CType(resources.GetObject("btnDeleteRow.Image"), System.Drawing.Image)
        Me.btnDeleteRow.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDeleteRow.ImageIndex = 0
        Me.btnDeleteRow.ImageSize = New System.Drawing.Size(40, 40)
        Me.btnDeleteRow.Location = New System.Drawing.Point(185, 3)
        Me.btnDeleteRow.Name = "btnDeleteRow"
        Me.btnDeleteRow.Size = New System.Drawing.Size(85, 86)
        Me.btnDeleteRow.TabIndex = 426
        Me.btnDeleteRow.Text = "Delete Row" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-F4"
        Me.btnDeleteRow.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'btnChangeQty
        '
        Me.btnChangeQty.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnChangeQty.BackColor = System.Drawing.Color.Transparent
        Me.btnChangeQty.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnChangeQty.Corners.All = CType(5, Short)
        Me.btnChangeQty.Corners.LowerLeft = CType(5, Short)
        Me.btnChangeQty.Corners.LowerRight = CType(5, Short)
        Me.btnChangeQty.Corners.UpperLeft = CType(5, Short)
        Me.btnChangeQty.Corners.UpperRight = CType(5, Short)
        Me.btnChangeQty.DesignerSelected = False
        Me.btnChangeQty.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChangeQty.Image = CType(resources.GetObject("btnChangeQty.Image"), System.Drawing.Image)
        Me.btnChangeQty.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnChangeQty.ImageIndex = 0
        Me.btnChangeQty.ImageSize = New System.Drawing.Size(40, 40)
        Me.btnChangeQty.Location = New System.Drawing.Point(276, 3)
        Me.btnChangeQty.Name = "btnChangeQty"
        Me.btnChangeQty.Size = New System.Drawing.Size(85, 86)
        Me.btnChangeQty.TabIndex = 421
        Me.btnChangeQty.Text = "Change Qty." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-F5"
        Me.btnChangeQty.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'btnChangeRate
        '
        Me.btnChangeRate.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnChangeRate.BackColor = System.Drawing.Color.Transparent
        Me.btnChangeRate.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnChangeRate.Corners.All = CType(5, Short)
        Me.btnChangeRate.Corners.LowerLeft = CType(5, Short)
        Me.btnChangeRate.Corners.LowerRight = CType(5, Short)
        Me.btnChangeRate.Corners.UpperLeft = CType(5, Short)
        Me.btnChangeRate.Corners.UpperRight = CType(5, Short)
        Me.btnChangeRate.DesignerSelected = False
        Me.btnChangeRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChangeRate.Image = CType(resources.GetObject("btnChangeRate.Image"), System.Drawing.Image)
        Me.btnChangeRate.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnChangeRate.ImageIndex = 0
        Me.btnChangeRate.ImageSize = New System.Drawing.Size(40, 40)
        Me.btnChangeRate.Location = New System.Drawing.Point(367, 3)
        Me.btnChangeRate.Name = "btnChangeRate"
        Me.btnChangeRate.Size = New System.Drawing.Size(85, 86)
        Me.btnChangeRate.TabIndex = 433
        Me.btnChangeRate.Text = "Change Rate" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-F6"
        Me.btnChangeRate.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'btnItemDiscount
        '
        Me.btnItemDiscount.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnItemDiscount.BackColor = System.Drawing.Color.Transparent
        Me.btnItemDiscount.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnItemDiscount.Corners.All = CType(5, Short)
        Me.btnItemDiscount.Corners.LowerLeft = CType(5, Short)
        Me.btnItemDiscount.Corners.LowerRight = CType(5, Short)
        Me.btnItemDiscount.Corners.UpperLeft = CType(5, Short)
        Me.btnItemDiscount.Corners.UpperRight = CType(5, Short)
        Me.btnItemDiscount.DesignerSelected = False
        Me.btnItemDiscount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnItemDiscount.Image = CType(resources.GetObject("btnItemDiscount.Image"), System.Drawing.Image)
        Me.btnItemDiscount.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnItemDiscount.ImageIndex = 0
        Me.btnItemDiscount.ImageSize = New System.Drawing.Size(40, 40)
        Me.btnItemDiscount.Location = New System.Drawing.Point(458, 3)
        Me.btnItemDiscount.Name = "btnItemDiscount"
        Me.btnItemDiscount.Size = New System.Drawing.Size(85, 86)
        Me.btnItemDiscount.TabIndex = 476
        Me.btnItemDiscount.Text = "Item Disc." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-F7"
        Me.btnItemDiscount.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'btnBillDiscount
        '
        Me.btnBillDiscount.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBillDiscount.BackColor = System.Drawing.Color.Transparent
        Me.btnBillDiscount.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnBillDiscount.Corners.All = CType(5, Short)
        Me.btnBillDiscount.Corners.LowerLeft = CType(5, Short)
        Me.btnBillDiscount.Corners.LowerRight = CType(5, Short)
        Me.btnBillDiscount.Corners.UpperLeft = CType(5, Short)
        Me.btnBillDiscount.Corners.UpperRight = CType(5, Short)
        Me.btnBillDiscount.DesignerSelected = False
        Me.btnBillDiscount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBillDiscount.Image = CType(resources.GetObject("btnBillDiscount.Image"), System.Drawing.Image)
        Me.btnBillDiscount.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnBillDiscount.ImageIndex = 0
        Me.btnBillDiscount.ImageSize = New System.Drawing.Size(40, 40)
        Me.btnBillDiscount.Location = New System.Drawing.Point(549, 3)
        Me.btnBillDiscount.Name = "btnBillDiscount"
        Me.btnBillDiscount.Size = New System.Drawing.Size(85, 86)
        Me.btnBillDiscount.TabIndex = 431
        Me.btnBillDiscount.Text = "Bill Discount" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-F8"
        Me.btnBillDiscount.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'btnQList
        '
        Me.btnQList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnQList.BackColor = System.Drawing.Color.Transparent
        Me.btnQList.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnQList.Corners.All = CType(5, Short)
        Me.btnQList.Corners.LowerLeft = CType(5, Short)
        Me.btnQList.Corners.LowerRight = CType(5, Short)
        Me.btnQList.Corners.UpperLeft = CType(5, Short)
        Me.btnQList.Corners.UpperRight = CType(5, Short)
        Me.btnQList.DesignerSelected = False
        Me.btnQList.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnQList.Image = CType(resources.GetObject("btnQList.Image"), System.Drawing.Image)
        Me.btnQList.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnQList.ImageIndex = 0
        Me.btnQList.ImageSize = New System.Drawing.Size(40, 40)
        Me.btnQList.Location = New System.Drawing.Point(731, 3)
        Me.btnQList.Name = "btnQList"
        Me.btnQList.Size = New System.Drawing.Size(85, 86)
        Me.btnQList.TabIndex = 464
        Me.btnQList.Text = "Quotations List" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-F10"
        Me.btnQList.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.BackColor = System.Drawing.Color.Transparent
        Me.btnPrint.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnPrint.Corners.All = CType(5, Short)
        Me.btnPrint.Corners.LowerLeft = CType(5, Short)
        Me.btnPrint.Corners.LowerRight = CType(5, Short)
        Me.btnPrint.Corners.UpperLeft = CType(5, Short)
        Me.btnPrint.Corners.UpperRight = CType(5, Short)
        Me.btnPrint.DesignerSelected = False
        Me.btnPrint.Enabled = False
        Me.btnPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.Image = CType(resources.GetObject("btnPrint.Image"), System.Drawing.Image)
        Me.btnPrint.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnPrint.ImageIndex = 0
        Me.btnPrint.ImageSize = New System.Drawing.Size(40, 40)
        Me.btnPrint.Location = New System.Drawing.Point(822, 3)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(95, 86)
        Me.btnPrint.TabIndex = 439
        Me.btnPrint.Text = "Reprint" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-F11"
        Me.btnPrint.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'btnBillNote
        '
        Me.btnBillNote.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBillNote.BackColor = System.Drawing.Color.Transparent
        Me.btnBillNote.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnBillNote.Corners.All = CType(5, Short)
        Me.btnBillNote.Corners.LowerLeft = CType(5, Short)
        Me.btnBillNote.Corners.LowerRight = CType(5, Short)
        Me.btnBillNote.Corners.UpperLeft = CType(5, Short)
        Me.btnBillNote.Corners.UpperRight = CType(5, Short)
        Me.btnBillNote.DesignerSelected = False
        Me.btnBillNote.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBillNote.Image = CType(resources.GetObject("btnBillNote.Image"), System.Drawing.Image)
        Me.btnBillNote.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnBillNote.ImageIndex = 0
        Me.btnBillNote.ImageSize = New System.Drawing.Size(40, 40)
        Me.btnBillNote.Location = New System.Drawing.Point(640, 3)
        Me.btnBillNote.Name = "btnBillNote"
        Me.btnBillNote.Size = New System.Drawing.Size(85, 86)
        Me.btnBillNote.TabIndex = 476
        Me.btnBillNote.Text = "Notes" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-F9"
        Me.btnBillNote.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'cmbRateType
        '
        Me.cmbRateType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRateType.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbRateType.ForeColor = System.Drawing.Color.RoyalBlue
        Me.cmbRateType.FormattingEnabled = True
        Me.cmbRateType.Items.AddRange(New Object() {"Retail", "Wholesale", "Rate 1", "Rate 2", "Rate 3", "Rate 4"})
        Me.cmbRateType.Location = New System.Drawing.Point(156, 126)
        Me.cmbRateType.Name = "cmbRateType"
        Me.cmbRateType.Size = New System.Drawing.Size(132, 33)
        Me.cmbRateType.TabIndex = 475
        '
        'Label18
        '
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label18.Location = New System.Drawing.Point(661, 531)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(41, 25)
        Me.Label18.TabIndex = 361
        Me.Label18.Text = "Q : "
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label10.Location = New System.Drawing.Point(587, 531)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(28, 25)
        Me.Label10.TabIndex = 362
        Me.Label10.Text = "I :"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label20.Location = New System.Drawing.Point(151, 98)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(108, 25)
        Me.Label20.TabIndex = 474
        Me.Label20.Text = "Rate Type :"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(523, 138)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.RichTextBox1.Size = New System.Drawing.Size(25, 18)
        Me.RichTextBox1.TabIndex = 464
        Me.RichTextBox1.Text = ""
        Me.RichTextBox1.Visible = False
        '
        'pbI2
        '
        Me.pbI2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pbI2.Image = CType(resources.GetObject("pbI2.Image"), System.Drawing.Image)
        Me.pbI2.Location = New System.Drawing.Point(156, 565)
        Me.pbI2.Name = "pbI2"
        Me.pbI2.Size = New System.Drawing.Size(50, 50)
        Me.pbI2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbI2.TabIndex = 473
        Me.pbI2.TabStop = False
        '
        'pbI1
        '
        Me.pbI1.Image = CType(resources.GetObject("pbI1.Image"), System.Drawing.Image)
        Me.pbI1.Location = New System.Drawing.Point(156, 167)
        Me.pbI1.Name = "pbI1"
        Me.pbI1.Size = New System.Drawing.Size(47, 50)
        Me.pbI1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbI1.TabIndex = 472
        Me.pbI1.TabStop = False
        '
        'pbDown
        '
        Me.pbDown.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pbDown.Image = CType(resources.GetObject("pbDown.Image"), System.Drawing.Image)
        Me.pbDown.Location = New System.Drawing.Point(6, 565)
        Me.pbDown.Name = "pbDown"
        Me.pbDown.Size = New System.Drawing.Size(48, 50)
        Me.pbDown.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbDown.TabIndex = 471
        Me.pbDown.TabStop = False
        '
        'pbUp
        '
        Me.pbUp.Image = CType(resources.GetObject("pbUp.Image"), System.Drawing.Image)
        Me.pbUp.Location = New System.Drawing.Point(3, 98)
        Me.pbUp.Name = "pbUp"
        Me.pbUp.Size = New System.Drawing.Size(47, 50)
        Me.pbUp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbUp.TabIndex = 470
        Me.pbUp.TabStop = False
        '
        'flpItems_BV
        '
        Me.flpItems_BV.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.flpItems_BV.BackColor = System.Drawing.Color.White
        Me.flpItems_BV.Location = New System.Drawing.Point(156, 223)
        Me.flpItems_BV.Name = "flpItems_BV"
        Me.flpItems_BV.Size = New System.Drawing.Size(430, 336)
        Me.flpItems_BV.TabIndex = 469
        '
        'txtSubTotal
        '
        Me.txtSubTotal.Location = New System.Drawing.Point(497, 131)
        Me.txtSubTotal.Name = "txtSubTotal"
        Me.txtSubTotal.Size = New System.Drawing.Size(33, 20)
        Me.txtSubTotal.TabIndex = 457
        Me.txtSubTotal.Visible = False
        '
        'flpItemsCategory
        '
        Me.flpItemsCategory.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.flpItemsCategory.Location = New System.Drawing.Point(6, 154)
        Me.flpItemsCategory.Name = "flpItemsCategory"
        Me.flpItemsCategory.Size = New System.Drawing.Size(145, 405)
        Me.flpItemsCategory.TabIndex = 468
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label16.Location = New System.Drawing.Point(587, 98)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(200, 25)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "Barcode/Item Name :"
        '
        'btnKeyboard
        '
        Me.btnKeyboard.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKeyboard.BackColor = System.Drawing.Color.Transparent
        Me.btnKeyboard.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnKeyboard.FlatAppearance.BorderSize = 0
        Me.btnKeyboard.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnKeyboard.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyboard.Image = CType(resources.GetObject("btnKeyboard.Image"), System.Drawing.Image)
        Me.btnKeyboard.Location = New System.Drawing.Point(968, 2)
        Me.btnKeyboard.Name = "btnKeyboard"
        Me.btnKeyboard.Size = New System.Drawing.Size(34, 34)
        Me.btnKeyboard.TabIndex = 405
        Me.btnKeyboard.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnKeyboard.UseVisualStyleBackColor = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        DataGridViewCellStyle36.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle36.ForeColor = System.Drawing.Color.Black
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle36
        Me.DataGridView1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Raised
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle37.BackColor = System.Drawing.Color.RoyalBlue
        DataGridViewCellStyle37.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle37.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle37.SelectionBackColor = System.Drawing.Color.OrangeRed
        DataGridViewCellStyle37.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle37.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle37
        Me.DataGridView1.ColumnHeadersHeight = 25
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column7, Me.Column12, Me.PName, Me.Column17, Me.Qty, Me.Column3, Me.Column5, Me.SalesRate, Me.DiscountPer, Me.Discount, Me.VATPer, Me.VATAmt, Me.Column4, Me.TotalAmount, Me.PurchaseRate, Me.clMargin, Me.Column6, Me.Column8, Me.Column9, Me.Column1})
        Me.DataGridView1.Cursor = System.Windows.Forms.Cursors.Hand
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle38.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle38.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle38.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle38.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle38.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle38.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle38
        Me.DataGridView1.EnableHeadersVisualStyles = False
        Me.DataGridView1.GridColor = System.Drawing.Color.White
        Me.DataGridView1.Location = New System.Drawing.Point(592, 172)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle39.BackColor = System.Drawing.Color.RoyalBlue
        DataGridViewCellStyle39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle39.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle39.SelectionBackColor = System.Drawing.Color.RoyalBlue
        DataGridViewCellStyle39.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle39.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle39
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowHeadersWidth = 25
        Me.DataGridView1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle40.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle40.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle40.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle40.SelectionBackColor = System.Drawing.Color.OldLace
        DataGridViewCellStyle40.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle40
        Me.DataGridView1.RowTemplate.Height = 20
        Me.DataGridView1.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(402, 356)
        Me.DataGridView1.TabIndex = 10
        '
        'Column7
        '
        Me.Column7.HeaderText = "Product ID"
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        Me.Column7.Visible = False
        '
        'Column12
        '
        Me.Column12.FillWeight = 96.70554!
        Me.Column12.HeaderText = "Product Code"
        Me.Column12.Name = "Column12"
        Me.Column12.ReadOnly = True
        Me.Column12.Visible = False
        '
        'PName
        '
        Me.PName.FillWeight = 149.3063!
        Me.PName.HeaderText = "Item Name"
        Me.PName.Name = "PName"
        Me.PName.ReadOnly = True
        Me.PName.Width = 103
        '
        'Column17
        '
        Me.Column17.FillWeight = 118.611!
        Me.Column17.HeaderText = "Barcode"
        Me.Column17.Name = "Column17"
        Me.Column17.ReadOnly = True
        Me.Column17.Width = 94
        '
        'Qty
        '
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Qty.DefaultCellStyle = DataGridViewCellStyle41
        Me.Qty.FillWeight = 75.66277!
        Me.Qty.HeaderText = "Qty."
        Me.Qty.Name = "Qty"
        Me.Qty.ReadOnly = True
        Me.Qty.Width = 50
        '
        'Column3
        '
        Me.Column3.HeaderText = "Mfg Date"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Visible = False
        '
        'Column5
        '
        Me.Column5.HeaderText = "Expiry Date"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Visible = False
        '
        'SalesRate
        '
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle42.NullValue = Nothing
        Me.SalesRate.DefaultCellStyle = DataGridViewCellStyle42
        Me.SalesRate.FillWeight = 96.67699!
        Me.SalesRate.HeaderText = "Rate"
        Me.SalesRate.Name = "SalesRate"
        Me.SalesRate.ReadOnly = True
        Me.SalesRate.Width = 74
        '
        'DiscountPer
        '
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DiscountPer.DefaultCellStyle = DataGridViewCellStyle43
        Me.DiscountPer.FillWeight = 100.5795!
        Me.DiscountPer.HeaderText = "Discount %"
        Me.DiscountPer.Name = "DiscountPer"
        Me.DiscountPer.ReadOnly = True
        Me.DiscountPer.Visible = False
        '
        'Discount
        '
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Discount.DefaultCellStyle = DataGridViewCellStyle44
        Me.Discount.FillWeight = 72.30798!
        Me.Discount.HeaderText = "Discount"
        Me.Discount.Name = "Discount"
        Me.Discount.ReadOnly = True
        Me.Discount.Visible = False
        '
        'VATPer
        '
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.VATPer.DefaultCellStyle = DataGridViewCellStyle45
        Me.VATPer.FillWeight = 101.2555!
        Me.VATPer.HeaderText = "VAT %"
        Me.VATPer.Name = "VATPer"
        Me.VATPer.ReadOnly = True
        Me.VATPer.Visible = False
        '
        'VATAmt
        '
        DataGridViewCellStyle46.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.VATAmt.DefaultCellStyle = DataGridViewCellStyle46
        Me.VATAmt.FillWeight = 101.5493!
        Me.VATAmt.HeaderText = "VAT"
        Me.VATAmt.Name = "VATAmt"
        Me.VATAmt.ReadOnly = True
        Me.VATAmt.Visible = False
        '
        'Column4
        '
        Me.Column4.HeaderText = "Sales Unit"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Visible = False
        '
        'TotalAmount
        '
        DataGridViewCellStyle47.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle47.NullValue = Nothing
        Me.TotalAmount.DefaultCellStyle = DataGridViewCellStyle47
        Me.TotalAmount.FillWeight = 110.16!
        Me.TotalAmount.HeaderText = "Total"
        Me.TotalAmount.Name = "TotalAmount"
        Me.TotalAmount.ReadOnly = True
        Me.TotalAmount.Width = 75
        '
        'PurchaseRate
        '
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.PurchaseRate.DefaultCellStyle = DataGridViewCellStyle48
        Me.PurchaseRate.HeaderText = "Purchase Rate"
        Me.PurchaseRate.Name = "PurchaseRate"
        Me.PurchaseRate.ReadOnly = True
        Me.PurchaseRate.Visible = False
        '
        'clMargin
        '
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.clMargin.DefaultCellStyle = DataGridViewCellStyle49
        Me.clMargin.HeaderText = "Margin"
        Me.clMargin.Name = "clMargin"
        Me.clMargin.ReadOnly = True
        Me.clMargin.Visible = False
        '
        'Column6
        '
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle34
        Me.Column6.HeaderText = "Margin %"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.Visible = False
        '
        'Column8
        '
        Me.Column8.HeaderText = "Serial No."
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        Me.Column8.Visible = False
        '
        'Column9
        '
        Me.Column9.HeaderText = "Old Qty"
        Me.Column9.Name = "Column9"
        Me.Column9.ReadOnly = True
        Me.Column9.Visible = False
        '
        'Column1
        '
        Me.Column1.HeaderText = "Free Qty"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Visible = False
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        '
        'Timer3
        '
        Me.Timer3.Interval = 7000
        '
        'frmQuotation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.RoyalBlue
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1017, 663)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmQuotation"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        CType(Me.pbI2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbI1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
