' Runs a production quality test on a connected device from a form. A background worker takes the
' comms lock and switches on each of the device's four outputs in turn, checking the digital and
' analog inputs after each. It then checks a MODBUS reply, the GSM modem state and the device's
' error log, and writes a serial number if the device has none. Each input check sends "#F4"
' through fComms and parses the reply into the shared Diag record. Failures go out through the
' worker's progress channel and set one flag, which decides the final verdict and whether the
' sticker file is generated. A timer keeps the station, voltage and serial displays current while
' the form is active.
Namespace UniversalConfigTool
Public Class TestTCR200

    ''' <summary>
    ''' Multiplies the raw ADC fields in ReadTest to give the values tested against the 2.5 window.
    ''' For example, a raw 1022 gives 1022 * 0.002447515 ≈ 2.501, which passes 2.49 to 2.518, while
    ''' a raw 4 gives about 0.0098, which still passes the "&gt; 0.01" zero check.
    ''' </summary>
    Private Const Ratio As Single = 0.002447515!
    ''' <summary>
    ''' Holds one parsed "#F4" reply. A fresh instance has all fields at zero, which ReadTest uses
    ''' as the result of a bad reply.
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

    Private Names As Boolean
    Private WrOut As Boolean
    Private OutLatch As Short
    ''' <summary>
    ''' Shared by ReadTest and the test sequence and overwritten on every read, so each check must
    ''' run right after the ReadTest it depends on.
    ''' </summary>
    Private Diag As New TPDiag

    Private Sub Command3_Click(sender As System.Object, e As System.EventArgs) Handles Command3.Click
        Dim Numero_Serie As String = ""
        ' A missing setting gives 0 through Val and falls to the refusal branch. The 1 to 99 range
        ' keeps the station within the two digits that the "00" format gives it.
        Dim StationNumber As Integer = Val(GetSetting("TestHermes", "STATION_ID", "STATION_ID", 0))
        If StationNumber > 0 And StationNumber < 100 Then
            Dim NS As Integer = Val(GetSetting("TestHermes", "NS", "NS", 0))
            ' The counter wraps from 9999 to 0 so it always fits the four-digit "0000" field. It
            ' is saved before the number is shown.
            NS = (NS + 1) Mod 10000
            SaveSetting("TestHermes", "NS", "NS", NS)
            ' Builds the number as year and month (yyMM), then the station as two digits, then the
            ' counter as four digits. For example, station 7 with a stored counter of 41 appends
            ' "07" and "0042" after yyMM.
            Numero_Serie = Val(Now().ToString("yyMM") + StationNumber.ToString("00") + NS.ToString("0000"))
            NSBox.Text = Numero_Serie
        Else
            MsgBox("Error, este ordenador no esta autorizado para escribir numeros de serie.")
        End If
    End Sub

    Private Sub Test_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' The timer runs only while this form is active, so its polling stops when the user
        ' switches to another window.
        Timer1.Enabled = True
    End Sub

    Private Sub Test_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        Timer1.Enabled = False
    End Sub

    Private Sub Command2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command2.Click
        fGeneral.StartStopComRequest()
    End Sub

    Private Sub Command1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command1.Click
        ' IsBusy stops a second test run from starting while one is still using the comms link and
        ' Diag.
        If Not BackgroundWorkerComms.IsBusy Then BackgroundWorkerComms.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' The caller must already hold CommsSem, since this sends a command and reads RxBuf directly.
    ''' Fields 2 to 11 of the reply fill Diag in order. Only the four ADC fields are scaled by
    ''' Ratio; Vin is stored as received.
    ''' </summary>
    Private Sub ReadTest()
        fComms.TxSer("#F4", 1000)
        ' If the reply does not start with "#0B", Diag is cleared to zero values.
        If Mid(fComms.RxBuf, 1, 3) = "#0B" Then
            Diag.DIN = Val(fComms.GetField(2, ""))
            Diag.DOUT = Val(fComms.GetField(3, ""))
            Diag.ADC0 = Val(fComms.GetField(4, "")) * Ratio
            Diag.ADC1 = Val(fComms.GetField(5, "")) * Ratio
            Diag.ADC2 = Val(fComms.GetField(6, "")) * Ratio
            Diag.ADC3 = Val(fComms.GetField(7, "")) * Ratio
            Diag.Flag = Val(fComms.GetField(8, ""))
            Diag.Vin = Val(fComms.GetField(9, ""))
            Diag.GSMStatus = Val(fComms.GetField(10, ""))
            Diag.RSSI = Val(fComms.GetField(11, ""))
        Else
            Diag = New TPDiag
        End If
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As System.EventArgs) Handles Timer1.Tick
        'Auto Read
        LabelStatID.Text = "STATION ID: " + GetSetting("TestHermes", "STATION_ID", "STATION_ID", 0)
        If fComms.OnLine Then
            ' The start button is usable only while the device is online, so a test cannot be
            ' launched without a link.
            Command1.Enabled = True
            ' Replaces a comma decimal separator with a dot, so the voltage shows with a dot
            ' whatever the culture.
            DigitVin.Text = CStr(CurrentDevice.VBat).Replace(",", ".")
            DigitSerial.Text = CurrentDevice.Serial
        Else
            Command1.Enabled = False
        End If
    End Sub

    Private Sub BackgroundWorkerComms_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorkerComms.DoWork
        Dim worker As System.ComponentModel.BackgroundWorker = CType(sender, System.ComponentModel.BackgroundWorker)
        Dim log As New Text.StringBuilder
        Dim error_polling As Boolean
        Dim lines() As String
        Dim l As Integer
        Dim i As Short
        Dim Hor As Integer
        Dim BladeNumber As Integer
        Dim Serial As String = ""

        ' Progress value 0 carries status text and value 1 carries an error message, as the
        ' ProgressChanged handler below shows.
        worker.ReportProgress(0, "Iniciando...")

        GenerateStickerFileForDevice(True, "RALTEFEN", "")

        ' An old firmware version only sets the failure flag; the rest of the test still runs.
        If CurrentDevice.FW_Ver < 710 Then
            worker.ReportProgress(1, "Error, la version de firmware debe ser 7.10 o superior.")
            error_polling = True
        End If

        ' CommsSem is released with ReleaseMutex, so it must be released on this same worker
        ' thread. The Finally below ensures that for the whole I/O, MODBUS and GSM block.
        fComms.CommsSem.WaitOne()
        Try

        fComms.TxSer("#651", 5000)
        fComms.TxSer("#41OUT0=0;OUT1=0;OUT2=0;OUT3=0", 1000)
        ' All outputs are switched off first. Only a reply starting with "#BE1" lets the I/O,
        ' MODBUS and GSM checks run; any other reply skips them with a single error.
        If Mid(fComms.RxBuf, 1, 4) = "#BE1" Then

            ' Uses the VBat value already held in CurrentDevice; nothing here reads it again.
            If CurrentDevice.VBat < 11.5 Or CurrentDevice.VBat > 12 Then
                worker.ReportProgress(1, "Error lectura tension bateria. Rango nominal 11.5 a 12v")
                error_polling = True
            End If

            'Prueba 1 de E/S
            worker.ReportProgress(0, "Comprobando E/S (1/4)...")
            ' Exactly one output is on in each of the four steps, with a 3 s wait before reading.
            ' The expected results are: OUT0 gives DIN 0xAA, OUT1 gives DIN 0x55, and OUT2 and
            ' OUT3 give DIN 0. For the ADCs, OUT2 raises A0 and A2 to 2.5, OUT3 raises A1 and A3,
            ' and all others stay near 0. A failed check does not stop the sequence, so every
            ' fault is reported.
            fComms.TxSer("#41OUT0=1;OUT1=0;OUT2=0;OUT3=0", 1000)
            fComms.Delay(3000)
            ReadTest()

            If Diag.DIN <> &HAA Then
                worker.ReportProgress(1, "Error en S0, se esperaba 170, lectura=" & Diag.DIN)
                error_polling = True
            End If
            If Diag.ADC0 > 0.01 Then
                worker.ReportProgress(1, "Error en A0, se esperaba 0, lectura=" & Diag.ADC0)
                error_polling = True
            End If
            If Diag.ADC1 > 0.01 Then
                worker.ReportProgress(1, "Error en A1, se esperaba 0, lectura=" & Diag.ADC1)
                error_polling = True
            End If
            If Diag.ADC2 > 0.01 Then
                worker.ReportProgress(1, "Error en A2, se esperaba 0, lectura=" & Diag.ADC2)
                error_polling = True
            End If
            If Diag.ADC3 > 0.01 Then
                worker.ReportProgress(1, "Error en A31, se esperaba 0, lectura=" & Diag.ADC3)
                error_polling = True
            End If

            'Prueba 2 de E/S
            worker.ReportProgress(0, "Comprobando E/S (2/4)...")
            fComms.TxSer("#41OUT0=0;OUT1=1;OUT2=0;OUT3=0", 1000)
            fComms.Delay(3000)
            ReadTest()
            If Diag.DIN <> &H55 Then
                worker.ReportProgress(1, "Error en S1, se esperaba 85, lectura=" & Diag.DIN)
                error_polling = True
            End If
            If Diag.ADC0 > 0.01 Then
                worker.ReportProgress(1, "Error en A0, se esperaba 0, lectura=" & Diag.ADC0)
                error_polling = True
            End If
            If Diag.ADC1 > 0.01 Then
                worker.ReportProgress(1, "Error en A1, se esperaba 0, lectura=" & Diag.ADC1)
                error_polling = True
            End If
            If Diag.ADC2 > 0.01 Then
                worker.ReportProgress(1, "Error en A2, se esperaba 0, lectura=" & Diag.ADC2)
                error_polling = True
            End If
            If Diag.ADC3 > 0.01 Then
                worker.ReportProgress(1, "Error en A31, se esperaba 0, lectura=" & Diag.ADC3)
                error_polling = True
            End If

            'Prueba 3 de E/S
            worker.ReportProgress(0, "Comprobando E/S (3/4)...")
            fComms.TxSer("#41OUT0=0;OUT1=0;OUT2=1;OUT3=0", 1000)
            fComms.Delay(3000)
            ReadTest()
            If Diag.DIN <> &H0 Then
                worker.ReportProgress(1, "Error en S2, se esperaba 0, lectura=" & Diag.DIN)
                error_polling = True
            End If
            If Diag.ADC0 < 2.49 Or Diag.ADC0 > 2.518 Then
                worker.ReportProgress(1, "Error en A0, se esperaba 2.5, lectura=" & Diag.ADC0)
                error_polling = True
            End If
            If Diag.ADC1 > 0.01 Then
                worker.ReportProgress(1, "Error en A1, se esperaba 0, lectura=" & Diag.ADC1)
                error_polling = True
            End If
            If Diag.ADC2 < 2.49 Or Diag.ADC2 > 2.518 Then
                worker.ReportProgress(1, "Error en A2, se esperaba 2.5, lectura=" & Diag.ADC2)
                error_polling = True
            End If
            If Diag.ADC3 > 0.01 Then
                worker.ReportProgress(1, "Error en A3, se esperaba 0, lectura=" & Diag.ADC3)
                error_polling = True
            End If

            'Prueba 4 de E/S
            worker.ReportProgress(0, "Comprobando E/S (4/4)...")
            fComms.TxSer("#41OUT0=0;OUT1=0;OUT2=0;OUT3=1", 1000)
            fComms.Delay(3000)
            ReadTest()
            If Diag.DIN <> &H0 Then
                worker.ReportProgress(1, "Error en S3, se esperaba 0, lectura=" & Diag.DIN)
                error_polling = True
            End If
            If Diag.ADC0 > 0.01 Then
                worker.ReportProgress(1, "Error en A0, se esperaba 0, lectura=" & Diag.ADC0)
                error_polling = True
            End If
            If Diag.ADC1 < 2.49 Or Diag.ADC1 > 2.518 Then
                worker.ReportProgress(1, "Error en A1, se esperaba 2.5, lectura=" & Diag.ADC1)
                error_polling = True
            End If
            If Diag.ADC2 > 0.01 Then
                worker.ReportProgress(1, "Error en A2, se esperaba 0, lectura=" & Diag.ADC2)
                error_polling = True
            End If
            If Diag.ADC3 < 2.49 Or Diag.ADC3 > 2.518 Then
                worker.ReportProgress(1, "Error en A3, se esperaba 2.5, lectura=" & Diag.ADC3)
                error_polling = True
            End If

            ' Leaves all outputs off before the MODBUS and GSM checks.
            fComms.TxSer("#41OUT0=0;OUT1=0;OUT2=0;OUT3=0", 1000)

            'Prueba de puerto modbus
            worker.ReportProgress(0, "Comprobando MODBUS...")
            ' Waits up to 10 s for the reply and compares only its first 8 characters.
            fComms.TxSer("#F7009600019C41", 10000)
            If Mid(fComms.RxBuf, 1, 8) <> "#0802563" Then
                worker.ReportProgress(1, "Error MODBUS se esperaba 258, lectura=" + Mid(fComms.RxBuf, 1, 8))
                error_polling = True
            End If

            'Modem GPRS
            worker.ReportProgress(0, "Comprobando GSM...")
            ' Polls up to 11 times, 3 s apart, so about 33 s at most. A bad reply clears Diag,
            ' which sets GSMStatus to 0 and so keeps the loop polling.
            For i = 0 To 10
                fComms.Delay(3000)
                ReadTest()
                If Diag.GSMStatus <> 0 Then Exit For
            Next

            ' Only status 1 passes. Every other value, including 0 after the retries run out, sets
            ' the failure flag.
            Select Case Diag.GSMStatus
                Case 0 : worker.ReportProgress(1, "Error, GSM inicializando") : error_polling = True
                Case 1 ' OK
                Case 2 : worker.ReportProgress(1, "Error, PIN bloqueado") : error_polling = True
                Case 3 : worker.ReportProgress(1, "Error, PUK bloqueado") : error_polling = True
                Case 4 : worker.ReportProgress(1, "Error, GSM no registrado") : error_polling = True
                Case 5 : worker.ReportProgress(1, "Error, GSM no presente") : error_polling = True
                Case 6 : worker.ReportProgress(1, "Error, GSM SIM no presente") : error_polling = True
                Case 7 : worker.ReportProgress(1, "Error, GSM SIM invalida") : error_polling = True
                Case 8 : worker.ReportProgress(1, "Error, GSM PIN no valido") : error_polling = True
                Case Else : worker.ReportProgress(1, "Error, estado GSM inesperado") : error_polling = True
            End Select

            ' ProgressBar1.Maximum is 32; an RSSI outside 0 to 32, such as 99, is shown as the minimum.
            Me.Invoke(New MethodInvoker(Sub() ProgressBar1.Value = If(CurrentDevice.RSSI >= ProgressBar1.Minimum And CurrentDevice.RSSI <= ProgressBar1.Maximum, CurrentDevice.RSSI, ProgressBar1.Minimum)))
        Else
            worker.ReportProgress(1, "Error, respuesta inesperada al apagar las salidas")
            error_polling = True
        End If

        Finally
        fComms.CommsSem.ReleaseMutex()
        End Try

        'Recupera logs de error
        log = TestErrorLogCheck()
        ' Splits the log text on line feeds. Each line that is not empty is reported as a separate
        ' error and fails the test.
        lines = log.ToString().Split(ControlChars.Lf)
        l = lines.Length
        For i = 0 To l - 1
            If lines(i) <> "" Then
                worker.ReportProgress(1, lines(i))
                error_polling = True
            End If
        Next

        ' Taken again for the serial write, outside any Try, so the release below runs only if
        ' nothing between throws.
        fComms.CommsSem.WaitOne()

        'Grabamos numero de serie
        If CurrentDevice.Serial = "0" Then
            worker.ReportProgress(0, "Escribiendo numero de serie")
            ' Runs only when the device reports serial "0". It uses the same station check,
            ' counter advance and number layout as Command3_Click, and the counter is saved before
            ' "#F6" is sent.
            Hor = Val(GetSetting("TestHermes", "STATION_ID", "STATION_ID", 0))
            If Hor > 0 And Hor < 100 Then
                BladeNumber = Val(GetSetting("TestHermes", "NS", "NS", 0))
                BladeNumber = (BladeNumber + 1) Mod 10000
                SaveSetting("TestHermes", "NS", "NS", BladeNumber)
                Serial = Val(Now().ToString("yyMM") + Hor.ToString("00") + BladeNumber.ToString("0000"))
                fComms.TxSer("#F6" + Serial, 1000)
            Else
                worker.ReportProgress(1, "Error, este ordenador no esta autorizado para escribir numeros de serie.")
                error_polling = True
            End If
        End If

        fComms.CommsSem.ReleaseMutex()

        'Reread device data
        fComms.ReadInfo()
        ' ReadInfo refreshes CurrentDevice. The label is then set through Invoke because this runs
        ' on the worker thread.
        Me.Invoke(New MethodInvoker(Sub() DigitSerial.Text = CurrentDevice.Serial))

        ' The sticker file is generated again with the False argument only when every check
        ' passed. The True call at the start runs for every test.
        If error_polling Then
            worker.ReportProgress(0, "Control de calidad NO SUPERADO")
        Else
            worker.ReportProgress(0, "Control de calidad superado con exito")
            GenerateStickerFileForDevice(False, "RALTEFEN", "")
        End If

        fGeneral.StartStopComRequest()

    End Sub

    Private Sub BackgroundWorkerComms_ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorkerComms.ProgressChanged
        ' A value above 0 shows each error in its own message box. ReportProgress does not wait
        ' for the box, so the worker keeps running and several boxes can open. A value of 0
        ' updates the status label.
        If e.ProgressPercentage > 0 Then MsgBox(e.UserState) Else LabelTest.Text = e.UserState
    End Sub

End Class
End Namespace
