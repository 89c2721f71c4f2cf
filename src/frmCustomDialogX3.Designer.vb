<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCustomDialogX3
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCustomDialogX3))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnPrint58mm = New CButtonLib.CButton()
        Me.btnPrintA5 = New CButtonLib.CButton()
        Me.btnClose = New CButtonLib.CButton()
        Me.btnPrintA4 = New CButtonLib.CButton()
        Me.btnPrint80mm = New CButtonLib.CButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtInvoiceNo = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.btnPrint58mm)
        Me.Panel1.Controls.Add(Me.btnPrintA5)
        Me.Panel1.Controls.Add(Me.btnClose)
        Me.Panel1.Controls.Add(Me.btnPrintA4)
        Me.Panel1.Controls.Add(Me.btnPrint80mm)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.txtInvoiceNo)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(727, 483)
        Me.Panel1.TabIndex = 33
        '
        'btnPrint58mm
        '
        Me.btnPrint58mm.BackColor = System.Drawing.Color.Transparent
        Me.btnPrint58mm.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnPrint58mm.Corners.All = CType(7, Short)
        Me.btnPrint58mm.Corners.LowerLeft = CType(7, Short)
        Me.btnPrint58mm.Corners.LowerRight = CType(7, Short)
        Me.btnPrint58mm.Corners.UpperLeft = CType(7, Short)
        Me.btnPrint58mm.Corners.UpperRight = CType(7, Short)
        Me.btnPrint58mm.DesignerSelected = False
        Me.btnPrint58mm.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint58mm.Image = CType(resources.GetObject("btnPrint58mm.Image"), System.Drawing.Image)
        Me.btnPrint58mm.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnPrint58mm.ImageIndex = 0
        Me.btnPrint58mm.ImageSize = New System.Drawing.Size(128, 128)
        Me.btnPrint58mm.Location = New System.Drawing.Point(544, 62)
        Me.btnPrint58mm.Name = "btnPrint58mm"
        Me.btnPrint58mm.Size = New System.Drawing.Size(165, 195)
        Me.btnPrint58mm.TabIndex = 471
        Me.btnPrint58mm.Text = "Print 58mm" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-F4"
        Me.btnPrint58mm.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'btnPrintA5
        '
        Me.btnPrintA5.BackColor = System.Drawing.Color.Transparent
        Me.btnPrintA5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnPrintA5.Corners.All = CType(7, Short)
        Me.btnPrintA5.Corners.LowerLeft = CType(7, Short)
        Me.btnPrintA5.Corners.LowerRight = CType(7, Short)
        Me.btnPrintA5.Corners.UpperLeft = CType(7, Short)
        Me.btnPrintA5.Corners.UpperRight = CType(7, Short)
        Me.btnPrintA5.DesignerSelected = False
        Me.btnPrintA5.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrintA5.Image = CType(resources.GetObject("btnPrintA5.Image"), System.Drawing.Image)
        Me.btnPrintA5.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnPrintA5.ImageIndex = 0
        Me.btnPrintA5.ImageSize = New System.Drawing.Size(128, 128)
        Me.btnPrintA5.Location = New System.Drawing.Point(373, 62)
        Me.btnPrintA5.Name = "btnPrintA5"
        Me.btnPrintA5.Size = New System.Drawing.Size(165, 195)
        Me.btnPrintA5.TabIndex = 470
        Me.btnPrintA5.Text = "Print A5" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-F3"
        Me.btnPrintA5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.Color.Transparent
        Me.btnClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnClose.Corners.All = CType(7, Short)
        Me.btnClose.Corners.LowerLeft = CType(7, Short)
        Me.btnClose.Corners.LowerRight = CType(7, Short)
        Me.btnClose.Corners.UpperLeft = CType(7, Short)
        Me.btnClose.Corners.UpperRight = CType(7, Short)
        Me.btnClose.DesignerSelected = False
        Me.btnClose.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnClose.ImageIndex = 0
        Me.btnClose.ImageSize = New System.Drawing.Size(128, 128)
        Me.btnClose.Location = New System.Drawing.Point(33, 263)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(676, 199)
        Me.btnClose.TabIndex = 469
        Me.btnClose.Text = "Close" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-F5"
        Me.btnClose.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'btnPrintA4
        '
        Me.btnPrintA4.BackColor = System.Drawing.Color.Transparent
        Me.btnPrintA4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnPrintA4.Corners.All = CType(7, Short)
        Me.btnPrintA4.Corners.LowerLeft = CType(7, Short)
        Me.btnPrintA4.Corners.LowerRight = CType(7, Short)
        Me.btnPrintA4.Corners.UpperLeft = CType(7, Short)
        Me.btnPrintA4.Corners.UpperRight = CType(7, Short)
        Me.btnPrintA4.DesignerSelected = False
        Me.btnPrintA4.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrintA4.Image = CType(resources.GetObject("btnPrintA4.Image"), System.Drawing.Image)
        Me.btnPrintA4.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnPrintA4.ImageIndex = 0
        Me.btnPrintA4.ImageSize = New System.Drawing.Size(128, 128)
        Me.btnPrintA4.Location = New System.Drawing.Point(202, 62)
        Me.btnPrintA4.Name = "btnPrintA4"
        Me.btnPrintA4.Size = New System.Drawing.Size(165, 195)
        Me.btnPrintA4.TabIndex = 468
        Me.btnPrintA4.Text = "Print A4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-F2"
        Me.btnPrintA4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'btnPrint80mm
        '
        Me.btnPrint80mm.BackColor = System.Drawing.Color.Transparent
        Me.btnPrint80mm.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnPrint80mm.Corners.All = CType(7, Short)
        Me.btnPrint80mm.Corners.LowerLeft = CType(7, Short)
        Me.btnPrint80mm.Corners.LowerRight = CType(7, Short)
        Me.btnPrint80mm.Corners.UpperLeft = CType(7, Short)
        Me.btnPrint80mm.Corners.UpperRight = CType(7, Short)
        Me.btnPrint80mm.DesignerSelected = False
        Me.btnPrint80mm.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint80mm.Image = CType(resources.GetObject("btnPrint80mm.Image"), System.Drawing.Image)
        Me.btnPrint80mm.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnPrint80mm.ImageIndex = 0
        Me.btnPrint80mm.ImageSize = New System.Drawing.Size(128, 128)
        Me.btnPrint80mm.Location = New System.Drawing.Point(33, 62)
        Me.btnPrint80mm.Name = "btnPrint80mm"
        Me.btnPrint80mm.Size = New System.Drawing.Size(165, 195)
        Me.btnPrint80mm.TabIndex = 467
        Me.btnPrint80mm.Text = "Print 80mm" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-F1"
        Me.btnPrint80mm.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(332, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(186, 13)
        Me.Label1.TabIndex = 38
        Me.Label1.Text = "Selected invoice no. from pos record"
        '
        'txtInvoiceNo
        '
        Me.txtInvoiceNo.Font = New System.Drawing.Font("Segoe UI Semibold", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInvoiceNo.Location = New System.Drawing.Point(159, 17)
        Me.txtInvoiceNo.Name = "txtInvoiceNo"
        Me.txtInvoiceNo.ReadOnly = True
        Me.txtInvoiceNo.Size = New System.Drawing.Size(150, 39)
        Me.txtInvoiceNo.TabIndex = 36
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label16.Location = New System.Drawing.Point(28, 20)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(123, 25)
        Me.Label16.TabIndex = 35
        Me.Label16.Text = "Invoice No. :"
        '
        'frmCustomDialogX3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(727, 483)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmCustomDialogX3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As Panel
    Friend WithEvents txtInvoiceNo As TextBox
    Friend WithEvents Label16 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents btnPrint58mm As CButtonLib.CButton
    Friend WithEvents btnPrintA5 As CButtonLib.CButton
    Friend WithEvents btnClose As CButtonLib.CButton
    Friend WithEvents btnPrintA4 As CButtonLib.CButton
    Friend WithEvents btnPrint80mm As CButtonLib.CButton
End Class
