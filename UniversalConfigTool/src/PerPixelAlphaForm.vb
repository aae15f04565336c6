' Provides a borderless, centered base form whose whole appearance is a 32-bit ARGB bitmap drawn
' with per-pixel transparency. The CreateParams override gives the window the layered extended
' style. SetBitmap then selects the bitmap into a memory device context and hands it to
' UpdateLayeredWindow together with a position and a constant opacity. Subclasses call SetBitmap
' once the window handle exists; the one-argument form means fully opaque.
Imports System.Runtime.InteropServices
Imports Color = System.Drawing.Color
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.Windows.Forms

Namespace UniversalConfigTool
Public MustInherit Class PerPixelAlphaForm
    Inherits Form

#Region " Constructors / Destructors "
    Public Sub New()
        MyBase.New()
        MyBase.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        MyBase.StartPosition = Windows.Forms.FormStartPosition.CenterScreen
    End Sub
#End Region

#Region " Public methods "

    Public Sub SetBitmap(bmp As Bitmap)
        ' A value of 255 as SourceConstantAlpha leaves each pixel's own alpha unchanged.
        Call SetBitmap(bmp, 255)
    End Sub



#End Region

#Region " CreateParams "
    ''' <summary>
    ''' This is a required style for per-pixel transparency.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Const WS_EX_LAYERED As Int32 = &H80000
            Dim cp As CreateParams = MyBase.CreateParams
            ' UpdateLayeredWindow works only on windows with WS_EX_LAYERED, so the bit is ORed
            ' into the style used when the handle is created.
            cp.ExStyle = cp.ExStyle Or WS_EX_LAYERED
            Return cp
        End Get
    End Property
#End Region

    Public Sub SetBitmap(bmp As Bitmap, Opacity As Byte)
        If bmp.PixelFormat <> PixelFormat.Format32bppArgb Then
            Throw New ApplicationException("The Bitmap must be a 32bpp with a Alpha Channel")
        End If

        Dim screenDC As IntPtr = Win32.GetDC(IntPtr.Zero)
        Dim memDc As IntPtr = Win32.CreateCompatibleDC(screenDC)
        Dim hBitmap As IntPtr = IntPtr.Zero
        Dim hOldBitmap As IntPtr = IntPtr.Zero

        Try
            hBitmap = bmp.GetHbitmap(Color.FromArgb(0))
            hOldBitmap = Win32.SelectObject(memDc, hBitmap)

            Dim bitmapSize As New Win32.Size(bmp.Width, bmp.Height)
            Dim pointSource As New Win32.Point(0, 0)
            ' The window's x is shifted left of the form's Left by half of SplashScreenAlpha's
            ' width plus 60, so a width of 400 gives Left - 260. The y stays at Top.
            Dim topPos As New Win32.Point(Left - SplashScreenAlpha.Width \ 2 - 60, Top)
            Dim blend As New Win32.BLENDFUNCTION()

            blend.BlendOp = Win32.AC_SRC_OVER
            blend.BlendFlags = 0
            ' This multiplies every pixel's alpha, so 128 shows the bitmap at about half of its
            ' own opacity.
            blend.SourceConstantAlpha = Opacity
            blend.AlphaFormat = Win32.AC_SRC_ALPHA
            Win32.UpdateLayeredWindow(Handle, screenDC, topPos, bitmapSize, memDc, pointSource, _
                0, blend, Win32.ULW_ALPHA)

        Catch ex As Exception

        Finally
            ' The bitmap is selected out again before DeleteObject, since GDI will not delete an
            ' object still selected into a device context. The memory DC is then deleted whether
            ' or not drawing succeeded.
            Win32.ReleaseDC(IntPtr.Zero, screenDC)
            If hBitmap <> IntPtr.Zero Then
                Win32.SelectObject(memDc, hOldBitmap)
                Win32.DeleteObject(hBitmap)
            End If
            Win32.DeleteDC(memDc)
        End Try
    End Sub

End Class
End Namespace
