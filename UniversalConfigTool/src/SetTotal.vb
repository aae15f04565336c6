' Lets the user overwrite one device counter total, chosen by an index that SetIndex sets before
' the form is used. On load, captions are translated and a label shows whether the link is online,
' while a timer keeps showing the live counter for that index. Accepting a valid number starts a
' background worker that writes the total, rereads real-time data and reports status keys, which
' the progress handler translates on the UI thread. The title bar and caption label let the window
' be dragged.
Imports System.ComponentModel

Namespace UniversalConfigTool
Public Class SetTotal
    Private Total As Integer
    Private NewVal As Integer
    ''' <summary>
    ''' Selects the counter for both the display and the write, and stays 0 until SetIndex is
    ''' called.
    ''' </summary>
    Private Index As Int16

    Private Sub SetTotal_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Text = fLang.Translate("Introduzca el nuevo valor")
        TituloVentana.Text = fLang.Translate("Introduzca el nuevo valor")
        Icon = New Icon(PICON)
        OKButton.Text = fLang.Translate("Actualizar")
        CancelarButton.Text = fLang.Translate("Salir")

        LabelActual.Text = fLang.Translate("Valor actual:")
        LabelNuevo.Text = fLang.Translate("Nuevo valor:")

        If (fComms.OnLine) Then
            LabelEstado.Text = fLang.Translate("Preparado")
        Else
            LabelEstado.Text = fLang.Translate("Sin comunicación")
        End If
    End Sub

    Public Sub SetIndex(ByRef NewIndex As Int16)
        Index = NewIndex
    End Sub

    Private Sub CancelarButton_Click(sender As Object, e As EventArgs) Handles CancelarButton.Click
        Me.Close()
    End Sub

    Private Sub OKButton_Click(sender As Object, e As EventArgs) Handles OKButton.Click
        If Not CheckNum(TextNew.Text) Then
            MsgBox(fLang.Translate("Escriba un valor numérico válido"), MsgBoxStyle.OkOnly, CurrentDevice.ModelName)
            Exit Sub
        End If

        If fComms.OnLine Then
            ' Ignores clicks while a write is still running, since starting a busy worker throws.
            If BackgroundWorkerComms.IsBusy Then Exit Sub
            ' Val reads the leading numeric part of the text as a Double, which DoWork receives as
            ' e.Argument.
            BackgroundWorkerComms.RunWorkerAsync(Val(TextNew.Text))
        Else
            MsgBox(fLang.Translate("No hay comunicación con el dispositivo"), MsgBoxStyle.OkOnly, CurrentDevice.ModelName)
        End If

    End Sub
   
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' Shows the counter as held in the real-time table, which DoWork refreshes after each
        ' write.
        LabelPreValue.Text = RealTime.DIG_CNT(Index)
    End Sub

    Private Sub BackgroundWorkerComms_DoWork(sender As Object, e As ComponentModel.DoWorkEventArgs) Handles BackgroundWorkerComms.DoWork
        Dim worker As BackgroundWorker = CType(sender, BackgroundWorker)
        Dim Done As Boolean
        Dim NewValPacket As Double

        NewValPacket = CDbl(e.Argument)

        ' Status keys stay untranslated here, and ProgressChanged translates them on the UI
        ' thread.
        worker.ReportProgress(0, "Escribiendo...")
        Done = fComms.SetTotalCNT(Index, NewValPacket)
        fComms.ReadRealTime()
        
        If Done Then
            worker.ReportProgress(0, "Ok")
        Else
            worker.ReportProgress(0, "Error!")
        End If

    End Sub

    Private Sub BackgroundWorkerComms_ProgressChanged(sender As Object, e As ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorkerComms.ProgressChanged
        If e.UserState <> "" Then
            LabelEstado.Text = fLang.Translate(e.UserState)
        End If

    End Sub

    Private Sub BtnCerrar_Click(sender As Object, e As EventArgs) Handles BtnCerrar.Click
        Me.Close()
    End Sub

    Private Sub BarraTituloVentana_MouseDown(sender As Object, e As MouseEventArgs) Handles BarraTituloVentana.MouseDown
        If e.Clicks = 1 AndAlso e.Button = MouseButtons.Left Then
            ' Releasing capture and sending a caption-area button-down lets Windows drag the form
            ' as if its title bar were grabbed.
            BarraTituloVentana.Capture = False
            Dim msg As Message = Message.Create(Me.Handle, WM_NCLBUTTONDOWN, New IntPtr(HTCAPTION), IntPtr.Zero)
            Me.DefWndProc(msg)
        End If
    End Sub
    Private Sub TituloVentana_MouseDown(sender As Object, e As MouseEventArgs) Handles TituloVentana.MouseDown
        If e.Clicks = 1 AndAlso e.Button = MouseButtons.Left Then
            TituloVentana.Capture = False
            Dim msg As Message = Message.Create(Me.Handle, WM_NCLBUTTONDOWN, New IntPtr(HTCAPTION), IntPtr.Zero)
            Me.DefWndProc(msg)
        End If
    End Sub


End Class
End Namespace
