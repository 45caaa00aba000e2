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
    ''' dialog or message box while its modal loop runs.
    ''' </summary>
    Sub WhenShown(ByVal title As String, ByVal act As Action(Of Form))
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               Dim f = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(o) o.Visible AndAlso o.Text = title)
                               If f IsNot Nothing Then
                                   t.Stop()
                                   act(f)
                               End If
                           End Sub
        t.Start()
    End Sub

    ''' <summary>Shows a launcher as Authentication fills it after a login as user.</summary>
    Function OpenLauncher(ByVal user As String, ByVal password As String, Optional ByVal lock As String = "1200") As Launcher
        My.Settings.lock = lock
        credsModule.ss.Clear()
        For Each c In password
            credsModule.ss.AppendChar(c)
        Next
        Dim l As New Launcher
        l.domainLabel.Text = Environment.MachineName
        l.userIDLabel.Text = user
        l.Show()
        Return l
    End Function

    Function NewFolder() As String
        Dim d = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())
        Directory.CreateDirectory(d)
        Return d
    End Function

End Module
