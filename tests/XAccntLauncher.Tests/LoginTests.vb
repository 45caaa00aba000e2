''' <summary>
''' Logs in through Ui's LogIn, which picks the login type, fills UserID and password, clicks Log In
''' and returns the launcher's domain and UserID, or the error box's message. Local logins use a
''' machine account and network logins a directory at localhost:3389. A good local login disposes
''' Authentication; a failed one leaves it visible with the password box cleared.
''' </summary>
Public Class LoginTests

    ' The local account that .ci/run creates.
    Const LocalUser = "xaltest", LocalPassword = "Xal-test-1"
    ' The directory that test.sh starts (stubs/ldap).
    Const Directory = "localhost:3389/dc=xal,dc=test", DirectoryUser = "uid=alice,ou=people,dc=xal,dc=test"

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
        ' Values the login must overwrite: after a failed local login the saved UserID,
        ' machine-name domain and local type match what was chosen.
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

    <Fact>
    Sub NetworkLoginOpensTheLauncher()
        My.Settings.authtype = True
        My.Settings.domain = Directory
        Using a As New Authentication
            a.Show()
            Assert.Equal(Directory & " " & DirectoryUser, LogIn(a, True, DirectoryUser, "Alice-pw-1"))
        End Using
    End Sub

    <Fact>
    Sub NetworkLoginRefusesAWrongOrEmptyPassword()
        My.Settings.authtype = True
        My.Settings.domain = Directory
        Using a As New Authentication
            a.Show()
            Assert.Equal("Network Authentication Failed!" & vbCrLf & "Verify your Domain, UserID and Password are correct.", LogIn(a, True, DirectoryUser, "wrong"))
            ' An empty password brings up neither the launcher nor an error box, so LogIn's
            ' default "nothing" comes back.
            Assert.Equal("nothing", LogIn(a, True, DirectoryUser, ""))
            Assert.True(a.Visible)
        End Using
        Assert.False(credsModule.ValidateActiveDirectoryLogin(Directory, DirectoryUser, ""))
    End Sub

End Class
