<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPOS1
    Inherits frmPOS

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'frmPOS1
        '
        Me.Name = "frmPOS1"
        Me.Text = "POS (touch)"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
