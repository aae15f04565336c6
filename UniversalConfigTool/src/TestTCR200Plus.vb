' Runs a production quality test on a connected TCR200+ unit from this form. The operator picks a
' model, and a button starts a BackgroundWorker that drives the device through fComms. The worker
' switches the device's outputs, reads diagnostics into the shared Diag object through ReadTest,
' and checks the inputs, analog offsets, voltage and current readings, a MODBUS register and the
' GSM state. Results return through ReportProgress, where the percentage chooses between status
' text, an alarm box and the RSSI bar; ProgressChanged copies the measurement fields onto the
' form. Serial traffic is held under fComms.CommsSem, and a passed test writes a sticker file
' using the model alias.
Imports System.ComponentModel
Imports System.Text
Namespace UniversalConfigTool
Public Class TestTCR200Plus
    ''' <summary>
    ''' Multiplier applied to each raw ADC field in ReadTest, so a raw 8000 becomes 8000 * 0.0003135
    ''' = 2.508.
    ''' </summary>
    Private Const Ratio As Single = 0.0003135
    Private Names As Boolean
    Private WrOut As Boolean
    Private OutLatch As Short
    Private ModelSelection As String
    ''' <summary>
    ''' Means of the four channels, written by the worker and shown by ProgressChanged; each channel
    ''' is judged against these means as well as against a fixed target.
    ''' </summary>
    Private AverageV As Single
    Private AverageI As Single
    ''' <summary>
    ''' Current-mode readings in mA, computed from the offset-corrected ADC values.
    ''' </summary>
    Private I0 As Single
    Private I1 As Single
    Private I2 As Single
    Private I3 As Single
    ''' <summary>
    ''' Voltage readings with each channel's offset already subtracted.
    ''' </summary>
    Private V0 As Single
    Private V1 As Single
    Private V2 As Single
    Private V3 As Single
    ''' <summary>
    ''' Captured from the first I/O step, subtracted from every later voltage and current reading,
    ''' and checked on their own against OffsetTolerance.
    ''' </summary>
    Private Offset0 As Single
    Private Offset1 As Single
    Private Offset2 As Single
    Private Offset3 As Single
    ''' <summary>
    ''' Holds the last diagnostic reply; ReadTest may replace the instance, so its fields must be
    ''' read right after each call.
    ''' </summary>
    Private Diag As New TPDiag


    Private Sub TestTCR200Plus_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Agregar elementos a la lista de seleccion
        ComboBoxModel.Items.Add("MC0000318: HERMES TCR200+ 2G/4G-E")
        ComboBoxModel.Items.Add("MC0000364: HERMES TCR200+ 2G/4G-L")
        ComboBoxModel.Items.Add("MC0000333: HERMES TCR200+ 2G/3G")
    End Sub
    'Nuevo tipo de datos que contendria los datos de prueba
    Private Class TPDiag
        ''' <summary>
        ''' DIN, DOUT, Flag, Vin, GSMStatus and RSSI keep the parsed reply value, while the ADC
        ''' fields are already scaled by Ratio.
        ''' </summary>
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


    Private Sub ComboBoxModel_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxModel.SelectedIndexChanged
        ' Mid from character 12 drops the code prefix, so "MC0000318: HERMES TCR200+ 2G/4G-E"
        ' gives "HERMES TCR200+ 2G/4G-E"; this alias is what the worker receives.
        LabelAlias.Text = Mid(ComboBoxModel.Text, 12)
        ModelSelection = ComboBoxModel.Text
    End Sub

    'Generar numero de serie
    Private Sub Command3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command3.Click
        Dim NumS As Integer
        Dim NSText As String = ""
        ' Serials are only produced for a station ID of 1 to 99, and the default of 0 fails this
        ' check.
        Dim StationID As Integer = Val(GetSetting("TestHermes", "STATION_ID", "STATION_ID", 0))
        If StationID > 0 And StationID < 100 Then
            NumS = Val(GetSetting("TestHermes", "NS", "NS", 0))
            ' The counter wraps, so a stored 9999 becomes 0; it is saved before the serial is
            ' shown, so each click uses up one number.
            NumS = (NumS + 1) Mod 10000
            SaveSetting("TestHermes", "NS", "NS", NumS)
            ' The serial is yyMM, then the two-digit station, then the four-digit counter; station
            ' 7 with counter 42 ends in "070042". Val turns the text into a number, and NSText
            ' takes its string form.
            NSText = Val(Now.ToString("yyMM") & StationID.ToString("00") & NumS.ToString("0000"))
            NSBox.Text = NSText
        Else
            MsgBox("Error, este ordenador no esta autorizado para escribir numeros de serie.")
        End If
    End Sub
    Private Sub Test_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' The status timer runs only while the form is active.
        Timer1.Enabled = True
    End Sub

    Private Sub Test_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Deactivate
        Timer1.Enabled = False
    End Sub

    Private Sub Command2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command2.Click
        fGeneral.StartStopComRequest()
    End Sub

    Private Sub Command1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command1.Click
        If Not BackgroundWorkerComms.IsBusy Then
            ' The IsBusy guard stops a second run, and the alias becomes e.Argument for the
            ' sticker written on a pass.
            BackgroundWorkerComms.RunWorkerAsync(LabelAlias.Text)
        End If
    End Sub

    ''' <summary>
    ''' Only the first true flag, checked in order 0 to 3, chooses the command; with all flags false
    ''' the plain read is sent. Each call issues a fresh command and then parses fComms.RxBuf.
    ''' </summary>
    Private Sub ReadTest(ByRef CurrentMode0 As Boolean, ByRef CurrentMode1 As Boolean, ByRef CurrentMode2 As Boolean, ByRef CurrentMode3 As Boolean)
        If CurrentMode0 Then
            fComms.TxSer("#F41000", 1000)
        ElseIf CurrentMode1 Then
            fComms.TxSer("#F40100", 1000)
        ElseIf CurrentMode2 Then
            fComms.TxSer("#F40010", 1000)
        ElseIf CurrentMode3 Then
            fComms.TxSer("#F40001", 1000)
        Else
            fComms.TxSer("#F40000", 1000)
        End If

        ' On any other reply Diag is cleared to zero values, so a failed read is not checked
        ' against stale data.
        If Mid(fComms.RxBuf, 1, 3) = "#0B" Then
            Diag.DIN = Val(fComms.GetField(2))
            Diag.DOUT = Val(fComms.GetField(3))
            ' Reply fields 4 to 7 are the four ADC channels, scaled here.
            Diag.ADC0 = Val(fComms.GetField(4)) * Ratio
            Diag.ADC1 = Val(fComms.GetField(5)) * Ratio
            Diag.ADC2 = Val(fComms.GetField(6)) * Ratio
            Diag.ADC3 = Val(fComms.GetField(7)) * Ratio
            Diag.Flag = Val(fComms.GetField(8))
            Diag.Vin = Val(fComms.GetField(9))
            Diag.GSMStatus = Val(fComms.GetField(10))
            Diag.RSSI = Val(fComms.GetField(11))

        Else
            Diag = New TPDiag
        End If

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        LabelStatID.Text = "STATION ID: " & GetSetting("TestHermes", "STATION_ID", "STATION_ID", 0)
        ' The start button is enabled only while the link is online.
        Command1.Enabled = fComms.OnLine
        ' A decimal comma is shown as a dot.
        DigitVin.Text = CStr(CurrentDevice.VBat).Replace(",", ".")
        DigitSerial.Text = CurrentDevice.Serial
    End Sub

    Private Sub BackgroundWorkerComms_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorkerComms.DoWork
        Dim wkrWorker As BackgroundWorker = CType(sender, BackgroundWorker)
        Dim TestError As Boolean

        Dim TestErrorList As New StringBuilder
        Dim SerText As String = ""

        ' Each channel's current must be within 0.028 mA of the mean, each voltage within 0.00875
        ' V of the mean, and each offset within 0.007 V of zero.
        Dim CurrentTolerance As Single = 0.028 'mA

        Dim VoltageTolerance As Single = 0.00875 'V

        Dim OffsetTolerance As Single = 0.007 'V

        wkrWorker.ReportProgress(0, "Iniciando...")
        GenerateStickerFileForDevice(True, "RALTEFEN", "")

        ' The comms lock is held for the whole hardware sequence, and the Finally block releases
        ' it even if an exception is thrown.
        fComms.CommsSem.WaitOne()
        Try

        fComms.TxSer("#651", 5000)
        fComms.TxSer("#41OUT0=0;OUT1=0;OUT2=0;OUT3=0", 1000)

        ' The test only runs if the reply to the all-outputs-off command starts with "#BE1";
        ' otherwise a single error is reported.
        If Mid(fComms.RxBuf, 1, 4) = "#BE1" Then

            'Verificar la tension de la bateria (el RSSI lo verificamos en el ENUM antes de la prueba)
            If CurrentDevice.VBat < 11.7 Or CurrentDevice.VBat > 12.3 Then
                wkrWorker.ReportProgress(1, "Error lectura tension bateria. Rango nominal 11.7 a 12.3v")
                TestError = True
            End If

            wkrWorker.ReportProgress(0, "Comprobando E/S (1/4)...")
            fComms.TxSer("#41OUT0=1" & ";OUT1=0;OUT2=0;OUT3=0", 1000)
            ' Each output change is followed by a delay before reading, so the relays have time to
            ' settle.
            fComms.Delay(1000) 'esperamos 1s, reles
            ReadTest(False, False, False, False)
            If (Diag.DIN <> 170) Then
                wkrWorker.ReportProgress(1, "Error en S0, se esperaba 170, lectura=" & CStr(Diag.DIN))
                TestError = True
            End If
            ' Offsets come from this reading, taken before any current mode is selected, and serve
            ' as the zero for all later channel math.
            Offset0 = Diag.ADC0
            Offset1 = Diag.ADC1
            Offset2 = Diag.ADC2
            Offset3 = Diag.ADC3


            'S1=1
            wkrWorker.ReportProgress(0, "Comprobando E/S (2/4)...")
            fComms.TxSer("#41OUT0=0;OUT1=1;OUT2=0;OUT3=0", 1000)
            fComms.Delay(1000) 'esperamos 1s, reles
            ReadTest(False, False, False, False)
            If (Diag.DIN <> 85) Then
                wkrWorker.ReportProgress(1, "Error en S1, se esperaba 85, lectura=" & CStr(Diag.DIN))
                TestError = True
            End If

            'S2=1
            wkrWorker.ReportProgress(0, "Comprobando E/S (3/4)...")
            fComms.TxSer("#41OUT0=0;OUT1=0;OUT2=1;OUT3=0", 1000)
            fComms.Delay(3000) 'esperamos 3s, rele
            ReadTest(False, False, False, False)
            If (Diag.DIN <> 0) Then
                wkrWorker.ReportProgress(1, "Error en S2, se esperaba 0, lectura=" & CStr(Diag.DIN))
                TestError = True
            End If
            ' V0 and V2 come from the OUT2=1 reading, while V1 and V3 come from the OUT3=1
            ' reading.
            V0 = Diag.ADC0 - Offset0
            V2 = Diag.ADC2 - Offset2
            ' The first call selects the channel's current mode, and the second call, after 3 s,
            ' takes the settled reading that is used.
            ReadTest(True, False, False, False)
            fComms.Delay(3000) 'esperamos 3s, reles
            ReadTest(True, False, False, False)
            ' For example, ADC0 of 2.8 with a zero offset gives (0.7 - 0) / 124 * 1000 = 5.645 mA,
            ' close to the 5.65 target.
            I0 = ((Diag.ADC0 / 4) - Offset0) / 124 * 1000 '124 resistencia, 1000 para pasar a mA
            ReadTest(False, False, True, False)
            fComms.Delay(3000) 'esperamos 3s, reles
            ReadTest(False, False, True, False)
            I2 = ((Diag.ADC2 / 4) - Offset2) / 124 * 1000 '124 resistencia, 1000 para pasar a mA
            ReadTest(False, False, False, False)

            'S3=1
            wkrWorker.ReportProgress(0, "Comprobando E/S (4/4)...")
            fComms.TxSer("#41OUT0=0;OUT1=0;OUT2=0;OUT3=1", 1000)
            fComms.Delay(3000) 'esperamos 3s, rele
            ReadTest(False, False, False, False)
            If (Diag.DIN <> 0) Then
                wkrWorker.ReportProgress(1, "Error en S3, se esperaba 0, lectura=" & CStr(Diag.DIN))
                TestError = True
            End If
            V1 = Diag.ADC1 - Offset1
            V3 = Diag.ADC3 - Offset3
            ReadTest(False, True, False, False)
            fComms.Delay(3000) 'esperamos 3s, reles
            ReadTest(False, True, False, False)
            I1 = ((Diag.ADC1 / 4) - Offset1) / 124 * 1000 '124 resistencia, 1000 para pasar a mA
            ReadTest(False, False, False, True)
            fComms.Delay(3000) 'esperamos 3s, reles
            ReadTest(False, False, False, True)
            I3 = ((Diag.ADC3 / 4) - Offset3) / 124 * 1000 '124 resistencia, 1000 para pasar a mA
            ReadTest(False, False, False, False)
            ' All outputs are switched off again before the results are evaluated.
            fComms.TxSer("#41OUT0=0;OUT1=0;OUT2=0;OUT3=0", 1000)

            If Math.Abs(Offset0) > OffsetTolerance Then
                wkrWorker.ReportProgress(1, "Error en A0, Offset excesivo=" & CStr(Offset0))
                TestError = True
            End If

            If Math.Abs(Offset1) > OffsetTolerance Then
                wkrWorker.ReportProgress(1, "Error en A1, Offset excesivo=" & CStr(Offset1))
                TestError = True
            End If

            If Math.Abs(Offset2) > OffsetTolerance Then
                wkrWorker.ReportProgress(1, "Error en A2, Offset excesivo=" & CStr(Offset2))
                TestError = True
            End If

            If Math.Abs(Offset3) > OffsetTolerance Then
                wkrWorker.ReportProgress(1, "Error en A3, Offset excesivo=" & CStr(Offset3))
                TestError = True
            End If

            ' Readings of 2.49, 2.50, 2.51 and 2.50 average 2.50 and pass here, but 2.49 and 2.51
            ' are each 0.01 from the mean, above 0.00875, so both fail below.
            AverageV = (V0 + V1 + V2 + V3) / 4
            If Math.Abs(AverageV - 2.5) > 0.02 Then
                wkrWorker.ReportProgress(1, "Tension entrada promedio fuera de rango, lectura=" & CStr(AverageV))
                TestError = True
            End If

            If Math.Abs(V0 - AverageV) > VoltageTolerance Then
                wkrWorker.ReportProgress(1, "Error en A0, se esperaba 2.5, lectura=" & CStr(V0))
                TestError = True
            End If
            If Math.Abs(V1 - AverageV) > VoltageTolerance Then
                wkrWorker.ReportProgress(1, "Error en A1, se esperaba 2.5, lectura=" & CStr(V1))
                TestError = True
            End If
            If Math.Abs(V2 - AverageV) > VoltageTolerance Then
                wkrWorker.ReportProgress(1, "Error en A2, se esperaba 2.5, lectura=" & CStr(V2))
                TestError = True
            End If
            If Math.Abs(V3 - AverageV) > VoltageTolerance Then
                wkrWorker.ReportProgress(1, "Error en A3, se esperaba 2.5, lectura=" & CStr(V3))
                TestError = True
            End If

            AverageI = (I0 + I1 + I2 + I3) / 4
            ' The mean current passes between 5.35 and 5.95 mA.
            If Math.Abs(AverageI - 5.65) > 0.3 Then
                wkrWorker.ReportProgress(1, "Corriente entrada promedio fuera de rango, se esperaba 5.65, lectura=" & CStr(AverageI))
                TestError = True
            End If

            If Math.Abs(I0 - AverageI) > CurrentTolerance Then
                wkrWorker.ReportProgress(1, "Error en A0 modo corriente, se esperaba " & CStr(AverageI) & ", lectura=" & CStr(I0))
                TestError = True
            End If
            If Math.Abs(I1 - AverageI) > CurrentTolerance Then
                wkrWorker.ReportProgress(1, "Error en A1 modo corriente, se esperaba " & CStr(AverageI) & ", lectura=" & CStr(I1))
                TestError = True
            End If
            If Math.Abs(I2 - AverageI) > CurrentTolerance Then
                wkrWorker.ReportProgress(1, "Error en A2 modo corriente, se esperaba " & CStr(AverageI) & ", lectura=" & CStr(I2))
                TestError = True
            End If
            If Math.Abs(I3 - AverageI) > CurrentTolerance Then
                wkrWorker.ReportProgress(1, "Error en A3 modo corriente, se esperaba " & CStr(AverageI) & ", lectura=" & CStr(I3))
                TestError = True
            End If

            wkrWorker.ReportProgress(0, "Comprobando MODBUS...")
            fComms.TxSer("#F7009600019C41", 10000) 'leer registro 41 EEPROM2
            If (Mid(fComms.RxBuf, 1, 3) <> "#08") Then 'devuelve error cuando lee una posicion no inicializada
                ' Five characters from position 4 are parsed; 2563 is accepted as it is, and any
                ' other value must lie between 100 and 400, so 250 passes and 450 fails.
                Dim EEPROMByte As Single = Val(Mid(fComms.RxBuf, 4, 5))

                If EEPROMByte <> 2563 Then
                    If EEPROMByte < 100 Or EEPROMByte > 400 Then
                        wkrWorker.ReportProgress(1, "Error MODBUS, lectura=" & Mid(fComms.RxBuf, 1, 8))
                        TestError = True
                    End If
                End If
            End If

            'Este test puede tardar 30s
            wkrWorker.ReportProgress(0, "Comprobando GSM...")
            ' Polls up to 11 times, 3 s apart, for about 33 s in total, and stops at the first
            ' nonzero GSMStatus. A failed read zeroes Diag, so it also keeps polling.
            For TimeCounter As Int16 = 0 To 10
                fComms.Delay(3000)
                ReadTest(False, False, False, False)
                If Diag.GSMStatus <> 0 Then Exit For
            Next
            ' Only status 1 passes, and every other value fails the test.
            Select Case Diag.GSMStatus
                Case 0
                    wkrWorker.ReportProgress(1, "Error, GSM inicializando")
                    TestError = True
                Case 1 'Gsm todo correcto
                Case 2
                    wkrWorker.ReportProgress(1, "Error, PIN bloqueado")
                    TestError = True
                Case 3
                    wkrWorker.ReportProgress(1, "Error, PUK bloqueado")
                    TestError = True
                Case 4
                    wkrWorker.ReportProgress(1, "Error, GSM no registrado")
                    TestError = True
                Case 5
                    wkrWorker.ReportProgress(1, "Error, GSM no presente")
                    TestError = True
                Case 6
                    wkrWorker.ReportProgress(1, "Error, GSM SIM no presente")
                    TestError = True
                Case 7
                    wkrWorker.ReportProgress(1, "Error, GSM SIM invalida")
                    TestError = True
                Case 8
                    wkrWorker.ReportProgress(1, "Error, GSM PIN no valido")
                    TestError = True
                Case Else
                    wkrWorker.ReportProgress(1, "Error, estado GSM inesperado")
                    TestError = True
            End Select
            ' A percentage above 100 carries the RSSI to the progress bar, so an RSSI of 18 is
            ' sent as 118 and shown as 18.
            wkrWorker.ReportProgress(100 + CurrentDevice.RSSI, "") 'mantener el valor RSSI


        Else
            wkrWorker.ReportProgress(1, "Error, respuesta inesperada al iniciar la prueba")
            TestError = True
        End If
        Finally
            fComms.CommsSem.ReleaseMutex()
        End Try

        ' This runs after the lock is released. The log text is split on LF, and each non-empty
        ' line is reported as an alarm and fails the test.
        TestErrorList = TestErrorLogCheck()
        Dim ErrorBack As String = TestErrorList.ToString
        Dim delimiters() As Char = New Char() {vbLf}
        Dim SeparatedLines() As String
        Dim listCount As Integer

        SeparatedLines = ErrorBack.Split(delimiters)
        listCount = SeparatedLines.Length

        For i As Short = 0 To listCount - 1
            If SeparatedLines(i) <> "" Then
                wkrWorker.ReportProgress(1, SeparatedLines(i))
                TestError = True
            End If
        Next

        ' The lock is taken again for the serial write. A serial is assigned only when the device
        ' reports "0", using the same numbering as Command3 and using up a counter value.
        fComms.CommsSem.WaitOne()
        If CurrentDevice.Serial = "0" Then
            wkrWorker.ReportProgress(0, "Escribiendo numero de serie")
            Dim NumS As Integer
            Dim StationID As Integer = Val(GetSetting("TestHermes", "STATION_ID", "STATION_ID", 0))
            If StationID > 0 And StationID < 100 Then
                NumS = Val(GetSetting("TestHermes", "NS", "NS", 0))
                NumS = (NumS + 1) Mod 10000
                SaveSetting("TestHermes", "NS", "NS", NumS)
                SerText = Val(Now.ToString("yyMM") & StationID.ToString("00") & NumS.ToString("0000"))
                fComms.TxSer("#F6" & SerText, 1000) 'PreSerial
            Else
                wkrWorker.ReportProgress(1, "Error, este ordenador no esta autorizado para escribir numeros de serie.")
                TestError = True
            End If
        End If
        fComms.CommsSem.ReleaseMutex()

        fComms.ReadInfo()
        If TestError Then
            wkrWorker.ReportProgress(0, "Control de calidad NO SUPERADO")
        Else
            wkrWorker.ReportProgress(0, "Control de calidad superado con exito")
            ' The sticker with the model alias is written only when no error was raised.
            GenerateStickerFileForDevice(False, "RALTEFEN", CStr(e.Argument))
        End If
        fGeneral.StartStopComRequest() 'Detener Comunicaciones



    End Sub

    ''' <summary>
    ''' Every report refreshes all measurement labels from the fields, so plain status messages also
    ''' show the values measured so far. A percentage of 0 sets the status label, 1 to 99 opens an
    ''' alarm box, and 100 or more drives the bar.
    ''' </summary>
    Private Sub BackgroundWorkerComms_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorkerComms.ProgressChanged
        OS0.Text = Offset0
        OS1.Text = Offset1
        OS2.Text = Offset2
        OS3.Text = Offset3

        Volt0.Text = V0
        Volt1.Text = V1
        Volt2.Text = V2
        Volt3.Text = V3

        Cur0.Text = I0
        Cur1.Text = I1
        Cur2.Text = I2
        Cur3.Text = I3

        AvV.Text = AverageV
        AvI.Text = AverageI

        If (e.ProgressPercentage >= 100) Then
            ' A value above Maximum is replaced by Minimum.
            ProgressBar1.Value = If(e.ProgressPercentage - 100 <= ProgressBar1.Maximum, e.ProgressPercentage - 100, ProgressBar1.Minimum)
        ElseIf (e.ProgressPercentage > 0) Then
            MsgBox(e.UserState) 'Mensaje alarma
        Else
            LabelTest.Text = e.UserState 'Imprimir
        End If
    End Sub
End Class
End Namespace
