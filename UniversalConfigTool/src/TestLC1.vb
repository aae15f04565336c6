' Runs a production quality-control test on a connected device and shows its progress on the form.
' While the form is active, a timer refreshes the station ID, the device's supply voltage and its
' serial number. Command1 is enabled only while the link is online. Clicking it starts a
' background worker that holds fComms.CommsSem while it drives the outputs, reads diagnostics
' through ReadTest into the shared Diag object and range-checks them. The worker then adds lines
' from the error log, writes a serial number if the device has none, and reports each result
' through ProgressChanged.
Namespace UniversalConfigTool
Public Class TestLC1
    ''' <summary>
    ''' Holds one parsed "#F4" diagnostic reply. Each field is filled through Val, so a field that
    ''' isn't numeric becomes 0.
    ''' </summary>
    Private Class TPDiag
        Public DIN As Short   'Input digital state
        Public DOUT As Short  'Output digital state
        Public ADC0 As Single
        Public ADC1 As Single
        Public ADC2 As Single
        Public ADC3 As Single
        Public Flag As Short
        Public Vin As Single
        Public GSMStatus As Short
        Public RSSI As Short
    End Class
    Private Const Ratio As Single = 0.0024475
    Private Names As Boolean
    Private WrOut As Boolean
    Private OutLatch As Short
    ''' <summary>
    ''' Every check in DoWork reads the values left here by the most recent ReadTest call.
    ''' </summary>
    Private Diag As New TPDiag

    ''' <summary>
    ''' The timer runs only while this form is active, so the status refresh stops when another
    ''' window takes focus.
    ''' </summary>
    Private Sub Test_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        Timer1.Enabled = True
    End Sub

    Private Sub Test_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Deactivate
        Timer1.Enabled = False
    End Sub

    Private Sub Command2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command2.Click
        fGeneral.StartStopComRequest()
    End Sub

    ''' <summary>
    ''' RunWorkerAsync throws if the worker is already running, so a second click during a test is
    ''' ignored.
    ''' </summary>
    Private Sub Command1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command1.Click
        If BackgroundWorkerComms.IsBusy Then Exit Sub
        BackgroundWorkerComms.RunWorkerAsync()
    End Sub

    Private Sub ReadTest()
        fComms.TxSer("#F4", 1000)
        ' Diag is updated only when the reply starts with "#0B". Otherwise it is cleared to zero
        ' values. Fields 2 to 11 map to the TPDiag members in declaration order.
        If Mid$(fComms.RxBuf, 1, 3) = "#0B" Then
            Diag.DIN = Val(fComms.GetField(2, ""))
            Diag.DOUT = Val(fComms.GetField(3, ""))
            Diag.ADC0 = Val(fComms.GetField(4, ""))
            Diag.ADC1 = Val(fComms.GetField(5, ""))
            Diag.ADC2 = Val(fComms.GetField(6, ""))
            Diag.ADC3 = Val(fComms.GetField(7, ""))
            Diag.Flag = Val(fComms.GetField(8, ""))
            Diag.Vin = Val(fComms.GetField(9, ""))
            Diag.GSMStatus = Val(fComms.GetField(10, ""))
            Diag.RSSI = Val(fComms.GetField(11, ""))
        Else
            ' The fresh instance has all fields at zero, so a failed read also fails the checks
            ' that follow. For example, Vin 0 is below 11.8, DIN 0 is not an expected value, and
            ' GSMStatus 0 keeps the GSM loop polling.
            Diag = New TPDiag
        End If
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The station ID is read from the per-user settings store and shows as 0 when it has never
        ' been set.
        LabelStatID.Text = "STATION ID: " & GetSetting("TestHermes", "STATION_ID", "STATION_ID", 0)
        If fComms.OnLine Then
            Command1.Enabled = True
            ' CStr uses the current culture, so a decimal comma is shown as a point, e.g. "12,05"
            ' becomes "12.05".
            DigitVin.Text = CStr(CurrentDevice.VBat).Replace(",", ".")
            DigitSerial.Text = CurrentDevice.Serial
        Else
            Command1.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Runs on the worker thread, so it reaches the UI only through ReportProgress or Me.Invoke.
    ''' ErrorString collects failures without stopping the run, so one run reports every failed
    ''' check.
    ''' </summary>
    Private Sub BackgroundWorkerComms_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorkerComms.DoWork
        Dim backgroundWorker As System.ComponentModel.BackgroundWorker = CType(sender, System.ComponentModel.BackgroundWorker)
        Dim ErrorString As Boolean = False
        Dim ErrorLogRaw As New System.Text.StringBuilder
        Dim TotalLines As Integer
        Dim ErrorLog() As String
        Dim N0 As Integer
        Dim i As Short
        Dim ns As String = ""

        'Fabrication QC start
        backgroundWorker.ReportProgress(0, "Iniciando...")

        ' The sticker file is generated here with True at the start, and again with False and a
        ' product text only when the test passes.
        GenerateStickerFileForDevice(True, "RALTEFEN", "")

        ' The firmware check only flags an error and does not stop the test.
        If CurrentDevice.FW_Ver < 710 Then
            backgroundWorker.ReportProgress(1, "Error, la version de firmware debe ser 7.10 o superior.")
            ErrorString = True
        End If
        ' WaitOne paired with ReleaseMutex means CommsSem is a Mutex, which must be released on
        ' the thread that acquired it. Finally releases it even if a command throws part way
        ' through.
        fComms.CommsSem.WaitOne()
        Try
        fComms.Delay(2000)
        fComms.TxSer("#651", 5000)
        fComms.TxSer("#41ONEWCONF0=,UNIT=,ONEWADD=000.000.000.000.000.000.000.000,1WTEMP", 1000)
        fComms.TxSer("#41OUT0=0;OUT1=0;OUT2=0;OUT3=0;OUT4=0;OUT5=0", 1000)

        ' RxBuf holds only the latest reply, so this check depends on the outputs-off command
        ' being the last one sent. If the reply doesn't match, every hardware check below is
        ' skipped and the test fails.
        If Mid$(fComms.RxBuf, 1, 4) = "#BE1" Then
            ReadTest()
            ' Both bounds are accepted, so 11.8 and 12.2 pass while 12.3 fails.
            If Diag.Vin < 11.8 Or Diag.Vin > 12.2 Then
                backgroundWorker.ReportProgress(1, "Error lectura tension de entrada, se esperaba 12, lectura=" & Diag.Vin)
                ErrorString = True
            End If

            backgroundWorker.ReportProgress(0, "Comprobando E/S...")
            ' Each step drives exactly one output high with the rest low, waits one second and
            ' compares DIN with a fixed expected value. The same pattern repeats for OUT1 to OUT5.
            fComms.TxSer("#41OUT0=1;OUT1=0;OUT2=0;OUT3=0;OUT4=0;OUT5=0", 1000)
            fComms.Delay(1000)
            ReadTest()
            If Diag.DIN <> 126 Then
                backgroundWorker.ReportProgress(1, "Error en digital IO, se esperaba 126, lectura=" & Diag.DIN)
                ErrorString = True
            End If

            backgroundWorker.ReportProgress(0, "Comprobando E/S...")
            fComms.TxSer("#41OUT0=0;OUT1=1;OUT2=0;OUT3=0;OUT4=0;OUT5=0", 1000)
            fComms.Delay(1000)
            ReadTest()
            If Diag.DIN <> 189 Then
                backgroundWorker.ReportProgress(1, "Error en digital IO, se esperaba 189, lectura=" & Diag.DIN)
                ErrorString = True
            End If

            backgroundWorker.ReportProgress(0, "Comprobando E/S...")
            fComms.TxSer("#41OUT0=0;OUT1=0;OUT2=1;OUT3=0;OUT4=0;OUT5=0", 1000)
            fComms.Delay(1000)
            ReadTest()
            If Diag.DIN <> 251 Then
                backgroundWorker.ReportProgress(1, "Error en digital IO, se esperaba 251, lectura=" & Diag.DIN)
                ErrorString = True
            End If

            backgroundWorker.ReportProgress(0, "Comprobando E/S...")
            fComms.TxSer("#41OUT0=0;OUT1=0;OUT2=0;OUT3=1;OUT4=0;OUT5=0", 1000)
            fComms.Delay(1000)
            ReadTest()
            If Diag.DIN <> 247 Then
                backgroundWorker.ReportProgress(1, "Error en digital IO, se esperaba 247, lectura=" & Diag.DIN)
                ErrorString = True
            End If

            backgroundWorker.ReportProgress(0, "Comprobando E/S...")
            fComms.TxSer("#41OUT0=0;OUT1=0;OUT2=0;OUT3=0;OUT4=1;OUT5=0", 1000)
            fComms.Delay(1000)
            ReadTest()

            If Diag.DIN <> 239 Then
                backgroundWorker.ReportProgress(1, "Error en digital IO, se esperaba 239, lectura=" & Diag.DIN)
                ErrorString = True
            End If

            backgroundWorker.ReportProgress(0, "Comprobando E/S...")
            fComms.TxSer("#41OUT0=0;OUT1=0;OUT2=0;OUT3=0;OUT4=0;OUT5=1", 1000)
            fComms.Delay(1000)
            ReadTest()
            If Diag.DIN <> 223 Then
                backgroundWorker.ReportProgress(1, "Error en digital IO, se esperaba 223, lectura=" & Diag.DIN)
                ErrorString = True
            End If

            ' The outputs-off command does not refresh Diag, so the probe check below uses the
            ' ADC0 value read during the OUT5 step. Values from 5 to 40 pass.
            fComms.TxSer("#41OUT0=0;OUT1=0;OUT2=0;OUT3=0;OUT4=0;OUT5=0", 1000)
            If Diag.ADC0 > 40 Or Diag.ADC0 < 5 Then
                backgroundWorker.ReportProgress(1, "Error temperatura de sonda fuera de rango, lectura=" & Diag.ADC0)
                ErrorString = True
            End If

            backgroundWorker.ReportProgress(0, "Comprobando GSM...")

            ' Polls at most 11 times (i from 0 to 10), three seconds apart, and stops as soon as
            ' the status is non-zero. If the status is still 0 after the last try, Case 0 reports
            ' that GSM is still initializing.
            For i = 0 To 10 Step 1
                fComms.Delay(3000)
                ReadTest()
                If Diag.GSMStatus <> 0 Then
                    Exit For
                End If
            Next i

            Select Case Diag.GSMStatus
                Case 0
                    backgroundWorker.ReportProgress(1, "Error, GSM inicializando")
                    ErrorString = True
                ' Status 1 is the only state accepted without an error.
                Case 1
                Case 2
                    backgroundWorker.ReportProgress(1, "Error, PIN bloqueado")
                    ErrorString = True
                Case 3
                    backgroundWorker.ReportProgress(1, "Error, PUK bloqueado")
                    ErrorString = True
                Case 4
                    backgroundWorker.ReportProgress(1, "Error, GSM no registrado")
                    ErrorString = True
                Case 5
                    backgroundWorker.ReportProgress(1, "Error, GSM no presente")
                    ErrorString = True
                Case 6
                    backgroundWorker.ReportProgress(1, "Error, GSM SIM no presente")
                    ErrorString = True
                Case 7
                    backgroundWorker.ReportProgress(1, "Error, GSM SIM invalida")
                    ErrorString = True
                Case 8
                    backgroundWorker.ReportProgress(1, "Error, GSM PIN no valido")
                    ErrorString = True
                Case Else
                    backgroundWorker.ReportProgress(1, "Error, estado GSM inesperado")
                    ErrorString = True
            End Select
            ' The bar is set through Invoke because controls belong to the UI thread. This takes
            ' CurrentDevice.RSSI, not Diag.RSSI. A value outside the bar's range falls back to
            ' Minimum, because setting Value out of range would throw.
            Me.Invoke(New MethodInvoker(Sub() ProgressBar1.Value = If(CurrentDevice.RSSI >= ProgressBar1.Minimum And CurrentDevice.RSSI <= ProgressBar1.Maximum, CurrentDevice.RSSI, ProgressBar1.Minimum)))
        Else
            backgroundWorker.ReportProgress(1, "Error, respuesta inesperada al apagar las salidas")
            ErrorString = True
        End If
        Finally
        fComms.CommsSem.ReleaseMutex()
        End Try

        ' The log text is split on line feeds and every non-empty line becomes an error. The empty
        ' piece after a trailing newline is skipped.
        ErrorLogRaw = TestErrorLogCheck()

        ErrorLog = ErrorLogRaw.ToString.Split(New Char() {vbLf})
        TotalLines = ErrorLog.Length
        For i = 0 To TotalLines - 1
            If ErrorLog(i) <> "" Then
                backgroundWorker.ReportProgress(1, ErrorLog(i))
                ErrorString = True
            End If
        Next i

        fComms.CommsSem.WaitOne()

        ' A serial of "0" marks a device with no number assigned yet.
        If CurrentDevice.Serial = "0" Then  'Has no serial number

            'Generate new serial number
            backgroundWorker.ReportProgress(0, "Escribiendo numero de serie")

            N0 = Val(GetSetting("TestHermes", "STATION_ID", "STATION_ID", 0))
            ' The station ID must be 1 to 99 so it fits the two station digits of the serial.
            If N0 > 0 And N0 < 100 Then
                Dim nnnn As Int32 = Val(GetSetting("TestHermes", "NS", "NS", 0))
                ' The counter wraps from 9999 back to 0. It is saved before the write, so the next
                ' run takes the next value even if this write fails.
                nnnn = (nnnn + 1) Mod 10000
                SaveSetting("TestHermes", "NS", "NS", nnnn)

                'Station number included in the serial number to make it unique
                ns = Val(Now.ToString("yyMM") & N0.ToString("00") & nnnn.ToString("0000"))

                fComms.TxSer("#F6" & ns, 1000)
            Else
                'STATION ID NOT configured
                backgroundWorker.ReportProgress(1, "Error, este ordenador no esta autorizado para escribir numeros de serie.")
                ErrorString = True
            End If
        End If
        fComms.CommsSem.ReleaseMutex()
        ' ReadInfo runs after the mutex is released and refreshes CurrentDevice, so a newly
        ' written serial reaches DigitSerial.
        fComms.ReadInfo()
        Me.Invoke(New MethodInvoker(Sub() DigitSerial.Text = CurrentDevice.Serial))

        If ErrorString Then
            backgroundWorker.ReportProgress(0, "Control de calidad NO SUPERADO")
        Else
            backgroundWorker.ReportProgress(0, "Control de calidad superado con exito")

            GenerateStickerFileForDevice(False, "RALTEFEN", "MC0000169: HERMES LC1 2G")
        End If

        ' Ends with the same call that Command2 makes.
        fGeneral.StartStopComRequest()

    End Sub

    ''' <summary>
    ''' Runs on the UI thread. The percentage acts as a flag: 0 updates the status label and 1 shows
    ''' a modal message. ReportProgress posts without waiting, so the worker keeps testing while
    ''' message boxes queue up.
    ''' </summary>
    Private Sub BackgroundWorkerComms_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorkerComms.ProgressChanged
        If e.ProgressPercentage > 0 Then
            'Finish or ERROR
            MsgBox(e.UserState)
        Else
            'Message
            LabelTest.Text = e.UserState
        End If
    End Sub
End Class
End Namespace
