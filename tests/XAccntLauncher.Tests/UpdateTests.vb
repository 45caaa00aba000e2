Imports System.IO

Public Class UpdateTests

    ''' <summary>
    ''' Has the stand-in update server (started by test.sh) serve version, runs the update check
    ''' and returns the question it asked, answered with reply, or "" where it asked none.
    ''' </summary>
    Private Function CheckFor(ByVal version As String, Optional ByVal reply As String = "No") As String
        Dim served = Path.Combine(Environment.GetEnvironmentVariable("XAL_UPDATES"), "xal", "files", "xal_version.html")
        Directory.CreateDirectory(Path.GetDirectoryName(served))
        File.WriteAllText(served, version)
        Environment.CurrentDirectory = NewFolder()
        Dim asked = ""
        Using WhenShown("Update Available!", Sub(f) asked = Answer(f, reply))
            Web_update.Main()
        End Using
        Return asked
    End Function

    <Fact>
    Sub UpdateCheckAsksOnlyWhenTheServerHasANewerVersion()
        Assert.EndsWith("Would you like to update now?", CheckFor("3.1.0.0"))
        Assert.Equal("3.1.0.0", File.ReadAllText("version.txt"))
        Assert.Equal("", CheckFor("3.0.0.0"))
        Assert.EndsWith("Would you like to update now?", CheckFor("10.0.0.0"))
        Assert.EndsWith("Would you like to update now?", CheckFor("3.1"))

        ' Yes runs the updater installed beside the program.
        Dim log = Path.Combine(NewFolder(), "updater.log")
        Dim updater = Path.Combine(Path.GetDirectoryName(GetType(Web_update).Assembly.Location), "XAL_Updater.exe")
        File.WriteAllText(updater, "#!/bin/sh" & vbLf & "echo ""$@"" > """ & log & """" & vbLf)
        Process.Start("chmod", "+x " & updater).WaitForExit()
        CheckFor("3.1.0.0", "Yes")
        Assert.True(WaitFor(Function() File.Exists(log)))
        File.Delete(updater)
        Assert.Equal("/checknow", File.ReadAllText(log).Trim())
    End Sub

End Class
