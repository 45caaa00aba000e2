Imports System.IO

Public Class LauncherTests

    <Fact>
    Sub NamedCustomButtonRunsItsActionAndUnnamedOneIsHidden()
        Dim dir = NewFolder()
        ' The script writes ran.txt into its own fresh folder, so the file appearing shows the
        ' click started it; chmod is needed because Process.Start runs the file itself.
        Dim script = Path.Combine(dir, "action.sh")
        File.WriteAllText(script, "#!/bin/sh" & vbLf & "echo ran > """ & dir & "/ran.txt""" & vbLf)
        Process.Start("chmod", "+x " & script).WaitForExit()
        ' cus2 gets an action but an empty name; ShowCustom sets Visible from the name alone, so
        ' this button must stay hidden.
        My.Settings.cus1button_name = "Run it"
        My.Settings.cus1button_action = script
        My.Settings.cus2button_name = ""
        My.Settings.cus2button_action = script
        ' OpenLauncher shows the form, and its Load runs ShowSettings, so every setting the test
        ' depends on must be set before this call.
        Using l = OpenLauncher()
            ' Leaves no button that Properties' OK would refuse in the other tests.
            My.Settings.cus2button_action = ""
            Assert.True(l.cus1Button.Visible)
            Assert.Equal("Run it", l.cus1Button.Text)
            Assert.False(l.cus2Button.Visible)
            ' cusButton_Click starts the Tag under the labels' account and the password in ss, and
            ' returns without waiting, so WaitFor pumps messages for up to ten seconds until the
            ' script has written ran.txt.
            l.cus1Button.PerformClick()
            Assert.True(WaitFor(Function() File.Exists(Path.Combine(dir, "ran.txt"))))
        End Using
    End Sub

    <Fact>
    Sub LinkHandsItsAddressToExplorer()
        Dim log = Path.Combine(NewFolder(), "explorer.log")
        Environment.SetEnvironmentVariable("EXPLORER_LOG", log)
        My.Settings.cus2weblink_name = "Intranet"
        My.Settings.cus2weblink_link = "http://intranet.example/start"
        Using l = OpenLauncher()
            Assert.Equal("Intranet", l.cus2LinkLabel.Text)
            ' LinkLabel has no PerformClick, so the protected OnLinkClicked is invoked by
            ' reflection with the label's first link; this raises LinkClicked and reaches
            ' cusLinkLabel_LinkClicked, which hands the Tag to explorer.exe.
            l.cus2LinkLabel.GetType().GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
                Invoke(l.cus2LinkLabel, {New LinkLabelLinkClickedEventArgs(l.cus2LinkLabel.Links(0))})
            Assert.True(WaitFor(Function() File.Exists(log)))
            Assert.Equal("http://intranet.example/start", File.ReadAllText(log).Trim())
        End Using
    End Sub

    <Fact>
    Sub PropertiesSavesANewButtonThatTheLauncherShows()
        ' Both cus3 settings are cleared so the button starts hidden whatever earlier tests left.
        My.Settings.cus3button_name = ""
        My.Settings.cus3button_action = ""
        Using l = OpenLauncher()
            Assert.False(l.cus3Button.Visible)
            ' propertiesButton_Click blocks in ShowDialog, so the answer is set up first:
            ' WhenShown's timer ticks inside the dialog's modal loop, fills the third button and
            ' clicks OK.
            WhenShown("Properties -- X-Accnt Launcher", Sub(f)
                                                            Dim p = CType(f, Properties)
                                                            p.cus3nameTextBox.Text = "Console"
                                                            p.cus3actionTextBox.Text = "/bin/true"
                                                            p.okButton.PerformClick()
                                                        End Sub)
            ' Once the dialog closes, propertiesButton_Click calls ShowSettings again, which is
            ' what shows the new button on the open launcher.
            l.propertiesButton.PerformClick()
            Assert.True(l.cus3Button.Visible)
            Assert.Equal("Console", l.cus3Button.Text)
        End Using
        ' Reload replaces the in-memory values with the saved ones, so the name is still there
        ' only if OK saved it.
        My.Settings.Reload()
        Assert.Equal("Console", My.Settings.cus3button_name)
    End Sub

    <Fact>
    Sub PropertiesOKKeepsANetworkLogin()
        My.Settings.authtype = True
        My.Settings.domain = "localhost:3389/dc=xal,dc=test"
        ' Saved first, so the Reload after OK shows what OK wrote; unchanged values mean OK keeps
        ' a network login type and its directory domain.
        My.Settings.Save()
        Using l = OpenLauncher()
            WhenShown("Properties -- X-Accnt Launcher", Sub(f) CType(f, Properties).okButton.PerformClick())
            l.propertiesButton.PerformClick()
        End Using
        My.Settings.Reload()
        Assert.True(My.Settings.authtype)
        Assert.Equal("localhost:3389/dc=xal,dc=test", My.Settings.domain)
    End Sub

    <Fact>
    Sub ApplyKeepsAButtonWithoutActionAndALinkWithoutNameUnsaved()
        My.Settings.cus1button_name = "Old"
        My.Settings.cus1button_action = "/bin/true"
        My.Settings.cus1weblink_name = ""
        My.Settings.cus1weblink_link = ""
        ' Properties is shown modelessly here, so Apply can be clicked directly without a modal
        ' loop blocking the test.
        Using l = OpenLauncher(), p As New Properties
            p.Show()
            p.cus1nameTextBox.Text = "New"
            p.cus1actionTextBox.Text = ""
            p.cuslink1linkTextBox.Text = "http://nameless.example"
            p.applyButton.PerformClick()
            ' Each refusal is read from the ErrorProvider on the control it marks; the two
            ' settings checks then show Apply saved neither the new button name nor the nameless
            ' link.
            Assert.Equal("Button 'Action' is required when declaring a name.", p.ErrorProvider.GetError(p.action1Button))
            Assert.Equal("'Name' is required when declaring a link.", p.ErrorProvider.GetError(p.cuslink1nameTextBox))
            Assert.Equal("Old", My.Settings.cus1button_name)
            Assert.Equal("", My.Settings.cus1weblink_link)
        End Using
    End Sub

    <Fact>
    Sub HelpOpensWithTextInBothTabsAndOKClosesIt()
        Dim general = "", troubleshooting = ""
        Using l = OpenLauncher()
            WhenShown("Help -- X-Accnt Launcher", Sub(f)
                                                      Dim h = CType(f, Help)
                                                      general = h.generalTextBox.Text
                                                      troubleshooting = h.troubleshootingTextBox.Text
                                                      h.okButton.PerformClick()
                                                  End Sub)
            l.showHelpButton.PerformClick()
        End Using
        Assert.Contains("Auto Lock", general)
        Assert.Contains("UserID", troubleshooting)
    End Sub

    <Fact>
    Sub IdleLauncherLocksAndClosesItsOpenDialog()
        Try
            ' One second gives lockTimer an Interval of 1 * 1000 = 1000 ms, so one idle second
            ' locks.
            My.Settings.lock = "1"
            ' A character in ss lets the test see locking clear the password (Length back to 0).
            credsModule.ss.AppendChar("p"c)
            ' Shown as Authentication shows it, modally; locking closes it while Properties is open.
            Dim l As New Launcher
            ' When the launcher shows, the timer clicks Properties inside the launcher's own modal
            ' loop; with no input, the tick a second later closes that owned dialog, then the
            ' launcher, which ends ShowDialog.
            Using WhenShown("X-Accnt Launcher -- 3.0!", Sub(f) l.propertiesButton.PerformClick())
                l.ShowDialog()
            End Using
            Assert.False(l.Visible)
            Assert.Equal(0, credsModule.ss.Length)
            Assert.DoesNotContain(Application.OpenForms.Cast(Of Form), Function(f) TypeOf f Is Properties AndAlso f.Visible)
            ' Locking must leave exactly one visible Authentication window; Single throws on none
            ' or several, and closing it keeps it out of later tests.
            Application.OpenForms.OfType(Of Authentication).Single(Function(f) f.Visible).Close()
        Finally
            ' Restores the in-memory lock value even when an assert fails, so one-second locking
            ' does not carry into later tests.
            My.Settings.lock = "1200"
        End Try
    End Sub

    <Fact>
    Sub EmptyLockSettingMeansTwentyMinutes()
        ' OpenLauncher stores the empty string as lock; TryParse fails, so ShowSettings falls back
        ' to 1200 seconds, and 1200 * 1000 gives the 1200000 ms checked here.
        Using l = OpenLauncher("")
            Assert.Equal(1200000, l.lockTimer.Interval)
        End Using
    End Sub

End Class
