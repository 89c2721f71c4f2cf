<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPOS
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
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
        Me.lblInvoiceNo = New System.Windows.Forms.Label()
        Me.lblGrandTotal = New System.Windows.Forms.Label()
        Me.lblUID = New System.Windows.Forms.Label()
        Me.txtBarcode = New System.Windows.Forms.TextBox()
        Me.txtEBDiscountPer = New System.Windows.Forms.TextBox()
        Me.txtEBDiscountAmount = New System.Windows.Forms.TextBox()
        Me.txtRoundOff = New System.Windows.Forms.TextBox()
        Me.txtNp = New System.Windows.Forms.TextBox()
        Me.txtUserType = New System.Windows.Forms.TextBox()
        Me.txtColoredCustomerDisplay = New System.Windows.Forms.TextBox()
        Me.txtTaxType = New System.Windows.Forms.TextBox()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column7, Me.Column12, Me.PName, Me.Column17, Me.Qty, Me.Column3, Me.Column5, Me.SalesRate, Me.DiscountPer, Me.Discount, Me.VATPer, Me.VATAmt, Me.Column4, Me.TotalAmount, Me.PurchaseRate, Me.clMargin, Me.Column6, Me.Column8, Me.Column9, Me.Column1})
        Me.DataGridView1.Location = New System.Drawing.Point(12, 50)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(760, 400)
        Me.DataGridView1.TabIndex = 1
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
        Me.Column12.HeaderText = "Product Code"
        Me.Column12.Name = "Column12"
        Me.Column12.ReadOnly = True
        Me.Column12.Visible = False
        '
        'PName
        '
        Me.PName.HeaderText = "Item Name"
        Me.PName.Name = "PName"
        Me.PName.ReadOnly = True
        Me.PName.Width = 250
        '
        'Column17
        '
        Me.Column17.HeaderText = "Barcode"
        Me.Column17.Name = "Column17"
        Me.Column17.ReadOnly = True
        '
        'Qty
        '
        Me.Qty.HeaderText = "Qty."
        Me.Qty.Name = "Qty"
        Me.Qty.ReadOnly = True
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
        Me.SalesRate.HeaderText = "Rate"
        Me.SalesRate.Name = "SalesRate"
        Me.SalesRate.ReadOnly = True
        '
        'DiscountPer
        '
        Me.DiscountPer.HeaderText = "Discount %"
        Me.DiscountPer.Name = "DiscountPer"
        Me.DiscountPer.ReadOnly = True
        Me.DiscountPer.Visible = False
        '
        'Discount
        '
        Me.Discount.HeaderText = "Discount"
        Me.Discount.Name = "Discount"
        Me.Discount.ReadOnly = True
        Me.Discount.Visible = False
        '
        'VATPer
        '
        Me.VATPer.HeaderText = "VAT %"
        Me.VATPer.Name = "VATPer"
        Me.VATPer.ReadOnly = True
        Me.VATPer.Visible = False
        '
        'VATAmt
        '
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
        Me.TotalAmount.HeaderText = "Total"
        Me.TotalAmount.Name = "TotalAmount"
        Me.TotalAmount.ReadOnly = True
        '
        'PurchaseRate
        '
        Me.PurchaseRate.HeaderText = "Purchase Rate"
        Me.PurchaseRate.Name = "PurchaseRate"
        Me.PurchaseRate.ReadOnly = True
        Me.PurchaseRate.Visible = False
        '
        'clMargin
        '
        Me.clMargin.HeaderText = "Margin"
        Me.clMargin.Name = "clMargin"
        Me.clMargin.ReadOnly = True
        Me.clMargin.Visible = False
        '
        'Column6
        '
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
        'lblInvoiceNo
        '
        Me.lblInvoiceNo.AutoSize = True
        Me.lblInvoiceNo.Location = New System.Drawing.Point(12, 15)
        Me.lblInvoiceNo.Name = "lblInvoiceNo"
        Me.lblInvoiceNo.Size = New System.Drawing.Size(0, 13)
        Me.lblInvoiceNo.TabIndex = 2
        '
        'lblGrandTotal
        '
        Me.lblGrandTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold)
        Me.lblGrandTotal.Location = New System.Drawing.Point(572, 460)
        Me.lblGrandTotal.Name = "lblGrandTotal"
        Me.lblGrandTotal.Size = New System.Drawing.Size(200, 35)
        Me.lblGrandTotal.TabIndex = 3
        Me.lblGrandTotal.Text = "0.00"
        Me.lblGrandTotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUID
        '
        Me.lblUID.AutoSize = True
        Me.lblUID.Location = New System.Drawing.Point(600, 15)
        Me.lblUID.Name = "lblUID"
        Me.lblUID.Size = New System.Drawing.Size(0, 13)
        Me.lblUID.TabIndex = 4
        Me.lblUID.Visible = False
        '
        'txtBarcode
        '
        Me.txtBarcode.Location = New System.Drawing.Point(200, 12)
        Me.txtBarcode.Name = "txtBarcode"
        Me.txtBarcode.Size = New System.Drawing.Size(250, 20)
        Me.txtBarcode.TabIndex = 0
        '
        'txtEBDiscountPer
        '
        Me.txtEBDiscountPer.Location = New System.Drawing.Point(12, 465)
        Me.txtEBDiscountPer.Name = "txtEBDiscountPer"
        Me.txtEBDiscountPer.Size = New System.Drawing.Size(80, 20)
        Me.txtEBDiscountPer.TabIndex = 5
        Me.txtEBDiscountPer.Text = "0.00"
        '
        'txtEBDiscountAmount
        '
        Me.txtEBDiscountAmount.Location = New System.Drawing.Point(100, 465)
        Me.txtEBDiscountAmount.Name = "txtEBDiscountAmount"
        Me.txtEBDiscountAmount.Size = New System.Drawing.Size(80, 20)
        Me.txtEBDiscountAmount.TabIndex = 6
        Me.txtEBDiscountAmount.Text = "0.00"
        '
        'txtRoundOff
        '
        Me.txtRoundOff.Location = New System.Drawing.Point(188, 465)
        Me.txtRoundOff.Name = "txtRoundOff"
        Me.txtRoundOff.Size = New System.Drawing.Size(80, 20)
        Me.txtRoundOff.TabIndex = 7
        Me.txtRoundOff.Text = "0.00"
        '
        'txtNp
        '
        Me.txtNp.Location = New System.Drawing.Point(300, 465)
        Me.txtNp.Name = "txtNp"
        Me.txtNp.Size = New System.Drawing.Size(30, 20)
        Me.txtNp.TabIndex = 8
        Me.txtNp.Visible = False
        '
        'txtUserType
        '
        Me.txtUserType.Location = New System.Drawing.Point(340, 465)
        Me.txtUserType.Name = "txtUserType"
        Me.txtUserType.Size = New System.Drawing.Size(30, 20)
        Me.txtUserType.TabIndex = 9
        Me.txtUserType.Visible = False
        '
        'txtColoredCustomerDisplay
        '
        Me.txtColoredCustomerDisplay.Location = New System.Drawing.Point(380, 465)
        Me.txtColoredCustomerDisplay.Name = "txtColoredCustomerDisplay"
        Me.txtColoredCustomerDisplay.Size = New System.Drawing.Size(30, 20)
        Me.txtColoredCustomerDisplay.TabIndex = 10
        Me.txtColoredCustomerDisplay.Visible = False
        '
        'txtTaxType
        '
        Me.txtTaxType.Location = New System.Drawing.Point(420, 465)
        Me.txtTaxType.Name = "txtTaxType"
        Me.txtTaxType.Size = New System.Drawing.Size(30, 20)
        Me.txtTaxType.TabIndex = 11
        Me.txtTaxType.Visible = False
        '
        'frmPOS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 511)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.lblInvoiceNo)
        Me.Controls.Add(Me.lblGrandTotal)
        Me.Controls.Add(Me.lblUID)
        Me.Controls.Add(Me.txtBarcode)
        Me.Controls.Add(Me.txtEBDiscountPer)
        Me.Controls.Add(Me.txtEBDiscountAmount)
        Me.Controls.Add(Me.txtRoundOff)
        Me.Controls.Add(Me.txtNp)
        Me.Controls.Add(Me.txtUserType)
        Me.Controls.Add(Me.txtColoredCustomerDisplay)
        Me.Controls.Add(Me.txtTaxType)
        Me.Name = "frmPOS"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "POS"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Qty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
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
    Friend WithEvents lblInvoiceNo As System.Windows.Forms.Label
    Friend WithEvents lblGrandTotal As System.Windows.Forms.Label
    Friend WithEvents lblUID As System.Windows.Forms.Label
    Friend WithEvents txtBarcode As System.Windows.Forms.TextBox
    Friend WithEvents txtEBDiscountPer As System.Windows.Forms.TextBox
    Friend WithEvents txtEBDiscountAmount As System.Windows.Forms.TextBox
    Friend WithEvents txtRoundOff As System.Windows.Forms.TextBox
    Friend WithEvents txtNp As System.Windows.Forms.TextBox
    Friend WithEvents txtUserType As System.Windows.Forms.TextBox
    Friend WithEvents txtColoredCustomerDisplay As System.Windows.Forms.TextBox
    Friend WithEvents txtTaxType As System.Windows.Forms.TextBox
End Class
