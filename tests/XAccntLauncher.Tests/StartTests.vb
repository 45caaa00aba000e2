''' <summary>
''' Checks the windows shown before any login. It covers the splash screen's version label and
''' Authentication's fields as filled from My.Settings. With no saved UserID and the local type
''' chosen, the fields hold the lower-case user name and the machine name, and the domain box is
''' disabled. It also checks that Log In is enabled only while both UserID and password are filled.
''' </summary>
Public Class StartTests

    <Fact>
    Sub SplashScreenShowsTheVersion()
        Using s As New SplashScreen
            s.Show()
            Assert.Equal("Version 3.0.0.0", s.versionLabel.Text)
        End Using
    End Sub

    <Fact>
    Sub AuthenticationFillsUserIDAndDomainFromTheSettings()
        My.Settings.userid = "Saved.User"
        My.Settings.domain = "localhost:3389/dc=xal,dc=test"
        My.Settings.authtype = True
        Using a As New Authentication
            a.Show()
            Assert.Equal("Saved.User", a.userIDTextBox.Text)
            Assert.Equal("localhost:3389/dc=xal,dc=test", a.domainTextBox.Text)
            Assert.True(a.domainTextBox.Enabled)
        End Using

        My.Settings.userid = ""
        My.Settings.authtype = False
        Using a As New Authentication
            a.Show()
            Assert.Equal(Environment.UserName.ToLower, a.userIDTextBox.Text)
            Assert.Equal(Environment.MachineName, a.domainTextBox.Text)
            Assert.False(a.domainTextBox.Enabled)
        End Using
    End Sub

    <Fact>
    Sub LogInIsEnabledOnlyWithUserIDAndPassword()
        Using a As New Authentication
            a.Show()
            a.userIDTextBox.Text = "someone"
            Assert.False(a.loginButton.Enabled)
            a.passTextBox.Text = "secret"
            Assert.True(a.loginButton.Enabled)
            a.userIDTextBox.Text = ""
            Assert.False(a.loginButton.Enabled)
        End Using
    End Sub

End Class
