<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSalesReturn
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
        Me.txtOpenID = New System.Windows.Forms.TextBox()
        Me.btnGetData = New System.Windows.Forms.Button()
        Me.lblUser = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'txtOpenID
        '
        Me.txtOpenID.Location = New System.Drawing.Point(12, 12)
        Me.txtOpenID.Size = New System.Drawing.Size(145, 20)
        Me.txtOpenID.Name = "txtOpenID"
        Me.txtOpenID.TabIndex = 0
        '
        'btnGetData
        '
        Me.btnGetData.Location = New System.Drawing.Point(167, 6)
        Me.btnGetData.Size = New System.Drawing.Size(145, 30)
        Me.btnGetData.Text = "&Get Data"
        Me.btnGetData.Name = "btnGetData"
        Me.btnGetData.TabIndex = 1
        '
        'lblUser
        '
        Me.lblUser.AutoSize = True
        Me.lblUser.Text = "lblUser"
        Me.lblUser.Visible = False
        Me.lblUser.Name = "lblUser"
        Me.lblUser.TabIndex = 2
        '
        'frmSalesReturn
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(324, 112)
        Me.Controls.Add(Me.lblUser)
        Me.Controls.Add(Me.btnGetData)
        Me.Controls.Add(Me.txtOpenID)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSalesReturn"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sales Return"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtOpenID As System.Windows.Forms.TextBox
    Friend WithEvents btnGetData As System.Windows.Forms.Button
    Friend WithEvents lblUser As System.Windows.Forms.Label
End Class
