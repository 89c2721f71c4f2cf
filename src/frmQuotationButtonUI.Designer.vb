<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmQuotationButtonUI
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmQuotationButtonUI))
        Me.btnNQ = New System.Windows.Forms.Button()
        Me.lblUser = New System.Windows.Forms.Label()
        Me.btnQL = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.lblSet = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'btnNQ
        '
        Me.btnNQ.AutoSize = True
        Me.btnNQ.BackColor = System.Drawing.Color.SteelBlue
        Me.btnNQ.BackgroundImage = CType(resources.GetObject("btnNQ.BackgroundImage"), System.Drawing.Image)
        Me.btnNQ.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnNQ.FlatAppearance.BorderSize = 0
        Me.btnNQ.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnNQ.Font = New System.Drawing.Font("Segoe UI", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNQ.ForeColor = System.Drawing.Color.White
        Me.btnNQ.Image = CType(resources.GetObject("btnNQ.Image"), System.Drawing.Image)
        Me.btnNQ.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnNQ.Location = New System.Drawing.Point(12, 32)
        Me.btnNQ.Name = "btnNQ"
        Me.btnNQ.Size = New System.Drawing.Size(396, 302)
        Me.btnNQ.TabIndex = 28
        Me.btnNQ.Text = "New Quotation"
        Me.btnNQ.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnNQ.UseVisualStyleBackColor = False
        '
        'lblUser
        '
        Me.lblUser.AutoSize = True
        Me.lblUser.Location = New System.Drawing.Point(50, 9)
        Me.lblUser.Name = "lblUser"
        Me.lblUser.Size = New System.Drawing.Size(29, 13)
        Me.lblUser.TabIndex = 332
        Me.lblUser.Text = "User"
        Me.lblUser.Visible = False
        '
        'btnQL
        '
        Me.btnQL.AutoSize = True
        Me.btnQL.BackColor = System.Drawing.Color.SteelBlue
        Me.btnQL.BackgroundImage = CType(resources.GetObject("btnQL.BackgroundImage"), System.Drawing.Image)
        Me.btnQL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnQL.FlatAppearance.BorderSize = 0
        Me.btnQL.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnQL.Font = New System.Drawing.Font("Segoe UI", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnQL.ForeColor = System.Drawing.Color.White
        Me.btnQL.Image = CType(resources.GetObject("btnQL.Image"), System.Drawing.Image)
        Me.btnQL.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnQL.Location = New System.Drawing.Point(414, 32)
        Me.btnQL.Name = "btnQL"
        Me.btnQL.Size = New System.Drawing.Size(396, 302)
        Me.btnQL.TabIndex = 323
        Me.btnQL.Text = "Quotations List"
        Me.btnQL.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnQL.UseVisualStyleBackColor = False
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.Color.Transparent
        Me.btnClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnClose.FlatAppearance.BorderSize = 0
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(776, -4)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(37, 36)
        Me.btnClose.TabIndex = 322
        Me.btnClose.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'lblSet
        '
        Me.lblSet.AutoSize = True
        Me.lblSet.Location = New System.Drawing.Point(123, 9)
        Me.lblSet.Name = "lblSet"
        Me.lblSet.Size = New System.Drawing.Size(29, 13)
        Me.lblSet.TabIndex = 333
        Me.lblSet.Text = "User"
        Me.lblSet.Visible = False
        '
        'frmQuotationButtonUI
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(825, 352)
        Me.Controls.Add(Me.lblSet)
        Me.Controls.Add(Me.lblUser)
        Me.Controls.Add(Me.btnQL)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnNQ)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmQuotationButtonUI"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmSettings"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnClose As Button
    Friend WithEvents lblUser As Label
    Friend WithEvents btnNQ As Button
    Friend WithEvents btnQL As Button
    Friend WithEvents lblSet As Label
End Class
