' Prompts for a numeric access key. Accept stores it in fComms.PassWord, Cancel empties that
' value, and the title bar or title label can drag the borderless window. Translated captions are
' applied on load.
Namespace UniversalConfigTool
Public Class PWForm

    Private Sub Aceptar_Click(sender As Object, e As EventArgs) Handles Aceptar.Click

        ' IsNumeric accepts any text that VB can parse as a number, and the text is stored exactly
        ' as typed. On failure the form stays open for another try.
        If IsNumeric(PWText.Text) Then
            fComms.PassWord = PWText.Text
            Me.Close()
        Else
            MsgBox(fLang.Translate("Escriba un valor numérico válido", -1), MsgBoxStyle.Exclamation, CurrentDevice.ModelName)
        End If


    End Sub

    Private Sub Cancelar_Click(sender As Object, e As EventArgs) Handles Cancelar.Click

        ' Cancel stores an empty string, while BtnCerrar closes the form without touching
        ' PassWord.
        fComms.PassWord = ""
        Me.Close()

    End Sub

    Private Sub PWForm_Load(sender As Object, e As EventArgs) Handles Me.Load

        LoadText()
        Beep()

    End Sub

    Sub LoadText()

        Me.Text = fLang.Translate("Clave de acceso", -1)
        TituloVentana.Text = fLang.Translate("Clave de acceso", -1)
        Label1.Text = fLang.Translate("Introduzca la clave de acceso:", -1)
        Aceptar.Text = fLang.Translate("Aceptar", -1)
        Cancelar.Text = fLang.Translate("Cancelar", -1)

    End Sub

    Private Sub BtnCerrar_Click(sender As Object, e As EventArgs) Handles BtnCerrar.Click

        Me.Close()

    End Sub

    Private Sub BarraTituloVentana_MouseDown(sender As Object, e As MouseEventArgs) Handles BarraTituloVentana.MouseDown

        If e.Clicks = 1 Then
            If e.Button = System.Windows.Forms.MouseButtons.Left Then
                ' Releasing capture and passing a caption left-button-down to the default window
                ' procedure lets Windows drag the whole form. Only single left clicks do this.
                BarraTituloVentana.Capture = False
                Dim msg As Message = Message.Create(Handle, WM_NCLBUTTONDOWN, New IntPtr(HTCAPTION), IntPtr.Zero)
                DefWndProc(msg)
            End If
        End If

    End Sub

    Private Sub TituloVentana_MouseDown(sender As Object, e As MouseEventArgs) Handles TituloVentana.MouseDown

        If e.Clicks = 1 Then
            If e.Button = System.Windows.Forms.MouseButtons.Left Then
                ' Gives the title label the same drag behaviour as the bar.
                TituloVentana.Capture = False
                Dim msg As Message = Message.Create(Handle, WM_NCLBUTTONDOWN, New IntPtr(HTCAPTION), IntPtr.Zero)
                DefWndProc(msg)
            End If
        End If

    End Sub

    Private Sub PanelContenedorFormulario_Paint(sender As Object, e As PaintEventArgs) Handles PanelContenedorFormulario.Paint

    End Sub
End Class
End Namespace
