' Runs a production quality-control test on a connected device over the serial link in fComms and
' shows the result on this form. Command1_Click drives the whole sequence: it drives each of four
' outputs at two levels, reads inputs and analog channels back through ReadTest into the shared
' Diag record, polls GSM status, shows any logged errors, writes a serial number if none is set,
' and ends with a manual idle-current check. Every exchange with the device happens while
' fComms.CommsSem is held, which keeps other users of the link out. Failures are gathered in one
' flag instead of stopping the run, so each failed check is shown before the final verdict.
Namespace UniversalConfigTool
Public Class Test

    ' ADCRatio 2.448107448
    Const Ratio As Double = 0.002448107448


    Dim Names As Boolean
    Dim WrOut As Boolean
    Dim OutLatch As Short

    ''' <summary>
    ''' Holds one decoded diagnostic reply. ADC0 to ADC3 are in volts after scaling by Ratio; the
    ''' other fields keep the raw numbers from the reply.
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
    ''' Shared between ReadTest, which writes it, and Command1_Click, which reads it. Each ReadTest
    ''' call overwrites or replaces it, so a value is only valid until the next call.
    ''' </summary>
    Dim Diag As New TPDiag

    ''' <summary>
    ''' The timer only runs while the form is active, so the status labels and the start button are
    ''' not refreshed in the background.
    ''' </summary>
    Private Sub Test_Activated(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Activated
        Timer1.Enabled = True
    End Sub

    Private Sub Test_Deactivate(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Deactivate
        Timer1.Enabled = False
    End Sub
    ''' <summary>
    ''' Command1_Click calls the same routine when it finishes.
    ''' </summary>
    Private Sub Command2_Click(sender As Object, e As EventArgs) Handles Command2.Click
        fGeneral.StartStopComRequest()
    End Sub
    Private Sub Command1_Click(sender As Object, e As EventArgs) Handles Command1.Click
        Dim ErrorDetected As Boolean
        Dim StringToChk As New System.Text.StringBuilder
        Dim i As Short
        Dim Msgs() As String
        Dim tot As Integer
        Dim HermesStationID As Integer
        Dim NSerie As Integer
        Dim Serial As String

        Serial = ""

        LabelTest.Text = "Iniciando..."
        GenerateStickerFileForDevice(True, "RALTEFEN", "")

        ' A firmware value of 710 matches the 7.10 in the message, so FW_Ver appears to hold the
        ' version times 100. Failing this check sets the flag but the test still runs.
        If CurrentDevice.FW_Ver < 710 Then
            MsgBox("Error, la version de firmware debe ser 7.10 o superior.")
            ErrorDetected = True
        End If
        ' The lock is held for the whole I/O and GSM block, and the Finally releases it even if a
        ' transmit throws.
        fComms.CommsSem.WaitOne()
        Try
        fComms.TxSer("#651", 5000)
        fComms.TxSer("#41VO0=0;VO1=0;VO2=0;VO3=0", 1000)

        ' The rest of the block runs only if the reply to the first command starts with "#BE1".
        ' Otherwise every I/O and GSM check is skipped and the run is marked failed.
        If Mid(fComms.RxBuf, 1, 4) = "#BE1" Then
            If CurrentDevice.VBat < 5 Then
                MsgBox("Tension de bateria demasiado baja")
                ErrorDetected = True
            End If

            ' Before each step all four outputs are set to 0, so only the one output driven in
            ' that step should read high.
            fComms.TxSer("#41VO0=0;VO1=0;VO2=0;VO3=0", 1000)

            LabelTest.Text = "Comprobando E/S (1/8)..."
            ' Each step follows the same order: drive one output, wait 3 s for the readings to
            ' settle, read, then check DIN and all four analog channels.
            fComms.TxSer("#41VO0=12", 1000)
            fComms.Delay(3000)
            ReadTest()
            ' Each expected DIN value has exactly two bits set: 5 is bits 0 and 2, 10 is bits 1
            ' and 3, 80 is bits 4 and 6, and 160 is bits 5 and 7.
            If Diag.DIN <> 5 Then
                MsgBox("Error en S0, se esperaba 5, lectura=" & Diag.DIN)
                ErrorDetected = True
            End If
            ' The window 4.3 to 4.42 V brackets 4.36 V. That is about 1781 raw counts, since 1781
            ' × 0.002448107448 ≈ 4.360. Undriven channels only need to stay below 0.7 V.
            If Diag.ADC0 > 4.42 Or Diag.ADC0 < 4.3 Then
                MsgBox("Error en A0, se esperaba 4.36, lectura=" & Diag.ADC0)
                ErrorDetected = True
            End If
            If Diag.ADC1 > 0.7 Then
                MsgBox("Error en A1, se esperaba < 0.7, lectura=" & Diag.ADC1)
                ErrorDetected = True
            End If
            If Diag.ADC2 > 0.7 Then
                MsgBox("Error en A2, se esperaba < 0.7, lectura=" & Diag.ADC2)
                ErrorDetected = True
            End If
            If Diag.ADC3 > 0.7 Then
                MsgBox("Error en A3, se esperaba < 0.7, lectura=" & Diag.ADC3)
                ErrorDetected = True
            End If

            fComms.TxSer("#41VO0=0;VO1=0;VO2=0;VO3=0", 1000)
            LabelTest.Text = "Comprobando E/S (2/8)..."
            fComms.TxSer("#41VO1=12", 1000)
            fComms.Delay(3000)
            ReadTest()
            If Diag.DIN <> 10 Then
                MsgBox("Error en S1, se esperaba 10, lectura=" & Diag.DIN)
                ErrorDetected = True
            End If
            If Diag.ADC0 > 0.7 Then
                MsgBox("Error en A0, se esperaba < 0.7, lectura=" & Diag.ADC0)
                ErrorDetected = True
            End If
            If Diag.ADC1 > 4.42 Or Diag.ADC1 < 4.3 Then
                MsgBox("Error en A1, se esperaba 4.36, lectura=" & Diag.ADC1)
                ErrorDetected = True
            End If
            If Diag.ADC2 > 0.7 Then
                MsgBox("Error en A2, se esperaba < 0.7, lectura=" & Diag.ADC2)
                ErrorDetected = True
            End If
            If Diag.ADC3 > 0.7 Then
                MsgBox("Error en A3, se esperaba < 0.7, lectura=" & Diag.ADC3)
                ErrorDetected = True
            End If


            fComms.TxSer("#41VO0=0;VO1=0;VO2=0;VO3=0", 1000)
            LabelTest.Text = "Comprobando E/S (3/8)..."
            fComms.TxSer("#41VO2=12", 1000)
            fComms.Delay(3000)
            ReadTest()
            If Diag.DIN <> 80 Then
                MsgBox("Error en S2, se esperaba 80, lectura=" & Diag.DIN)
                ErrorDetected = True
            End If

            If Diag.ADC0 > 0.7 Then
                MsgBox("Error en A0, se esperaba < 0.7, lectura=" & Diag.ADC0)
                ErrorDetected = True
            End If
            If Diag.ADC1 > 0.7 Then
                MsgBox("Error en A1, se esperaba < 0.7, lectura=" & Diag.ADC1)
                ErrorDetected = True
            End If
            If Diag.ADC2 > 4.42 Or Diag.ADC2 < 4.3 Then
                MsgBox("Error en A2, se esperaba 4.36, lectura=" & Diag.ADC2)
                ErrorDetected = True
            End If
            If Diag.ADC3 > 0.7 Then
                MsgBox("Error en A3, se esperaba < 0.7, lectura=" & Diag.ADC3)
                ErrorDetected = True
            End If


            fComms.TxSer("#41VO0=0;VO1=0;VO2=0;VO3=0", 1000)
            LabelTest.Text = "Comprobando E/S (4/8)..."
            fComms.TxSer("#41VO3=12", 1000)
            fComms.Delay(3000)
            ReadTest()
            If Diag.DIN <> 160 Then
                MsgBox("Error en S3, se esperaba 160, lectura=" & Diag.DIN)
                ErrorDetected = True
            End If

            If Diag.ADC0 > 0.7 Then
                MsgBox("Error en A0, se esperaba < 0.7, lectura=" & Diag.ADC0)
                ErrorDetected = True
            End If
            If Diag.ADC1 > 0.7 Then
                MsgBox("Error en A1, se esperaba < 0.7, lectura=" & Diag.ADC1)
                ErrorDetected = True
            End If
            If Diag.ADC2 > 0.7 Then
                MsgBox("Error en A2, se esperaba < 0.7, lectura=" & Diag.ADC2)
                ErrorDetected = True
            End If
            ' ADC3 expects 2.5 V with a narrow window in both the 12 and 24 steps, unlike A0 to
            ' A2, whose expected value roughly doubles between levels.
            If Diag.ADC3 > 2.51 Or Diag.ADC3 < 2.485 Then
                MsgBox("Error en A3, se esperaba 2.5, lectura=" & Diag.ADC3)
                ErrorDetected = True
            End If


            fComms.TxSer("#41VO0=0;VO1=0;VO2=0;VO3=0", 1000)

            LabelTest.Text = "Comprobando E/S (5/8)..."
            fComms.TxSer("#41VO0=24", 1000)
            fComms.Delay(3000)
            ReadTest()
            If Diag.DIN <> 5 Then
                MsgBox("Error en S0, se esperaba 5, lectura=" & Diag.DIN)
                ErrorDetected = True
            End If
            ' At the 24 level the driven channel must read 8.55 to 8.8 V. That is about 3554 raw
            ' counts for 8.7 V.
            If Diag.ADC0 > 8.8 Or Diag.ADC0 < 8.55 Then
                MsgBox("Error en A0, se esperaba 8.7, lectura=" & Diag.ADC0)
                ErrorDetected = True
            End If
            If Diag.ADC1 > 0.7 Then
                MsgBox("Error en A1, se esperaba < 0.7, lectura=" & Diag.ADC1)
                ErrorDetected = True
            End If
            If Diag.ADC2 > 0.7 Then
                MsgBox("Error en A2, se esperaba < 0.7, lectura=" & Diag.ADC2)
                ErrorDetected = True
            End If
            If Diag.ADC3 > 0.7 Then
                MsgBox("Error en A3, se esperaba < 0.7, lectura=" & Diag.ADC3)
                ErrorDetected = True
            End If

            fComms.TxSer("#41VO0=0;VO1=0;VO2=0;VO3=0", 1000)
            LabelTest.Text = "Comprobando E/S (6/8)..."
            fComms.TxSer("#41VO1=24", 1000)
            fComms.Delay(3000)
            ReadTest()
            If Diag.DIN <> 10 Then
                MsgBox("Error en S1, se esperaba 10, lectura=" & Diag.DIN)
                ErrorDetected = True
            End If
            If Diag.ADC0 > 0.7 Then
                MsgBox("Error en A0, se esperaba < 0.7, lectura=" & Diag.ADC0)
                ErrorDetected = True
            End If
            If Diag.ADC1 > 8.8 Or Diag.ADC1 < 8.55 Then
                MsgBox("Error en A1, se esperaba 8.7, lectura=" & Diag.ADC1)
                ErrorDetected = True
            End If
            If Diag.ADC2 > 0.7 Then
                MsgBox("Error en A2, se esperaba < 0.7, lectura=" & Diag.ADC2)
                ErrorDetected = True
            End If
            If Diag.ADC3 > 0.7 Then
                MsgBox("Error en A3, se esperaba < 0.7, lectura=" & Diag.ADC3)
                ErrorDetected = True
            End If


            fComms.TxSer("#41VO0=0;VO1=0;VO2=0;VO3=0", 1000)
            LabelTest.Text = "Comprobando E/S (7/8)..."
            fComms.TxSer("#41VO2=24", 1000)
            fComms.Delay(3000)
            ReadTest()
            If Diag.DIN <> 80 Then
                MsgBox("Error en S2, se esperaba 80, lectura=" & Diag.DIN)
                ErrorDetected = True
            End If

            If Diag.ADC0 > 0.7 Then
                MsgBox("Error en A0, se esperaba < 0.7, lectura=" & Diag.ADC0)
                ErrorDetected = True
            End If
            If Diag.ADC1 > 0.7 Then
                MsgBox("Error en A1, se esperaba < 0.7, lectura=" & Diag.ADC1)
                ErrorDetected = True
            End If
            If Diag.ADC2 > 8.8 Or Diag.ADC2 < 8.55 Then
                MsgBox("Error en A2, se esperaba 8.7, lectura=" & Diag.ADC2)
                ErrorDetected = True
            End If
            If Diag.ADC3 > 0.7 Then
                MsgBox("Error en A3, se esperaba < 0.7, lectura=" & Diag.ADC3)
                ErrorDetected = True
            End If


            fComms.TxSer("#41VO0=0;VO1=0;VO2=0;VO3=0", 1000)
            LabelTest.Text = "Comprobando E/S (8/8)..."
            fComms.TxSer("#41VO3=24", 1000)
            fComms.Delay(3000)
            ReadTest()
            If Diag.DIN <> 160 Then
                MsgBox("Error en S3, se esperaba 160, lectura=" & Diag.DIN)
                ErrorDetected = True
            End If

            If Diag.ADC0 > 0.7 Then
                MsgBox("Error en A0, se esperaba < 0.7, lectura=" & Diag.ADC0)
                ErrorDetected = True
            End If
            If Diag.ADC1 > 0.7 Then
                MsgBox("Error en A1, se esperaba < 0.7, lectura=" & Diag.ADC1)
                ErrorDetected = True
            End If
            If Diag.ADC2 > 0.7 Then
                MsgBox("Error en A2, se esperaba < 0.7, lectura=" & Diag.ADC2)
                ErrorDetected = True
            End If
            If Diag.ADC3 > 2.51 Or Diag.ADC3 < 2.485 Then
                MsgBox("Error en A3, se esperaba 2.5, lectura=" & Diag.ADC3)
                ErrorDetected = True
            End If


            fComms.TxSer("#41VO0=0;VO1=0;VO2=0;VO3=0", 1000)
            LabelTest.Text = "Comprobando GSM..."

            ' Polls up to 11 times, 3 s apart, which is about 33 s at most. The loop stops as soon
            ' as the status leaves 0.
            For i = 0 To 10
                fComms.Delay(3000)
                ReadTest()
                If Diag.GSMStatus <> 0 Then
                    Exit For
                End If
            Next i

            ' Only status 1 passes. Status 0 after the loop means the modem never left
            ' initialization. A value outside 0 to 8 shows no message and does not set the flag.
            Select Case Diag.GSMStatus
                Case 0
                    MsgBox("Error, Gsm inicializando")
                    ErrorDetected = True
                Case 1
                    'Correct, ready for all tests
                Case 2
                    MsgBox("Error, PIN bloqueado")
                    ErrorDetected = True
                Case 3
                    MsgBox("Error, PUK bloqueado")
                    ErrorDetected = True
                Case 4
                    MsgBox("Error, Gsm no registrado")
                    ErrorDetected = True
                Case 5
                    MsgBox("Error, Gsm no presente")
                    ErrorDetected = True
                Case 6
                    MsgBox("Error, Gsm SIM no presente")
                    ErrorDetected = True
                Case 7
                    MsgBox("Error, Gsm SIM invalida")
                    ErrorDetected = True
                Case 8
                    MsgBox("Error, Gsm PIN no valido")
                    ErrorDetected = True
            End Select

            ' An RSSI outside the bar's range shows as the minimum, which avoids the exception
            ' that setting an out-of-range Value would raise.
            ProgressBar1.Value = If(Diag.RSSI >= ProgressBar1.Minimum And Diag.RSSI <= ProgressBar1.Maximum, Diag.RSSI, ProgressBar1.Minimum)

        Else
            ' A missing or wrong handshake reply fails the run, but the later error-log and serial
            ' steps still execute.
            ErrorDetected = True
        End If
        Finally
            fComms.CommsSem.ReleaseMutex()
        End Try

        ' Verifica que la electronica está funcionando y también ha verificado la calibración.
        StringToChk = TestErrorLogCheck()

        ' The report is split at line feeds. Each non-empty line is shown and fails the run; empty
        ' pieces, such as the one after a trailing line feed, are ignored.
        Msgs = StringToChk.ToString.Split(vbLf)
        tot = Msgs.Length
        For i = 0 To tot - 1
            If Msgs(i) <> "" Then
                MsgBox(Msgs(i))
                ErrorDetected = True
            End If
        Next i


        ' Reacquired so that reading the counters and writing the serial are not interleaved with
        ' other link traffic.
        fComms.CommsSem.WaitOne()
        ' A serial is written only when the device reports "0", so a unit that already has one
        ' keeps it.
        If CurrentDevice.Serial = "0" Then
            LabelTest.Text = "Escribiendo numero de serie"
            ' Obtiene el número de estación de la base de datos y controla que esté entre 1 y 99.
            HermesStationID = CInt(Val(GetSetting("TestHermes", "STATION_ID", "STATION_ID", CStr(0))))
            If HermesStationID > 0 And HermesStationID < 100 Then
                ' Obtiene el número de serie de la base de datos, lo incrementa y lo guarda en la base de datos

                NSerie = CInt(Val(GetSetting("TestHermes", "NS", "NS", CStr(0))))
                NSerie = NSerie + 1
                ' Wraps after 9999: 9999 + 1 = 10000, and 10000 Mod 10000 = 0, so the next serial
                ' uses 0000.
                NSerie = NSerie Mod 10000
                ' The counter is saved before the serial is sent, so a number is used up even if
                ' the device write does not take.
                SaveSetting("TestHermes", "NS", "NS", CStr(NSerie))

                ' Concatenates yyMM, a two-digit station and a four-digit counter. For example,
                ' station 7 with counter 42 appends "070042". Val then CStr turns the string into
                ' a plain number without leading zeros.
                Serial = CStr(Val(Now.ToString("yyMM") + HermesStationID.ToString("00") + NSerie.ToString("0000")))
                fComms.TxSer("#F6" & Serial, 1000)
            Else
                MsgBox("Error, este ordenador no esta autorizado para escribir numeros de serie.")
                ErrorDetected = True
            End If

        End If
        fComms.CommsSem.ReleaseMutex()


        ' Refreshes CurrentDevice so the label shows the serial just written rather than the old
        ' "0".
        fComms.ReadInfo()
        DigitSerial.Text = CurrentDevice.Serial

        LabelTest.Text = "Comprobacion de consumo en modo idle, desconecte el USB y J9"
        fComms.CommsSem.WaitOne()
        ' Sent just before the operator unplugs the link, and released at once, since no further
        ' replies are read.
        fComms.TxSer("#FB", 1000)
        fComms.CommsSem.ReleaseMutex()

        MsgBox("Desconecte el cable de diagnostico y compruebe que la tension del polimetro es menor de 50mV", vbOKOnly)

        ' The sticker file is generated a second time only when no check failed. The first call,
        ' at the start, passes True instead.
        If ErrorDetected Then
            LabelTest.Text = "Control de calidad NO SUPERADO"
        Else
            LabelTest.Text = "Control de calidad superado con exito"
            GenerateStickerFileForDevice(False, "RALTEFEN", "")
        End If
        fGeneral.StartStopComRequest()
    End Sub

    ''' <summary>
    ''' Sends "#F4" and parses fields 2 to 11 of the reply into Diag, scaling the four ADC fields by
    ''' Ratio. It runs inside the caller's hold on CommsSem.
    ''' </summary>
    Private Sub ReadTest()
        fComms.TxSer("#F4", 1000)
        ' A wrong reply leaves Diag all zero. DIN checks then fail, but every "< 0.7" analog check
        ' passes, and the GSM loop keeps polling.
        If Mid(fComms.RxBuf, 1, 3) = "#0B" Then
            ' If the reply does not start with "#0B", Diag is cleared to zero values.
            Diag.DIN = Val(fComms.GetField(2, ""))
            Diag.DOUT = Val(fComms.GetField(3, ""))
            ' Converts raw counts to volts, for example 1021 × 0.002448107448 ≈ 2.4995 V, just
            ' inside the 2.485 to 2.51 window for A3.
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

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Shows "0" when this computer has no station ID saved.
        LabelStatID.Text = "STATION ID: " & GetSetting("TestHermes", "STATION_ID", "STATION_ID", CStr(0))
        ' The test button is enabled only while the link is online, so a run cannot start without
        ' a device.
        If fComms.OnLine Then
            Command1.Enabled = True
            ' The comma is replaced with a dot so the voltage reads the same on systems that use a
            ' decimal comma.
            DigitVin.Text = CStr(CurrentDevice.VBat).Replace(",", ".")
            DigitSerial.Text = CurrentDevice.Serial
        Else
            Command1.Enabled = False
        End If
    End Sub
End Class
End Namespace
