Imports System.IO

''' <summary>Drives the program's forms from a test.</summary>
Module Ui

    ''' <summary>Pumps messages until done returns True, for at most ten seconds.</summary>
    Function WaitFor(ByVal done As Func(Of Boolean)) As Boolean
        Dim limit = DateTime.Now.AddSeconds(10)
        Do Until done()
            If DateTime.Now > limit Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Return True
    End Function

    ''' <summary>
    ''' Runs act, from the message loop, on the first shown form titled title: this reaches a
    ''' dialog or message box while its modal loop runs. Disposing the timer returned stops the watch.
    ''' </summary>
    Function WhenShown(ByVal title As String, ByVal act As Action(Of Form)) As Timer
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               Dim f = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(o) o.Visible AndAlso o.Text = title)
                               If f IsNot Nothing Then
                                   t.Stop()
                                   act(f)
                               End If
                           End Sub
        t.Start()
        Return t
    End Function

    ''' <summary>Clicks the button of message box box whose text is button, and returns the message.</summary>
    Function Answer(ByVal box As Form, ByVal button As String) As String
        Dim message = CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
        box.Controls.OfType(Of Button).First(Function(b) b.Text.Replace("&", "") = button).PerformClick()
        Return message
    End Function

    ''' <summary>
    ''' Clicks Log In on a, with the given login type, UserID and password, and returns what it
    ''' showed: the launcher's domain and UserID, or the message of the error box.
    ''' </summary>
    Function LogIn(ByVal a As Authentication, ByVal network As Boolean, ByVal user As String, ByVal password As String) As String
        Dim shown = "nothing"
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               Dim f = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(o) o.Visible AndAlso (TypeOf o Is Launcher OrElse o.Text = "Error!"))
                               If TypeOf f Is Launcher Then
                                   shown = CType(f, Launcher).domainLabel.Text & " " & CType(f, Launcher).userIDLabel.Text
                                   f.Close()
                               ElseIf f IsNot Nothing Then
                                   shown = Answer(f, "OK")
                               End If
                           End Sub
        t.Start()
        a.networkRadioButton.Checked = network
        a.localRadioButton.Checked = Not network
        a.userIDTextBox.Text = user
        a.passTextBox.Text = password
        a.loginButton.PerformClick()
        t.Dispose()
        Return shown
    End Function

    ''' <summary>Shows a launcher as Authentication fills it after a local login as this user.</summary>
    Function OpenLauncher(Optional ByVal lock As String = "1200") As Launcher
        My.Settings.lock = lock
        credsModule.ss.Clear()
        credsModule.ss.AppendChar("p"c)
        Dim l As New Launcher
        l.domainLabel.Text = Environment.MachineName
        l.userIDLabel.Text = Environment.UserName
        l.Show()
        Return l
    End Function

    Function NewFolder() As String
        Dim d = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())
        Directory.CreateDirectory(d)
        Return d
    End Function

End Module
