' Lets the user write a new numeric password to the connected device. OKButton_Click checks the
' text and hands it to BackgroundWorkerComms, whose DoWork calls fComms.SetPassword off the UI
' thread. DoWork sends its status strings through ReportProgress, and ProgressChanged translates
' them into LabelEstado on the UI thread. The title bar and title label pass left-button presses
' to the window as caption clicks, so the form can be dragged.
Imports System.ComponentModel

Namespace UniversalConfigTool
Public Class SetPass

    Private Total As Integer
    Private NewVal As Integer
    Private Index As Int16

    Private Sub SetTotal_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Text = fLang.Translate("Nueva contraseña")
        TituloVentana.Text = fLang.Translate("Nueva contraseña")
        Me.Icon = New Icon(PICON)
        OKButton.Text = fLang.Translate("Actualizar")
        CancelarButton.Text = fLang.Translate("Salir")

        ' The starting status only reflects fComms.OnLine at load time; OKButton_Click checks it
        ' again before each write.
        If fComms.OnLine Then
            LabelEstado.Text = fLang.Translate("Preparado")
        Else
            LabelEstado.Text = fLang.Translate("Sin comunicación")
        End If

    End Sub

    Private Sub CancelarButton_Click(sender As Object, e As EventArgs) Handles CancelarButton.Click
        Close()
    End Sub

    Private Sub OKButton_Click(sender As Object, e As EventArgs) Handles OKButton.Click

        Dim ValNum As String
        ValNum = TextNew.Text

        If Not CheckNum(ValNum) Then
            MsgBox(fLang.Translate("Escriba un valor numérico válido"), , CurrentDevice.ModelName)
            Exit Sub
        End If

        ' Ignoring clicks while a write is running stops RunWorkerAsync from throwing
        ' InvalidOperationException on a busy worker.
        If BackgroundWorkerComms.IsBusy Then Exit Sub

        If fComms.OnLine Then
            BackgroundWorkerComms.RunWorkerAsync(ValNum)
        Else
            MsgBox(fLang.Translate("No hay comunicación con el dispositivo"), , CurrentDevice.ModelName)
        End If

    End Sub

    Private Sub BackgroundWorkerComms_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorkerComms.DoWork

        Dim worker As BackgroundWorker
        worker = DirectCast(sender, BackgroundWorker)

        ' Progress is always 0 and the status text travels in UserState. ReportProgress needs
        ' WorkerReportsProgress enabled on the component.
        worker.ReportProgress(0, "Escribiendo...")

        If fComms.SetPassword(CStr(e.Argument)) Then
            worker.ReportProgress(0, "Ok")
        Else
            worker.ReportProgress(0, "Error!")
        End If

    End Sub

    ''' <summary>
    ''' This handler runs on the UI thread, so it can update LabelEstado, and the raw strings from
    ''' DoWork are translated here.
    ''' </summary>
    Private Sub BackgroundWorkerComms_ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorkerComms.ProgressChanged

        If e.UserState <> "" Then
            LabelEstado.Text = fLang.Translate(e.UserState)
        End If

    End Sub

    Private Sub BtnCerrar_Click(sender As Object, e As EventArgs) Handles BtnCerrar.Click
        Close()
    End Sub

    Private Sub BarraTituloVentana_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles BarraTituloVentana.MouseDown

        If e.Clicks = 1 AndAlso e.Button = Windows.Forms.MouseButtons.Left Then
            ' Releasing mouse capture lets the built WM_NCLBUTTONDOWN with HTCAPTION start the
            ' system's window-move loop, as if the caption had been pressed.
            BarraTituloVentana.Capture = False
            Dim m As Message
            m = Message.Create(Handle, WM_NCLBUTTONDOWN, CType(HTCAPTION, System.IntPtr), System.IntPtr.Zero)
            DefWndProc(m)
        End If

    End Sub

    ''' <summary>
    ''' The title text gets the same drag handling as the title bar, so pressing on it also moves
    ''' the form.
    ''' </summary>
    Private Sub TituloVentana_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TituloVentana.MouseDown

        If e.Clicks = 1 AndAlso e.Button = Windows.Forms.MouseButtons.Left Then
            TituloVentana.Capture = False
            Dim m As Message
            m = Message.Create(Handle, WM_NCLBUTTONDOWN, CType(HTCAPTION, System.IntPtr), System.IntPtr.Zero)
            DefWndProc(m)
        End If

    End Sub
End Class
End Namespace
