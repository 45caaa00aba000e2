''' <summary>
''' Shows the running application's assembly version in the splash screen's label when it loads.
''' </summary>
Public Class SplashScreen

    Private Sub SplashScreen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        versionLabel.Text = String.Format("Version {0}", My.Application.Info.Version.ToString)

    End Sub

End Class
