Imports RetailPOS

Public Class MainMenuTests

    <Fact>
    Public Sub SignInOpensTheScreensOnlyWithTheRightPassword()
        ' Start from a fresh database and a cleared dialog log, so LastMessage shows only what
        ' this test caused.
        Db.Fresh()
        Dialogs.Reset()
        Dim menu = Forms.frmMainMenu
        menu.Show()
        Try
            menu.txtUserID.Text = "admin"
            menu.txtPassword.Text = "wrong"
            menu.btnSignIn.PerformClick()
            Assert.Equal("Invalid user id or password", Dialogs.LastMessage())
            Assert.False(menu.pnlScreens.Enabled)

            ' An empty password gets its own prompt instead of the invalid-credentials message,
            ' and the panel stays locked.
            menu.txtPassword.Text = ""
            menu.btnSignIn.PerformClick()
            Assert.Equal("Please enter user id and password", Dialogs.LastMessage())
            Assert.False(menu.pnlScreens.Enabled)

            ' The fresh database's admin signs in with the password admin.
            menu.txtPassword.Text = "admin"
            menu.btnSignIn.PerformClick()
            Assert.True(menu.pnlScreens.Enabled)
            Assert.Equal("admin", menu.lblUser.Text)

            menu.btnVATCalc.PerformClick()
            Assert.True(Forms.frmVATCalc.Visible)
            Assert.True(menu.btnAccountingReport.Enabled)

            ' POS Record and Accounting Report follow the user's View right on them.
            Db.Exec("insert into Registration (UserID, UserType, Password) values ('clerk', 'User', @p0)", Encrypt("clerk"))
            ' The clerk may view POS Record but not Accounting Report, so signing in as clerk must
            ' turn off the Accounting button that admin had on.
            Db.Exec("insert into UserRights (ModuleName, UR_View, UserID) values ('POS Record', 1, 'clerk'), ('Accounting Report', 0, 'clerk')")
            SignIn("clerk", "clerk")
            Assert.False(menu.btnAccountingReport.Enabled)
            Assert.True(menu.btnPOSRecord.Enabled)
        Finally
            ' Closing in Finally keeps a failed assertion from leaving these forms open for later
            ' tests.
            Forms.frmVATCalc.Close()
            menu.Close()
        End Try
    End Sub
End Class
