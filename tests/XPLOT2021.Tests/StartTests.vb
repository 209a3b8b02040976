''' <summary>
''' Checks that the program opens behind the login with the File menu disabled, and that logging in
''' hides the login form and enables the menus and the tab control.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub StartsBehindTheLoginAndOkEnablesTheMenus()
        Run(Sub()
                Assert.True(LoginShownAtStart)
                Assert.False(FileMenuEnabledAtStart)
                LogIn()
                Assert.False(XPLOT_2021.My.MyProject.Forms.LoginForm1.Visible)
                Assert.True(Main1.FileToolStripMenuItem.Enabled)
                Assert.True(Main1.HelpToolStripMenuItem.Enabled)
                Assert.True(Main1.TabControl1.Enabled)
            End Sub)
    End Sub

End Class
