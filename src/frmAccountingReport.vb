''' <summary>
''' Opens two dashboard screens, each as a modal dialog, one from each of its two buttons.
''' </summary>
Public Class frmAccountingReport

    Private Sub btnDashboard1_Click(sender As Object, e As EventArgs) Handles btnDashboard1.Click
        frmDashboard1.ShowDialog()
    End Sub

    Private Sub btnDashboard2_Click(sender As Object, e As EventArgs) Handles btnDashboard2.Click
        frmDashboard2.ShowDialog()
    End Sub
End Class
