Public Class Launcher
    Implements IMessageFilter

    Private Sub Launcher_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ShowSettings()
        ' Input anywhere in the program restarts the auto lock count (PreFilterMessage).
        Application.AddMessageFilter(Me)
        lockTimer.Start()
    End Sub

    Private Sub Launcher_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        lockTimer.Stop()
        Application.RemoveMessageFilter(Me)
    End Sub

    ''' <summary>
    ''' Shows a button for each custom button and a link for each custom link that has a name, and
    ''' sets the auto lock time, all as saved in My.Settings.
    ''' </summary>
    Private Sub ShowSettings()
        ShowCustom(cus1Button, My.Settings.cus1button_name, My.Settings.cus1button_action)
        ShowCustom(cus2Button, My.Settings.cus2button_name, My.Settings.cus2button_action)
        ShowCustom(cus3Button, My.Settings.cus3button_name, My.Settings.cus3button_action)
        ShowCustom(cus1LinkLabel, My.Settings.cus1weblink_name, My.Settings.cus1weblink_link)
        ShowCustom(cus2LinkLabel, My.Settings.cus2weblink_name, My.Settings.cus2weblink_link)
        ShowCustom(cus3LinkLabel, My.Settings.cus3weblink_name, My.Settings.cus3weblink_link)

        ' The lock setting holds seconds. As Properties shows it, a value that is not a number of
        ' seconds (Mono saves a setting left at its default as an empty string) means 20 minutes.
        Dim seconds As Integer
        If Not Integer.TryParse(My.Settings.lock, seconds) OrElse seconds < 1 Then seconds = 1200
        lockTimer.Interval = seconds * 1000
    End Sub

    Private Sub ShowCustom(ByVal item As Control, ByVal name As String, ByVal action As String)
        item.Text = name
        item.Tag = action
        item.Visible = name <> ""
    End Sub

    Private Sub cusButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cus1Button.Click, cus2Button.Click, cus3Button.Click
        ' Runs the action under the logged-in account.
        Process.Start(CStr(sender.Tag), userIDLabel.Text, credsModule.ss, domainLabel.Text)
    End Sub

    Private Sub cusLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles cus1LinkLabel.LinkClicked, cus2LinkLabel.LinkClicked, cus3LinkLabel.LinkClicked
        ' An address can't be started under another account by itself, so Explorer opens it.
        Process.Start("explorer.exe", CStr(sender.Tag), userIDLabel.Text, credsModule.ss, domainLabel.Text)
    End Sub

    Private Sub propertiesButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles propertiesButton.Click
        Dim p As New Properties
        p.ShowDialog(Me)
        ShowSettings()
    End Sub

    Private Sub showHelpButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles showHelpButton.Click
        Dim h As New Help
        h.ShowDialog(Me)
    End Sub

    Private Sub lockTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lockTimer.Tick
        ' Locks the panel: the password is dropped, the launcher and its dialogs close, and a new
        ' Authentication window asks for a new login.
        lockTimer.Stop()
        credsModule.ss.Clear()
        For Each f As Form In Application.OpenForms.Cast(Of Form).Where(Function(o) o.Owner Is Me).ToList()
            f.Close()
        Next
        Dim a As New Authentication
        a.Show()
        Me.Close()
    End Sub

    Public Function PreFilterMessage(ByRef m As Message) As Boolean Implements IMessageFilter.PreFilterMessage
        ' Keyboard (WM_KEYDOWN to WM_UNICHAR) and mouse (WM_MOUSEMOVE to WM_MOUSEHWHEEL) messages.
        If (m.Msg >= &H100 And m.Msg <= &H109) Or (m.Msg >= &H200 And m.Msg <= &H20E) Then
            lockTimer.Stop()
            lockTimer.Start()
        End If
        Return False
    End Function

End Class
