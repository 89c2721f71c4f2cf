<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFindItemQ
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
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Location = New System.Drawing.Point(12, 12)
        Me.DataGridView1.Size = New System.Drawing.Size(960, 380)
        Me.DataGridView1.Columns.Add("PID", "Product ID")
        Me.DataGridView1.Columns.Add("ProductCode", "Product Code")
        Me.DataGridView1.Columns.Add("ProductName", "Item Name")
        Me.DataGridView1.Columns.Add("Barcode", "Barcode")
        Me.DataGridView1.Columns.Add("SalesRate", "Sales Rate")
        Me.DataGridView1.Columns.Add("MarginPer", "Margin %")
        Me.DataGridView1.Columns.Add("VATPer", "VAT %")
        Me.DataGridView1.Columns.Add("SalesUnit", "Unit")
        Me.DataGridView1.Columns.Add("MfgDate", "Mfg Date")
        Me.DataGridView1.Columns.Add("ExpiryDate", "Expiry Date")
        Me.DataGridView1.Columns.Add("Qty", "Qty")
        Me.DataGridView1.Columns.Add("PurchaseRate", "Purchase Rate")
        Me.DataGridView1.Columns.Add("Rate1", "Rate 1")
        Me.DataGridView1.Columns.Add("Rate2", "Rate 2")
        Me.DataGridView1.Columns.Add("Rate3", "Rate 3")
        Me.DataGridView1.Columns.Add("Rate4", "Rate 4")
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.TabIndex = 0
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(672, 400)
        Me.btnOK.Size = New System.Drawing.Size(145, 40)
        Me.btnOK.Text = "&OK"
        Me.btnOK.Name = "btnOK"
        Me.btnOK.TabIndex = 1
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(827, 400)
        Me.btnCancel.Size = New System.Drawing.Size(145, 40)
        Me.btnCancel.Text = "&Cancel"
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.TabIndex = 2
        '
        'frmFindItemQ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(984, 452)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.DataGridView1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmFindItemQ"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Find Item"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
