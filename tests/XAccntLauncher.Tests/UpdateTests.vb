Imports System.IO

Public Class UpdateTests

    ''' <summary>
    ''' Has the stand-in update server (started by test.sh) serve version, runs the update check
    ''' and returns the question it asked, answered No, or "" where it asked none.
    ''' </summary>
    Private Function CheckFor(ByVal version As String) As String
        Dim served = Path.Combine(Environment.GetEnvironmentVariable("XAL_UPDATES"), "xal", "files", "xal_version.html")
        Directory.CreateDirectory(Path.GetDirectoryName(served))
        File.WriteAllText(served, version)
        Environment.CurrentDirectory = NewFolder()
        Dim asked = ""
        Using WhenShown("Update Available!", Sub(f) asked = Answer(f, "No"))
            Web_update.Main()
        End Using
        Return asked
    End Function

    <Fact>
    Sub UpdateCheckAsksOnlyWhenTheServerHasANewerVersion()
        Assert.EndsWith("Would you like to update now?", CheckFor("3.1.0.0"))
        Assert.Equal("3.1.0.0", File.ReadAllText("version.txt"))
        Assert.Equal("", CheckFor("3.0.0.0"))
    End Sub

End Class
