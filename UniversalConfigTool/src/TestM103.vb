' Runs an automated quality test on a connected unit over the serial link and reports each result
' to the operator. The load handler fills the model list, and the selected model decides whether
' the Ethernet check runs. Clicking the test button starts a background worker. The worker sends
' commands through fComms while holding the CommsSem mutex, polls diagnostics with ReadTest into
' the shared Diag object, and collects failures in one flag. Progress messages return to the UI
' thread, where errors become message boxes and status lines update a label.
Imports System.Text

Namespace UniversalConfigTool
Public Class TestM103

    ''' <summary>
    ''' Holds one parsed diagnostics reply. ReadTest overwrites it on every call, so each check
    ''' reads only the values from the latest poll.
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
    ''' Multiplies each raw ADC field into the unit that the analog checks compare against 20.1.
    ''' </summary>
    Const Ratio As Single = 0.004923392F

    Private Diag As New TPDiag
    Private Names As Boolean
    Private WrOut As Boolean
    Private OutLatch As Short

    Private ModelSelection As String
    Private TestEnet As Boolean
    Private Sub TestM103_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ComboBoxModel.Items.Add("MC0000397: HERMES M103.E4G.E")
        ComboBoxModel.Items.Add("MC0000408: HERMES M103.L4G.E")
        ComboBoxModel.Items.Add("MC0000395: HERMES M103.E4G.X")
        ComboBoxModel.Items.Add("MC0000396: HERMES M103.L4G.X")
        ' Choosing index 0 raises SelectedIndexChanged, so ModelSelection, LabelAlias and TestEnet
        ' are set before any test can start.
        ComboBoxModel.SelectedIndex = 0
    End Sub
    Private Sub Test_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' The status timer runs only while this form is active and stops on Deactivate.
        Timer1.Enabled = True
    End Sub

    Private Sub Test_Deactivate(sender As Object, e As EventArgs) Handles Me.Deactivate
        Timer1.Enabled = False
    End Sub

    Private Sub Command2_Click(sender As Object, e As EventArgs) Handles Command2.Click
        fGeneral.StartStopComRequest()
    End Sub

    Private Sub Command1_Click(sender As Object, e As EventArgs) Handles Command1.Click
        ' Guards against a second click while a test is still running, because RunWorkerAsync
        ' throws if the worker is busy.
        If BackgroundWorkerComms.IsBusy Then Return
        BackgroundWorkerComms.RunWorkerAsync()
    End Sub

    Private Sub ReadTest()
        fComms.TxSer("#F4", 1000)
        ' Diag is only updated on a "#0B" reply. Otherwise it is cleared to zero values, and the
        ' checks after this call run on them.
        If Mid$(fComms.RxBuf, 1, 3) = "#0B" Then
            ' Fields 2 to 11 of the reply map in order onto Diag. Val returns a Double, which is
            ' narrowed into the Short or Single field.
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

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        ' Reads the station ID from the application settings on every tick, with 0 as the default.
        LabelStatID.Text = "STATION ID: " & GetSetting("TestHermes", "STATION_ID", "STATION_ID", 0)

        If fComms.OnLine Then
            ' The test button is enabled only while the device link is online.
            Command1.Enabled = True
            DigitVin.Text = CStr(CurrentDevice.VBat).Replace(",", ".")
            DigitSerial.Text = CurrentDevice.Serial
        Else
            Command1.Enabled = False
        End If

    End Sub

    Private Sub ComboBoxModel_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxModel.SelectedIndexChanged
        ' Drops the first 11 characters, the code and its ": " separator, so only the model alias
        ' remains.
        LabelAlias.Text = Mid$(ComboBoxModel.Text, 12)
        ModelSelection = ComboBoxModel.Text
        ' TestEnet is true for the two list entries whose text contains either substring. It is
        ' false for the others.
        TestEnet = ComboBoxModel.Text.Contains("M103.E4G.E") Or ComboBoxModel.Text.Contains("M103.L4G.E")
    End Sub

    Private Sub BackgroundWorkerComms_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorkerComms.DoWork

        Dim Worker As System.ComponentModel.BackgroundWorker = CType(sender, System.ComponentModel.BackgroundWorker)
        Dim ErrorFailTest As Boolean
        Dim AIshot0 As Single 'Test 1
        Dim AIshot1 As Single 'Test 2
        Dim AIshot2 As Single 'Test 1
        Dim AIshot3 As Single 'Test 2
        Dim Diference0 As Single
        Dim Diference1 As Single
        Dim Troz() As String
        Dim [Long] As Integer, Cont As Short
        Dim ErrorStickerLog As StringBuilder
        Dim GSMcont As Short
        Dim Toffset As Single
        Dim Vlong As Integer
        Dim Netsn As String
        Dim SerialCount As Integer
        Dim CodIT As New StringBuilder
        Dim VminResult, VmaxResult As Single
        Dim FiT As Integer

        ' VminResult and VmaxResult are both 20.1, so both analog pairs are checked against the
        ' same target.
        Netsn = ""
        VminResult = 20.1
        VmaxResult = 20.1

        ' These are percent tolerances: 0.5% for the pair's mean against the target and 0.2%
        ' between the two readings of a pair.
        Diference0 = 0.5
        Diference1 = 0.2

        Worker.ReportProgress(0, "Iniciando...")

        ' Called with True before any test. On a pass it is called again with False and the alias.
        GenerateStickerFileForDevice(True, "RALTEFEN", "")

        ' The mutex is held for the whole command sequence. The Finally block at the end releases
        ' it even if a command throws.
        fComms.CommsSem.WaitOne()
        Try

        fComms.TxSer("#651", 5000)
        fComms.TxSer("#41ONEWCONF0=,UNIT=,ONEWADD=000.000.000.000.000.000.000.000,1WTEMP", 1000)

        fComms.TxSer("#41LDHCP=1;LAUTODNS=1", 1000)

        ' The diagnostic tests run only if the reply to the last configuration command starts with
        ' this prefix. Otherwise a single configuration error is reported.
        If Mid$(fComms.RxBuf, 1, 4) = "#BE1" Then
            ReadTest() 'Lectura de los datos de diagnóstico.
            ' The supply reading must lie between 11.8 and 12.2 inclusive.
            If CurrentDevice.VBat < 11.8 Or CurrentDevice.VBat > 12.2 Then
                Worker.ReportProgress(1, "Error en lectura de tension de alimentacion, se esperaba 12.0, lectura=" & CurrentDevice.VBat)
                ErrorFailTest = True
            End If

            Worker.ReportProgress(0, "Comprobando E/S...")
            fComms.TxSer("#41OUT0=1", 1000)
            ' The delay lets the outputs settle before the inputs are read. With OUT0 on, DIN must
            ' be 170, and with it off, 85.
            fComms.Delay(3000)
            ReadTest()
            If Diag.DIN <> 170 Then
                Worker.ReportProgress(1, "Error en lectura entradas digitales, se esperaba 170, lectura=" & Diag.DIN)
                ErrorFailTest = True
            End If

            fComms.TxSer("#41OUT0=0", 1000)
            fComms.Delay(3000)
            ReadTest()
            If Diag.DIN <> 85 Then
                Worker.ReportProgress(1, "Error en lectura entradas digitales, se esperaba 85, lectura=" & Diag.DIN)
                ErrorFailTest = True
            End If

            fComms.TxSer("#41OUT1=1", 1000)
            fComms.Delay(5000)
            ReadTest()
            AIshot0 = Diag.ADC0
            AIshot2 = Diag.ADC2

            fComms.TxSer("#41OUT1=0", 1000)
            fComms.Delay(5000)
            ReadTest()
            AIshot1 = Diag.ADC1
            AIshot3 = Diag.ADC3

            ' Each pair combines one channel read with OUT1 on and one read with OUT1 off. For
            ' example, AI1=20.0 and AI2=20.05 give a mean of 20.025, which is 0.37% from 20.1 and
            ' passes. Their difference is 0.25% of AI2, which exceeds 0.2 and fails. A cleared
            ' Diag gives a mean of 0, which is 100% off and fails.
            Toffset = (AIshot1 + AIshot2) / 2
            If (Math.Abs(Toffset - VmaxResult) / VmaxResult * 100 > Diference0) Or (Math.Abs(AIshot1 - AIshot2) / AIshot2 * 100 > Diference1) Then
                Worker.ReportProgress(1, "Error AI1-AI2, se esperaba " & VmaxResult & ", AI1=" & AIshot1 & ", AI2=" & AIshot2)
                ErrorFailTest = True
            End If

            Toffset = (AIshot0 + AIshot3) / 2
            If (Math.Abs(Toffset - VminResult) / VminResult * 100 > Diference0) Or (Math.Abs(AIshot0 - AIshot3) / AIshot3 * 100 > Diference1) Then
                Worker.ReportProgress(1, "Error AI0-AI3, se esperaba " & VminResult & ", AI0=" & AIshot0 & ", AI3=" & AIshot3)
                ErrorFailTest = True
            End If

            Worker.ReportProgress(0, "Comprobando One Wire...")
            ' The mutex is released for ReadRealTime and taken back in Finally, so the outer
            ' Finally's release still matches an acquire.
            fComms.CommsSem.ReleaseMutex()
            Try
                fComms.ReadRealTime()
            Finally
                fComms.CommsSem.WaitOne()
            End Try


            ' The first probe reading passes only if it is between 10 and 40 inclusive.
            If (RealTime.OneWireInVal(0) > 40) Or (RealTime.OneWireInVal(0) < 10) Then
                Worker.ReportProgress(1, "Error temperatura de sonda fuera de rango, lectura=" & RealTime.OneWireInVal(0))
                ErrorFailTest = True
            End If

            Worker.ReportProgress(0, "Comprobando BUS Expansion...")
            fComms.TxSer("#F90115200009C41", 10000)
            ' Either of two 9-character reply prefixes is accepted.
            If (Mid$(fComms.RxBuf, 1, 9) <> "#06000773") AndAlso (Mid$(fComms.RxBuf, 1, 9) <> "#06000257") Then
                Worker.ReportProgress(1, "Error BUS expansion, lectura=" & Mid$(fComms.RxBuf, 1, 9))
                ErrorFailTest = True
            End If

            Worker.ReportProgress(0, "Comprobando MODBUS...")
            fComms.TxSer("#F7009600019C41", 10000)
            If Mid$(fComms.RxBuf, 1, 3) = "#08" Then
                ' Characters 4 to 8 of the reply are parsed as a number that must be between 100
                ' and 450.
                Vlong = Val(Mid$(fComms.RxBuf, 4, 5))
                If (Vlong < 100) Or (Vlong > 450) Then
                    Worker.ReportProgress(1, "Error MODBUS")
                    ErrorFailTest = True
                End If
            Else
                Worker.ReportProgress(1, "Error MODBUS, respuesta no valida")
                ErrorFailTest = True
            End If

            Worker.ReportProgress(0, "Comprobando GSM...")

            ' Polls diagnostics up to 11 times, 3 seconds apart, and stops at the first nonzero
            ' GSM status. If the status is still 0 after the last poll, the "initialising" error
            ' is reported.
            For GSMcont = 0 To 10
                fComms.Delay(3000)
                ReadTest()
                If Diag.GSMStatus <> 0 Then Exit For
            Next

            Select Case Diag.GSMStatus

                ' Only status 1 passes. Every other value marks the test as failed.
                Case 1
                    'OK
                Case 0
                    Worker.ReportProgress(1, "Error, GSM inicializando")
                    ErrorFailTest = True
                Case 2
                    Worker.ReportProgress(1, "Error, PIN bloqueado")
                    ErrorFailTest = True
                Case 3
                    Worker.ReportProgress(1, "Error, PUK bloqueado")
                    ErrorFailTest = True
                Case 4
                    Worker.ReportProgress(1, "Error, GSM no registrado")
                    ErrorFailTest = True
                Case 5
                    Worker.ReportProgress(1, "Error, GSM no presente")
                    ErrorFailTest = True
                Case 6
                    Worker.ReportProgress(1, "Error, GSM SIM no presente")
                    ErrorFailTest = True
                Case 7
                    Worker.ReportProgress(1, "Error, GSM SIM invalida")
                    ErrorFailTest = True
                Case 8
                    Worker.ReportProgress(1, "Error, GSM PIN no valido")
                    ErrorFailTest = True
                Case Else
                    Worker.ReportProgress(1, "Error, estado GSM inesperado")
                    ErrorFailTest = True
            End Select

        Else
            Worker.ReportProgress(1, "Error en configuracion, respuesta no valida, lectura=" & Mid$(fComms.RxBuf, 1, 4))
            ErrorFailTest = True
        End If

        ' This runs even when the configuration reply was invalid, since it sits outside that If
        ' block but inside the mutex.
        If TestEnet Then
            Worker.ReportProgress(0, "Comprobando ETHERNET...")
            If CurrentDevice.ethIP = "000.000.000.000" Then
                Worker.ReportProgress(1, "Error en tarjeta ETHERNET")
                ErrorFailTest = True
            End If
        End If

        Finally
            fComms.CommsSem.ReleaseMutex()
        End Try

        ErrorStickerLog = TestErrorLogCheck()
        ' The error log is split on line feeds. Every non-empty line is reported as its own
        ' failure.
        Troz = ErrorStickerLog.ToString.Split(CChar(vbLf))
        [Long] = Troz.Length
        For Cont = 0 To [Long] - 1
            If Troz(Cont) <> "" Then
                Worker.ReportProgress(1, Troz(Cont))
                ErrorFailTest = True
            End If
        Next

        fComms.CommsSem.WaitOne()
        Try

        ' A serial is written only when the device reports "0", and only on a station whose ID is
        ' between 1 and 99.
        If CurrentDevice.Serial = "0" Then
            Worker.ReportProgress(0, "Escribiendo numero de serie")
            FiT = Val(GetSetting("TestHermes", "STATION_ID", "STATION_ID", 0))
            If (FiT > 0) And (FiT < 100) Then
                SerialCount = Val(GetSetting("TestHermes", "NS", "NS", 0))
                SerialCount += 1
                ' The counter wraps after 9999. For example, a stored 9999 becomes 10000, and
                ' 10000 Mod 10000 gives 0. The new value is saved before the serial is sent.
                SerialCount = SerialCount Mod 10000
                SaveSetting("TestHermes", "NS", "NS", SerialCount)
                ' The serial joins yyMM, a two-digit station and a four-digit count. For example,
                ' station 7 with count 42 ends in "070042".
                Netsn = Val(Now.ToString("yyMM") & FiT.ToString("00") & SerialCount.ToString("0000"))
                fComms.TxSer("#F6" & Netsn, 1000)
            Else
                Worker.ReportProgress(1, "Error, este ordenador no esta autorizado para escribir numeros de serie.")
                ErrorFailTest = True
            End If
        End If

        Finally
            fComms.CommsSem.ReleaseMutex()
        End Try

        ' Device info is read again after the mutex is released, so the serial written above can
        ' be shown.
        fComms.ReadInfo()

        ' DoWork runs on a worker thread, so the label is updated through Invoke on the UI thread.
        Me.Invoke(New Action(Sub() DigitSerial.Text = CurrentDevice.Serial))

        If ErrorFailTest Then
            Worker.ReportProgress(0, "Control de calidad NO SUPERADO")
        Else
            Worker.ReportProgress(0, "Control de calidad superado con exito")

            GenerateStickerFileForDevice(False, "RALTEFEN", LabelAlias.Text)

        End If

        ' Ends with the same start/stop request as the Command2 button.
        fGeneral.StartStopComRequest()

    End Sub

    Private Sub BackgroundWorkerComms_ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorkerComms.ProgressChanged

        ' The worker reports errors with progress 1, shown as a blocking message box. Status text
        ' uses 0 and goes to the label.
        If e.ProgressPercentage > 0 Then
            MsgBox(e.UserState)
        Else
            LabelTest.Text = e.UserState
        End If

    End Sub

End Class
End Namespace
