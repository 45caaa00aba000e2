Imports System.DirectoryServices
Imports System.Security
Imports System.Runtime.InteropServices

Public Class Authentication

    ' Variables
    Dim strDomain As String
    Dim strUserID As String
    Dim strPass As String
    Dim ss As New SecureString

    ' Grab the current user - this is used as the Default UserID
    Dim loggedInUser As String = Environment.UserName

    Private Sub Authentication_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Load the current settings
        domainTextBox.Text = My.Settings.domain

        ' In VB, Nothing equals an empty string, so a blank saved UserID also falls back to the
        ' current Windows user name.
        If My.Settings.userid = Nothing Then
            userIDTextBox.Text = loggedInUser.ToLower
        Else
            userIDTextBox.Text = My.Settings.userid
        End If

        If My.Settings.authtype = True Then
            networkRadioButton.Checked = True
        Else
            ' Checking Local raises localRadioButton_CheckedChanged, which replaces the loaded
            ' domain with the machine name and disables the box.
            localRadioButton.Checked = True
        End If

    End Sub

    Private Sub loginButton_Click(sender As Object, e As EventArgs) Handles loginButton.Click
        ' Get the Login Credentials entered

        My.Settings.domain = domainTextBox.Text
        ' Settings are saved before the check, so a failed attempt still remembers the domain,
        ' UserID and login type.
        My.Settings.userid = userIDTextBox.Text
        If localRadioButton.Checked = True Then
            My.Settings.authtype = False
        Else
            My.Settings.authtype = True
        End If
        My.Settings.Save() ' Save the settings

        ' Only trailing spaces are trimmed from domain and UserID; the password is used exactly as
        ' typed.
        strDomain = domainTextBox.Text.TrimEnd
        strUserID = userIDTextBox.Text.TrimEnd
        strPass = passTextBox.Text

        'Drop any password left over from an earlier attempt
        ss.Clear()

        'Load the password into a secure string
        For Each c As Char In strPass
            ss.AppendChar(c)
        Next

        'Clear the password textbox
        passTextBox.Text = Nothing

        If networkRadioButton.Checked = True Then

            'Perform the AD Authentication
            If credsModule.ValidateActiveDirectoryLogin(strDomain, strUserID, strPass) = True Then

                'Create an instance of the Launcher Window
                Dim o As New Launcher
                o.domainLabel.Text = strDomain      'Insert the Domain Name on the Launcher Window
                o.userIDLabel.Text = strUserID      'Insert the UserID on the Launcher Window
                ' The module now holds a reference to this same SecureString, not a copy.
                credsModule.ss = ss                 'Insert the SecureString 
                strPass = Nothing                   'Clear the Password in the string
                Me.Hide()                           'Hide the current window
                ' ShowDialog blocks until the Launcher closes, and only then does this hidden form
                ' close.
                o.ShowDialog()                      'Show the Launcher Window
                Me.Close()                          'Close this window

            Else
                'Authentication Failed
                MessageBox.Show("Network Authentication Failed!" & vbCrLf & "Verify your Domain, UserID and Password are correct.", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                passTextBox.Focus()
            End If
        End If

        ' Local and Network are radio buttons in one group, so at most one of these two blocks
        ' runs.
        If localRadioButton.Checked = True Then

            'Perform the Local Authentication
            If credsModule.IsNTPasswordValid(strUserID, strPass, "") = True Then

                'Create an instance of the Launcher Window
                Dim p As New Launcher
                p.domainLabel.Text = strDomain      'Insert the Domain Name on the Launcher Window
                p.userIDLabel.Text = strUserID      'Insert the UserID on the Launcher Window
                credsModule.ss = ss                 'Insert the SecureString 
                strPass = Nothing                   'Clear the Password in the string
                Me.Hide()                           'Hide the current window
                p.ShowDialog()                      'Show the Launcher Window
                Me.Close()                          'Close this window

            Else
                'Authentication Failed
                MessageBox.Show("Authentication Failed!" & vbCrLf & "Verify your UserID and Password are correct.", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                passTextBox.Focus()
            End If
        End If

    End Sub

    ''' <summary>
    ''' The Log In button starts disabled and is enabled only while both UserID and password are
    ''' non-empty.
    ''' </summary>
    Private Sub userIDTextBox_TextChanged(sender As Object, e As EventArgs) Handles userIDTextBox.TextChanged

        If userIDTextBox.Text <> "" And passTextBox.Text <> "" Then
            loginButton.Enabled = True
        Else
            loginButton.Enabled = False
        End If

    End Sub

    Private Sub passTextBox_TextChanged(sender As Object, e As EventArgs) Handles passTextBox.TextChanged

        If userIDTextBox.Text <> "" And passTextBox.Text <> "" Then
            loginButton.Enabled = True
        Else
            loginButton.Enabled = False
        End If

    End Sub

    Private Sub localRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles localRadioButton.CheckedChanged

        If localRadioButton.Checked = True Then
            domainTextBox.Enabled = False
            domainTextBox.Text = Environment.MachineName
            ' This only changes the setting in memory; it is saved when Log In is clicked.
            My.Settings.authtype = False
        Else
            domainTextBox.Enabled = True
            My.Settings.authtype = True
        End If

    End Sub

End Class

Module credsModule

    Public userID As String
    Public domain As String
    Public ss As New SecureString

    Enum LogonType As Integer
        LOGON32_LOGON_INTERACTIVE = 2
        LOGON32_LOGON_NETWORK = 3
        LOGON32_LOGON_BATCH = 4
        LOGON32_LOGON_SERVICE = 5
        LOGON32_LOGON_UNLOCK = 7
        LOGON32_LOGON_NETWORK_CLEARTEXT = 8
        LOGON32_LOGON_NEW_CREDENTIALS = 9
    End Enum

    Private Declare Auto Function LogonUser Lib "advapi32.dll" (ByVal lpszUsername As String, ByVal lpszDomain As String, ByVal lpszPassword As String, ByVal dwLogonType As LogonType, ByVal dwLogonProvider As Integer, ByRef phToken As IntPtr) As Integer

    Private Declare Auto Function CloseHandle Lib "kernel32.dll" (ByVal hObject As IntPtr) As Boolean

    Public Function ValidateActiveDirectoryLogin(ByVal Domain As String, ByVal Username As String, ByVal Password As String) As Boolean
        Dim Success As Boolean = False
        ' The bind to the domain is not made until FindOne, so a wrong password surfaces there as
        ' an exception and becomes False.
        Dim Entry As New System.DirectoryServices.DirectoryEntry("LDAP://" & Domain, Username, Password)
        Dim Searcher As New System.DirectoryServices.DirectorySearcher(Entry)
        Searcher.SearchScope = System.DirectoryServices.SearchScope.OneLevel
        Try
            Dim Results As System.DirectoryServices.SearchResult = Searcher.FindOne
            ' A bind that succeeds but finds no child entry under the domain root is also treated
            ' as a failed login.
            Success = Not (Results Is Nothing)

        Catch
            Success = False
        End Try
        Searcher.Dispose()
        Entry.Dispose()

        ' Clear the password from memory
        Password = Nothing
        Return Success
    End Function

    Function IsNTPasswordValid(ByVal Username As String, ByVal Password As String, Optional ByVal Domain As String = "") As Boolean
        Dim token As IntPtr

        ' The domain argument is an empty string here, so the logon is tried against the account
        ' name alone.
        LogonUser(Username, Domain, Password, LogonType.LOGON32_LOGON_INTERACTIVE, 0, token)
        CloseHandle(token)
        ' Clear the password from memory
        Password = Nothing

        ' LogonUser's return value is ignored, so success is judged only by whether a token handle
        ' was written back.
        If token.ToInt32 = 0 Then
            Return False
        Else
            Return True
        End If
    End Function

End Module
