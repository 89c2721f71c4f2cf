<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSetBillDiscount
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmbDiscountType = New System.Windows.Forms.ComboBox()
        Me.txtDiscount = New System.Windows.Forms.TextBox()
        Me.btnOkay = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.lblSet = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'cmbDiscountType
        '
        Me.cmbDiscountType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDiscountType.Font = New System.Drawing.Font("Segoe UI", 14.25!)
        Me.cmbDiscountType.Items.AddRange(New Object() {"%", "Amt."})
        Me.cmbDiscountType.Location = New System.Drawing.Point(12, 12)
        Me.cmbDiscountType.Size = New System.Drawing.Size(90, 33)
        Me.cmbDiscountType.TabIndex = 1
        Me.cmbDiscountType.Name = "cmbDiscountType"
        '
        'txtDiscount
        '
        Me.txtDiscount.Font = New System.Drawing.Font("Segoe UI", 14.25!)
        Me.txtDiscount.Location = New System.Drawing.Point(112, 12)
        Me.txtDiscount.Size = New System.Drawing.Size(200, 33)
        Me.txtDiscount.TabIndex = 0
        Me.txtDiscount.Name = "txtDiscount"
        '
        'btnOkay
        '
        Me.btnOkay.Location = New System.Drawing.Point(12, 100)
        Me.btnOkay.Size = New System.Drawing.Size(145, 40)
        Me.btnOkay.Text = "&OK"
        Me.btnOkay.Name = "btnOkay"
        Me.btnOkay.TabIndex = 2
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(167, 100)
        Me.btnCancel.Size = New System.Drawing.Size(145, 40)
        Me.btnCancel.Text = "&Cancel"
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.TabIndex = 3
        '
        'lblSet
        '
        Me.lblSet.AutoSize = True
        Me.lblSet.Text = "lblSet"
        Me.lblSet.Visible = False
        Me.lblSet.Name = "lblSet"
        Me.lblSet.TabIndex = 4
        '
        'frmSetBillDiscount
        '
        Me.AcceptButton = Me.btnOkay
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(324, 152)
        Me.Controls.Add(Me.lblSet)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOkay)
        Me.Controls.Add(Me.txtDiscount)
        Me.Controls.Add(Me.cmbDiscountType)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSetBillDiscount"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Bill Discount"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmbDiscountType As System.Windows.Forms.ComboBox
    Friend WithEvents txtDiscount As System.Windows.Forms.TextBox
    Friend WithEvents btnOkay As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents lblSet As System.Windows.Forms.Label
End Class
