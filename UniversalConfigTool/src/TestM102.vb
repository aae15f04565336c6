' Runs a factory quality-control sequence on a connected device from a form, on a background
' worker so the UI stays responsive. The worker takes the shared comms mutex and sends command
' strings. It parses diagnostic replies into the shared Diag record through ReadTest and checks
' each input, the analog channels, the buses and the modem against fixed windows. Each failure is
' raised as progress 1, which the UI shows in a message box, and the run continues. At the end the
' worker may write a new serial number and, only if nothing failed, calls
' GenerateStickerFileForDevice with the alias from the selected model.
Imports System.Text

Namespace UniversalConfigTool
Public Class TestM102

    Private Const Ratio As Single = 1.9708E-05
    Dim Names As Boolean
    Dim WrOut As Boolean
    Dim OutLatch As Int16     ' latch state

    Dim ModelSelection As String

    ''' <summary>
    ''' One parsed diagnostic reply. A new instance has every field at zero, which ReadTest uses as
    ''' its "no valid reply" state.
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
    ''' Shared by ReadTest, the worker and CalcVbat. ReadTest may replace the instance, so code
    ''' re-reads the field after each call instead of holding a reference.
    ''' </summary>
    Dim Diag As New TPDiag


    Private Sub TestM102_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ComboBoxModel.Items.Add("MC0000126: HERMES M102 2G")
        ComboBoxModel.Items.Add("MC0000175: HERMES M102 2G/3G")
        ComboBoxModel.Items.Add("MC0000348: HERMES M102 2G/4G-E")
        ComboBoxModel.Items.Add("MC0000359: HERMES M102 2G/4G-L")
        ComboBoxModel.Items.Add("MC0000217: HERMES M102 2G/NB-IoT")
        ComboBoxModel.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' The timer runs only while this form is active, so the status refresh stops when another
    ''' window takes focus.
    ''' </summary>
    Private Sub Test_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        Timer1.Enabled = True
    End Sub

    Private Sub Test_Deactivate(sender As Object, e As EventArgs) Handles MyBase.Deactivate
        Timer1.Enabled = False
    End Sub

    Private Sub Command2_Click(sender As Object, e As EventArgs) Handles Command2.Click
        fGeneral.StartStopComRequest()
    End Sub

    Private Sub Command1_Click(sender As Object, e As EventArgs) Handles Command1.Click
        ' The IsBusy guard keeps a second click from starting a second test run while one is in
        ' progress.
        If Not BackgroundWorkerComms.IsBusy Then BackgroundWorkerComms.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' Diag is only updated when the reply starts with "#0B". Any other reply clears it to zero
    ''' values, so later checks do not judge stale data.
    ''' </summary>
    Private Sub ReadTest()
        fComms.TxSer("#F4", 1000)
        ' Reply fields 2 to 11 are taken in order. The four ADC fields are scaled by Ratio, while
        ' Vin, GSMStatus and RSSI are stored as parsed.
        If Mid(fComms.RxBuf, 1, 3) = "#0B" Then

            Diag.DIN = Val(fComms.GetField(2, ""))        ' Hex DIN
            Diag.DOUT = Val(fComms.GetField(3, ""))       ' Hex DOUT
            Diag.ADC0 = Val((fComms.GetField(4, ""))) * Ratio
            Diag.ADC1 = Val((fComms.GetField(5, ""))) * Ratio
            Diag.ADC2 = Val((fComms.GetField(6, ""))) * Ratio
            Diag.ADC3 = Val((fComms.GetField(7, ""))) * Ratio
            Diag.Flag = Val((fComms.GetField(8, "")))           ' Hex Flag diag
            Diag.Vin = Val((fComms.GetField(9, "")))
            Diag.GSMStatus = Val((fComms.GetField(10, "")))
            Diag.RSSI = Val((fComms.GetField(11, "")))
        Else
            Diag = New TPDiag
        End If

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        ' The station ID comes from the stored setting and falls back to 0 when none exists. The
        ' same setting is later required to be between 1 and 99 before a serial can be written.
        LabelStatID.Text = "STATION ID: " & GetSetting("TestHermes", "STATION_ID", "STATION_ID", 0)
        If fComms.OnLine = True Then
            Command1.Enabled = True
            DigitVin.Text = CStr(CurrentDevice.VBat).Replace(",", ".")
            DigitSerial.Text = CurrentDevice.Serial
        Else
            Command1.Enabled = False
        End If

    End Sub

    Private Sub ComboBoxModel_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxModel.SelectedIndexChanged
        ' The model entries start with an 11-character code prefix, so with "MC0000126: HERMES
        ' M102 2G" Mid from position 12 leaves only the text after ": ".
        LabelAlias.Text = Mid(ComboBoxModel.Text, 12)
        ModelSelection = ComboBoxModel.Text
    End Sub

    Private Sub BackgroundWorkerComms_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorkerComms.DoWork
        Dim wk As System.ComponentModel.BackgroundWorker = sender
        Dim msg As New StringBuilder()
        Dim errorfound As Boolean
        Dim auxstr As String = ""
        Dim esperado As Single
        Dim errelativo As Single
        Dim sitegmn As Integer
        Dim numserial As Integer
        Dim tempstrarray() As String
        Dim cnt As Integer
        Dim i As Int16
        Dim cong As Integer
        Dim errorlog As String

        wk.ReportProgress(0, "Iniciando...")
        GenerateStickerFileForDevice(True, "RALTEFEN", "")

        'Comprobacion Firmware
        If CurrentDevice.FW_Ver < 712 Then
            wk.ReportProgress(1, "Error, la version de firmware debe ser 7.12 o superior.")
            errorfound = True
        End If

        'Inicio comprobaciones
        fComms.CommsSem.WaitOne()
        Try
        fComms.TxSer("#651", 5000)

        fComms.TxSer("#41ONEWCONF0=,UNIT=,ONEWADD=000.000.000.000.000.000.000.000,1WTEMP", 1000)
        fComms.TxSer("#41OUT0=0", 1000)

        ' RxBuf holds the reply to the last command, "#41OUT0=0", so this checks that the output
        ' was switched off before any measurement.
        If Mid(fComms.RxBuf, 1, 4) = "#BE1" Then

            ReadTest()

            'Instrumentacion y Analogicas
            If ((CurrentDevice.VBat < 11.8) Or (CurrentDevice.VBat > 12.2)) Then
                wk.ReportProgress(1, "Error en lectura de tension de alimentacion, se esperaba 12.0, lectura=" & CurrentDevice.VBat)
                errorfound = True
            End If

            wk.ReportProgress(0, "Comprobando E/S...")
            'Digitales
            fComms.TxSer("#41OUT0=1", 1000)
            fComms.Delay(5000)
            ReadTest()
            ' 85 (0x55) and 170 (0xAA) are bitwise complements. Between the two reads, with the
            ' output on and then off, each of the eight low input bits must change state.
            If (Diag.DIN <> &H55) Then
                wk.ReportProgress(1, "Error en lectura entradas digitales, se esperaba 85, lectura=" & Diag.DIN)
                errorfound = True
            End If
            fComms.TxSer("#41OUT0=0", 1000)
            fComms.Delay(5000)
            ReadTest()
            If (Diag.DIN <> &HAA) Then
                wk.ReportProgress(1, "Error en lectura entradas digitales, se esperaba 170, lectura=" & Diag.DIN)
                errorfound = True
            End If

            'Analogicas
            If Math.Abs(CurrentDevice.VBat - CalcVbat()) > 0.3 Then
                wk.ReportProgress(1, "Error tension de entrada o entradas analogicas no miden bien. VBat medida= " & CurrentDevice.VBat & "VBat calculada=" & CalcVbat())
                errorfound = True
            End If

            fComms.Delay(1000)
            ReadTest()

            ' Each channel's expected value is CalcVbat divided by a fixed divisor. For example,
            ' ADC1 = 0.008 gives CalcVbat 11.952 and an A0 expectation of 0.003992. A reading of
            ' 0.004 gives 99.8%, a 0.2% error, which is within the 1.5 limit.
            esperado = CalcVbat() / 2994
            errelativo = (esperado * 100 / Diag.ADC0)
            errelativo = Math.Abs(errelativo - 100)
            If errelativo > 1.5 Then
                wk.ReportProgress(1, "Error A0 se esperaba " & esperado & ", lectura=" & Diag.ADC0)
                errorfound = True
            End If

            esperado = CalcVbat() / 1494
            errelativo = (esperado * 100 / Diag.ADC1)
            errelativo = Math.Abs(errelativo - 100)
            If errelativo > 1.25 Then
                wk.ReportProgress(1, "Error A1 se esperaba " & esperado & ", lectura=" & Diag.ADC1)
                errorfound = True
            End If

            esperado = CalcVbat() / 743
            errelativo = (esperado * 100 / Diag.ADC2)
            errelativo = Math.Abs(errelativo - 100)
            If errelativo > 1 Then
                wk.ReportProgress(1, "Error A2 se esperaba " & esperado & ", lectura=" & Diag.ADC2)
                errorfound = True
            End If


            esperado = CalcVbat() / 622
            errelativo = (esperado * 100 / Diag.ADC3)
            errelativo = Math.Abs(errelativo - 100)
            If errelativo > 1 Then
                wk.ReportProgress(1, "Error A3 se esperaba " & esperado & ", lectura=" & Diag.ADC3)
                errorfound = True
            End If


            'One Wire
            wk.ReportProgress(0, "Comprobando One Wire...")
            ' The mutex is released around ReadRealTime and taken again in the Finally. This keeps
            ' the outer Finally's single release matched to one held wait.
            fComms.CommsSem.ReleaseMutex()
            Try
                fComms.ReadRealTime()
            Finally
                fComms.CommsSem.WaitOne()
            End Try

            ' The first probe value must lie between 10 and 40 inclusive.
            If (RealTime.OneWireInVal(0) > 40) Or (RealTime.OneWireInVal(0) < 10) Then
                wk.ReportProgress(1, "Error temperatura de sonda fuera de rango, lectura=" & RealTime.OneWireInVal(0))
                errorfound = True
            End If

            'Bus de expasion (interno en el micro)

            wk.ReportProgress(0, "Comprobando BUS Expansion...")
            fComms.TxSer("#F90115200009C41", 10000)
            ' Either of two 9-character reply prefixes is accepted as a working expansion bus.
            If ((Mid(fComms.RxBuf, 1, 9) <> "#06000773") AndAlso (Mid(fComms.RxBuf, 1, 9) <> "#06000257")) Then
                wk.ReportProgress(1, "Error BUS expansion, lectura=" & Mid(fComms.RxBuf, 1, 9))
                errorfound = True
            End If

            'Modbus
            wk.ReportProgress(0, "Comprobando MODBUS...")
            fComms.TxSer("#F7009600019C41", 10000)
            If Mid(fComms.RxBuf, 1, 3) = "#08" Then
                ' Five characters from position 4 of the reply are read as a number, which must
                ' fall between 100 and 450.
                cong = Val(Mid(fComms.RxBuf, 4, 5))
                If ((cong < 100) Or (cong > 450)) Then
                    wk.ReportProgress(1, "Error MODBUS")
                    errorfound = True
                End If
            Else
                wk.ReportProgress(1, "Error MODBUS, respuesta no valida")
                errorfound = True
            End If


            'Comprobar GSM
            wk.ReportProgress(0, "Comprobando GSM...")
            ' The loop polls up to 11 times, 3 seconds apart, and stops at the first nonzero
            ' status. A failed ReadTest zeroes Diag, so it counts as status 0 and the loop keeps
            ' waiting.
            For i = 0 To 10
                fComms.Delay(3000)
                ReadTest()
                If Diag.GSMStatus Then
                    Exit For
                End If
            Next i

            ' Only status 1 passes. Every other value, including ones not listed, is reported as a
            ' failure.
            Select Case Diag.GSMStatus
                Case 0 : wk.ReportProgress(1, "Error, GSM inicializando") : errorfound = True
                Case 1 : 'ok
                Case 2 : wk.ReportProgress(1, "Error, PIN bloqueado") : errorfound = True
                Case 3 : wk.ReportProgress(1, "Error, PUK bloqueado") : errorfound = True
                Case 4 : wk.ReportProgress(1, "Error, GSM no registrado") : errorfound = True
                Case 5 : wk.ReportProgress(1, "Error, GSM no presente") : errorfound = True
                Case 6 : wk.ReportProgress(1, "Error, GSM SIM no presente") : errorfound = True
                Case 7 : wk.ReportProgress(1, "Error, GSM SIM invalida") : errorfound = True
                Case 8 : wk.ReportProgress(1, "Error, GSM PIN no valido") : errorfound = True
                Case Else : wk.ReportProgress(1, "Error, estado GSM inesperado") : errorfound = True
            End Select
        Else
            wk.ReportProgress(1, "Error, respuesta inesperada al apagar las salidas")
            errorfound = True
        End If


        Finally
            fComms.CommsSem.ReleaseMutex()
        End Try
        'Analize eventual error in log
        msg = TestErrorLogCheck()
        errorlog = msg.ToString
        ' The log check result is split on line feeds. Each non-empty line is shown as its own
        ' error and fails the run.
        tempstrarray = errorlog.Split(Chr(10))
        cnt = tempstrarray.Length()
        For i = 0 To cnt - 1
            If tempstrarray(i) <> "" Then
                wk.ReportProgress(1, tempstrarray(i))
                errorfound = True
            End If
        Next

        'Numero de serie
        fComms.CommsSem.WaitOne()
        ' A serial is written only when the device still reports "0", so re-testing a numbered
        ' unit keeps its serial.
        If CurrentDevice.Serial = "0" Then
            wk.ReportProgress(0, "Escribiendo numero de serie")
            sitegmn = Val(GetSetting("TestHermes", "STATION_ID", "STATION_ID", 0))

            'Por si acaso
            If ((sitegmn > 0) And (sitegmn < 100)) Then
                numserial = Val(GetSetting("TestHermes", "NS", "NS", 0))
                ' The stored counter wraps at 10000, so 9999 becomes 0. The new value is saved
                ' before it is sent.
                numserial = (numserial + 1) Mod 10000

                SaveSetting("TestHermes", "NS", "NS", numserial)
                ' The serial is the yyMM date, then the station as two digits, then the counter as
                ' four digits. For example, station 7 and counter 41 give the suffix "070041".
                auxstr = Val(Now.ToString("yyMM") & sitegmn.ToString("00") & numserial.ToString("0000"))
                fComms.TxSer("#F6" & auxstr, 1000)
            Else
                wk.ReportProgress(1, "Error, este ordenador no esta autorizado para escribir numeros de serie.")
                errorfound = True
            End If
        End If
        fComms.CommsSem.ReleaseMutex()

        'Prevent eventual error: we need the serial to save the profile
        fComms.ReadInfo()
        Me.Invoke(New MethodInvoker(Sub() DigitSerial.Text = CurrentDevice.Serial))

        If errorfound Then
            wk.ReportProgress(0, "Control de calidad NO SUPERADO")

        Else
            wk.ReportProgress(0, "Control de calidad superado con exito")
            ' The label is read on the UI thread through Invoke, because controls must not be
            ' touched from the worker.
            GenerateStickerFileForDevice(False, "RALTEFEN", CStr(Me.Invoke(New Func(Of String)(Function() LabelAlias.Text))))
        End If
        fGeneral.StartStopComRequest()

    End Sub

    Private Sub BackgroundWorkerComms_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorkerComms.ProgressChanged
        ' Errors are reported with progress 1 and block on a message box. Status steps use 0 and
        ' only update the label.
        If e.ProgressPercentage > 0 Then
            MsgBox(e.UserState)
        Else
            LabelTest.Text = e.UserState
        End If

    End Sub


    Private Function CalcVbat() As Single
        Dim result As Single

        ' Rebuilds the supply voltage from channel A1 by multiplying by 1494. For example, ADC1 =
        ' 0.008 gives 11.952.
        result = Diag.ADC1 * (1200 + 294)
        Return result
    End Function
End Class
End Namespace
