<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDashboard2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDashboard2))
        Me.btnSales = New System.Windows.Forms.Button()
        Me.btnSalesReturn = New System.Windows.Forms.Button()
        Me.btnPayment = New System.Windows.Forms.Button()
        Me.btnPurchaseReturn = New System.Windows.Forms.Button()
        Me.btnExpenses = New System.Windows.Forms.Button()
        Me.btnPurchaseOrder = New System.Windows.Forms.Button()
        Me.btnCashSales = New System.Windows.Forms.Button()
        Me.btnOutputTax = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnInvoices = New System.Windows.Forms.Button()
        Me.btnInputTax = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnCreditCardSales = New System.Windows.Forms.Button()
        Me.btnDebitCardSales = New System.Windows.Forms.Button()
        Me.btnWalletSales = New System.Windows.Forms.Button()
        Me.btnCreditCustomerSales = New System.Windows.Forms.Button()
        Me.btnLoyaltyCardSales = New System.Windows.Forms.Button()
        Me.btnNewGeneralCustomers = New System.Windows.Forms.Button()
        Me.btnNewCreditCustomers = New System.Windows.Forms.Button()
        Me.btnTotalProductsSold = New System.Windows.Forms.Button()
        Me.btnTotalPurchaseOrderInvoices = New System.Windows.Forms.Button()
        Me.btnTotalPurchaseInvoices = New System.Windows.Forms.Button()
        Me.btnTotalCreditNote = New System.Windows.Forms.Button()
        Me.btnTotalDebitNote = New System.Windows.Forms.Button()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnQuotations = New System.Windows.Forms.Button()
        Me.btnSO = New System.Windows.Forms.Button()
        Me.btnPayroll = New System.Windows.Forms.Button()
        Me.btnCO = New System.Windows.Forms.Button()
        Me.btnPurchase = New System.Windows.Forms.Button()
        Me.btnReceipts = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnSales
        '
        Me.btnSales.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.btnSales.AutoSize = True
        Me.btnSales.BackColor = System.Drawing.Color.SteelBlue
        Me.btnSales.BackgroundImage = CType(resources.GetObject("btnSales.BackgroundImage"), System.Drawing.Image)
        Me.btnSales.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSales.FlatAppearance.BorderSize = 0
        Me.btnSales.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSales.Font = New System.Drawing.Font("Segoe UI", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSales.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnSales.Image = CType(resources.GetObject("btnSales.Image"), System.Drawing.Image)
        Me.btnSales.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnSales.Location = New System.Drawing.Point(501, 3)
        Me.btnSales.Name = "btnSales"
        Me.btnSales.Size = New System.Drawing.Size(243, 211)
        Me.btnSales.TabIndex = 399
        Me.btnSales.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnSales.UseVisualStyleBackColor = False
        '
        'btnSalesReturn
        '
        Me.btnSalesReturn.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.btnSalesReturn.AutoSize = True
        Me.btnSalesReturn.BackColor = System.Drawing.Color.SteelBlue
        Me.btnSalesReturn.BackgroundImage = CType(resources.GetObject("btnSalesReturn.BackgroundImage"), System.Drawing.Image)
        Me.btnSalesReturn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSalesReturn.FlatAppearance.BorderSize = 0
        Me.btnSalesReturn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSalesReturn.Font = New System.Drawing.Font("Segoe UI", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSalesReturn.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnSalesReturn.Image = CType(resources.GetObject("btnSalesReturn.Image"), System.Drawing.Image)
        Me.btnSalesReturn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnSalesReturn.Location = New System.Drawing.Point(501, 437)
        Me.btnSalesReturn.Name = "btnSalesReturn"
        Me.btnSalesReturn.Size = New System.Drawing.Size(243, 213)
        Me.btnSalesReturn.TabIndex = 403
        Me.btnSalesReturn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnSalesReturn.UseVisualStyleBackColor = False
        '
        'btnPayment
        '
        Me.btnPayment.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.btnPayment.AutoSize = True
        Me.btnPayment.BackColor = System.Drawing.Color.SteelBlue
        Me.btnPayment.BackgroundImage = CType(resources.GetObject("btnPayment.BackgroundImage"), System.Drawing.Image)
        Me.btnPayment.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnPayment.FlatAppearance.BorderSize = 0
        Me.btnPayment.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPayment.Font = New System.Drawing.Font("Segoe UI", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPayment.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnPayment.Image = CType(resources.GetObject("btnPayment.Image"), System.Drawing.Image)
        Me.btnPayment.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnPayment.Location = New System.Drawing.Point(750, 437)
        Me.btnPayment.Name = "btnPayment"
        Me.btnPayment.Size = New System.Drawing.Size(246, 213)
        Me.btnPayment.TabIndex = 406
        Me.btnPayment.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnPayment.UseVisualStyleBackColor = False
        '
        'btnPurchaseReturn
        '
        Me.btnPurchaseReturn.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.btnPurchaseReturn.AutoSize = True
        Me.btnPurchaseReturn.BackColor = System.Drawing.Color.SteelBlue
        Me.btnPurchaseReturn.BackgroundImage = CType(resources.GetObject("btnPurchaseReturn.BackgroundImage"), System.Drawing.Image)
        Me.btnPurchaseReturn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnPurchaseReturn.FlatAppearance.BorderSize = 0
        Me.btnPurchaseReturn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPurchaseReturn.Font = New System.Drawing.Font("Segoe UI", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPurchaseReturn.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnPurchaseReturn.Image = CType(resources.GetObject("btnPurchaseReturn.Image"), System.Drawing.Image)
        Me.btnPurchaseReturn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnPurchaseReturn.Location = New System.Drawing.Point(252, 437)
        Me.btnPurchaseReturn.Name = "btnPurchaseReturn"
        Me.btnPurchaseReturn.Size = New System.Drawing.Size(243, 213)
        Me.btnPurchaseReturn.TabIndex = 407
        Me.btnPurchaseReturn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnPurchaseReturn.UseVisualStyleBackColor = False
        '
        'btnExpenses
        '
        Me.btnExpenses.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.btnExpenses.AutoSize = True
        Me.btnExpenses.BackColor = System.Drawing.Color.SteelBlue
        Me.btnExpenses.BackgroundImage = CType(resources.GetObject("btnExpenses.BackgroundImage"), System.Drawing.Image)
        Me.btnExpenses.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnExpenses.FlatAppearance.BorderSize = 0
        Me.btnExpenses.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExpenses.Font = New System.Drawing.Font("Segoe UI", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExpenses.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnExpenses.Image = CType(resources.GetObject("btnExpenses.Image"), System.Drawing.Image)
        Me.btnExpenses.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnExpenses.Location = New System.Drawing.Point(750, 220)
        Me.btnExpenses.Name = "btnExpenses"
        Me.btnExpenses.Size = New System.Drawing.Size(246, 211)
        Me.btnExpenses.TabIndex = 408
        Me.btnExpenses.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnExpenses.UseVisualStyleBackColor = False
        '
        'btnPurchaseOrder
        '
        Me.btnPurchaseOrder.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.btnPurchaseOrder.AutoSize = True
        Me.btnPurchaseOrder.BackColor = System.Drawing.Color.SteelBlue
        Me.btnPurchaseOrder.BackgroundImage = CType(resources.GetObject("btnPurchaseOrder.BackgroundImage"), System.Drawing.Image)
        Me.btnPurchaseOrder.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnPurchaseOrder.FlatAppearance.BorderSize = 0
        Me.btnPurchaseOrder.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPurchaseOrder.Font = New System.Drawing.Font("Segoe UI", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPurchaseOrder.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnPurchaseOrder.Image = CType(resources.GetObject("btnPurchaseOrder.Image"), System.Drawing.Image)
        Me.btnPurchaseOrder.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnPurchaseOrder.Location = New System.Drawing.Point(3, 437)
        Me.btnPurchaseOrder.Name = "btnPurchaseOrder"
        Me.btnPurchaseOrder.Size = New System.Drawing.Size(243, 213)
        Me.btnPurchaseOrder.TabIndex = 409
        Me.btnPurchaseOrder.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnPurchaseOrder.UseVisualStyleBackColor = False
        '
        'btnCashSales
        '
        Me.btnCashSales.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.btnCashSales.AutoSize = True
        Me.btnCashSales.BackColor = System.Drawing.Color.SteelBlue
        Me.btnCashSales.BackgroundImage = CType(resources.GetObject("btnCashSales.BackgroundImage"), System.Drawing.Image)
        Me.btnCashSales.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnCashSales.FlatAppearance.BorderSize = 0
        Me.btnCashSales.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCashSales.Font = New System.Drawing.Font("Segoe UI", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCashSales.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnCashSales.Image = CType(resources.GetObject("btnCashSales.Image"), System.Drawing.Image)
        Me.btnCashSales.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnCashSales.Location = New System.Drawing.Point(252, 3)
        Me.btnCashSales.Name = "btnCashSales"
        Me.btnCashSales.Size = New System.Drawing.Size(243, 211)
        Me.btnCashSales.TabIndex = 410
        Me.btnCashSales.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnCashSales.UseVisualStyleBackColor = False
        '
        'btnOutputTax
        '
        Me.btnOutputTax.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.btnOutputTax.AutoSize = True
        Me.btnOutputTax.BackColor = System.Drawing.Color.SteelBlue
        Me.btnOutputTax.BackgroundImage = CType(resources.GetObject("btnOutputTax.BackgroundImage"), System.Drawing.Image)
        Me.btnOutputTax.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnOutputTax.FlatAppearance.BorderSize = 0
        Me.btnOutputTax.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOutputTax.Font = New System.Drawing.Font("Segoe UI", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOutputTax.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnOutputTax.Image = CType(resources.GetObject("btnOutputTax.Image"), System.Drawing.Image)
        Me.btnOutputTax.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnOutputTax.Location = New System.Drawing.Point(750, 3)
        Me.btnOutputTax.Name = "btnOutputTax"
        Me.btnOutputTax.Size = New System.Drawing.Size(246, 211)
        Me.btnOutputTax.TabIndex = 411
        Me.btnOutputTax.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnOutputTax.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.btnInvoices, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnCashSales, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnSales, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnOutputTax, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnReceipts, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnPurchase, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnInputTax, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnExpenses, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnPurchaseOrder, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.btnPurchaseReturn, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.btnSalesReturn, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.btnPayment, 3, 2)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 4)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(999, 653)
        Me.TableLayoutPanel1.TabIndex = 412
        '
        'btnInvoices
        '
        Me.btnInvoices.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.btnInvoices.AutoSize = True
        Me.btnInvoices.BackColor = System.Drawing.Color.SteelBlue
        Me.btnInvoices.BackgroundImage = CType(resources.GetObject("btnInvoices.BackgroundImage"), System.Drawing.Image)
        Me.btnInvoices.FlatAppearance.BorderSize = 0
        Me.btnInvoices.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnInvoices.Font = New System.Drawing.Font("Segoe UI", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnInvoices.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnInvoices.Image = CType(resources.GetObject("btnInvoices.Image"), System.Drawing.Image)
        Me.btnInvoices.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnInvoices.Location = New System.Drawing.Point(3, 3)
        Me.btnInvoices.Name = "btnInvoices"
        Me.btnInvoices.Size = New System.Drawing.Size(243, 211)
        Me.btnInvoices.TabIndex = 413
        Me.btnInvoices.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnInvoices.UseVisualStyleBackColor = False
        '
        'btnInputTax
        '
        Me.btnInputTax.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.btnInputTax.AutoSize = True
        Me.btnInputTax.BackColor = System.Drawing.Color.SteelBlue
        Me.btnInputTax.BackgroundImage = CType(resources.GetObject("btnInputTax.BackgroundImage"), System.Drawing.Image)
        Me.btnInputTax.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnInputTax.FlatAppearance.BorderSize = 0
        Me.btnInputTax.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnInputTax.Font = New System.Drawing.Font("Segoe UI", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnInputTax.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnInputTax.Image = CType(resources.GetObject("btnInputTax.Image"), System.Drawing.Image)
        Me.btnInputTax.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnInputTax.Location = New System.Drawing.Point(501, 220)
        Me.btnInputTax.Name = "btnInputTax"
        Me.btnInputTax.Size = New System.Drawing.Size(243, 211)
        Me.btnInputTax.TabIndex = 413
        Me.btnInputTax.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnInputTax.UseVisualStyleBackColor = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1016, 688)
        Me.TabControl1.TabIndex = 413
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.TableLayoutPanel1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1008, 662)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Dashboard 1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.TableLayoutPanel2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1008, 662)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Dashboard 2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 4
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.btnCreditCardSales, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.btnDebitCardSales, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.btnWalletSales, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.btnCreditCustomerSales, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.btnLoyaltyCardSales, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.btnNewGeneralCustomers, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.btnNewCreditCustomers, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.btnTotalProductsSold, 3, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.btnTotalPurchaseOrderInvoices, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.btnTotalPurchaseInvoices, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.btnTotalCreditNote, 3, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.btnTotalDebitNote, 2, 2)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(5, 5)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 3
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(999, 653)
        Me.TableLayoutPanel2.TabIndex = 413
        '
        'btnCreditCardSales
        '
        Me.btnCreditCardSales.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.btnCreditCardSales.AutoSize = True
        Me.btnCreditCardSales.BackColor = System.Drawing.Color.SteelBlue
        Me.btnCreditCardSales.BackgroundImage = CType(resources.GetObject("btnCreditCardSales.BackgroundImage"), System.Drawing.Image)
        Me.btnCreditCardSales.FlatAppearance.BorderSize = 0
        Me.btnCreditCardSales.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCreditCardSales.Font = New System.Drawing.Font("Segoe UI", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCreditCardSales.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnCreditCardSales.Image = CType(resources.GetObject("btnCreditCardSales.Image"), System.Drawing.Image)
        Me.btnCreditCardSales.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnCreditCardSales.Location = New System.Drawing.Point(3, 3)
        Me.btnCreditCardSales.Name = "btnCreditCardSales"
        Me.btnCreditCardSales.Size = New System.Drawing.Size(243, 211)
        Me.btnCreditCardSales.TabIndex = 413
        Me.btnCreditCardSales.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnCreditCardSales.UseVisualStyleBackColor = False
        '
        'btnDebitCardSales
        '
        Me.btnDebitCardSales.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.btnDebitCardSales.AutoSize = True
        Me.btnDebitCardSales.BackColor = System.Drawing.Color.SteelBlue
        Me.btnDebitCardSales.BackgroundImage = CType(resources.GetObject("btnDebitCardSales.BackgroundImage"), System.Drawing.Image)
        Me.btnDebitCardSales.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnDebitCardSales.FlatAppearance.BorderSize = 0
        Me.btnDebitCardSales.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDebitCardSales.Font = New System.Drawing.Font("Segoe UI", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDebitCardSales.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnDebitCardSales.Image = CType(resources.GetObject("btnDebitCardSales.Image"), System.Drawing.Image)
        Me.btnDebitCardSales.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDebitCardSales.Location = New System.Drawing.Point(252, 3)
        Me.btnDebitCardSales.Name = "btnDebitCardSales"
        Me.btnDebitCardSales.Size = New System.Drawing.Size(243, 211)
        Me.btnDebitCardSales.TabIndex = 410
        Me.btnDebitCardSales.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnDebitCardSales.UseVisualStyleBackColor = False
        '
        'btnWalletSales
        '
        Me.btnWalletSales.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.btnWalletSales.AutoSize = True
        Me.btnWalletSales.BackColor = System.Drawing.Color.SteelBlue
        Me.btnWalletSales.BackgroundImage = CType(resources.GetObject("btnWalletSales.BackgroundImage"), System.Drawing.Image)
        Me.btnWalletSales.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnWalletSales.FlatAppearance.BorderSize = 0
        Me.btnWalletSales.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnWalletSales.Font = New System.Drawing.Font("Segoe UI", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnWalletSales.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnWalletSales.Image = CType(resources.GetObject("btnWalletSales.Image"), System.Drawing.Image)
        Me.btnWalletSales.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnWalletSales.Location = New System.Drawing.Point(501, 3)
        Me.btnWalletSales.Name = "btnWalletSales"
        Me.btnWalletSales.Size = New System.Drawing.Size(243, 211)
        Me.btnWalletSales.TabIndex = 399
        Me.btnWalletSales.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnWalletSales.UseVisualStyleBackColor = False
        '
        'btnCreditCustomerSales
        '
        Me.btnCreditCustomerSales.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.btnCreditCustomerSales.AutoSize = True
        Me.btnCreditCustomerSales.BackColor = System.Drawing.Color.SteelBlue
        Me.btnCreditCustomerSales.BackgroundImage = CType(resources.GetObject("btnCreditCustomerSales.BackgroundImage"), System.Drawing.Image)
        Me.btnCreditCustomerSales.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnCreditCustomerSales.FlatAppearance.BorderSize = 0
        Me.btnCreditCustomerSales.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCreditCustomerSales.Font = New System.Drawing.Font("Segoe UI", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCreditCustomerSales.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnCreditCustomerSales.Image = CType(resources.GetObject("btnCreditCustomerSales.Image"), System.Drawing.Image)
        Me.btnCreditCustomerSales.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnCreditCustomerSales.Location = New System.Drawing.Point(750, 3)
        Me.btnCreditCustomerSales.Name = "btnCreditCustomerSales"
        Me.btnCreditCustomerSales.Size = New System.Drawing.Size(246, 211)
        Me.btnCreditCustomerSales.TabIndex = 411
        Me.btnCreditCustomerSales.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnCreditCustomerSales.UseVisualStyleBackColor = False
        '
        'btnLoyaltyCardSales
        '
        Me.btnLoyaltyCardSales.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.btnLoyaltyCardSales.AutoSize = True
        Me.btnLoyaltyCardSales.BackColor = System.Drawing.Color.SteelBlue
        Me.btnLoyaltyCardSales.BackgroundImage = CType(resources.GetObject("btnLoyaltyCardSales.BackgroundImage"), System.Drawing.Image)
        Me.btnLoyaltyCardSales.FlatAppearance.BorderSize = 0
        Me.btnLoyaltyCardSales.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLoyaltyCardSales.Font = New System.Drawing.Font("Segoe UI", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoyaltyCardSales.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnLoyaltyCardSales.Image = CType(resources.GetObject("btnLoyaltyCardSales.Image"), System.Drawing.Image)
        Me.btnLoyaltyCardSales.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnLoyaltyCardSales.Location = New System.Drawing.Point(3, 220)
        Me.btnLoyaltyCardSales.Name = "btnLoyaltyCardSales"
        Me.btnLoyaltyCardSales.Size = New System.Drawing.Size(243, 211)
        Me.btnLoyaltyCardSales.TabIndex = 401
        Me.btnLoyaltyCardSales.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnLoyaltyCardSales.UseVisualStyleBackColor = False
        '
        'btnNewGeneralCustomers
        '
        Me.btnNewGeneralCustomers.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.btnNewGeneralCustomers.AutoSize = True
        Me.btnNewGeneralCustomers.BackColor = System.Drawing.Color.SteelBlue
        Me.btnNewGeneralCustomers.BackgroundImage = CType(resources.GetObject("btnNewGeneralCustomers.BackgroundImage"), System.Drawing.Image)
        Me.btnNewGeneralCustomers.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnNewGeneralCustomers.FlatAppearance.BorderSize = 0
        Me.btnNewGeneralCustomers.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNewGeneralCustomers.Font = New System.Drawing.Font("Segoe UI", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNewGeneralCustomers.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnNewGeneralCustomers.Image = CType(resources.GetObject("btnNewGeneralCustomers.Image"), System.Drawing.Image)
        Me.btnNewGeneralCustomers.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnNewGeneralCustomers.Location = New System.Drawing.Point(252, 220)
        Me.btnNewGeneralCustomers.Name = "btnNewGeneralCustomers"
        Me.btnNewGeneralCustomers.Size = New System.Drawing.Size(243, 211)
        Me.btnNewGeneralCustomers.TabIndex = 400
        Me.btnNewGeneralCustomers.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnNewGeneralCustomers.UseVisualStyleBackColor = False
        '
        'btnNewCreditCustomers
        '
        Me.btnNewCreditCustomers.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.btnNewCreditCustomers.AutoSize = True
        Me.btnNewCreditCustomers.BackColor = System.Drawing.Color.SteelBlue
        Me.btnNewCreditCustomers.BackgroundImage = CType(resources.GetObject("btnNewCreditCustomers.BackgroundImage"), System.Drawing.Image)
        Me.btnNewCreditCustomers.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnNewCreditCustomers.FlatAppearance.BorderSize = 0
        Me.btnNewCreditCustomers.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNewCreditCustomers.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNewCreditCustomers.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnNewCreditCustomers.Image = CType(resources.GetObject("btnNewCreditCustomers.Image"), System.Drawing.Image)
        Me.btnNewCreditCustomers.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnNewCreditCustomers.Location = New System.Drawing.Point(501, 220)
        Me.btnNewCreditCustomers.Name = "btnNewCreditCustomers"
        Me.btnNewCreditCustomers.Size = New System.Drawing.Size(243, 211)
        Me.btnNewCreditCustomers.TabIndex = 413
        Me.btnNewCreditCustomers.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnNewCreditCustomers.UseVisualStyleBackColor = False
        '
        'btnTotalProductsSold
        '
        Me.btnTotalProductsSold.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.btnTotalProductsSold.AutoSize = True
        Me.btnTotalProductsSold.BackColor = System.Drawing.Color.SteelBlue
        Me.btnTotalProductsSold.BackgroundImage = CType(resources.GetObject("btnTotalProductsSold.BackgroundImage"), System.Drawing.Image)
        Me.btnTotalProductsSold.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnTotalProductsSold.FlatAppearance.BorderSize = 0
        Me.btnTotalProductsSold.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTotalProductsSold.Font = New System.Drawing.Font("Segoe UI", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTotalProductsSold.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnTotalProductsSold.Image = CType(resources.GetObject("btnTotalProductsSold.Image"), System.Drawing.Image)
        Me.btnTotalProductsSold.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnTotalProductsSold.Location = New System.Drawing.Point(750, 220)
        Me.btnTotalProductsSold.Name = "btnTotalProductsSold"
        Me.btnTotalProductsSold.Size = New System.Drawing.Size(246, 211)
        Me.btnTotalProductsSold.TabIndex = 406
        Me.btnTotalProductsSold.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnTotalProductsSold.UseVisualStyleBackColor = False
        '
        'btnTotalPurchaseOrderInvoices
        '
        Me.btnTotalPurchaseOrderInvoices.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.btnTotalPurchaseOrderInvoices.AutoSize = True
        Me.btnTotalPurchaseOrderInvoices.BackColor = System.Drawing.Color.SteelBlue
        Me.btnTotalPurchaseOrderInvoices.BackgroundImage = CType(resources.GetObject("btnTotalPurchaseOrderInvoices.BackgroundImage"), System.Drawing.Image)
        Me.btnTotalPurchaseOrderInvoices.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnTotalPurchaseOrderInvoices.FlatAppearance.BorderSize = 0
        Me.btnTotalPurchaseOrderInvoices.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTotalPurchaseOrderInvoices.Font = New System.Drawing.Font("Segoe UI", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTotalPurchaseOrderInvoices.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnTotalPurchaseOrderInvoices.Image = CType(resources.GetObject("btnTotalPurchaseOrderInvoices.Image"), System.Drawing.Image)
        Me.btnTotalPurchaseOrderInvoices.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnTotalPurchaseOrderInvoices.Location = New System.Drawing.Point(3, 437)
        Me.btnTotalPurchaseOrderInvoices.Name = "btnTotalPurchaseOrderInvoices"
        Me.btnTotalPurchaseOrderInvoices.Size = New System.Drawing.Size(243, 213)
        Me.btnTotalPurchaseOrderInvoices.TabIndex = 408
        Me.btnTotalPurchaseOrderInvoices.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnTotalPurchaseOrderInvoices.UseVisualStyleBackColor = False
        '
        'btnTotalPurchaseInvoices
        '
        Me.btnTotalPurchaseInvoices.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.btnTotalPurchaseInvoices.AutoSize = True
        Me.btnTotalPurchaseInvoices.BackColor = System.Drawing.Color.SteelBlue
        Me.btnTotalPurchaseInvoices.BackgroundImage = CType(resources.GetObject("btnTotalPurchaseInvoices.BackgroundImage"), System.Drawing.Image)
        Me.btnTotalPurchaseInvoices.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnTotalPurchaseInvoices.FlatAppearance.BorderSize = 0
        Me.btnTotalPurchaseInvoices.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTotalPurchaseInvoices.Font = New System.Drawing.Font("Segoe UI", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTotalPurchaseInvoices.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnTotalPurchaseInvoices.Image = CType(resources.GetObject("btnTotalPurchaseInvoices.Image"), System.Drawing.Image)
        Me.btnTotalPurchaseInvoices.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnTotalPurchaseInvoices.Location = New System.Drawing.Point(252, 437)
        Me.btnTotalPurchaseInvoices.Name = "btnTotalPurchaseInvoices"
        Me.btnTotalPurchaseInvoices.Size = New System.Drawing.Size(243, 213)
        Me.btnTotalPurchaseInvoices.TabIndex = 409
        Me.btnTotalPurchaseInvoices.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnTotalPurchaseInvoices.UseVisualStyleBackColor = False
        '
        'btnTotalCreditNote
        '
        Me.btnTotalCreditNote.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.btnTotalCreditNote.AutoSize = True
        Me.btnTotalCreditNote.BackColor = System.Drawing.Color.SteelBlue
        Me.btnTotalCreditNote.BackgroundImage = CType(resources.GetObject("btnTotalCreditNote.BackgroundImage"), System.Drawing.Image)
        Me.btnTotalCreditNote.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnTotalCreditNote.FlatAppearance.BorderSize = 0
        Me.btnTotalCreditNote.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTotalCreditNote.Font = New System.Drawing.Font("Segoe UI", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTotalCreditNote.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnTotalCreditNote.Image = CType(resources.GetObject("btnTotalCreditNote.Image"), System.Drawing.Image)
        Me.btnTotalCreditNote.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnTotalCreditNote.Location = New System.Drawing.Point(750, 437)
        Me.btnTotalCreditNote.Name = "btnTotalCreditNote"
        Me.btnTotalCreditNote.Size = New System.Drawing.Size(246, 213)
        Me.btnTotalCreditNote.TabIndex = 403
        Me.btnTotalCreditNote.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnTotalCreditNote.UseVisualStyleBackColor = False
        '
        'btnTotalDebitNote
        '
        Me.btnTotalDebitNote.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.btnTotalDebitNote.AutoSize = True
        Me.btnTotalDebitNote.BackColor = System.Drawing.Color.SteelBlue
        Me.btnTotalDebitNote.BackgroundImage = CType(resources.GetObject("btnTotalDebitNote.BackgroundImage"), System.Drawing.Image)
        Me.btnTotalDebitNote.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnTotalDebitNote.FlatAppearance.BorderSize = 0
        Me.btnTotalDebitNote.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTotalDebitNote.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTotalDebitNote.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnTotalDebitNote.Image = CType(resources.GetObject("btnTotalDebitNote.Image"), System.Drawing.Image)
        Me.btnTotalDebitNote.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnTotalDebitNote.Location = New System.Drawing.Point(501, 437)
        Me.btnTotalDebitNote.Name = "btnTotalDebitNote"
        Me.btnTotalDebitNote.Size = New System.Drawing.Size(243, 213)
        Me.btnTotalDebitNote.TabIndex = 407
        Me.btnTotalDebitNote.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnTotalDebitNote.UseVisualStyleBackColor = False
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.TableLayoutPanel3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1008, 662)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Dashboard 3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.btnQuotations, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.btnSO, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.btnCO, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.btnPayroll, 1, 1)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(5, 5)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 2
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(999, 653)
        Me.TableLayoutPanel3.TabIndex = 414
        '
        'btnQuotations
        '
        Me.btnQuotations.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.btnQuotations.AutoSize = True
        Me.btnQuotations.BackColor = System.Drawing.Color.SteelBlue
        Me.btnQuotations.BackgroundImage = CType(resources.GetObject("btnQuotations.BackgroundImage"), System.Drawing.Image)
        Me.btnQuotations.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnQuotations.FlatAppearance.BorderSize = 0
        Me.btnQuotations.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnQuotations.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnQuotations.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnQuotations.Image = CType(resources.GetObject("btnQuotations.Image"), System.Drawing.Image)
        Me.btnQuotations.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnQuotations.Location = New System.Drawing.Point(3, 3)
        Me.btnQuotations.Name = "btnQuotations"
        Me.btnQuotations.Size = New System.Drawing.Size(493, 320)
        Me.btnQuotations.TabIndex = 413
        Me.btnQuotations.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnQuotations.UseVisualStyleBackColor = False
        '
        'btnSO
        '
        Me.btnSO.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.btnSO.AutoSize = True
        Me.btnSO.BackColor = System.Drawing.Color.SteelBlue
        Me.btnSO.BackgroundImage = CType(resources.GetObject("btnSO.BackgroundImage"), System.Drawing.Image)
        Me.btnSO.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSO.FlatAppearance.BorderSize = 0
        Me.btnSO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSO.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSO.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnSO.Image = CType(resources.GetObject("btnSO.Image"), System.Drawing.Image)
        Me.btnSO.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnSO.Location = New System.Drawing.Point(502, 3)
        Me.btnSO.Name = "btnSO"
        Me.btnSO.Size = New System.Drawing.Size(494, 320)
        Me.btnSO.TabIndex = 410
        Me.btnSO.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnSO.UseVisualStyleBackColor = False
        '
        'btnPayroll
        '
        Me.btnPayroll.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.btnPayroll.AutoSize = True
        Me.btnPayroll.BackColor = System.Drawing.Color.SteelBlue
        Me.btnPayroll.BackgroundImage = CType(resources.GetObject("btnPayroll.BackgroundImage"), System.Drawing.Image)
        Me.btnPayroll.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnPayroll.FlatAppearance.BorderSize = 0
        Me.btnPayroll.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPayroll.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPayroll.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnPayroll.Image = CType(resources.GetObject("btnPayroll.Image"), System.Drawing.Image)
        Me.btnPayroll.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnPayroll.Location = New System.Drawing.Point(502, 329)
        Me.btnPayroll.Name = "btnPayroll"
        Me.btnPayroll.Size = New System.Drawing.Size(494, 321)
        Me.btnPayroll.TabIndex = 411
        Me.btnPayroll.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnPayroll.UseVisualStyleBackColor = False
        '
        'btnCO
        '
        Me.btnCO.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.btnCO.AutoSize = True
        Me.btnCO.BackColor = System.Drawing.Color.SteelBlue
        Me.btnCO.BackgroundImage = CType(resources.GetObject("btnCO.BackgroundImage"), System.Drawing.Image)
        Me.btnCO.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnCO.FlatAppearance.BorderSize = 0
        Me.btnCO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCO.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCO.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnCO.Image = CType(resources.GetObject("btnCO.Image"), System.Drawing.Image)
        Me.btnCO.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnCO.Location = New System.Drawing.Point(3, 329)
        Me.btnCO.Name = "btnCO"
        Me.btnCO.Size = New System.Drawing.Size(493, 321)
        Me.btnCO.TabIndex = 399
        Me.btnCO.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnCO.UseVisualStyleBackColor = False
        '
        'btnPurchase
        '
        Me.btnPurchase.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.btnPurchase.AutoSize = True
        Me.btnPurchase.BackColor = System.Drawing.Color.SteelBlue
        Me.btnPurchase.BackgroundImage = CType(resources.GetObject("btnPurchase.BackgroundImage"), System.Drawing.Image)
        Me.btnPurchase.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnPurchase.FlatAppearance.BorderSize = 0
        Me.btnPurchase.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPurchase.Font = New System.Drawing.Font("Segoe UI", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPurchase.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnPurchase.Image = CType(resources.GetObject("btnPurchase.Image"), System.Drawing.Image)
        Me.btnPurchase.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnPurchase.Location = New System.Drawing.Point(252, 220)
        Me.btnPurchase.Name = "btnPurchase"
        Me.btnPurchase.Size = New System.Drawing.Size(243, 211)
        Me.btnPurchase.TabIndex = 400
        Me.btnPurchase.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnPurchase.UseVisualStyleBackColor = False
        '
        'btnReceipts
        '
        Me.btnReceipts.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.btnReceipts.AutoSize = True
        Me.btnReceipts.BackColor = System.Drawing.Color.SteelBlue
        Me.btnReceipts.BackgroundImage = CType(resources.GetObject("btnReceipts.BackgroundImage"), System.Drawing.Image)
        Me.btnReceipts.FlatAppearance.BorderSize = 0
        Me.btnReceipts.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReceipts.Font = New System.Drawing.Font("Segoe UI", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReceipts.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnReceipts.Image = CType(resources.GetObject("btnReceipts.Image"), System.Drawing.Image)
        Me.btnReceipts.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnReceipts.Location = New System.Drawing.Point(3, 220)
        Me.btnReceipts.Name = "btnReceipts"
        Me.btnReceipts.Size = New System.Drawing.Size(243, 211)
        Me.btnReceipts.TabIndex = 401
        Me.btnReceipts.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnReceipts.UseVisualStyleBackColor = False
        '
        'frmDashboard2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1016, 688)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDashboard2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dashboard"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnSales As System.Windows.Forms.Button
    Friend WithEvents btnSalesReturn As System.Windows.Forms.Button
    Friend WithEvents btnPayment As System.Windows.Forms.Button
    Friend WithEvents btnPurchaseReturn As System.Windows.Forms.Button
    Friend WithEvents btnExpenses As System.Windows.Forms.Button
    Friend WithEvents btnPurchaseOrder As System.Windows.Forms.Button
    Friend WithEvents btnCashSales As System.Windows.Forms.Button
    Friend WithEvents btnOutputTax As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnInvoices As System.Windows.Forms.Button
    Friend WithEvents btnInputTax As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnCreditCardSales As System.Windows.Forms.Button
    Friend WithEvents btnDebitCardSales As System.Windows.Forms.Button
    Friend WithEvents btnWalletSales As System.Windows.Forms.Button
    Friend WithEvents btnCreditCustomerSales As System.Windows.Forms.Button
    Friend WithEvents btnLoyaltyCardSales As System.Windows.Forms.Button
    Friend WithEvents btnNewGeneralCustomers As System.Windows.Forms.Button
    Friend WithEvents btnNewCreditCustomers As System.Windows.Forms.Button
    Friend WithEvents btnTotalPurchaseOrderInvoices As System.Windows.Forms.Button
    Friend WithEvents btnTotalPurchaseInvoices As System.Windows.Forms.Button
    Friend WithEvents btnTotalDebitNote As System.Windows.Forms.Button
    Friend WithEvents btnTotalCreditNote As System.Windows.Forms.Button
    Friend WithEvents btnTotalProductsSold As System.Windows.Forms.Button
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnQuotations As System.Windows.Forms.Button
    Friend WithEvents btnSO As System.Windows.Forms.Button
    Friend WithEvents btnPayroll As System.Windows.Forms.Button
    Friend WithEvents btnCO As System.Windows.Forms.Button
    Friend WithEvents btnReceipts As System.Windows.Forms.Button
    Friend WithEvents btnPurchase As System.Windows.Forms.Button
End Class
