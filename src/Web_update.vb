Imports System.Net
Imports System.IO

Class Web_update
    Private version As String
    Public Shared Downuri As String

    Public Shared Sub Main()
        Dim uri As String = "http://updates.example/xal/files/xal_version.html"
        Downuri = "http://updates.example/xal/files/XAL_Setup.exe"

        Dim vesrs As Version

        Dim request As HttpWebRequest = CType(HttpWebRequest.Create(uri.ToString()), HttpWebRequest)
        Dim response As HttpWebResponse = CType(request.GetResponse(), HttpWebResponse)

        Dim stream As Stream
        stream = response.GetResponseStream()

        Dim Buffer(100000) As Byte
        Dim BkSize As Integer = Buffer.Length
        Dim ByteSize As Integer
        Dim GetByte As Integer = 0

        Do While BkSize > 0

            ByteSize = stream.Read(Buffer, GetByte, BkSize)

            If ByteSize = 0 Then
                Exit Do
            Else
                GetByte += ByteSize
                BkSize -= ByteSize
            End If

        Loop

        stream.Close()
        Using streamWriter As New FileStream("version.txt", FileMode.Create, FileAccess.Write)
            streamWriter.Write(Buffer, 0, GetByte)
        End Using

        Using StrReader As New StreamReader("version.txt")
            vesrs = New Version(StrReader.ReadToEnd.Trim())
        End Using

        If vesrs > New Version(Application.ProductVersion) Then
            Dim r As Integer = MessageBox.Show("There is a newer version of X-Accnt Launcher available." & Chr(13) & Chr(10) &
                                               "Would you like to update now?", "Update Available!",
                                               MessageBoxButtons.YesNo, MessageBoxIcon.Information)
            If r = DialogResult.Yes Then
                Shell("""" & Path.Combine(My.Application.Info.DirectoryPath, "XAL_Updater.exe") & """ /checknow", AppWinStyle.MinimizedFocus)
            End If
        End If

    End Sub

End Class
