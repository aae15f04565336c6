' Lets the user send a numeric PIN to the connected device so that it stops asking for the SIM
' PIN, then closes. On load, the form's texts are set through fLang.Translate and its icon from
' PICON. The OK click validates the entry with CheckNum, stores it in PIN and, only while fComms
' reports online, starts the background worker. The worker sends the command off the UI thread,
' and its completion closes the form. Left single-clicks on the title bar or title label are
' passed on as caption clicks, so the window can be dragged by them.
Imports System.ComponentModel


Namespace UniversalConfigTool
Public Class PinUnlock
    ''' <summary>
    ''' Set on the UI thread before RunWorkerAsync and read by DoWork on the worker thread, so it
    ''' must be assigned before the worker starts.
    ''' </summary>
    Dim PIN As String

    Private Sub SetTotal_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Text = fLang.Translate("Deshabilitar solicitud código PIN")
        TituloVentana.Text = fLang.Translate("Deshabilitar solicitud código PIN")

        LabelInfo.Text = fLang.Translate("El desbloqueo de la tarjeta SIM puede tardar hasta dos minutos.")
        Me.Icon = New Icon(PICON)

        OKButton.Text = fLang.Translate("Desbloquear")
        CancelarButton.Text = fLang.Translate("Salir")

    End Sub

    Private Sub CancelarButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelarButton.Click
        Me.Close()

    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        If CheckNum(TextPin.Text) = False Then
            MsgBox(fLang.Translate("Escriba un valor numérico válido"), , CurrentDevice.ModelName)
            Exit Sub
        End If
        PIN = TextPin.Text
        If fComms.OnLine Then
            ' RunWorkerAsync throws while the worker is running, so a repeated click during a send
            ' is ignored.
            If BackgroundWorkerComms.IsBusy Then Exit Sub
            BackgroundWorkerComms.RunWorkerAsync()
        Else
            MsgBox(fLang.Translate("No hay comunicación con el dispositivo"), , CurrentDevice.ModelName)
        End If

    End Sub

    Private Sub BackgroundWorkerComms_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorkerComms.DoWork
        Dim worker As BackgroundWorker = DirectCast(sender, BackgroundWorker)
        ' For an entry of 1234 this sends "PIN=1234".
        fComms.SendCommand("PIN=" & PIN)
    End Sub

    Private Sub BackgroundWorkerComms_ProgressChanged(ByVal sender As System.Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorkerComms.ProgressChanged

    End Sub

    Private Sub BackgroundWorkerComms_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorkerComms.RunWorkerCompleted
        ' Runs after DoWork ends, even if SendCommand threw, since e.Error is not checked.
        Close()
    End Sub

    Private Sub BtnCerrar_Click(sender As Object, e As EventArgs) Handles BtnCerrar.Click
        Me.Close()
    End Sub

    Private Sub BarraTituloVentana_MouseDown(sender As Object, e As MouseEventArgs) Handles BarraTituloVentana.MouseDown
        If e.Clicks = 1 AndAlso e.Button = Windows.Forms.MouseButtons.Left Then
            ' Releasing the mouse capture lets the synthesized caption click start a native window
            ' drag.
            Me.BarraTituloVentana.Capture = False
            Dim m As System.Windows.Forms.Message = System.Windows.Forms.Message.Create(Me.Handle, WM_NCLBUTTONDOWN, New IntPtr(HTCAPTION), IntPtr.Zero)
            Me.DefWndProc(m)
        End If
    End Sub

    Private Sub TituloVentana_MouseDown(sender As Object, e As MouseEventArgs) Handles TituloVentana.MouseDown
        If e.Clicks = 1 AndAlso e.Button = Windows.Forms.MouseButtons.Left Then
            Me.TituloVentana.Capture = False
            Dim m As System.Windows.Forms.Message = System.Windows.Forms.Message.Create(Me.Handle, WM_NCLBUTTONDOWN, New IntPtr(HTCAPTION), IntPtr.Zero)
            Me.DefWndProc(m)
        End If
    End Sub

End Class
End Namespace
