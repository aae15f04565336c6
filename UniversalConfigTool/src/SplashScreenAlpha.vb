' Stamps the application's version onto the splash bitmap, then sizes and positions this top-most
' form to that bitmap before passing the bitmap to SetBitmap.
Imports System.Drawing.Drawing2D

Namespace UniversalConfigTool
Public Class SplashScreenAlpha
    Dim useBackground As Bitmap

    Private Sub SplashScreenAlpha_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        useBackground = My.Resources.splash_screen

        Dim tempGraph As Graphics = Graphics.FromImage(useBackground)
        Dim tempFont As New Font("Segoe UI Semibold", 12.0F, FontStyle.Bold)
        Dim tempBrush As New SolidBrush(Color.White)
        ' Draws at pixel 190,171 of the bitmap; version 2.4.17 appears as "v2.4.17", and the
        ' revision number is left out.
        tempGraph.DrawString("v" & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Build, tempFont, tempBrush, 190.0F, 171.0F)
        tempBrush.Dispose()
        tempFont.Dispose()
        tempGraph.Dispose()

        ' Resizing SplashScreen first makes the size copied to this form below match the bitmap.
        My.Forms.SplashScreen.Size = useBackground.Size

        Me.StartPosition = FormStartPosition.CenterScreen
        Me.TopMost = True
        Me.Size = My.Forms.SplashScreen.Size
        Me.Icon = My.Forms.SplashScreen.Icon
        Me.SetBitmap(useBackground)
        ' Where layered windows are missing (Mono), the form shows the same bitmap as its background.
        Me.BackgroundImage = useBackground
    End Sub
End Class
End Namespace
