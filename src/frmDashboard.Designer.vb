<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDashboard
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
        Dim ChartArea4 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend4 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDashboard))
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblReceipt = New System.Windows.Forms.Label()
        Me.lblPurchase = New System.Windows.Forms.Label()
        Me.lblSales = New System.Windows.Forms.Label()
        Me.lblCashSales = New System.Windows.Forms.Label()
        Me.lblQuotations = New System.Windows.Forms.Label()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblPurchaseOrders = New System.Windows.Forms.Label()
        Me.lblPayments = New System.Windows.Forms.Label()
        Me.lblPurchaseReturn = New System.Windows.Forms.Label()
        Me.lblSalesReturn = New System.Windows.Forms.Label()
        Me.lblExpenses = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmbChartType = New System.Windows.Forms.ComboBox()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel6.BackColor = System.Drawing.Color.MediumVioletRed
        Me.TableLayoutPanel6.ColumnCount = 5
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.Label22, 2, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Label16, 3, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Label14, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Label12, 1, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Label31, 4, 0)
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(-1, 2)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 1
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(985, 20)
        Me.TableLayoutPanel6.TabIndex = 393
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.MediumVioletRed
        Me.Label22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label22.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(397, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(191, 20)
        Me.Label22.TabIndex = 394
        Me.Label22.Text = "Today's Total Purchases"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.MediumVioletRed
        Me.Label16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label16.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(594, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(191, 20)
        Me.Label16.TabIndex = 393
        Me.Label16.Text = "Today's Total Receipts"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.MediumVioletRed
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label14.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(3, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(191, 20)
        Me.Label14.TabIndex = 392
        Me.Label14.Text = "Today's Total Cash Sales"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.MediumVioletRed
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(200, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(191, 20)
        Me.Label12.TabIndex = 391
        Me.Label12.Text = "Today's Total Sales"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.MediumVioletRed
        Me.Label31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label31.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.White
        Me.Label31.Location = New System.Drawing.Point(791, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(191, 20)
        Me.Label31.TabIndex = 395
        Me.Label31.Text = "Today's Total Quotations"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.AliceBlue
        Me.TableLayoutPanel1.ColumnCount = 5
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.lblReceipt, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblPurchase, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblSales, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblCashSales, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblQuotations, 4, 0)
        Me.TableLayoutPanel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel1.ForeColor = System.Drawing.Color.White
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(-1, 25)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(985, 43)
        Me.TableLayoutPanel1.TabIndex = 394
        '
        'lblReceipt
        '
        Me.lblReceipt.AutoSize = True
        Me.lblReceipt.BackColor = System.Drawing.SystemColors.Info
        Me.lblReceipt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblReceipt.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReceipt.ForeColor = System.Drawing.Color.Black
        Me.lblReceipt.Location = New System.Drawing.Point(594, 0)
        Me.lblReceipt.Name = "lblReceipt"
        Me.lblReceipt.Size = New System.Drawing.Size(191, 43)
        Me.lblReceipt.TabIndex = 395
        Me.lblReceipt.Text = "lblReceipt"
        Me.lblReceipt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPurchase
        '
        Me.lblPurchase.AutoSize = True
        Me.lblPurchase.BackColor = System.Drawing.SystemColors.Info
        Me.lblPurchase.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPurchase.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPurchase.ForeColor = System.Drawing.Color.Black
        Me.lblPurchase.Location = New System.Drawing.Point(397, 0)
        Me.lblPurchase.Name = "lblPurchase"
        Me.lblPurchase.Size = New System.Drawing.Size(191, 43)
        Me.lblPurchase.TabIndex = 394
        Me.lblPurchase.Text = "lblPurchase"
        Me.lblPurchase.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSales
        '
        Me.lblSales.AutoSize = True
        Me.lblSales.BackColor = System.Drawing.SystemColors.Info
        Me.lblSales.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSales.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSales.ForeColor = System.Drawing.Color.Black
        Me.lblSales.Location = New System.Drawing.Point(200, 0)
        Me.lblSales.Name = "lblSales"
        Me.lblSales.Size = New System.Drawing.Size(191, 43)
        Me.lblSales.TabIndex = 394
        Me.lblSales.Text = "lblSales"
        Me.lblSales.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCashSales
        '
        Me.lblCashSales.BackColor = System.Drawing.SystemColors.Info
        Me.lblCashSales.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCashSales.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCashSales.ForeColor = System.Drawing.Color.Black
        Me.lblCashSales.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lblCashSales.Location = New System.Drawing.Point(3, 0)
        Me.lblCashSales.Name = "lblCashSales"
        Me.lblCashSales.Size = New System.Drawing.Size(191, 43)
        Me.lblCashSales.TabIndex = 1
        Me.lblCashSales.Text = "lblCashSales"
        Me.lblCashSales.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQuotations
        '
        Me.lblQuotations.AutoSize = True
        Me.lblQuotations.BackColor = System.Drawing.SystemColors.Info
        Me.lblQuotations.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblQuotations.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuotations.ForeColor = System.Drawing.Color.Black
        Me.lblQuotations.Location = New System.Drawing.Point(791, 0)
        Me.lblQuotations.Name = "lblQuotations"
        Me.lblQuotations.Size = New System.Drawing.Size(191, 43)
        Me.lblQuotations.TabIndex = 396
        Me.lblQuotations.Text = "lblQuotations"
        Me.lblQuotations.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel7.BackColor = System.Drawing.Color.MediumVioletRed
        Me.TableLayoutPanel7.ColumnCount = 5
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.Label1, 3, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.Label23, 4, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.Label24, 2, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.Label25, 0, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.Label26, 1, 0)
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(4, 71)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 1
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(977, 20)
        Me.TableLayoutPanel7.TabIndex = 396
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.MediumVioletRed
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(588, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(189, 20)
        Me.Label1.TabIndex = 395
        Me.Label1.Text = "Today's Total Purchase Return"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.MediumVioletRed
        Me.Label23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label23.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(783, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(191, 20)
        Me.Label23.TabIndex = 394
        Me.Label23.Text = "Today's Total Payments"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.MediumVioletRed
        Me.Label24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label24.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(393, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(189, 20)
        Me.Label24.TabIndex = 393
        Me.Label24.Text = "Today's Total Sales Return"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.MediumVioletRed
        Me.Label25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label25.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(3, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(189, 20)
        Me.Label25.TabIndex = 392
        Me.Label25.Text = "Today's Total Vouchers/Expenses"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.MediumVioletRed
        Me.Label26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label26.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.Location = New System.Drawing.Point(198, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(189, 20)
        Me.Label26.TabIndex = 391
        Me.Label26.Text = "Today's Total Purchase Order"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel8.BackColor = System.Drawing.Color.AliceBlue
        Me.TableLayoutPanel8.ColumnCount = 5
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel8.Controls.Add(Me.lblPurchaseOrders, 1, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.lblPayments, 4, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.lblPurchaseReturn, 3, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.lblSalesReturn, 2, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.lblExpenses, 0, 0)
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(2, 97)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 1
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(982, 43)
        Me.TableLayoutPanel8.TabIndex = 397
        '
        'lblPurchaseOrders
        '
        Me.lblPurchaseOrders.AutoSize = True
        Me.lblPurchaseOrders.BackColor = System.Drawing.SystemColors.Info
        Me.lblPurchaseOrders.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPurchaseOrders.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPurchaseOrders.ForeColor = System.Drawing.Color.Black
        Me.lblPurchaseOrders.Location = New System.Drawing.Point(199, 0)
        Me.lblPurchaseOrders.Name = "lblPurchaseOrders"
        Me.lblPurchaseOrders.Size = New System.Drawing.Size(190, 43)
        Me.lblPurchaseOrders.TabIndex = 396
        Me.lblPurchaseOrders.Text = "lblPurchaseOrders"
        Me.lblPurchaseOrders.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPayments
        '
        Me.lblPayments.AutoSize = True
        Me.lblPayments.BackColor = System.Drawing.SystemColors.Info
        Me.lblPayments.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPayments.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPayments.ForeColor = System.Drawing.Color.Black
        Me.lblPayments.Location = New System.Drawing.Point(787, 0)
        Me.lblPayments.Name = "lblPayments"
        Me.lblPayments.Size = New System.Drawing.Size(192, 43)
        Me.lblPayments.TabIndex = 395
        Me.lblPayments.Text = "lblPayments"
        Me.lblPayments.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPurchaseReturn
        '
        Me.lblPurchaseReturn.AutoSize = True
        Me.lblPurchaseReturn.BackColor = System.Drawing.SystemColors.Info
        Me.lblPurchaseReturn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPurchaseReturn.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPurchaseReturn.ForeColor = System.Drawing.Color.Black
        Me.lblPurchaseReturn.Location = New System.Drawing.Point(591, 0)
        Me.lblPurchaseReturn.Name = "lblPurchaseReturn"
        Me.lblPurchaseReturn.Size = New System.Drawing.Size(190, 43)
        Me.lblPurchaseReturn.TabIndex = 394
        Me.lblPurchaseReturn.Text = "lblPurchaseReturn"
        Me.lblPurchaseReturn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSalesReturn
        '
        Me.lblSalesReturn.AutoSize = True
        Me.lblSalesReturn.BackColor = System.Drawing.SystemColors.Info
        Me.lblSalesReturn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSalesReturn.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSalesReturn.ForeColor = System.Drawing.Color.Black
        Me.lblSalesReturn.Location = New System.Drawing.Point(395, 0)
        Me.lblSalesReturn.Name = "lblSalesReturn"
        Me.lblSalesReturn.Size = New System.Drawing.Size(190, 43)
        Me.lblSalesReturn.TabIndex = 394
        Me.lblSalesReturn.Text = "lblSalesReturn"
        Me.lblSalesReturn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblExpenses
        '
        Me.lblExpenses.BackColor = System.Drawing.SystemColors.Info
        Me.lblExpenses.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblExpenses.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExpenses.ForeColor = System.Drawing.Color.Black
        Me.lblExpenses.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lblExpenses.Location = New System.Drawing.Point(3, 0)
        Me.lblExpenses.Name = "lblExpenses"
        Me.lblExpenses.Size = New System.Drawing.Size(190, 43)
        Me.lblExpenses.TabIndex = 1
        Me.lblExpenses.Text = "lblExpenses"
        Me.lblExpenses.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(5, 143)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(115, 25)
        Me.Label2.TabIndex = 399
        Me.Label2.Text = "Chart Type :"
        '
        'cmbChartType
        '
        Me.cmbChartType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbChartType.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbChartType.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbChartType.FormattingEnabled = True
        Me.cmbChartType.Location = New System.Drawing.Point(6, 171)
        Me.cmbChartType.Name = "cmbChartType"
        Me.cmbChartType.Size = New System.Drawing.Size(228, 33)
        Me.cmbChartType.TabIndex = 400
        '
        'Chart1
        '
        Me.Chart1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ChartArea4.Name = "ChartArea1"
        Me.Chart1.ChartAreas.Add(ChartArea4)
        Legend4.Name = "Legend1"
        Me.Chart1.Legends.Add(Legend4)
        Me.Chart1.Location = New System.Drawing.Point(4, 210)
        Me.Chart1.Name = "Chart1"
        Me.Chart1.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.EarthTones
        Series4.ChartArea = "ChartArea1"
        Series4.Legend = "Legend1"
        Series4.Name = "Transactions"
        Me.Chart1.Series.Add(Series4)
        Me.Chart1.Size = New System.Drawing.Size(980, 340)
        Me.Chart1.TabIndex = 401
        Me.Chart1.Text = "Chart1"
        '
        'frmDashboard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Info
        Me.ClientSize = New System.Drawing.Size(985, 551)
        Me.Controls.Add(Me.Chart1)
        Me.Controls.Add(Me.cmbChartType)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TableLayoutPanel8)
        Me.Controls.Add(Me.TableLayoutPanel7)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.TableLayoutPanel6)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmDashboard"
        Me.Text = "Today's Transactions Dashboard"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel6.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.TableLayoutPanel7.PerformLayout()
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.TableLayoutPanel8.PerformLayout()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TableLayoutPanel6 As TableLayoutPanel
    Friend WithEvents Label22 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label31 As Label
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents lblReceipt As Label
    Friend WithEvents lblPurchase As Label
    Friend WithEvents lblSales As Label
    Friend WithEvents lblCashSales As Label
    Friend WithEvents lblQuotations As Label
    Friend WithEvents TableLayoutPanel7 As TableLayoutPanel
    Friend WithEvents Label23 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents TableLayoutPanel8 As TableLayoutPanel
    Friend WithEvents lblPayments As Label
    Friend WithEvents lblPurchaseReturn As Label
    Friend WithEvents lblSalesReturn As Label
    Friend WithEvents lblExpenses As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents lblPurchaseOrders As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents cmbChartType As ComboBox
    Friend WithEvents Chart1 As DataVisualization.Charting.Chart
End Class
