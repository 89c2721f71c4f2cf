<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMainMenu
    Inherits System.Windows.Forms.Form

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtUserID = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.btnSignIn = New System.Windows.Forms.Button()
        Me.lblUser = New System.Windows.Forms.Label()
        Me.pnlScreens = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnDashboard = New System.Windows.Forms.Button()
        Me.btnPOSReport = New System.Windows.Forms.Button()
        Me.btnQuotation = New System.Windows.Forms.Button()
        Me.btnPOSRecord = New System.Windows.Forms.Button()
        Me.btnAccountingReport = New System.Windows.Forms.Button()
        Me.btnSalesEInvoice = New System.Windows.Forms.Button()
        Me.btnCreditNoteEInvoice = New System.Windows.Forms.Button()
        Me.btnEInvoiceSetting = New System.Windows.Forms.Button()
        Me.btnInvoiceCode = New System.Windows.Forms.Button()
        Me.btnUserRights = New System.Windows.Forms.Button()
        Me.btnVATCalc = New System.Windows.Forms.Button()
        Me.pnlScreens.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "User ID"
        '
        'txtUserID
        '
        Me.txtUserID.Location = New System.Drawing.Point(80, 12)
        Me.txtUserID.Name = "txtUserID"
        Me.txtUserID.Size = New System.Drawing.Size(150, 20)
        Me.txtUserID.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Password"
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(80, 38)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(150, 20)
        Me.txtPassword.TabIndex = 1
        '
        'btnSignIn
        '
        Me.btnSignIn.Location = New System.Drawing.Point(240, 36)
        Me.btnSignIn.Name = "btnSignIn"
        Me.btnSignIn.Size = New System.Drawing.Size(80, 23)
        Me.btnSignIn.TabIndex = 2
        Me.btnSignIn.Text = "Sign In"
        '
        'lblUser
        '
        Me.lblUser.AutoSize = True
        Me.lblUser.Location = New System.Drawing.Point(330, 41)
        Me.lblUser.Name = "lblUser"
        Me.lblUser.Visible = False
        '
        'pnlScreens
        '
        Me.pnlScreens.Controls.Add(Me.btnDashboard)
        Me.pnlScreens.Controls.Add(Me.btnPOSReport)
        Me.pnlScreens.Controls.Add(Me.btnQuotation)
        Me.pnlScreens.Controls.Add(Me.btnPOSRecord)
        Me.pnlScreens.Controls.Add(Me.btnAccountingReport)
        Me.pnlScreens.Controls.Add(Me.btnSalesEInvoice)
        Me.pnlScreens.Controls.Add(Me.btnCreditNoteEInvoice)
        Me.pnlScreens.Controls.Add(Me.btnEInvoiceSetting)
        Me.pnlScreens.Controls.Add(Me.btnInvoiceCode)
        Me.pnlScreens.Controls.Add(Me.btnUserRights)
        Me.pnlScreens.Controls.Add(Me.btnVATCalc)
        Me.pnlScreens.Enabled = False
        Me.pnlScreens.Location = New System.Drawing.Point(12, 70)
        Me.pnlScreens.Name = "pnlScreens"
        Me.pnlScreens.Size = New System.Drawing.Size(520, 200)
        Me.pnlScreens.TabIndex = 3
        '
        'btnDashboard
        '
        Me.btnDashboard.Name = "btnDashboard"
        Me.btnDashboard.Size = New System.Drawing.Size(120, 40)
        Me.btnDashboard.Text = "Dashboard"
        '
        'btnPOSReport
        '
        Me.btnPOSReport.Name = "btnPOSReport"
        Me.btnPOSReport.Size = New System.Drawing.Size(120, 40)
        Me.btnPOSReport.Text = "POS Report"
        '
        'btnQuotation
        '
        Me.btnQuotation.Name = "btnQuotation"
        Me.btnQuotation.Size = New System.Drawing.Size(120, 40)
        Me.btnQuotation.Text = "Quotation"
        '
        'btnPOSRecord
        '
        Me.btnPOSRecord.Name = "btnPOSRecord"
        Me.btnPOSRecord.Size = New System.Drawing.Size(120, 40)
        Me.btnPOSRecord.Text = "POS Record"
        '
        'btnAccountingReport
        '
        Me.btnAccountingReport.Name = "btnAccountingReport"
        Me.btnAccountingReport.Size = New System.Drawing.Size(120, 40)
        Me.btnAccountingReport.Text = "Accounting Report"
        '
        'btnSalesEInvoice
        '
        Me.btnSalesEInvoice.Name = "btnSalesEInvoice"
        Me.btnSalesEInvoice.Size = New System.Drawing.Size(120, 40)
        Me.btnSalesEInvoice.Text = "Sales E-Invoice"
        '
        'btnCreditNoteEInvoice
        '
        Me.btnCreditNoteEInvoice.Name = "btnCreditNoteEInvoice"
        Me.btnCreditNoteEInvoice.Size = New System.Drawing.Size(120, 40)
        Me.btnCreditNoteEInvoice.Text = "Credit Note E-Invoice"
        '
        'btnEInvoiceSetting
        '
        Me.btnEInvoiceSetting.Name = "btnEInvoiceSetting"
        Me.btnEInvoiceSetting.Size = New System.Drawing.Size(120, 40)
        Me.btnEInvoiceSetting.Text = "E-Invoice Setting"
        '
        'btnInvoiceCode
        '
        Me.btnInvoiceCode.Name = "btnInvoiceCode"
        Me.btnInvoiceCode.Size = New System.Drawing.Size(120, 40)
        Me.btnInvoiceCode.Text = "Invoice Code"
        '
        'btnUserRights
        '
        Me.btnUserRights.Name = "btnUserRights"
        Me.btnUserRights.Size = New System.Drawing.Size(120, 40)
        Me.btnUserRights.Text = "User Rights"
        '
        'btnVATCalc
        '
        Me.btnVATCalc.Name = "btnVATCalc"
        Me.btnVATCalc.Size = New System.Drawing.Size(120, 40)
        Me.btnVATCalc.Text = "VAT Calculator"
        '
        'frmMainMenu
        '
        Me.AcceptButton = Me.btnSignIn
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(544, 282)
        Me.Controls.Add(Me.pnlScreens)
        Me.Controls.Add(Me.lblUser)
        Me.Controls.Add(Me.btnSignIn)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtUserID)
        Me.Controls.Add(Me.Label1)
        Me.Name = "frmMainMenu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RetailPOS"
        Me.pnlScreens.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtUserID As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents btnSignIn As System.Windows.Forms.Button
    Friend WithEvents lblUser As System.Windows.Forms.Label
    Friend WithEvents pnlScreens As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents btnDashboard As System.Windows.Forms.Button
    Friend WithEvents btnPOSReport As System.Windows.Forms.Button
    Friend WithEvents btnQuotation As System.Windows.Forms.Button
    Friend WithEvents btnPOSRecord As System.Windows.Forms.Button
    Friend WithEvents btnAccountingReport As System.Windows.Forms.Button
    Friend WithEvents btnSalesEInvoice As System.Windows.Forms.Button
    Friend WithEvents btnCreditNoteEInvoice As System.Windows.Forms.Button
    Friend WithEvents btnEInvoiceSetting As System.Windows.Forms.Button
    Friend WithEvents btnInvoiceCode As System.Windows.Forms.Button
    Friend WithEvents btnUserRights As System.Windows.Forms.Button
    Friend WithEvents btnVATCalc As System.Windows.Forms.Button
End Class
