Imports System.Net
Imports System.IO

Class Web_update
    Private version As String
    ''' <summary>
    ''' Installer download address, set by Main and shared with any other code that reads it.
    ''' </summary>
    Public Shared Downuri As String

    ''' <summary>
    ''' Compares the server's published version with this build and, if the server's is newer and
    ''' the user agrees, starts the updater; network or parse errors propagate as exceptions.
    ''' </summary>
    Public Shared Sub Main()
        Dim uri As String = "http://updates.example/xal/files/xal_version.html"
        Downuri = "http://updates.example/xal/files/XAL_Setup.exe"

        Dim serverVersion As Version

        Dim request As HttpWebRequest = CType(HttpWebRequest.Create(uri), HttpWebRequest)
        Dim response As HttpWebResponse = CType(request.GetResponse(), HttpWebResponse)

        Dim stream As Stream
        stream = response.GetResponseStream()

        ' VB array bounds are inclusive, so this holds 100001 bytes.
        Dim Buffer(100000) As Byte
        Dim BytesLeft As Integer = Buffer.Length
        Dim BytesRead As Integer
        Dim TotalRead As Integer = 0

        Do While BytesLeft > 0

            ' Each read appends at TotalRead and asks only for the remaining room, so partial
            ' reads accumulate; zero means end of stream.
            BytesRead = stream.Read(Buffer, TotalRead, BytesLeft)

            If BytesRead = 0 Then
                Exit Do
            Else
                TotalRead += BytesRead
                BytesLeft -= BytesRead
            End If

        Loop

        stream.Close()
        ' The relative path puts version.txt in the current working directory, overwritten on each
        ' check.
        Using versionFile As New FileStream("version.txt", FileMode.Create, FileAccess.Write)
            versionFile.Write(Buffer, 0, TotalRead)
        End Using

        Using StrReader As New StreamReader("version.txt")
            serverVersion = New Version(StrReader.ReadToEnd.Trim())
        End Using

        If serverVersion > New Version(Application.ProductVersion) Then
            If MessageBox.Show("There is a newer version of X-Accnt Launcher available." & vbCrLf &
                               "Would you like to update now?", "Update Available!",
                               MessageBoxButtons.YesNo, MessageBoxIcon.Information) = DialogResult.Yes Then
                ' Quoting the path keeps spaces in the install folder from splitting the command;
                ' Shell returns without waiting.
                Shell("""" & Path.Combine(My.Application.Info.DirectoryPath, "XAL_Updater.exe") & """ /checknow", AppWinStyle.MinimizedFocus)
            End If
        End If

    End Sub

End Class
