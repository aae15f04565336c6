' Runs a production quality-control test for a selected device model over the shared serial link
' in fComms, and keeps a live status panel up to date while the form is active. Command1_Click
' drives the sequence: configure the device, check battery and keys, show pressure readings, check
' GSM, check the error log, write a serial number, then start an idle-consumption countdown.
' ReadTest fills the shared Diag record that the key and GSM loops poll. The command blocks hold
' CommsSem so they do not interleave with other users of the link. Timer1 shows the countdown that
' Command1_Click starts by setting CountDown.
Imports System.Text

Namespace UniversalConfigTool
Public Class TestN100
    Const Ratio As Single = 0.0003135

    Dim Names As Boolean
    Dim WrOut As Boolean
    Dim OutLatch As Short

    Dim Manufacturer As String
    Dim ModelSelection As String
    Dim CountDown As Integer

    ''' <summary>
    ''' Diagnostic snapshot that ReadTest overwrites from each "#0B" reply, and that the key-wait
    ''' and GSM loops in Command1_Click read.
    ''' </summary>
    Private Class TPDiag
        Public DIN As Short
        Public ADC0 As Single
        Public VOut As Single
        Public Flag As Short
        Public Vin As Single
        Public GSMStatus As Short
        Public RSSI As Short
    End Class
    ''' <summary>
    ''' One shared instance, so a reply that is not "#0B" leaves the previous readings in place.
    ''' </summary>
    Dim Diag As New TPDiag

    ''' <summary>
    ''' Fills the model list; the code-and-colon prefix of each entry is later cut off with Mid, so
    ''' entries must keep that 11-character prefix.
    ''' </summary>
    Private Sub TestN200_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ComboBoxModel.Items.Add("MC0000185: NEMOS N100 2G")
        ComboBoxModel.Items.Add("MC0000192: NEMOS N100 2G/3G")
        ComboBoxModel.Items.Add("MC0000196: NEMOS N100 2G/NB-IoT")
        ComboBoxModel.Items.Add("MC0000254: NEMOS N110 P10 2G")
        ComboBoxModel.Items.Add("MC0000255: NEMOS N110 P10 2G/3G")
        ComboBoxModel.Items.Add("MC0000256: NEMOS N110 P10 2G/NB-IoT")
        ComboBoxModel.Items.Add("MC0000???: NEMOS N110 P20 2G")
        ComboBoxModel.Items.Add("MC0000261: NEMOS N110 P20 2G/3G")
        ComboBoxModel.Items.Add("MC0000???: NEMOS N110 P20 2G/NB-IoT")
    End Sub

    ''' <summary>
    ''' The timer runs only while the form is active, so the status panel and countdown stop when
    ''' the form loses focus.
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
        Dim P As Double
        Dim RangoPresion As Double
        Dim CalibChk As Integer
        Dim ErrorTest As Boolean
        Dim ErrorList As StringBuilder = New StringBuilder()
        Dim Items() As String
        Dim ItemCount As Integer
        Dim ll As Short
        Dim NewVersionHardware As Boolean

        Dim ID As String
        Dim Model As String

        Dim SerialAsDate As Integer
        Dim Serial As String
        Dim Serial_Temp As Integer
        Dim ADC As Integer

        ' The pressure range comes from the "Pxx" tag in the model text. It stays 0 for models
        ' without a tag, which then makes ADC2Pressure return 0.
        NewVersionHardware = ComboBoxModel.Text.Contains("N110")

        If ComboBoxModel.Text.Contains("P01") Then
            RangoPresion = 1.0
        End If
        If ComboBoxModel.Text.Contains("P10") Then
            RangoPresion = 10.0
        End If
        If ComboBoxModel.Text.Contains("P20") Then
            RangoPresion = 20.0
        End If

        ' Both operator verdict boxes are cleared so that the pressure loop below waits for a
        ' fresh choice.
        CheckNOk.Checked = False
        CheckOk.Checked = False
        LabelTest.Text = "Iniciando..."

        'Ajusto datos del modelo en las gestiones de fichero.
        GenerateStickerFileForDevice(True, "RALTEFEN", "")

        ' The firmware version is compared as a whole number, so 800 corresponds to the 8.0 shown
        ' in the message. A failure only sets ErrorTest and the test continues.
        If CurrentDevice.FW_Ver < 800 Then
            MsgBox("Error, la version de firmware debe ser 8.0 o superior.")
            ErrorTest = True
        End If

        ' The command sequence up to the Finally runs while holding CommsSem, and the Finally
        ' releases it even if a transmission throws.
        fComms.CommsSem.WaitOne()
        Try

        'Forzamos uso de dispositivo metrológico
        fComms.TxSer("#651")

        'Set de la configuracion de telefonia
        fComms.TxSer("#41DISPOF" & ";MNOPROF=100" & ";RAT=9" & ";M1BANDMASK=80000" & ";NB1BANDMASK=80000" & ";SVCDOM=2")

        'Control de consumo y comprobacion de continente
        If Mid(fComms.RxBuf, 1, 4) = "#BE1" Then
            'Check battery if not REFINA
            If CurrentDevice.VBat < 3.1 Or CurrentDevice.VBat > 3.4 Then
                ' Voltages from 3.1 to 3.4 inclusive pass.
                MsgBox("Tension de bateria fuera de rango")
                ErrorTest = True
            End If

            'Check Key to know if it is plugged in continent
            If Me.Check1.CheckState = System.Windows.Forms.CheckState.Unchecked Then
                ' Waits for the operator to press key 0 (DIN = 1) and then key 1 (DIN = 2). Each
                ' wait keeps polling until that value is read.
                LabelTest.Text = "Pulse la tecla 0"
                fComms.Delay(500)
                Do
                    ReadTest(False)
                Loop While Diag.DIN <> 1
                LabelTest.Text = "Ok"
                fComms.Delay(500)

                LabelTest.Text = "Pulse la tecla 1"
                fComms.Delay(500)
                Do
                    ReadTest(False)
                Loop While Diag.DIN <> 2
                LabelTest.Text = "Ok"
                fComms.Delay(500)
            End If

            If NewVersionHardware Then
                LabelTest.Text = "Compruebe que la presion es precisa"


                ' Shows live pressure until the operator ticks CheckOk (pass) or CheckNOk (fail).
                ' P is set only when the reply starts with "#0311", taking the five characters at
                ' position 16. Otherwise the last value is shown again.
                Do
                    fComms.TxSer("#FC00", 1000)
                    fComms.TxSer("#FC10", 1000)

                    If Mid(fComms.RxBuf, 1, 5) = "#0311" Then
                        P = Val(Mid(fComms.RxBuf, 16, 5))
                    End If

                    Display.Text = Format(ADC2Pressure(P, RangoPresion), "0.00")

                    If CheckOk.Checked = True Then
                        Exit Do
                    ElseIf CheckNOk.Checked = True Then
                        ErrorTest = True
                        Exit Do
                    End If
                    fComms.Delay(50)
                Loop

                ' Pressure calibration is closed only after the operator has given a verdict.
                fComms.PressCalEnd(0)

                fComms.TxSer("#FC4", 1000)
            End If

            'Check GSM
            LabelTest.Text = "Comprobando GSM..."
            ' Polls up to 11 times with 3 s between polls, about 33 s at most. Any nonzero status
            ' ends the wait early, including error codes, which the Select below then reports.
            For ll = 0 To 10
                fComms.Delay(3000)
                ReadTest(False)

                If Diag.GSMStatus Then
                    Exit For
                End If
            Next

            ' Status 1 is the only accepted value; 0 means the wait ran out while the modem was
            ' still initialising.
            Select Case Diag.GSMStatus
                Case 0
                    MsgBox("Error, Gsm inicializando")
                    ErrorTest = True
                Case 1
                Case 2
                    MsgBox("Error, PIN bloqueado")
                    ErrorTest = True
                Case 3
                    MsgBox("Error, PUK bloqueado")
                    ErrorTest = True
                Case 4
                    MsgBox("Error, Gsm no registrado")
                    ErrorTest = True
                Case 5
                    MsgBox("Error, Gsm no presente")
                    ErrorTest = True
                Case 6
                    MsgBox("Error, Gsm SIM no presente")
                    ErrorTest = True
                Case 7
                    MsgBox("Error, Gsm SIM invalida")
                    ErrorTest = True
                Case 8
                    MsgBox("Error, Gsm PIN no valido")
                    ErrorTest = True
                Case Else
                    MsgBox("Error desconocido en GSM")
                    ErrorTest = True
            End Select
        Else
            MsgBox("Error, respuesta inesperada al iniciar la prueba")
            ErrorTest = True
        End If

        'Comprobaciones de calibracion
        Finally
            fComms.CommsSem.ReleaseMutex()
        End Try

        ' Each non-empty line of the error log counts as a failure. Empty pieces, for example
        ' after a trailing line feed, are skipped.
        ErrorList = TestErrorLogCheck()

        Items = ErrorList.ToString.Split(vbLf)
        ItemCount = Items.Length
        For ll = 0 To ItemCount - 1
            If Items(ll) <> "" Then
                MsgBox(Items(ll))
                ErrorTest = True
            End If
        Next

        'PC Station ID
        'Write serial number
        fComms.CommsSem.WaitOne()

        'Reads serial
        If CurrentDevice.Serial = "0" Then
            ' A new serial is composed from yyMM of the current date, the station ID as two
            ' digits, and a per-station counter as four digits. For example, station 7 with a
            ' stored counter of 41 gives yyMM followed by "07" and "0042".
            LabelTest.Text = "Escribiendo numero de serie"

            Serial_Temp = Val(GetSetting("TestHermes", "STATION_ID", "STATION_ID", 0))
            ' Only station IDs 1 to 99 may write serials, which keeps the station part to two
            ' digits.
            If Serial_Temp > 0 And Serial_Temp < 100 Then
                ADC = Val(GetSetting("TestHermes", "NS", "NS", 0))
                ' The counter is incremented and saved before it is used, and it wraps from 9999
                ' to 0.
                ADC = (ADC + 1) Mod 10000
                Call SaveSetting("TestHermes", "NS", "NS", ADC)
                Serial = Val(Now.ToString("yyMM") & Serial_Temp.ToString("00") & ADC.ToString("0000"))
                fComms.TxSer("#F6" & Serial, 5000)
            Else
                MsgBox("Error, este ordenador no esta autorizado para escribir numeros de serie.")
                ErrorTest = True
            End If
        End If

        fComms.CommsSem.ReleaseMutex()

        'Reads serial and writes sticker file
        fComms.ReadInfo()

        DigitSerial.Text = CurrentDevice.Serial

        'Comprobamos consumo en modo IDLE
        LabelTest.Text = "Comprobacion de consumo en modo idle"

        fComms.CommsSem.WaitOne() 'Enable reset
        fComms.TxSer("#FB", 5000)
        fComms.CommsSem.ReleaseMutex() 'Enable reset

        ' Timer1_Tick shows and decrements this value, displaying 30 down to 0.
        CountDown = 30

        MsgBox("Compruebe que al llegar la cuenta atras a 0 el consumo es inferior a 80uA.")

        ' All earlier checks only set ErrorTest, so the verdict comes from the combined result.
        If ErrorTest Then
            LabelTest.Text = "Control de calidad NO SUPERADO"
        Else
            LabelTest.Text = "Control de calidad superado con exito"

            ' The model text is either a fixed prefix plus digits 7 to 9 of the selected code (for
            ' example "185" from "MC0000185") or the selection minus its 11-character prefix.
            ' ModelSelection is set only when a model is chosen in the list.
            If CustomCheckBoxCymeto.Checked Then
                Manufacturer = "CYMETO GROUP"
                Model = "MARS " + Mid(ModelSelection, 7, 3)
            Else
                Manufacturer = "RALTEFEN"
                Model = Mid(ModelSelection, 12)
            End If

            'Genera etiqueta Cliente
            GenerateStickerFileForDevice(False, Manufacturer, Model)
        End If
        fGeneral.StartStopComRequest()
    End Sub

    ''' <summary>
    ''' Sends "#F41" or "#F40" depending on CurrentMode, then parses comma-style fields 2 to 7 of
    ''' the "#0B" reply into Diag.
    ''' </summary>
    Private Sub ReadTest(ByRef CurrentMode As Boolean)
        If CurrentMode Then
            fComms.TxSer("#F41")
        Else
            fComms.TxSer("#F40")
        End If

        If Mid(fComms.RxBuf, 1, 3) = "#0B" Then
            Diag.DIN = Val(fComms.GetField(2))
            Diag.Flag = Val(fComms.GetField(3))
            Diag.Vin = Val(fComms.GetField(4))

            Diag.GSMStatus = Val(fComms.GetField(5))
            Diag.RSSI = Val(fComms.GetField(6))

            Diag.ADC0 = Val(fComms.GetField(7))
        End If
    End Sub

    ''' <summary>
    ''' Maps a reading linearly so that 102.3 gives 0 and 920.7 gives the full range. For example,
    ''' with a full range of 10 the slope is 10/818.4, so 511.5 gives 409.2 × 10/818.4 = 5.0.
    ''' Readings below 102.3 give negative pressure.
    ''' </summary>
    Private Function ADC2Pressure(ByVal ADC As Integer, ByVal PressureFE As Double) As Double
        Dim Pressure As Double
        Dim PressureADC As Double
        Dim ADC0 As Double = 102.3
        Dim ADC10 As Double = 920.7
        Dim Cte As Double
        Cte = PressureFE / (ADC10 - ADC0) ' se calcula ctte

        PressureADC = (ADC - ADC0) * Cte
        Pressure = PressureADC
        ADC2Pressure = Pressure
    End Function

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        LabelStatID.Text = "STATION ID: " & GetSetting("TestHermes", "STATION_ID", "STATION_ID", 0)
        If fComms.OnLine Then
            Command1.Enabled = True

            ' The decimal comma that some locales produce is replaced so that the display always
            ' shows a dot.
            DigitVin.Text = CStr(CurrentDevice.VBat).Replace(",", ".")
            DigitSerial.Text = CurrentDevice.Serial

            ' An RSSI of 32 or more leaves the bar unchanged instead of setting it outside its
            ' range.
            If CurrentDevice.RSSI < 32 Then
                ProgressBar1.Value = CurrentDevice.RSSI
            End If
        Else
            Command1.Enabled = False
        End If

        ' Counts down to 0 on the display, and stops once CountDown goes below zero.
        If CountDown >= 0 Then
            Display.Text = CountDown
            CountDown -= 1
        End If
    End Sub

    ''' <summary>
    ''' Keeps LabelAlias and ModelSelection in step with the chosen model, using the same Mid
    ''' slicing as the final labelling step in Command1_Click.
    ''' </summary>
    Private Sub ComboBoxModel_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxModel.SelectedIndexChanged
        If CustomCheckBoxCymeto.Checked Then
            Manufacturer = "GARRIVO"
            LabelAlias.Text = "MARS " + Mid(ComboBoxModel.Text, 7, 3)
        Else
            Manufacturer = "RALTEFEN"
            LabelAlias.Text = Mid(ComboBoxModel.Text, 12)
        End If
        ModelSelection = ComboBoxModel.Text
    End Sub

    Private Sub BackgroundWorkerComms_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorkerComms.DoWork
        Dim worker = DirectCast(sender, System.ComponentModel.BackgroundWorker)
    End Sub

    ''' <summary>
    ''' A positive percentage means UserState is shown as a message box; otherwise it becomes the
    ''' status label text.
    ''' </summary>
    Private Sub BackgroundWorkerComms_ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorkerComms.ProgressChanged
        If e.ProgressPercentage > 0 Then
            MsgBox(e.UserState)
        Else
            LabelTest.Text = e.UserState
        End If
    End Sub

    Private Sub CustomCheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckNOk.CheckedChanged

    End Sub
End Class
End Namespace
