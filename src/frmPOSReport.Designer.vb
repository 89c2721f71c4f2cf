<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPOSReport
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPOSReport))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.btnSalesHistory = New System.Windows.Forms.Button()
        Me.btnViewReport1 = New System.Windows.Forms.Button()
        Me.btnViewReport3 = New System.Windows.Forms.Button()
        Me.btnALLPMSL = New System.Windows.Forms.Button()
        Me.btnCCCSL = New System.Windows.Forms.Button()
        Me.btnWSL = New System.Windows.Forms.Button()
        Me.btnCSL = New System.Windows.Forms.Button()
        Me.btnDCSL = New System.Windows.Forms.Button()
        Me.btnCCSL = New System.Windows.Forms.Button()
        Me.btnProductLedger = New System.Windows.Forms.Button()
        Me.btnMostSalesByOperator = New System.Windows.Forms.Button()
        Me.btnLeastSellingCategories = New System.Windows.Forms.Button()
        Me.btnLeastSellingItems = New System.Windows.Forms.Button()
        Me.btnBestSellingCategories = New System.Windows.Forms.Button()
        Me.btnBestSellingItems = New System.Windows.Forms.Button()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.btnSalesItemLedger = New System.Windows.Forms.Button()
        Me.btnViewReportX1 = New System.Windows.Forms.Button()
        Me.dtpDateTo = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.dtpDateFrom = New System.Windows.Forms.DateTimePicker()
        Me.btnViewReport2 = New System.Windows.Forms.Button()
        Me.btnReset = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lblUserID = New System.Windows.Forms.Label()
        Me.txtMargin = New System.Windows.Forms.TextBox()
        Me.lblSet = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Location = New System.Drawing.Point(6, 52)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(997, 563)
        Me.Panel1.TabIndex = 2
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Button2)
        Me.Panel4.Controls.Add(Me.btnSalesHistory)
        Me.Panel4.Controls.Add(Me.btnViewReport1)
        Me.Panel4.Controls.Add(Me.btnViewReport3)
        Me.Panel4.Controls.Add(Me.btnALLPMSL)
        Me.Panel4.Controls.Add(Me.btnCCCSL)
        Me.Panel4.Controls.Add(Me.btnWSL)
        Me.Panel4.Controls.Add(Me.btnCSL)
        Me.Panel4.Controls.Add(Me.btnDCSL)
        Me.Panel4.Controls.Add(Me.btnCCSL)
        Me.Panel4.Controls.Add(Me.btnProductLedger)
        Me.Panel4.Controls.Add(Me.btnMostSalesByOperator)
        Me.Panel4.Controls.Add(Me.btnLeastSellingCategories)
        Me.Panel4.Controls.Add(Me.btnLeastSellingItems)
        Me.Panel4.Controls.Add(Me.btnBestSellingCategories)
        Me.Panel4.Controls.Add(Me.btnBestSellingItems)
        Me.Panel4.Controls.Add(Me.DateTimePicker1)
        Me.Panel4.Controls.Add(Me.Label3)
        Me.Panel4.Controls.Add(Me.Label5)
        Me.Panel4.Controls.Add(Me.DateTimePicker2)
        Me.Panel4.Controls.Add(Me.btnSalesItemLedger)
        Me.Panel4.Controls.Add(Me.btnViewReportX1)
        Me.Panel4.Controls.Add(Me.dtpDateTo)
        Me.Panel4.Controls.Add(Me.Label2)
        Me.Panel4.Controls.Add(Me.Label4)
        Me.Panel4.Controls.Add(Me.dtpDateFrom)
        Me.Panel4.Controls.Add(Me.btnViewReport2)
        Me.Panel4.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel4.Location = New System.Drawing.Point(5, 5)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(982, 552)
        Me.Panel4.TabIndex = 47
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.SteelBlue
        Me.Button2.BackgroundImage = CType(resources.GetObject("Button2.BackgroundImage"), System.Drawing.Image)
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button2.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(181, 59)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(147, 50)
        Me.Button2.TabIndex = 37
        Me.Button2.Text = "View Report With" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sold Items"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'btnSalesHistory
        '
        Me.btnSalesHistory.BackColor = System.Drawing.Color.SteelBlue
        Me.btnSalesHistory.BackgroundImage = CType(resources.GetObject("btnSalesHistory.BackgroundImage"), System.Drawing.Image)
        Me.btnSalesHistory.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSalesHistory.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSalesHistory.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnSalesHistory.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSalesHistory.ForeColor = System.Drawing.Color.White
        Me.btnSalesHistory.Location = New System.Drawing.Point(429, 5)
        Me.btnSalesHistory.Name = "btnSalesHistory"
        Me.btnSalesHistory.Size = New System.Drawing.Size(139, 50)
        Me.btnSalesHistory.TabIndex = 36
        Me.btnSalesHistory.Text = "Sales History"
        Me.btnSalesHistory.UseVisualStyleBackColor = False
        '
        'btnViewReport1
        '
        Me.btnViewReport1.BackColor = System.Drawing.Color.SteelBlue
        Me.btnViewReport1.BackgroundImage = CType(resources.GetObject("btnViewReport1.BackgroundImage"), System.Drawing.Image)
        Me.btnViewReport1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnViewReport1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnViewReport1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnViewReport1.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnViewReport1.ForeColor = System.Drawing.Color.White
        Me.btnViewReport1.Location = New System.Drawing.Point(882, 24)
        Me.btnViewReport1.Name = "btnViewReport1"
        Me.btnViewReport1.Size = New System.Drawing.Size(88, 83)
        Me.btnViewReport1.TabIndex = 35
        Me.btnViewReport1.Text = "View Report"
        Me.btnViewReport1.UseVisualStyleBackColor = False
        '
        'btnViewReport3
        '
        Me.btnViewReport3.BackColor = System.Drawing.Color.SteelBlue
        Me.btnViewReport3.BackgroundImage = CType(resources.GetObject("btnViewReport3.BackgroundImage"), System.Drawing.Image)
        Me.btnViewReport3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnViewReport3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnViewReport3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnViewReport3.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnViewReport3.ForeColor = System.Drawing.Color.White
        Me.btnViewReport3.Location = New System.Drawing.Point(335, 61)
        Me.btnViewReport3.Name = "btnViewReport3"
        Me.btnViewReport3.Size = New System.Drawing.Size(88, 50)
        Me.btnViewReport3.TabIndex = 34
        Me.btnViewReport3.Text = "View Report 3"
        Me.btnViewReport3.UseVisualStyleBackColor = False
        '
        'btnALLPMSL
        '
        Me.btnALLPMSL.BackColor = System.Drawing.Color.SteelBlue
        Me.btnALLPMSL.BackgroundImage = CType(resources.GetObject("btnALLPMSL.BackgroundImage"), System.Drawing.Image)
        Me.btnALLPMSL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnALLPMSL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnALLPMSL.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnALLPMSL.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnALLPMSL.ForeColor = System.Drawing.Color.White
        Me.btnALLPMSL.Location = New System.Drawing.Point(429, 62)
        Me.btnALLPMSL.Name = "btnALLPMSL"
        Me.btnALLPMSL.Size = New System.Drawing.Size(139, 50)
        Me.btnALLPMSL.TabIndex = 33
        Me.btnALLPMSL.Text = "All Payment Modes " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sales Ledger"
        Me.btnALLPMSL.UseVisualStyleBackColor = False
        '
        'btnCCCSL
        '
        Me.btnCCCSL.BackColor = System.Drawing.Color.SteelBlue
        Me.btnCCCSL.BackgroundImage = CType(resources.GetObject("btnCCCSL.BackgroundImage"), System.Drawing.Image)
        Me.btnCCCSL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnCCCSL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCCCSL.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnCCCSL.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCCCSL.ForeColor = System.Drawing.Color.White
        Me.btnCCCSL.Image = CType(resources.GetObject("btnCCCSL.Image"), System.Drawing.Image)
        Me.btnCCCSL.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnCCCSL.Location = New System.Drawing.Point(732, 405)
        Me.btnCCCSL.Name = "btnCCCSL"
        Me.btnCCCSL.Size = New System.Drawing.Size(235, 139)
        Me.btnCCCSL.TabIndex = 32
        Me.btnCCCSL.Text = "Credit Customer Sales Ledger"
        Me.btnCCCSL.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnCCCSL.UseVisualStyleBackColor = False
        '
        'btnWSL
        '
        Me.btnWSL.BackColor = System.Drawing.Color.SteelBlue
        Me.btnWSL.BackgroundImage = CType(resources.GetObject("btnWSL.BackgroundImage"), System.Drawing.Image)
        Me.btnWSL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnWSL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnWSL.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnWSL.Font = New System.Drawing.Font("Segoe UI", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnWSL.ForeColor = System.Drawing.Color.White
        Me.btnWSL.Image = CType(resources.GetObject("btnWSL.Image"), System.Drawing.Image)
        Me.btnWSL.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnWSL.Location = New System.Drawing.Point(491, 405)
        Me.btnWSL.Name = "btnWSL"
        Me.btnWSL.Size = New System.Drawing.Size(235, 139)
        Me.btnWSL.TabIndex = 31
        Me.btnWSL.Text = "Wallet Sales Ledger"
        Me.btnWSL.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnWSL.UseVisualStyleBackColor = False
        '
        'btnCSL
        '
        Me.btnCSL.BackColor = System.Drawing.Color.SteelBlue
        Me.btnCSL.BackgroundImage = CType(resources.GetObject("btnCSL.BackgroundImage"), System.Drawing.Image)
        Me.btnCSL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnCSL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCSL.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnCSL.Font = New System.Drawing.Font("Segoe UI", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCSL.ForeColor = System.Drawing.Color.White
        Me.btnCSL.Image = CType(resources.GetObject("btnCSL.Image"), System.Drawing.Image)
        Me.btnCSL.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnCSL.Location = New System.Drawing.Point(732, 260)
        Me.btnCSL.Name = "btnCSL"
        Me.btnCSL.Size = New System.Drawing.Size(235, 139)
        Me.btnCSL.TabIndex = 30
        Me.btnCSL.Text = "Cash Sales Ledger"
        Me.btnCSL.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnCSL.UseVisualStyleBackColor = False
        '
        'btnDCSL
        '
        Me.btnDCSL.BackColor = System.Drawing.Color.SteelBlue
        Me.btnDCSL.BackgroundImage = CType(resources.GetObject("btnDCSL.BackgroundImage"), System.Drawing.Image)
        Me.btnDCSL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnDCSL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDCSL.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnDCSL.Font = New System.Drawing.Font("Segoe UI", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDCSL.ForeColor = System.Drawing.Color.White
        Me.btnDCSL.Image = CType(resources.GetObject("btnDCSL.Image"), System.Drawing.Image)
        Me.btnDCSL.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDCSL.Location = New System.Drawing.Point(250, 405)
        Me.btnDCSL.Name = "btnDCSL"
        Me.btnDCSL.Size = New System.Drawing.Size(235, 139)
        Me.btnDCSL.TabIndex = 29
        Me.btnDCSL.Text = "Debit Card Sales Ledger"
        Me.btnDCSL.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnDCSL.UseVisualStyleBackColor = False
        '
        'btnCCSL
        '
        Me.btnCCSL.BackColor = System.Drawing.Color.SteelBlue
        Me.btnCCSL.BackgroundImage = CType(resources.GetObject("btnCCSL.BackgroundImage"), System.Drawing.Image)
        Me.btnCCSL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnCCSL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCCSL.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnCCSL.Font = New System.Drawing.Font("Segoe UI", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCCSL.ForeColor = System.Drawing.Color.White
        Me.btnCCSL.Image = CType(resources.GetObject("btnCCSL.Image"), System.Drawing.Image)
        Me.btnCCSL.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnCCSL.Location = New System.Drawing.Point(13, 405)
        Me.btnCCSL.Name = "btnCCSL"
        Me.btnCCSL.Size = New System.Drawing.Size(231, 139)
        Me.btnCCSL.TabIndex = 28
        Me.btnCCSL.Text = "Credit Card Sales Ledger"
        Me.btnCCSL.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnCCSL.UseVisualStyleBackColor = False
        '
        'btnProductLedger
        '
        Me.btnProductLedger.BackColor = System.Drawing.Color.SteelBlue
        Me.btnProductLedger.BackgroundImage = CType(resources.GetObject("btnProductLedger.BackgroundImage"), System.Drawing.Image)
        Me.btnProductLedger.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnProductLedger.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnProductLedger.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnProductLedger.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnProductLedger.ForeColor = System.Drawing.Color.White
        Me.btnProductLedger.Image = CType(resources.GetObject("btnProductLedger.Image"), System.Drawing.Image)
        Me.btnProductLedger.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnProductLedger.Location = New System.Drawing.Point(491, 260)
        Me.btnProductLedger.Name = "btnProductLedger"
        Me.btnProductLedger.Size = New System.Drawing.Size(235, 139)
        Me.btnProductLedger.TabIndex = 27
        Me.btnProductLedger.Text = "Products Ledger"
        Me.btnProductLedger.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnProductLedger.UseVisualStyleBackColor = False
        '
        'btnMostSalesByOperator
        '
        Me.btnMostSalesByOperator.BackColor = System.Drawing.Color.SteelBlue
        Me.btnMostSalesByOperator.BackgroundImage = CType(resources.GetObject("btnMostSalesByOperator.BackgroundImage"), System.Drawing.Image)
        Me.btnMostSalesByOperator.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnMostSalesByOperator.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnMostSalesByOperator.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnMostSalesByOperator.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMostSalesByOperator.ForeColor = System.Drawing.Color.White
        Me.btnMostSalesByOperator.Image = CType(resources.GetObject("btnMostSalesByOperator.Image"), System.Drawing.Image)
        Me.btnMostSalesByOperator.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnMostSalesByOperator.Location = New System.Drawing.Point(13, 260)
        Me.btnMostSalesByOperator.Name = "btnMostSalesByOperator"
        Me.btnMostSalesByOperator.Size = New System.Drawing.Size(231, 139)
        Me.btnMostSalesByOperator.TabIndex = 26
        Me.btnMostSalesByOperator.Text = "Most Sales By User"
        Me.btnMostSalesByOperator.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnMostSalesByOperator.UseVisualStyleBackColor = False
        '
        'btnLeastSellingCategories
        '
        Me.btnLeastSellingCategories.BackColor = System.Drawing.Color.SteelBlue
        Me.btnLeastSellingCategories.BackgroundImage = CType(resources.GetObject("btnLeastSellingCategories.BackgroundImage"), System.Drawing.Image)
        Me.btnLeastSellingCategories.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnLeastSellingCategories.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLeastSellingCategories.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnLeastSellingCategories.Font = New System.Drawing.Font("Segoe UI", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLeastSellingCategories.ForeColor = System.Drawing.Color.White
        Me.btnLeastSellingCategories.Image = CType(resources.GetObject("btnLeastSellingCategories.Image"), System.Drawing.Image)
        Me.btnLeastSellingCategories.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnLeastSellingCategories.Location = New System.Drawing.Point(732, 115)
        Me.btnLeastSellingCategories.Name = "btnLeastSellingCategories"
        Me.btnLeastSellingCategories.Size = New System.Drawing.Size(235, 139)
        Me.btnLeastSellingCategories.TabIndex = 25
        Me.btnLeastSellingCategories.Text = "Top 10 Least Selling Item Categories"
        Me.btnLeastSellingCategories.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnLeastSellingCategories.UseVisualStyleBackColor = False
        '
        'btnLeastSellingItems
        '
        Me.btnLeastSellingItems.BackColor = System.Drawing.Color.SteelBlue
        Me.btnLeastSellingItems.BackgroundImage = CType(resources.GetObject("btnLeastSellingItems.BackgroundImage"), System.Drawing.Image)
        Me.btnLeastSellingItems.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnLeastSellingItems.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLeastSellingItems.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnLeastSellingItems.Font = New System.Drawing.Font("Segoe UI", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLeastSellingItems.ForeColor = System.Drawing.Color.White
        Me.btnLeastSellingItems.Image = CType(resources.GetObject("btnLeastSellingItems.Image"), System.Drawing.Image)
        Me.btnLeastSellingItems.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnLeastSellingItems.Location = New System.Drawing.Point(250, 115)
        Me.btnLeastSellingItems.Name = "btnLeastSellingItems"
        Me.btnLeastSellingItems.Size = New System.Drawing.Size(235, 139)
        Me.btnLeastSellingItems.TabIndex = 24
        Me.btnLeastSellingItems.Text = "Top 10 Least Selling Items"
        Me.btnLeastSellingItems.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnLeastSellingItems.UseVisualStyleBackColor = False
        '
        'btnBestSellingCategories
        '
        Me.btnBestSellingCategories.BackColor = System.Drawing.Color.SteelBlue
        Me.btnBestSellingCategories.BackgroundImage = CType(resources.GetObject("btnBestSellingCategories.BackgroundImage"), System.Drawing.Image)
        Me.btnBestSellingCategories.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnBestSellingCategories.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBestSellingCategories.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnBestSellingCategories.Font = New System.Drawing.Font("Segoe UI", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBestSellingCategories.ForeColor = System.Drawing.Color.White
        Me.btnBestSellingCategories.Image = CType(resources.GetObject("btnBestSellingCategories.Image"), System.Drawing.Image)
        Me.btnBestSellingCategories.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnBestSellingCategories.Location = New System.Drawing.Point(491, 115)
        Me.btnBestSellingCategories.Name = "btnBestSellingCategories"
        Me.btnBestSellingCategories.Size = New System.Drawing.Size(235, 139)
        Me.btnBestSellingCategories.TabIndex = 24
        Me.btnBestSellingCategories.Text = "Top 10 Best Selling Item Categories"
        Me.btnBestSellingCategories.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnBestSellingCategories.UseVisualStyleBackColor = False
        '
        'btnBestSellingItems
        '
        Me.btnBestSellingItems.BackColor = System.Drawing.Color.SteelBlue
        Me.btnBestSellingItems.BackgroundImage = CType(resources.GetObject("btnBestSellingItems.BackgroundImage"), System.Drawing.Image)
        Me.btnBestSellingItems.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnBestSellingItems.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBestSellingItems.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnBestSellingItems.Font = New System.Drawing.Font("Segoe UI", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBestSellingItems.ForeColor = System.Drawing.Color.White
        Me.btnBestSellingItems.Image = CType(resources.GetObject("btnBestSellingItems.Image"), System.Drawing.Image)
        Me.btnBestSellingItems.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnBestSellingItems.Location = New System.Drawing.Point(13, 115)
        Me.btnBestSellingItems.Name = "btnBestSellingItems"
        Me.btnBestSellingItems.Size = New System.Drawing.Size(231, 139)
        Me.btnBestSellingItems.TabIndex = 23
        Me.btnBestSellingItems.Text = "Top 10 Best Selling Items"
        Me.btnBestSellingItems.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnBestSellingItems.UseVisualStyleBackColor = False
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CustomFormat = "dd/MM/yyyy hh:mm:ss tt"
        Me.DateTimePicker1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.Location = New System.Drawing.Point(620, 80)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(254, 29)
        Me.DateTimePicker1.TabIndex = 21
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(617, 62)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(26, 15)
        Me.Label3.TabIndex = 20
        Me.Label3.Text = "To :"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(617, 5)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 15)
        Me.Label5.TabIndex = 19
        Me.Label5.Text = "From :"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.CustomFormat = "dd/MM/yyyy hh:mm:ss tt"
        Me.DateTimePicker2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker2.Location = New System.Drawing.Point(620, 26)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(254, 29)
        Me.DateTimePicker2.TabIndex = 18
        '
        'btnSalesItemLedger
        '
        Me.btnSalesItemLedger.BackColor = System.Drawing.Color.SteelBlue
        Me.btnSalesItemLedger.BackgroundImage = CType(resources.GetObject("btnSalesItemLedger.BackgroundImage"), System.Drawing.Image)
        Me.btnSalesItemLedger.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSalesItemLedger.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSalesItemLedger.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnSalesItemLedger.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSalesItemLedger.ForeColor = System.Drawing.Color.White
        Me.btnSalesItemLedger.Image = CType(resources.GetObject("btnSalesItemLedger.Image"), System.Drawing.Image)
        Me.btnSalesItemLedger.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnSalesItemLedger.Location = New System.Drawing.Point(250, 260)
        Me.btnSalesItemLedger.Name = "btnSalesItemLedger"
        Me.btnSalesItemLedger.Size = New System.Drawing.Size(235, 139)
        Me.btnSalesItemLedger.TabIndex = 17
        Me.btnSalesItemLedger.Text = "Sales Items Ledger"
        Me.btnSalesItemLedger.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnSalesItemLedger.UseVisualStyleBackColor = False
        '
        'btnViewReportX1
        '
        Me.btnViewReportX1.BackColor = System.Drawing.Color.SteelBlue
        Me.btnViewReportX1.BackgroundImage = CType(resources.GetObject("btnViewReportX1.BackgroundImage"), System.Drawing.Image)
        Me.btnViewReportX1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnViewReportX1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnViewReportX1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnViewReportX1.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnViewReportX1.ForeColor = System.Drawing.Color.White
        Me.btnViewReportX1.Location = New System.Drawing.Point(182, 5)
        Me.btnViewReportX1.Name = "btnViewReportX1"
        Me.btnViewReportX1.Size = New System.Drawing.Size(147, 50)
        Me.btnViewReportX1.TabIndex = 16
        Me.btnViewReportX1.Text = "View Report Without " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sold Items"
        Me.btnViewReportX1.UseVisualStyleBackColor = False
        '
        'dtpDateTo
        '
        Me.dtpDateTo.CustomFormat = "dd/MM/yyyy"
        Me.dtpDateTo.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpDateTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateTo.Location = New System.Drawing.Point(13, 80)
        Me.dtpDateTo.Name = "dtpDateTo"
        Me.dtpDateTo.Size = New System.Drawing.Size(162, 29)
        Me.dtpDateTo.TabIndex = 14
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 62)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(26, 15)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "To :"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 15)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "From :"
        '
        'dtpDateFrom
        '
        Me.dtpDateFrom.CustomFormat = "dd/MM/yyyy"
        Me.dtpDateFrom.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpDateFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateFrom.Location = New System.Drawing.Point(13, 30)
        Me.dtpDateFrom.Name = "dtpDateFrom"
        Me.dtpDateFrom.Size = New System.Drawing.Size(163, 29)
        Me.dtpDateFrom.TabIndex = 11
        '
        'btnViewReport2
        '
        Me.btnViewReport2.BackColor = System.Drawing.Color.SteelBlue
        Me.btnViewReport2.BackgroundImage = CType(resources.GetObject("btnViewReport2.BackgroundImage"), System.Drawing.Image)
        Me.btnViewReport2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnViewReport2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnViewReport2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnViewReport2.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnViewReport2.ForeColor = System.Drawing.Color.White
        Me.btnViewReport2.Location = New System.Drawing.Point(335, 5)
        Me.btnViewReport2.Name = "btnViewReport2"
        Me.btnViewReport2.Size = New System.Drawing.Size(88, 50)
        Me.btnViewReport2.TabIndex = 1
        Me.btnViewReport2.Text = "View Report 2"
        Me.btnViewReport2.UseVisualStyleBackColor = False
        '
        'btnReset
        '
        Me.btnReset.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnReset.BackColor = System.Drawing.Color.SteelBlue
        Me.btnReset.BackgroundImage = CType(resources.GetObject("btnReset.BackgroundImage"), System.Drawing.Image)
        Me.btnReset.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnReset.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnReset.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnReset.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReset.ForeColor = System.Drawing.Color.White
        Me.btnReset.Image = CType(resources.GetObject("btnReset.Image"), System.Drawing.Image)
        Me.btnReset.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnReset.Location = New System.Drawing.Point(855, 0)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(88, 50)
        Me.btnReset.TabIndex = 0
        Me.btnReset.Text = "Reset"
        Me.btnReset.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnReset.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel2.BackgroundImage = CType(resources.GetObject("Panel2.BackgroundImage"), System.Drawing.Image)
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel2.Controls.Add(Me.lblUserID)
        Me.Panel2.Controls.Add(Me.txtMargin)
        Me.Panel2.Controls.Add(Me.lblSet)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.btnReset)
        Me.Panel2.Location = New System.Drawing.Point(3, 2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(946, 50)
        Me.Panel2.TabIndex = 0
        '
        'lblUserID
        '
        Me.lblUserID.AutoSize = True
        Me.lblUserID.Location = New System.Drawing.Point(488, 20)
        Me.lblUserID.Name = "lblUserID"
        Me.lblUserID.Size = New System.Drawing.Size(39, 13)
        Me.lblUserID.TabIndex = 294
        Me.lblUserID.Text = "Label8"
        Me.lblUserID.Visible = False
        '
        'txtMargin
        '
        Me.txtMargin.Location = New System.Drawing.Point(393, 20)
        Me.txtMargin.Name = "txtMargin"
        Me.txtMargin.Size = New System.Drawing.Size(55, 20)
        Me.txtMargin.TabIndex = 2
        Me.txtMargin.Visible = False
        '
        'lblSet
        '
        Me.lblSet.AutoSize = True
        Me.lblSet.Location = New System.Drawing.Point(62, 28)
        Me.lblSet.Name = "lblSet"
        Me.lblSet.Size = New System.Drawing.Size(23, 13)
        Me.lblSet.TabIndex = 1
        Me.lblSet.Text = "Set"
        Me.lblSet.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(435, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(124, 30)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "POS Report"
        '
        'Timer1
        '
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColor = System.Drawing.Color.Transparent
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.FlatAppearance.BorderSize = 0
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.Location = New System.Drawing.Point(955, 2)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(52, 50)
        Me.btnCancel.TabIndex = 399
        Me.btnCancel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'frmPOSReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(1008, 619)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPOSReport"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Panel1.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents dtpDateTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents dtpDateFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblSet As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents txtMargin As System.Windows.Forms.TextBox
    Friend WithEvents lblUserID As System.Windows.Forms.Label
    Friend WithEvents btnViewReport2 As System.Windows.Forms.Button
    Friend WithEvents btnReset As System.Windows.Forms.Button
    Friend WithEvents btnViewReportX1 As System.Windows.Forms.Button
    Friend WithEvents btnSalesItemLedger As System.Windows.Forms.Button
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnBestSellingItems As System.Windows.Forms.Button
    Friend WithEvents btnLeastSellingItems As System.Windows.Forms.Button
    Friend WithEvents btnBestSellingCategories As System.Windows.Forms.Button
    Friend WithEvents btnLeastSellingCategories As System.Windows.Forms.Button
    Friend WithEvents btnMostSalesByOperator As System.Windows.Forms.Button
    Friend WithEvents btnProductLedger As System.Windows.Forms.Button
    Friend WithEvents btnALLPMSL As System.Windows.Forms.Button
    Friend WithEvents btnCCCSL As System.Windows.Forms.Button
    Friend WithEvents btnWSL As System.Windows.Forms.Button
    Friend WithEvents btnCSL As System.Windows.Forms.Button
    Friend WithEvents btnDCSL As System.Windows.Forms.Button
    Friend WithEvents btnCCSL As System.Windows.Forms.Button
    Friend WithEvents btnViewReport3 As System.Windows.Forms.Button
    Friend WithEvents btnViewReport1 As System.Windows.Forms.Button
    Friend WithEvents btnSalesHistory As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
