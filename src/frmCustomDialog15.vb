''' <summary>
''' Tells the user that no e-mail account is set up, so nothing can be sent.
''' </summary>
Public Class frmCustomDialog15

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub
End Class
