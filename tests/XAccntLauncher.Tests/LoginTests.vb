Public Class LoginTests

    ' The local account that .ci/run creates.
    Const LocalUser = "xaltest", LocalPassword = "Xal-test-1"

    <Fact>
    Sub LocalLoginOpensTheLauncher()
        Using a As New Authentication
            a.Show()
            Assert.Equal(Environment.MachineName & " " & LocalUser, LogIn(a, False, LocalUser, LocalPassword))
            Assert.True(a.IsDisposed)
        End Using
    End Sub

    <Fact>
    Sub FailedLocalLoginShowsAnErrorAndKeepsTheSettings()
        My.Settings.userid = ""
        My.Settings.authtype = True
        Using a As New Authentication
            a.Show()
            Assert.Equal("Authentication Failed!" & vbCrLf & "Verify your UserID and Password are correct.", LogIn(a, False, LocalUser, "wrong"))
            Assert.True(a.Visible)
            Assert.Equal("", a.passTextBox.Text)
        End Using
        My.Settings.Reload()
        Assert.Equal(LocalUser, My.Settings.userid)
        Assert.Equal(Environment.MachineName, My.Settings.domain)
        Assert.False(My.Settings.authtype)
    End Sub

End Class
