' A terminal window that lets the user send trace toggles, raw frames and commands over a shared
' serial link, and shows the text that comes back. Button and checkbox handlers only set request
' flags; TimerComms_Tick reads those flags, sends the matching strings through fComms and appends
' received text to TextWin. The link is shared through fComms.CommsSem: the tick takes it while
' the form is active and online, and gives it up when the form is deactivated or the link goes
' offline. LoadText sets the captions through fLang on load and on every activation change.
Namespace UniversalConfigTool
Public Class Terminal
    ''' <summary>
    ''' Active follows whether this form is the active window; OwnComs records whether this form
    ''' currently holds fComms.CommsSem.
    ''' </summary>
    Dim Active As Boolean = False
    Dim OwnComs As Boolean = False
    ''' <summary>
    ''' Request flags are set by the UI handlers and cleared by the tick once it acts on them, so
    ''' several clicks between two ticks give a single send.
    ''' </summary>
    Dim SendEnableTraces As Boolean
    Dim SendDisableTraces As Boolean
    Dim SendFrame As Boolean
    Dim SendCommand As Boolean
    Dim SendFCommand As Boolean
    Dim TraceText As String

    ''' <summary>
    ''' Holds the text sent after "#01" when SendFCommand is set; the Zenrilin and clock-sync
    ''' buttons write it.
    ''' </summary>
    Dim FCommand As String

    Private Sub Terminal_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadText()
    End Sub

    Public Sub LoadText()
        Me.BorrarBut.Text = fLang.Translate("Borrar", -1)
        Me.EnviarBut.Text = fLang.Translate("Enviar comando", -1)
        Me.EnviarFrame.Text = fLang.Translate("Enviar", -1)
        Me.SaveBut.Text = fLang.Translate("Salvar", -1)
        Me.TramaBut.Text = fLang.Translate("Enviar trama", -1)
        Me.CheckTrace.Text = fLang.Translate("Habilitar trazas", -1)

        Me.ButtonZenrilin.Text = fLang.Translate("Conectar a Zenrilin", -1)
        Me.ButtonSync.Text = fLang.Translate("Sincronizar reloj", -1)
    End Sub

    Private Sub Terminal_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        LoadText()
        Active = True

    End Sub
    Private Sub Terminal_Deactivated(sender As Object, e As EventArgs) Handles Me.Deactivate
        LoadText()
        Active = False
    End Sub

    Private Sub EnviarBut_Click(sender As Object, e As EventArgs) Handles EnviarBut.Click
        SendCommand = True
    End Sub

    Private Sub SaveBut_Click(sender As Object, e As EventArgs) Handles SaveBut.Click
        ' Any failure ends the save with a message.
        On Error GoTo Finish

        CurrentFile = FreeFile()
        OpenFileDialog1.Filter = fLang.Translate("Text file (*.txt)|*.txt|Todos los ficheros (*.*)|*.*", -1)
        SaveFileDialog1.Filter = fLang.Translate("Text file (*.txt)|*.txt|Todos los ficheros (*.*)|*.*", -1)
        OpenFileDialog1.FilterIndex = 1
        SaveFileDialog1.FilterIndex = 1
        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            OpenFileDialog1.FileName = SaveFileDialog1.FileName
            CurrentFileName = OpenFileDialog1.FileName
            ' Writes the whole terminal contents as plain text to the chosen file.
            TextWin.SaveFile(CurrentFileName, RichTextBoxStreamType.PlainText)
        End If
        Exit Sub
Finish:
        MsgBox(Err.Description, MsgBoxStyle.Exclamation)
    End Sub

    Private Sub CheckTrace_MouseClick(sender As Object, e As MouseEventArgs) Handles CheckTrace.MouseClick
        ' The request depends on the check state read at the moment of the click: checked queues
        ' "#041", unchecked queues "#040".
        If CheckTrace.CheckState = CheckState.Checked Then
            SendEnableTraces = True
        Else
            SendDisableTraces = True
        End If

    End Sub

    Private Sub TramaBut_Click(sender As Object, e As EventArgs) Handles TramaBut.Click
        SendFrame = True
    End Sub

    Private Sub BorrarBut_Click(sender As Object, e As EventArgs) Handles BorrarBut.Click
        TextWin.Text = ""
    End Sub

    Private Sub ButtonZenrilin_Click(sender As Object, e As EventArgs) Handles ButtonZenrilin.Click
        FCommand = "TCPCONNECT"
        SendFCommand = True
    End Sub

    Private Sub ButtonSync_Click(sender As Object, e As EventArgs) Handles ButtonSync.Click
        FCommand = "SNTPSYNC"
        SendFCommand = True
    End Sub

    Private Sub TimerComms_Tick(sender As Object, e As EventArgs) Handles TimerComms.Tick
        Dim RxString As String
        ' Stops the timer while this tick runs; it is turned back on at the end, including after a
        ' WaitOne that blocked.
        TimerComms.Enabled = False
        If fComms.OnLine Then
            ' Queued requests are sent, and received data is read, only while this form holds the
            ' semaphore.
            If OwnComs Then
                If SendEnableTraces Then
                    SendEnableTraces = False
                    Call fComms.TxSer("#041", 0)
                End If
                If SendDisableTraces Then
                    SendDisableTraces = False
                    Call fComms.TxSer("#040", 0)
                End If
                If SendFrame Then
                    SendFrame = False
                    If TextTrama.Text <> "" Then
                        Call fComms.TxSer(TextTrama.Text, 0)
                    End If
                End If
                If SendCommand Then
                    SendCommand = False
                    If TextComando.Text <> "" Then
                        Call fComms.TxSer("#01" + TextComando.Text, 0)
                    End If
                End If
                If SendFCommand Then
                    SendFCommand = False
                    Call fComms.TxSer("#01" + FCommand, 0)
                End If

                ' Whatever has arrived since the last tick is appended to the window as is.
                RxString = fComms.GetAllDataOnSerialCom(1)

                If RxString <> "" Then
                    TextWin.AppendText(RxString)
                End If
                ' When the form loses focus, it sends "#040" and then releases the semaphore.
                ' Clearing OwnComs sends the next tick into the acquire branch.
                If Active = False Then
                    Call fComms.TxSer("#040", 0)
                    Call fComms.CommsSem.ReleaseMutex()
                    OwnComs = False
                End If

            Else
                If Active Then
                    ' WaitOne blocks this thread until the semaphore is free, so the form waits
                    ' here while another holder keeps the link.
                    Call fComms.CommsSem.WaitOne()
                    OwnComs = True

                    'When open a new terminal, the last trace status is enabled
                    If CheckTrace.CheckState = CheckState.Checked Then
                        Call fComms.TxSer("#041", 0)
                    End If

                End If
            End If
        Else
            ' When the link is offline, nothing is sent; a semaphore that is still held is
            ' released so that other users are not locked out.
            If OwnComs Then
                Call fComms.CommsSem.ReleaseMutex()
                OwnComs = False
            End If
        End If
        TimerComms.Enabled = True
    End Sub

End Class
End Namespace
