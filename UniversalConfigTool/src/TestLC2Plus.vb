' Runs a factory check on an LC2+ unit over the serial link and, if it passes, writes a serial
' number and produces a sticker file. Load fills the model list, and the timer refreshes the
' station ID, battery voltage, serial and RSSI from CurrentDevice while the form is active.
' Command1 starts BackgroundWorkerComms. Its DoWork sends commands through fComms, reads
' diagnostics into the shared Diag via ReadTest, and reports each step through ProgressChanged.
' Progress value 0 updates LabelTest, and value 1 opens a message box. The worker holds
' fComms.CommsSem around each block of serial traffic and ends by calling
' fGeneral.StartStopComRequest.
Namespace UniversalConfigTool
Public Class TestLC2Plus
    Private Const Ratio As Single = 0.0024475
    Private Names As Boolean
    Private WrOut As Boolean
    Private OutLatch As Short
    Private Manufacturer As String
    Private ModelSelection As String
    ''' <summary>
    ''' One parsed diagnostic reply. ReadTest fills it from fields 2 to 11 of a #0B answer, in
    ''' declaration order; a new instance holds all zeros.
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
    ''' Shared by every ReadTest call. Each check reads whatever the last ReadTest call left
    ''' here.
    ''' </summary>
    Dim Diag As New TPDiag

    Private Sub TestLC2Plus_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ComboBoxModel.Items.Add("MC0000161: HERMES LC2+ 2G")
        ComboBoxModel.Items.Add("MC0000205: HERMES LC2+ 2G/3G")
        ComboBoxModel.Items.Add("MC0000350: HERMES LC2+ 2G/4G-E")
        ' The text from character 12 onward is used as the model name. For example, "MC0000161:
        ' HERMES LC2+ 2G" gives "HERMES LC2+ 2G", because the code and ": " take 11 characters.
        ComboBoxModel.Items.Add("MC0000???: HERMES LC2+ 2G/4G-L")
    End Sub

    Private Sub Test_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' The status labels are only refreshed while this form is the active window.
        Timer1.Enabled = True
    End Sub
    Private Sub Test_Deactivate(sender As Object, e As EventArgs) Handles Me.Deactivate
        Timer1.Enabled = False
    End Sub
    Private Sub Command2_Click(sender As Object, e As EventArgs) Handles Command2.Click
        ' Start/Stop COMMS
        fGeneral.StartStopComRequest()
    End Sub

    Private Sub Command1_Click(sender As Object, e As EventArgs) Handles Command1.Click
        ' RunWorkerAsync throws if the worker is already running, so a second click during a test
        ' is ignored.
        If BackgroundWorkerComms.IsBusy Then Exit Sub
        BackgroundWorkerComms.RunWorkerAsync()
    End Sub

    Private Sub ComboBoxModel_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxModel.SelectedIndexChanged
        ' Manufacturer is the same for every model. The full item text is kept in ModelSelection
        ' and trimmed at character 12 only when the sticker is generated.
        Manufacturer = "RALTEFEN"
        LabelAlias.Text = Mid(ComboBoxModel.Text, 12)
        ModelSelection = ComboBoxModel.Text
    End Sub

    ''' <summary>
    ''' Sends #F41 when V5On is set and #F40 otherwise, then parses the reply left in fComms.RxBuf.
    ''' Val turns a missing or non-numeric field into 0.
    ''' </summary>
    Private Sub ReadTest(V5On As Boolean)
        If V5On Then
            fComms.TxSer("#F41", 1000)
        Else
            fComms.TxSer("#F40", 1000)
        End If
        ' Diag is cleared first and only filled when the reply starts with #0B, so a failed
        ' read leaves zeros rather than an older reading.
        Diag = New TPDiag
        If Mid(fComms.RxBuf, 1, 3) = "#0B" Then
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
        End If
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' GetSetting returns 0 when no station ID has been saved on this computer.
        LabelStatID.Text = "STATION ID: " & GetSetting("TestHermes", "STATION_ID", "STATION_ID", 0)
        If fComms.OnLine Then
            Command1.Enabled = True
            ' Commas are turned into dots, so a locale that writes decimals with a comma still
            ' shows a dot.
            DigitVin.Text = CStr(CurrentDevice.VBat).Replace(",", ".")
            DigitSerial.Text = CurrentDevice.Serial
            ' ProgressBar1.Maximum is 32. An RSSI outside 0..32 is shown as the minimum.
            ProgressBar1.Value = If(CurrentDevice.RSSI >= ProgressBar1.Minimum And CurrentDevice.RSSI <= ProgressBar1.Maximum, CurrentDevice.RSSI, ProgressBar1.Minimum)
        Else
            Command1.Enabled = False
        End If
    End Sub

    '==================================
    ' EJECUCION DEL TEST
    '==================================
    Private Sub BackgroundWorkerComms_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorkerComms.DoWork
        ' Failures only set this flag and the sequence carries on, so one run reports every fault
        ' found.
        Dim Fail As Boolean

        ' Informe de estado y acciones
        Dim Bw As System.ComponentModel.BackgroundWorker = CType(sender, System.ComponentModel.BackgroundWorker)

        Dim StringTest As New System.Text.StringBuilder
        Dim NS As Integer
        Dim serial As String = ""

        ' ReportProgress only posts the message to the form's thread. The worker keeps going while
        ' an error message box is open.
        Bw.ReportProgress(0, "Iniciando...")
        GenerateStickerFileForDevice(True, "RALTEFEN", "")

        ' The version is held as an integer, so 712 is version 7.12. An older firmware marks the
        ' test failed, but the remaining steps still run.
        If CurrentDevice.FW_Ver < 712 Then
            Bw.ReportProgress(1, "Error, la version de firmware debe ser 7.12 o superior.")
            Fail = True
        End If

        '+++++++++++++++++++++++++++++++++++++++++++++++++
        'Intercambio de datos via comunicaciones serie
        '+++++++++++++++++++++++++++++++++++++++++++++++++
        Dim i As Short
        ' The lock covers the whole hardware sequence. The Finally below releases it even if a
        ' step throws.
        fComms.CommsSem.WaitOne()
        Try
        fComms.Delay(2000)
        fComms.TxSer("#651", 5000) 'Reset software configuration
        fComms.TxSer("#41ONEWCONF0=,UNIT=,ONEWADD=000.000.000.000.000.000.000.000,1WTEMP", 1000)

        '-------------------------------------------
        ' Comprobacion puertos de entrada/salida
        '-------------------------------------------
        fComms.TxSer("#41OUT0=0;OUT1=0;OUT2=0;OUT3=0", 1000)

        ' The hardware checks run only if the outputs-off command is answered with #BE1; any other
        ' reply fails the test. The mains-failure check below runs in either case.
        If Mid(fComms.RxBuf, 1, 4) = "#BE1" Then

            '+++++++++++++++++++++++++++++++++++++++++++++++++++
            ' Comprobacion circuitos: Carga, bateria, tension red
            '+++++++++++++++++++++++++++++++++++++++++++++++++++
            For i = 0 To 20
                ' Up to 21 readings are taken until Vin lies strictly between 3.7 and 3.9. If the
                ' loop finishes without Exit For, i ends at 21, and that is what the check below
                ' detects.
                ReadTest(False)
                If Diag.Vin < 3.9 And Diag.Vin > 3.7 Then Exit For
            Next i
            If i > 20 Then
                Fail = True
                Bw.ReportProgress(1, "Error en circuito de carga, tension flotante fuera de rango: " & Str(Diag.Vin) & "v")
            End If

            ' This runs after the float check and allows another 21 readings for Vin to exceed
            ' 4.15.
            For i = 0 To 20
                ReadTest(False)
                If Diag.Vin > 4.15 Then Exit For
            Next i
            If i > 20 Then
                Fail = True
                Bw.ReportProgress(1, "Error en circuito de carga, la tension no alcanza 4.2v")
            End If

            Bw.ReportProgress(0, "Comprobando E/S...")
            ' Each output step turns on one output, waits 3 s, and requires an exact DIN value
            ' with two input bits set. Here 5 means DI0 (1) and DI2 (4). A reading of 1 means only
            ' DI0 responded, so DI2 is blamed; 4 blames DI0; and 0 blames the relay.
            fComms.TxSer("#41OUT0=1;OUT1=0;OUT2=0;OUT3=0", 1000)
            fComms.Delay(3000)
            ReadTest(False)
            Select Case Diag.DIN
                Case 5
                Case 0
                    Bw.ReportProgress(1, "Fallo en rele 0")
                    Fail = True
                Case 1
                    Bw.ReportProgress(1, "Fallo en DI2")
                    Fail = True
                Case 4
                    Bw.ReportProgress(1, "Fallo en DI0")
                    Fail = True
                Case Else
                    Bw.ReportProgress(1, "Error desconocido salida 0")
                    Fail = True
            End Select

            ' The expected value is 10, which is DI1 (2) plus DI3 (8). A reading of 2 means DI3
            ' stayed off, and 8 means DI1 stayed off.
            fComms.TxSer("#41OUT0=0;OUT1=1;OUT2=0;OUT3=0", 1000)
            fComms.Delay(3000)
            ReadTest(False)
            Select Case Diag.DIN
                Case 10
                Case 0
                    Bw.ReportProgress(1, "Fallo en rele 1")
                    Fail = True
                Case 2
                    Bw.ReportProgress(1, "Fallo en DI3")
                    Fail = True
                Case 8
                    Bw.ReportProgress(1, "Fallo en DI1")
                    Fail = True
                Case Else
                    Bw.ReportProgress(1, "Error desconocido salida 1")
                    Fail = True
            End Select

            ' The expected value is 80, which is DI4 (16) plus DI6 (64). A reading of 16 blames
            ' DI6, and 64 blames DI4.
            fComms.TxSer("#41OUT0=0;OUT1=0;OUT2=1;OUT3=0", 1000)
            fComms.Delay(3000)
            ReadTest(False)
            Select Case Diag.DIN
                Case 80
                Case 0
                    Bw.ReportProgress(1, "Fallo en rele 2")
                    Fail = True
                Case 16
                    Bw.ReportProgress(1, "Fallo en DI6")
                    Fail = True
                Case 64
                    Bw.ReportProgress(1, "Fallo en DI4")
                    Fail = True
                Case Else
                    Bw.ReportProgress(1, "Error desconocido salida 2")
                    Fail = True
            End Select

            ' The expected value is 160, which is DI5 (32) plus DI7 (128). Any extra bit set, such
            ' as the mains bit 256, also falls into Case Else.
            fComms.TxSer("#41OUT0=0;OUT1=0;OUT2=0;OUT3=1", 1000)
            fComms.Delay(3000)
            ReadTest(False)
            Select Case Diag.DIN
                Case 160
                Case 0
                    Bw.ReportProgress(1, "Fallo en rele 3")
                    Fail = True
                Case 32
                    Bw.ReportProgress(1, "Fallo en DI7")
                    Fail = True
                Case 128
                    Bw.ReportProgress(1, "Fallo en DI5")
                    Fail = True
                Case Else
                    Bw.ReportProgress(1, "Error desconocido salida 3")
                    Fail = True
            End Select
            fComms.TxSer("#41OUT0=0;OUT1=0;OUT2=0;OUT3=0", 1000)

            ' Test 5v output
            ReadTest(True)
            ' The first #F41 read switches the 5 V output on. Only the reading taken after the 3 s
            ' wait is judged, and it must show the same 160 as OUT3.
            fComms.Delay(3000)
            ReadTest(True)
            ' With all outputs off, DIN can only be 160 through the 5 V output. A reading of 0
            ' therefore blames that output rather than a relay.
            Select Case Diag.DIN
                Case 160
                Case 0
                    Bw.ReportProgress(1, "Fallo en salida de 5v")
                    Fail = True
                Case 32
                    Bw.ReportProgress(1, "Fallo en DI7")
                    Fail = True
                Case 128
                    Bw.ReportProgress(1, "Fallo en DI5")
                    Fail = True
                Case Else
                    Bw.ReportProgress(1, "Error desconocido test 5v")
                    Fail = True
            End Select

            '-------------------------------------------
            ' Medida entrada temperatura
            '-------------------------------------------
            If Diag.ADC0 > 40 Or Diag.ADC0 < 5 Then
                ' ADC0 comes from the last #F41 reading and is accepted from 5 to 40 inclusive.
                Bw.ReportProgress(1, "Error temperatura de sonda fuera de rango, lectura=" & Diag.ADC0)
                Fail = True
            End If

            '-------------------------------------------
            ' Estado GSM
            '-------------------------------------------
            Bw.ReportProgress(0, "Comprobando GSM...")
            ' Up to 11 readings are taken 3 s apart, about 33 s at most, until GSMStatus leaves 0.
            ' Only status 1 passes. A failed last read leaves zeros and is reported as still
            ' initialising.
            For i = 0 To 10
                fComms.Delay(3000)
                ReadTest(False)
                If Diag.GSMStatus <> 0 Then Exit For
            Next i
            Select Case Diag.GSMStatus
                Case 0
                    Bw.ReportProgress(1, "Error, GSM inicializando")
                    Fail = True
                Case 1
                Case 2
                    Bw.ReportProgress(1, "Error, PIN bloqueado")
                    Fail = True
                Case 3
                    Bw.ReportProgress(1, "Error, PUK bloqueado")
                    Fail = True
                Case 4
                    Bw.ReportProgress(1, "Error, GSM no registrado")
                    Fail = True
                Case 5
                    Bw.ReportProgress(1, "Error, GSM no presente")
                    Fail = True
                Case 6
                    Bw.ReportProgress(1, "Error, GSM SIM no presente")
                    Fail = True
                Case 7
                    Bw.ReportProgress(1, "Error, GSM SIM invalida")
                    Fail = True
                Case 8
                    Bw.ReportProgress(1, "Error, GSM PIN no valido")
                    Fail = True
                Case Else
                    Bw.ReportProgress(1, "Error, estado GSM inesperado")
                    Fail = True
            End Select
        Else
            ' Without #BE1 none of the hardware checks run, but the mains check below still does.
            Bw.ReportProgress(1, "Error, respuesta inesperada al apagar las salidas")
            Fail = True
        End If

        '-------------------------------------------
        ' Comprobacion baja tension de red
        '-------------------------------------------
        ' The prompt is shown on the form's thread and the worker waits until it is closed. 5 s
        ' later, bit 8 (256) of DIN must be set.
        Me.Invoke(New MethodInvoker(Sub() MsgBox("Desconecte la tension de red")))
        fComms.Delay(5000)
        ReadTest(False)
        If (Diag.DIN And 256) = 0 Then
            Bw.ReportProgress(1, "Error en deteccion fallo de red")
            Fail = True
        End If
        Finally
            ' Released on every path out of the Try, including exceptions from the serial calls.
            fComms.CommsSem.ReleaseMutex()
        End Try
        '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
        ' Get application log, 
        ' Se muestran todos los errores acumulados en percepcion, estos errores pueden ser esperados
        ' tales como circuito de alarma y circuito de carga, asi como errores en circuitos sin determinar
        ' tales como el watcdog al no responder a SW reset.
        '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
        StringTest = TestErrorLogCheck()

        Dim sep As String
        Dim tokens() As String
        sep = vbLf
        ' Split is given a one-character string, so each line of the log becomes a token. Empty
        ' tokens, such as the one after a trailing line feed, are skipped, and every other line
        ' counts as a failure.
        tokens = StringTest.ToString.Split(sep)
        For i = 0 To tokens.Length - 1
            If tokens(i) <> "" Then
                Bw.ReportProgress(1, tokens(i))
                Fail = True
            End If
        Next

        '+++++++++++++++++++++++++++++++++++++++++++++++++
        'Grabacion numero de serie
        '+++++++++++++++++++++++++++++++++++++++++++++++++
        fComms.CommsSem.WaitOne()
        ' A serial is written only when the device reports "0", so a unit that already has one
        ' keeps it.
        If CurrentDevice.Serial = "0" Then
            Dim StationID As Integer

            Bw.ReportProgress(0, "Escribiendo numero de serie")
            StationID = Val(GetSetting("TestHermes", "STATION_ID", "STATION_ID", 0))
            ' Only station IDs from 1 to 99 may write serials, so the ID always fits the two
            ' digits used below.
            If StationID > 0 And StationID < 100 Then
                NS = Val(GetSetting("TestHermes", "NS", "NS", 0))
                ' The counter wraps from 9999 back to 0. It is saved before #F6 is sent, so a
                ' failed write still uses up the number.
                NS = (NS + 1) Mod 10000
                SaveSetting("TestHermes", "NS", "NS", NS)

                ' The serial is yyMM, then the station as two digits, then the counter as four
                ' digits. For example, station 7 and counter 42 give yyMM followed by "070042".
                ' Passing it through Val drops any leading zero of the year part.
                serial = Val(Now.ToString("yyMM") & StationID.ToString("00") & NS.ToString("0000")).ToString
                fComms.TxSer("#F6" & serial, 1000)
            Else
                Bw.ReportProgress(1, "Error, este ordenador no esta autorizado para escribir numeros de serie.")
                Fail = True
            End If
        End If
        ' This lock is released outside a Try, so an exception from TxSer here would leave it
        ' held.
        fComms.CommsSem.ReleaseMutex()

        ' Leer el numero de serie por que COMM llama a una rutina que desactiva el watchdog y limpia
        ' el buffer de la APP_LOG, esto borra todos los errores en el buffer de LOG
        fComms.ReadInfo()
        ' Controls belong to the form's thread, so the worker updates the label through Invoke.
        Me.Invoke(New Action(Sub() DigitSerial.Text = CurrentDevice.Serial))

        If Fail Then
            Bw.ReportProgress(0, "Control de calidad NO SUPERADO")
        Else
            Bw.ReportProgress(0, "Control de calidad superado con exito")
            Manufacturer = "RALTEFEN"
            Dim S As String = Mid(ModelSelection, 12)
            ' A sticker with the model name is produced only when every check passed.
            GenerateStickerFileForDevice(False, Manufacturer, S)
        End If
        ' Comms are toggled at the end of every run, whether it passed or failed.
        fGeneral.StartStopComRequest()

    End Sub

    Private Sub BackgroundWorkerComms_ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorkerComms.ProgressChanged
        ' A value above 0 marks an error and is shown as a message box; 0 is a status line.
        If e.ProgressPercentage > 0 Then
            MsgBox(e.UserState)
        Else
            LabelTest.Text = e.UserState
        End If

    End Sub

End Class
End Namespace
