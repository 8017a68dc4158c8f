''' <summary>
''' Splash screen that My.Application shows before Form1: the name and version of Fast Text.
''' </summary>
Public NotInheritable Class SplashScreen1

    Private Sub SplashScreen1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Version.Text = "Version " & My.Application.Info.Version.ToString()
    End Sub
End Class
