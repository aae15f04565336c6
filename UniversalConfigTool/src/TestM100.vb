' Runs a production quality check on a connected device from this form. Command1 starts a
' background worker that takes the shared comms lock and sends serial commands to the device. It
' checks the supply voltage, digital inputs, analog channels, a MODBUS reply and the GSM status
' against fixed ranges, then writes a serial number if the device has none. ReadTest refreshes the
' shared Diag record after each step, and results reach the UI through ReportProgress (0 sets the
' status label, 1 shows an error box). A timer runs only while the form is active and refreshes
' the station ID, online state, voltage and serial.
Imports System.ComponentModel

Namespace UniversalConfigTool
Public Class TestM100
    Const Ratio As Single = 1

    Private Names As Boolean
    Private WrOut As Boolean
    Private OutLatch As Short

    Private Diag As New TPDiag

    ''' <summary>
    ''' Holds one parsed diagnostics reply. All fields start at zero, so a new instance is the state
    ''' used when no valid reply arrives.
    ''' </summary>
    Private Class TPDiag
        Public DIN As Short
        Public DOUT As Short
        Public ADC0 As Single
        Public ADC1 As Single
        Public ADC2 As Single
        Public ADC3 As Single
        Public Flag As Short
        Public Vin As Single
        Public GSMStatus As Short
        Public RSSI As Short
    End Class

    ''' <summary>
    ''' Polling happens only while the form has focus, so display updates pause when another window
    ''' is active.
    ''' </summary>
    Private Sub Test_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        Timer1.Enabled = True
    End Sub

    Private Sub Test_Deactivate(sender As Object, e As EventArgs) Handles Me.Deactivate
        Timer1.Enabled = False
    End Sub

    Private Sub Command2_Click(sender As Object, e As EventArgs) Handles Command2.Click
        fGeneral.StartStopComRequest()
    End Sub

    Private Sub Command1_Click(sender As Object, e As EventArgs) Handles Command1.Click
        ' A worker that is still running would throw if restarted, so a second click during a run
        ' is ignored.
        If BackgroundWorkerComms.IsBusy Then Return
        BackgroundWorkerComms.RunWorkerAsync()
    End Sub

    Private Sub ReadTest()
        fComms.TxSer("#F4", 1000)
        ' On any other reply Diag is cleared to zero values.
        If Mid(fComms.RxBuf, 1, 3) = "#0B" Then
            ' Reply fields 2 to 11 map in order onto Diag. Val returns 0 for text that is not
            ' numeric, and values assigned to Short fields are rounded.
            Diag.DIN = Val(fComms.GetField(2, ""))
            Diag.DOUT = Val(fComms.GetField(3, ""))
            Diag.ADC0 = Val(fComms.GetField(4, "")) * 1
            Diag.ADC1 = Val(fComms.GetField(5, "")) * 1
            Diag.ADC2 = Val(fComms.GetField(6, "")) * 1
            Diag.ADC3 = Val(fComms.GetField(7, "")) * 1
            Diag.Flag = Val(fComms.GetField(8, ""))
            Diag.Vin = Val(fComms.GetField(9, ""))
            Diag.GSMStatus = Val(fComms.GetField(10, ""))
            Diag.RSSI = Val(fComms.GetField(11, ""))
        Else
            Diag = New TPDiag
        End If
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' GetSetting returns the default 0 when no station ID has been stored yet.
        LabelStatID.Text = "STATION ID: " & GetSetting("TestHermes", "STATION_ID", "STATION_ID", 0)
        If (fComms.OnLine = True) Then
            Command1.Enabled = True
            ' Commas become dots so the voltage shows a dot in any culture, for example "12,1"
            ' becomes "12.1".
            DigitVin.Text = CStr(CurrentDevice.VBat).Replace(",", ".")
            DigitSerial.Text = CurrentDevice.Serial
        Else
            Command1.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Failures set NumError instead of stopping the run, so every check runs and the final verdict
    ''' reflects any failure. UI controls are touched only through Me.Invoke because this runs off
    ''' the UI thread.
    ''' </summary>
    Private Sub BackgroundWorkerComms_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorkerComms.DoWork
        Dim worker As BackgroundWorker = CType(sender, BackgroundWorker)
        Dim ErrorLog As New System.Text.StringBuilder
        Dim NumError As Boolean
        Dim Ns As Integer
        Dim StationID As Integer
        Dim Serial As String = ""
        Dim GsmStartTime As Short


        worker.ReportProgress(0, "Iniciando...")
        GenerateStickerFileForDevice(True, "MICROCOM", "")

        ' Old firmware is reported but the test still continues.
        If (CurrentDevice.FW_Ver < 710) Then
            worker.ReportProgress(1, "Error, la version de firmware debe ser 7.10 o superior.")
            NumError = True
        End If
        ' The lock stays held through the whole command sequence so other comms users cannot
        ' interleave. The Finally block releases it even if a command throws.
        fComms.CommsSem.WaitOne()
        Try
        fComms.TxSer("#651", 5000)
        fComms.TxSer("#41OUT0=0", 1000)
        ' The hardware checks run only when the reply starts with "#BE1". Otherwise the run goes
        ' straight to the error-log check.
        If (Mid(fComms.RxBuf, 1, 4) = "#BE1") Then
            ReadTest()
            ' The accepted range is 11.4 to 12.2 inclusive, so 11.39 fails and 12.2 passes.
            If (CurrentDevice.VBat < 11.4 Or (CurrentDevice.VBat > 12.2)) Then
                worker.ReportProgress(1, "Error en lectura de tension de alimentacion, se esperaba 12, lectura=" & CurrentDevice.VBat)
                NumError = True
            End If
            worker.ReportProgress(0, "Comprobando E/S...")
            ' After each output change the code waits 3000 before reading. It expects DIN to read
            ' 2 with the output at 1, and 1 after it returns to 0.
            fComms.TxSer("#41OUT0=1", 1000)
            fComms.Delay(3000)
            ReadTest()
            If (Diag.DIN <> 2) Then
                worker.ReportProgress(1, "Error en lectura entradas digitales, se esperaba 2, lectura=" & Diag.DIN)
                NumError = True
            End If
            fComms.TxSer("#41OUT0=0", 1000)
            fComms.Delay(3000)
            ReadTest()
            If (Diag.DIN <> 1) Then
                worker.ReportProgress(1, "Error en lectura entradas digitales, se esperaba 1, lectura=" & Diag.DIN)
                NumError = True
            End If

            ' The window is ±5 around the expected value: 261 to 271 and 377 to 387. Firmware
            ' below 651 expects these values on the swapped channels.
            If (CurrentDevice.FW_Ver >= 651) Then
                If (Diag.ADC0 > 271) Or (Diag.ADC0 < 261) Then
                    worker.ReportProgress(1, "Error A0 se esperaba 266, lectura=" & Diag.ADC0)
                    NumError = True
                End If
                If (Diag.ADC1 > 387) Or (Diag.ADC1 < 377) Then
                    worker.ReportProgress(1, "Error A1 se esperaba 382, lectura=" & Diag.ADC1)
                    NumError = True
                End If
            Else
                If (Diag.ADC1 > 271) Or (Diag.ADC1 < 261) Then
                    worker.ReportProgress(1, "Error A1 se esperaba 266, lectura=" & Diag.ADC1)
                    NumError = True
                End If
                If (Diag.ADC0 > 387) Or (Diag.ADC0 < 377) Then
                    worker.ReportProgress(1, "Error A0 se esperaba 382, lectura=" & Diag.ADC0)
                    NumError = True
                End If
            End If

            worker.ReportProgress(0, "Comprobando MODBUS...")
            fComms.TxSer("#F7115200009C41", 10000)
            ' The first 8 characters must match exactly, so a shorter reply also fails.
            If Mid(fComms.RxBuf, 1, 8) <> "#0800258" Then
                worker.ReportProgress(1, "Error MODBUS se esperaba 258, lectura=" & Mid(fComms.RxBuf, 1, 8))
                NumError = True
            End If

            worker.ReportProgress(0, "Comprobando GSM...")
            ' The status is polled up to 11 times, 3000 apart. The loop exits on any nonzero
            ' status, error codes included, so it keeps waiting only while the status is 0.
            For GsmStartTime = 0 To 10
                fComms.Delay(3000)
                ReadTest()
                If Diag.GSMStatus Then Exit For
            Next
            Select Case Diag.GSMStatus
                Case 0
                    worker.ReportProgress(1, "Error, GSM inicializando")
                    NumError = True
                Case 1 ' Ok
                Case 2
                    worker.ReportProgress(1, "Error, PIN bloqueado")
                    NumError = True
                Case 3
                    worker.ReportProgress(1, "Error, PUK bloqueado")
                    NumError = True
                Case 4
                    worker.ReportProgress(1, "Error, GSM no registrado")
                    NumError = True
                Case 5
                    worker.ReportProgress(1, "Error, GSM no presente")
                    NumError = True
                Case 6
                    worker.ReportProgress(1, "Error, GSM SIM no presente")
                    NumError = True
                Case 7
                    worker.ReportProgress(1, "Error, GSM SIM invalida")
                    NumError = True
                Case 8
                    worker.ReportProgress(1, "Error, GSM PIN no valido")
                    NumError = True
                Case Else
                    worker.ReportProgress(1, "Error, estado GSM inesperado")
                    NumError = True
            End Select
            ' An RSSI outside the bar's range would throw when assigned to Value, so it is shown
            ' as the minimum instead.
            Me.Invoke(New MethodInvoker(Sub() ProgressBar1.Value = If(CurrentDevice.RSSI >= ProgressBar1.Minimum And CurrentDevice.RSSI <= ProgressBar1.Maximum, CurrentDevice.RSSI, ProgressBar1.Minimum)))

        End If
        Finally
        fComms.CommsSem.ReleaseMutex()
        End Try

        ' Each non-empty line of the returned log, split on LF, counts as one reported error.
        ErrorLog = TestErrorLogCheck()
        Dim Lin() As String = ErrorLog.ToString.Split(vbLf)
        Dim NLin As Integer = Lin.Length
        For i As Short = 0 To NLin - 1
            If Lin(i) <> "" Then
                worker.ReportProgress(1, Lin(i))
                NumError = True
            End If
        Next

        fComms.CommsSem.WaitOne()
        ' The serial is written only when the device reports "0".
        If (CurrentDevice.Serial = "0") Then ' Solo escribirlo si no tiene serial
            worker.ReportProgress(0, "Escribiendo numero de serie")

            StationID = Val(GetSetting("TestHermes", "STATION_ID", "STATION_ID", 0))
            ' The station ID must be 1 to 99 so it fits the two-digit field of the serial.
            If (StationID > 0 And StationID < 100) Then
                Ns = Val(GetSetting("TestHermes", "NS", "NS", 0)) 'Read number of serial from system registry
                ' The counter wraps from 9999 to 0. It is saved before the write, so a failed
                ' write still uses up a number.
                Ns = (Ns + 1) Mod 10000 'Increment number of serial
                SaveSetting("TestHermes", "NS", "NS", Ns) 'Save it on system registry
                ' The serial is year-month (4 digits), then station (2), then counter (4). For
                ' example, station 7 with counter 42 ends in "070042".
                Serial = Val(Now.ToString("yyMM") + StationID.ToString("00") + Ns.ToString("0000")) 'Generate the serial number
                fComms.TxSer("#F6" & Serial, 1000)
            Else
                worker.ReportProgress(1, "Error, este ordenador no esta autorizado para escribir numeros de serie.")
                NumError = True
            End If
        End If
        fComms.CommsSem.ReleaseMutex()
        ' Runs after the lock is released and refreshes CurrentDevice, so the display shows the
        ' newly written serial.
        fComms.ReadInfo()
        Me.Invoke(New MethodInvoker(Sub() DigitSerial.Text = CurrentDevice.Serial))

        If NumError Then
            worker.ReportProgress(0, "Control de calidad NO SUPERADO")
        Else
            worker.ReportProgress(0, "Control de calidad superado con exito")
            ' The second sticker-file call, with False, happens only when no error was flagged.
            GenerateStickerFileForDevice(False, "MICROCOM", "")
        End If

        ' The run ends with the same call that Command2 makes.
        fGeneral.StartStopComRequest()
    End Sub

    Private Sub BackgroundWorkerComms_ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorkerComms.ProgressChanged
        ' Positive progress values carry error text and open a modal box for each error. Zero
        ' carries a status message for the label.
        If e.ProgressPercentage > 0 Then
            MsgBox(e.UserState)
        Else
            LabelTest.Text = CType(e.UserState, String)
        End If
    End Sub
End Class
End Namespace
