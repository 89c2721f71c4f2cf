<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmQuotationsRecord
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
        Me.dtpDateFrom = New System.Windows.Forms.DateTimePicker()
        Me.dtpDateTo = New System.Windows.Forms.DateTimePicker()
        Me.btnGetData = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.lblSet = New System.Windows.Forms.Label()
        Me.lblUser = New System.Windows.Forms.Label()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dtpDateFrom
        '
        Me.dtpDateFrom.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpDateFrom.Location = New System.Drawing.Point(12, 12)
        Me.dtpDateFrom.Size = New System.Drawing.Size(150, 20)
        Me.dtpDateFrom.Name = "dtpDateFrom"
        Me.dtpDateFrom.TabIndex = 0
        '
        'dtpDateTo
        '
        Me.dtpDateTo.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpDateTo.Location = New System.Drawing.Point(172, 12)
        Me.dtpDateTo.Size = New System.Drawing.Size(150, 20)
        Me.dtpDateTo.Name = "dtpDateTo"
        Me.dtpDateTo.TabIndex = 1
        '
        'btnGetData
        '
        Me.btnGetData.Location = New System.Drawing.Point(332, 6)
        Me.btnGetData.Size = New System.Drawing.Size(145, 30)
        Me.btnGetData.Text = "&Get Data"
        Me.btnGetData.Name = "btnGetData"
        Me.btnGetData.TabIndex = 2
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Location = New System.Drawing.Point(12, 45)
        Me.DataGridView1.Size = New System.Drawing.Size(700, 400)
        Me.DataGridView1.Columns.Add("Inv_ID", "ID")
        Me.DataGridView1.Columns.Add("InvoiceNo", "Quotation No.")
        Me.DataGridView1.Columns.Add("InvoiceDate", "Date")
        Me.DataGridView1.Columns.Add("CName", "Customer")
        Me.DataGridView1.Columns.Add("GrandTotal", "Grand Total")
        Me.DataGridView1.Columns.Add("Status", "Status")
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.TabIndex = 3
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(412, 452)
        Me.btnOK.Size = New System.Drawing.Size(145, 40)
        Me.btnOK.Text = "&Open"
        Me.btnOK.Name = "btnOK"
        Me.btnOK.TabIndex = 4
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(567, 452)
        Me.btnCancel.Size = New System.Drawing.Size(145, 40)
        Me.btnCancel.Text = "&Cancel"
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.TabIndex = 5
        '
        'lblSet
        '
        Me.lblSet.AutoSize = True
        Me.lblSet.Text = "lblSet"
        Me.lblSet.Visible = False
        Me.lblSet.Name = "lblSet"
        Me.lblSet.TabIndex = 6
        '
        'lblUser
        '
        Me.lblUser.AutoSize = True
        Me.lblUser.Text = "lblUser"
        Me.lblUser.Visible = False
        Me.lblUser.Name = "lblUser"
        Me.lblUser.TabIndex = 7
        '
        'frmQuotationsRecord
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(724, 502)
        Me.Controls.Add(Me.lblUser)
        Me.Controls.Add(Me.lblSet)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.btnGetData)
        Me.Controls.Add(Me.dtpDateTo)
        Me.Controls.Add(Me.dtpDateFrom)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmQuotationsRecord"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Quotations"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dtpDateFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpDateTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnGetData As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents lblSet As System.Windows.Forms.Label
    Friend WithEvents lblUser As System.Windows.Forms.Label
End Class
