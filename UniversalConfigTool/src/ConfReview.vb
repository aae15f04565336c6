' Dialog that lists configuration problems found before writing to the device and lets the user
' continue or cancel. Callers reset it with Clear, add one line per problem with Anadir, and read
' Counter to learn how many were added. Cancel only hides the form so it can be reused, while the
' close button closes it.
Namespace UniversalConfigTool
Public Class ConfReview
    Dim AlertCounter As Int16

    Private Sub Alertas_Load(sender As Object, e As EventArgs) Handles Me.Load

        Me.Icon = New Icon(PICON)

        Text = fLang.Translate("Revisión de la configuración")
        TituloVentana.Text = fLang.Translate("Revisión de la configuración")
        T1.Text = fLang.Translate("Se encontraron estos problemas en su configuración. Si continúa, las configuraciones en conflicto no se escribirán en el dispositivo. ¿Desea continuar o cancelar?")
        ButtonContinue.Text = fLang.Translate("Continuar")
        CommandClose.Text = fLang.Translate("Cancelar")

    End Sub

    Sub Anadir(ByRef Texto As String)
        TextWin.Text = TextWin.Text & Texto & vbCrLf
        AlertCounter += 1

    End Sub
    Sub Clear()
        TextWin.Text = ""
        AlertCounter = 0
    End Sub

    Private Sub CommandClose_Click(sender As Object, e As EventArgs) Handles CommandClose.Click
        Me.Hide()
    End Sub

    Function Counter() As Int16
        Counter = AlertCounter
    End Function

    Private Sub BtnCerrar_Click(sender As Object, e As EventArgs) Handles BtnCerrar.Click
        Me.Close()
    End Sub

    Private Sub BarraTituloVentana_MouseDown(sender As Object, e As MouseEventArgs) Handles BarraTituloVentana.MouseDown
        'Verificar tipo de click
        If e.Clicks = 1 Then
            'Click Izquierdo
            If e.Button = MouseButtons.Left Then
                ' Releasing mouse capture and handing Windows a non-client left-button-down on
                ' HTCAPTION makes the system start a normal window drag, so the borderless window
                ' moves with its title bar. Only a single left click starts it.
                BarraTituloVentana.Capture = False
                Dim objMensaje As Message = Message.Create(Me.Handle, WM_NCLBUTTONDOWN, New IntPtr(HTCAPTION), IntPtr.Zero)
                MyBase.DefWndProc(objMensaje)
            End If
        End If
    End Sub

    Private Sub TituloVentana_MouseDown(sender As Object, e As MouseEventArgs) Handles TituloVentana.MouseDown
        'Verificar tipo de click
        If e.Clicks = 1 Then
            'Click Izquierdo
            If e.Button = MouseButtons.Left Then
                ' Same drag handling for the title label, which would otherwise take the click
                ' itself.
                TituloVentana.Capture = False
                Dim objMensaje As Message = Message.Create(Me.Handle, WM_NCLBUTTONDOWN, New IntPtr(HTCAPTION), IntPtr.Zero)
                MyBase.DefWndProc(objMensaje)
            End If
        End If
    End Sub
End Class
End Namespace
