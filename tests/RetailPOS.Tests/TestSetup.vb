<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' The program's default form instances (its My.Forms), through which the screens reach each other.
Friend Module DefaultForms
    Friend ReadOnly Property Forms As RetailPOS.My.MyProject.MyForms
        Get
            Return RetailPOS.My.MyProject.Forms
        End Get
    End Property

    ' Signs in on the main menu, as the program starts.
    Friend Sub SignIn(Optional user As String = "admin", Optional password As String = "admin")
        Forms.frmMainMenu.Show()
        Forms.frmMainMenu.txtUserID.Text = user
        Forms.frmMainMenu.txtPassword.Text = password
        Forms.frmMainMenu.btnSignIn.PerformClick()
    End Sub
End Module
