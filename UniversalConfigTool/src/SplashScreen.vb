' Shows the splash image as the background and sizes the form to match it exactly.
Namespace UniversalConfigTool
Public NotInheritable Class SplashScreen

    Private Sub SplashScreen_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.BackgroundImage = My.Resources.splash_screen
        Me.Size = BackgroundImage.Size
        
    End Sub
End Class
End Namespace
