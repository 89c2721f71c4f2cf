<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSetItemDiscount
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSetItemDiscount))
        Me.txtDiscount = New System.Windows.Forms.TextBox()
        Me.btnOkay = New GelButtons.GelButton()
        Me.btnTA8 = New GelButtons.GelButton()
        Me.btnTA4 = New GelButtons.GelButton()
        Me.btnTA6 = New GelButtons.GelButton()
        Me.btnTA5 = New GelButtons.GelButton()
        Me.btnTA7 = New GelButtons.GelButton()
        Me.btnTA3 = New GelButtons.GelButton()
        Me.btnTA1 = New GelButtons.GelButton()
        Me.btnTA2 = New GelButtons.GelButton()
        Me.btnDOT = New GelButtons.GelButton()
        Me.btnTA0 = New GelButtons.GelButton()
        Me.btnX = New GelButtons.GelButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnCancel = New GelButtons.GelButton()
        Me.btn00 = New GelButtons.GelButton()
        Me.btnTA9 = New GelButtons.GelButton()
        Me.cmbDiscountType = New System.Windows.Forms.ComboBox()
        Me.lblSet = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'txtDiscount
        '
        Me.txtDiscount.BackColor = System.Drawing.SystemColors.MenuText
        Me.txtDiscount.Font = New System.Drawing.Font("Segoe UI Black", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDiscount.ForeColor = System.Drawing.Color.White
        Me.txtDiscount.Location = New System.Drawing.Point(138, 52)
        Me.txtDiscount.Name = "txtDiscount"
        Me.txtDiscount.Size = New System.Drawing.Size(365, 57)
        Me.txtDiscount.TabIndex = 0
        Me.txtDiscount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnOkay
        '
        Me.btnOkay.BackColor = System.Drawing.SystemColors.Info
        Me.btnOkay.FlatAppearance.BorderSize = 0
        Me.btnOkay.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOkay.Font = New System.Drawing.Font("Segoe UI", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOkay.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnOkay.GradientBottom = System.Drawing.SystemColors.HotTrack
        Me.btnOkay.GradientTop = System.Drawing.Color.LavenderBlush
        Me.btnOkay.Location = New System.Drawing.Point(312, 194)
        Me.btnOkay.Name = "btnOkay"
        Me.btnOkay.Size = New System.Drawing.Size(192, 224)
        Me.btnOkay.TabIndex = 1
        Me.btnOkay.Text = "&ENTER"
        Me.btnOkay.UseVisualStyleBackColor = False
        '
        'btnTA8
        '
        Me.btnTA8.BackColor = System.Drawing.SystemColors.Info
        Me.btnTA8.FlatAppearance.BorderSize = 0
        Me.btnTA8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTA8.Font = New System.Drawing.Font("Segoe UI", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTA8.ForeColor = System.Drawing.Color.Black
        Me.btnTA8.GradientBottom = System.Drawing.SystemColors.HotTrack
        Me.btnTA8.GradientTop = System.Drawing.Color.LavenderBlush
        Me.btnTA8.Location = New System.Drawing.Point(113, 270)
        Me.btnTA8.Name = "btnTA8"
        Me.btnTA8.Size = New System.Drawing.Size(93, 70)
        Me.btnTA8.TabIndex = 14
        Me.btnTA8.Text = "8"
        Me.btnTA8.UseVisualStyleBackColor = False
        '
        'btnTA4
        '
        Me.btnTA4.BackColor = System.Drawing.SystemColors.Info
        Me.btnTA4.FlatAppearance.BorderSize = 0
        Me.btnTA4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTA4.Font = New System.Drawing.Font("Segoe UI", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTA4.ForeColor = System.Drawing.Color.Black
        Me.btnTA4.GradientBottom = System.Drawing.SystemColors.HotTrack
        Me.btnTA4.GradientTop = System.Drawing.Color.LavenderBlush
        Me.btnTA4.Location = New System.Drawing.Point(14, 194)
        Me.btnTA4.Name = "btnTA4"
        Me.btnTA4.Size = New System.Drawing.Size(93, 70)
        Me.btnTA4.TabIndex = 30
        Me.btnTA4.Text = "4"
        Me.btnTA4.UseVisualStyleBackColor = False
        '
        'btnTA6
        '
        Me.btnTA6.BackColor = System.Drawing.SystemColors.Info
        Me.btnTA6.FlatAppearance.BorderSize = 0
        Me.btnTA6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTA6.Font = New System.Drawing.Font("Segoe UI", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTA6.ForeColor = System.Drawing.Color.Black
        Me.btnTA6.GradientBottom = System.Drawing.SystemColors.HotTrack
        Me.btnTA6.GradientTop = System.Drawing.Color.LavenderBlush
        Me.btnTA6.Location = New System.Drawing.Point(212, 194)
        Me.btnTA6.Name = "btnTA6"
        Me.btnTA6.Size = New System.Drawing.Size(93, 70)
        Me.btnTA6.TabIndex = 12
        Me.btnTA6.Text = "6"
        Me.btnTA6.UseVisualStyleBackColor = False
        '
        'btnTA5
        '
        Me.btnTA5.BackColor = System.Drawing.SystemColors.Info
        Me.btnTA5.FlatAppearance.BorderSize = 0
        Me.btnTA5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTA5.Font = New System.Drawing.Font("Segoe UI", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTA5.ForeColor = System.Drawing.Color.Black
        Me.btnTA5.GradientBottom = System.Drawing.SystemColors.HotTrack
        Me.btnTA5.GradientTop = System.Drawing.Color.LavenderBlush
        Me.btnTA5.Location = New System.Drawing.Point(113, 194)
        Me.btnTA5.Name = "btnTA5"
        Me.btnTA5.Size = New System.Drawing.Size(93, 70)
        Me.btnTA5.TabIndex = 11
        Me.btnTA5.Text = "5"
        Me.btnTA5.UseVisualStyleBackColor = False
        '
        'btnTA7
        '
        Me.btnTA7.BackColor = System.Drawing.SystemColors.Info
        Me.btnTA7.FlatAppearance.BorderSize = 0
        Me.btnTA7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTA7.Font = New System.Drawing.Font("Segoe UI", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTA7.ForeColor = System.Drawing.Color.Black
        Me.btnTA7.GradientBottom = System.Drawing.SystemColors.HotTrack
        Me.btnTA7.GradientTop = System.Drawing.Color.LavenderBlush
        Me.btnTA7.Location = New System.Drawing.Point(14, 270)
        Me.btnTA7.Name = "btnTA7"
        Me.btnTA7.Size = New System.Drawing.Size(93, 70)
        Me.btnTA7.TabIndex = 13
        Me.btnTA7.Text = "7"
        Me.btnTA7.UseVisualStyleBackColor = False
        '
        'btnTA3
        '
        Me.btnTA3.BackColor = System.Drawing.SystemColors.Info
        Me.btnTA3.FlatAppearance.BorderSize = 0
        Me.btnTA3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTA3.Font = New System.Drawing.Font("Segoe UI", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTA3.ForeColor = System.Drawing.Color.Black
        Me.btnTA3.GradientBottom = System.Drawing.SystemColors.HotTrack
        Me.btnTA3.GradientTop = System.Drawing.Color.LavenderBlush
        Me.btnTA3.Location = New System.Drawing.Point(212, 118)
        Me.btnTA3.Name = "btnTA3"
        Me.btnTA3.Size = New System.Drawing.Size(93, 70)
        Me.btnTA3.TabIndex = 9
        Me.btnTA3.Text = "3"
        Me.btnTA3.UseVisualStyleBackColor = False
        '
        'btnTA1
        '
        Me.btnTA1.BackColor = System.Drawing.SystemColors.Info
        Me.btnTA1.FlatAppearance.BorderSize = 0
        Me.btnTA1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTA1.Font = New System.Drawing.Font("Segoe UI", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTA1.ForeColor = System.Drawing.Color.Black
        Me.btnTA1.GradientBottom = System.Drawing.SystemColors.HotTrack
        Me.btnTA1.GradientTop = System.Drawing.Color.LavenderBlush
        Me.btnTA1.Location = New System.Drawing.Point(14, 118)
        Me.btnTA1.Name = "btnTA1"
        Me.btnTA1.Size = New System.Drawing.Size(93, 70)
        Me.btnTA1.TabIndex = 1
        Me.btnTA1.Text = "1"
        Me.btnTA1.UseVisualStyleBackColor = False
        '
        'btnTA2
        '
        Me.btnTA2.BackColor = System.Drawing.SystemColors.Info
        Me.btnTA2.FlatAppearance.BorderSize = 0
        Me.btnTA2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTA2.Font = New System.Drawing.Font("Segoe UI", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTA2.ForeColor = System.Drawing.Color.Black
        Me.btnTA2.GradientBottom = System.Drawing.SystemColors.HotTrack
        Me.btnTA2.GradientTop = System.Drawing.Color.LavenderBlush
        Me.btnTA2.Location = New System.Drawing.Point(113, 118)
        Me.btnTA2.Name = "btnTA2"
        Me.btnTA2.Size = New System.Drawing.Size(93, 70)
        Me.btnTA2.TabIndex = 8
        Me.btnTA2.Text = "2"
        Me.btnTA2.UseVisualStyleBackColor = False
        '
        'btnDOT
        '
        Me.btnDOT.BackColor = System.Drawing.SystemColors.Info
        Me.btnDOT.FlatAppearance.BorderSize = 0
        Me.btnDOT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDOT.Font = New System.Drawing.Font("Segoe UI", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDOT.ForeColor = System.Drawing.Color.Black
        Me.btnDOT.GradientBottom = System.Drawing.SystemColors.HotTrack
        Me.btnDOT.GradientTop = System.Drawing.Color.LavenderBlush
        Me.btnDOT.Location = New System.Drawing.Point(212, 348)
        Me.btnDOT.Name = "btnDOT"
        Me.btnDOT.Size = New System.Drawing.Size(93, 70)
        Me.btnDOT.TabIndex = 18
        Me.btnDOT.Text = "."
        Me.btnDOT.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDOT.UseVisualStyleBackColor = False
        '
        'btnTA0
        '
        Me.btnTA0.BackColor = System.Drawing.SystemColors.Info
        Me.btnTA0.FlatAppearance.BorderSize = 0
        Me.btnTA0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTA0.Font = New System.Drawing.Font("Segoe UI", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTA0.ForeColor = System.Drawing.Color.Black
        Me.btnTA0.GradientBottom = System.Drawing.SystemColors.HotTrack
        Me.btnTA0.GradientTop = System.Drawing.Color.LavenderBlush
        Me.btnTA0.Location = New System.Drawing.Point(14, 346)
        Me.btnTA0.Name = "btnTA0"
        Me.btnTA0.Size = New System.Drawing.Size(93, 70)
        Me.btnTA0.TabIndex = 17
        Me.btnTA0.Text = "0"
        Me.btnTA0.UseVisualStyleBackColor = False
        '
        'btnX
        '
        Me.btnX.BackColor = System.Drawing.SystemColors.Info
        Me.btnX.FlatAppearance.BorderSize = 0
        Me.btnX.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnX.Font = New System.Drawing.Font("Segoe UI", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnX.ForeColor = System.Drawing.Color.Black
        Me.btnX.GradientBottom = System.Drawing.SystemColors.HotTrack
        Me.btnX.GradientTop = System.Drawing.Color.LavenderBlush
        Me.btnX.Location = New System.Drawing.Point(311, 118)
        Me.btnX.Name = "btnX"
        Me.btnX.Size = New System.Drawing.Size(93, 70)
        Me.btnX.TabIndex = 31
        Me.btnX.Text = "CE"
        Me.btnX.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Semibold", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(107, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(271, 32)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "ENTER ITEM DISCOUNT"
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.SystemColors.Info
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.FlatAppearance.BorderSize = 0
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Font = New System.Drawing.Font("Segoe UI", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.ForeColor = System.Drawing.Color.Black
        Me.btnCancel.GradientBottom = System.Drawing.SystemColors.HotTrack
        Me.btnCancel.GradientTop = System.Drawing.Color.LavenderBlush
        Me.btnCancel.Location = New System.Drawing.Point(410, 118)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(93, 70)
        Me.btnCancel.TabIndex = 32
        Me.btnCancel.Text = "ESC"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btn00
        '
        Me.btn00.BackColor = System.Drawing.SystemColors.Info
        Me.btn00.FlatAppearance.BorderSize = 0
        Me.btn00.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn00.Font = New System.Drawing.Font("Segoe UI", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn00.ForeColor = System.Drawing.Color.Black
        Me.btn00.GradientBottom = System.Drawing.SystemColors.HotTrack
        Me.btn00.GradientTop = System.Drawing.Color.LavenderBlush
        Me.btn00.Location = New System.Drawing.Point(113, 348)
        Me.btn00.Name = "btn00"
        Me.btn00.Size = New System.Drawing.Size(93, 70)
        Me.btn00.TabIndex = 33
        Me.btn00.Text = "00"
        Me.btn00.UseVisualStyleBackColor = False
        '
        'btnTA9
        '
        Me.btnTA9.BackColor = System.Drawing.SystemColors.Info
        Me.btnTA9.FlatAppearance.BorderSize = 0
        Me.btnTA9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTA9.Font = New System.Drawing.Font("Segoe UI", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTA9.ForeColor = System.Drawing.Color.Black
        Me.btnTA9.GradientBottom = System.Drawing.SystemColors.HotTrack
        Me.btnTA9.GradientTop = System.Drawing.Color.LavenderBlush
        Me.btnTA9.Location = New System.Drawing.Point(212, 270)
        Me.btnTA9.Name = "btnTA9"
        Me.btnTA9.Size = New System.Drawing.Size(93, 70)
        Me.btnTA9.TabIndex = 15
        Me.btnTA9.Text = "9"
        Me.btnTA9.UseVisualStyleBackColor = False
        '
        'cmbDiscountType
        '
        Me.cmbDiscountType.BackColor = System.Drawing.SystemColors.InfoText
        Me.cmbDiscountType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDiscountType.Font = New System.Drawing.Font("Segoe UI Black", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbDiscountType.ForeColor = System.Drawing.Color.White
        Me.cmbDiscountType.FormattingEnabled = True
        Me.cmbDiscountType.Items.AddRange(New Object() {"%", "Amt."})
        Me.cmbDiscountType.Location = New System.Drawing.Point(14, 51)
        Me.cmbDiscountType.Name = "cmbDiscountType"
        Me.cmbDiscountType.Size = New System.Drawing.Size(118, 58)
        Me.cmbDiscountType.TabIndex = 34
        '
        'lblSet
        '
        Me.lblSet.AutoSize = True
        Me.lblSet.Location = New System.Drawing.Point(464, 24)
        Me.lblSet.Name = "lblSet"
        Me.lblSet.Size = New System.Drawing.Size(39, 13)
        Me.lblSet.TabIndex = 36
        Me.lblSet.Text = "Label1"
        Me.lblSet.Visible = False
        '
        'frmSetItemDiscount
        '
        Me.AcceptButton = Me.btnOkay
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(516, 433)
        Me.Controls.Add(Me.lblSet)
        Me.Controls.Add(Me.cmbDiscountType)
        Me.Controls.Add(Me.btn00)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnX)
        Me.Controls.Add(Me.btnTA0)
        Me.Controls.Add(Me.btnDOT)
        Me.Controls.Add(Me.btnTA9)
        Me.Controls.Add(Me.btnTA8)
        Me.Controls.Add(Me.btnTA7)
        Me.Controls.Add(Me.btnTA5)
        Me.Controls.Add(Me.btnTA4)
        Me.Controls.Add(Me.txtDiscount)
        Me.Controls.Add(Me.btnOkay)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnTA6)
        Me.Controls.Add(Me.btnTA1)
        Me.Controls.Add(Me.btnTA3)
        Me.Controls.Add(Me.btnTA2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSetItemDiscount"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Change Quantity"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtDiscount As TextBox
    Friend WithEvents btnOkay As GelButtons.GelButton
    Friend WithEvents btnDOT As GelButtons.GelButton
    Friend WithEvents btnTA0 As GelButtons.GelButton
    Friend WithEvents btnTA8 As GelButtons.GelButton
    Friend WithEvents btnTA4 As GelButtons.GelButton
    Friend WithEvents btnTA6 As GelButtons.GelButton
    Friend WithEvents btnTA5 As GelButtons.GelButton
    Friend WithEvents btnTA7 As GelButtons.GelButton
    Friend WithEvents btnTA3 As GelButtons.GelButton
    Friend WithEvents btnTA1 As GelButtons.GelButton
    Friend WithEvents btnTA2 As GelButtons.GelButton
    Friend WithEvents btnX As GelButtons.GelButton
    Friend WithEvents Label2 As Label
    Friend WithEvents btnCancel As GelButtons.GelButton
    Friend WithEvents btn00 As GelButtons.GelButton
    Friend WithEvents btnTA9 As GelButtons.GelButton
    Friend WithEvents cmbDiscountType As ComboBox
    Friend WithEvents lblSet As Label
End Class
