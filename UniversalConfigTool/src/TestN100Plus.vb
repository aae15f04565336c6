' Runs a production quality test for a family of device variants over the serial link in fComms,
' and shows live status on the form. The variant chosen in ComboBoxModel decides which checks
' Command1_Click runs: voltage outputs looped back into the inputs, an operator-judged pressure
' reading, manual wire shorts, then cellular registration. Each check reads the device's
' diagnostic reply through ReadTest into the shared Diag object. A failure shows a message and
' sets a flag but does not stop the run. Serial exchanges are made while holding fComms.CommsSem;
' a passing run writes a label file, and Timer1 refreshes status and drives the idle-current
' countdown.
Imports System.ComponentModel
Imports System.IO.Ports
Imports System.Text
Imports System.Math

Namespace UniversalConfigTool
Public Class TestN100Plus

    ''' <summary>
    ''' Hardware identifiers; HW_UNK (0) is what modMeter holds for any selection other than an N102
    ''' one.
    ''' </summary>
    Const HW_UNK As Integer = 0
    Const HW_N100P As Integer = 1
    Const HW_N110P As Integer = 2
    Const HW_N101P As Integer = 3
    Const HW_N102P As Integer = 4
    Const HW_N103P As Integer = 5


    ''' <summary>
    ''' Holds one decoded diagnostic reply; ReadTest fills fields 2 to 10 of the reply in the order
    ''' subModel, DIN, Flag, Vin, GSMStatus, RSSI, Pressure, AI0, AI1.
    ''' </summary>
    Private Class TPDiag
        Public subModel As Integer
        Public DIN As Int16
        Public Pressure As Single
        Public AI0 As Single
        Public AI1 As Single
        Public Flag As Int16
        Public Vin As Single
        Public GSMStatus As Int16
        Public RSSI As Int16
    End Class
    Const Ratio As Single = 3135 / 10000000

    Dim Names As Boolean
    Dim WrOut As Boolean
    Dim OutLatch As Int16

    Dim Manufacturer As String
    Dim ModelSelection As String
    ''' <summary>
    ''' Seconds left in the idle-current countdown; Timer1_Tick shows it and decrements it while it
    ''' is zero or more.
    ''' </summary>
    Private CountDown As Integer
    Dim Diag As New TPDiag
    Dim cancelWait As Boolean

    ''' <summary>
    ''' Fills the variant list; Command1_Click branches only on substrings of the chosen text (N110,
    ''' P10, P20, N101, N102), so any new item must keep those markers.
    ''' </summary>
    Private Sub TestN200_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ComboBoxModel.Items.Add("MC0000409: NEMOS N100+.W2G-NB.X")
        ComboBoxModel.Items.Add("MC0000???: NEMOS N101+.W2G-NB.X")
        ComboBoxModel.Items.Add("MC0000423: NEMOS N102+.W2G-NB.X")
        ComboBoxModel.Items.Add("MC0000421: NEMOS N110+.W2G-NB.P10")
        ComboBoxModel.Items.Add("MC0000???: NEMOS N110+.W2G-NB.P20")
    End Sub

    ''' <summary>
    ''' The status timer runs only while the form is active, so polling stops when another window
    ''' takes focus.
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

    ''' <summary>
    ''' Runs the whole test in order: version and battery checks, variant-specific I/O checks,
    ''' cellular wait, device error log, optional serial assignment, idle-current prompt, then label
    ''' file. ErrorTest collects every failure so the operator sees them all before the final
    ''' verdict.
    ''' </summary>
    Private Sub Command1_Click(sender As Object, e As EventArgs) Handles Command1.Click
        Dim pressure As Double

        Dim message As New StringBuilder()
        Dim linea As Int16
        Dim mystr As String
        Dim myStrArray() As String
        Dim len As Integer
        Dim model As Integer
        Dim modMeter As Integer
        Dim j As Int16
        Dim nuevoSerial As String = ""
        Dim ErrorTest As Boolean
        Dim presure_max As Double
        Dim testPress As Boolean

        modMeter = 0
        model = 0
        presure_max = 0
        ' With no P10 or P20 marker presure_max stays 0, which makes ADC2Pressure return 0 for any
        ' reading.
        testPress = ComboBoxModel.Text.Contains("N110")
        If ComboBoxModel.Text.Contains("P10") Then
            presure_max = 10
        End If
        If ComboBoxModel.Text.Contains("P20") Then
            presure_max = 20
        End If
        If ComboBoxModel.Text.Contains("N101") Then
            model = 4
        Else
            model = 2
        End If

        ' Only an N102 selection sets modMeter to 2 and so runs the output loopback sequence;
        ' every other selection takes the else branch.
        If ComboBoxModel.Text.Contains("N102") Then
            modMeter = 2
        Else
            modMeter = HW_UNK
        End If

        CheckNOk.Checked = False
        CheckOk.Checked = False
        LabelTest.Text = "Iniciando..."

        GenerateStickerFileForDevice(True, "RALTEFEN", "")
        ' Firmware is compared as an integer scaled by 100, so 929 means 9.29.
        If CurrentDevice.FW_Ver < 929 Then
            MsgBox("Error, la version de firmware debe ser 9.29 o superior.")
            ErrorTest = True
        End If
        If CurrentDevice.PIC_Ver < 2 Then
            MsgBox("Error, la version del PIC 2.0 o superior.")
            ErrorTest = True
        End If

        fComms.CommsSem.WaitOne()
        Try
        fComms.TxSer("#651", 5000)
        fComms.TxSer("#41DISPOF;MNOPROF=100;RAT=9;M1BANDMASK=80000;NB1BANDMASK=80000;SVCDOM=2", 5000)
        ' The check reads RxBuf after the configuration command, so the test proceeds only if that
        ' exchange leaves a reply starting with #BE1.
        If Mid(fComms.RxBuf, 1, 4) = "#BE1" Then
            If CurrentDevice.VBat < 3.0 Or CurrentDevice.VBat > 3.7 Then
                MsgBox("Tension de bateria fuera de rango")
                ErrorTest = True
            End If


            ' Each step sets an output, waits 5 s for it to settle, then rereads Diag; with
            ' outputs at 0 every input must read exactly 0.
            If modMeter = 2 Then
                LabelTest.Text = "Comprobando I/O VO0=0..."
                fComms.TxSer("#41VO0=0", 5000)
                fComms.Delay(5000)
                ReadTest()

                If Diag.subModel <> 4 Then
                    MsgBox("Modelo de hardware no concuerda con seleccion")
                    ErrorTest = True
                End If
                If Diag.DIN <> 0 Then
                    MsgBox("Error en entradas digitales, se esperaba 0, lectura=" & Diag.DIN)
                    ErrorTest = True
                End If
                If Diag.AI0 <> 0 Then
                    MsgBox("Error en entrada analogica 0, se esperaba 0, lectura=" & Diag.AI0)
                    ErrorTest = True
                End If
                If Diag.AI1 <> 0 Then
                    MsgBox("Error en entradas analogica 1, se esperaba 0, lectura=" & Diag.AI1)
                    ErrorTest = True
                End If


                LabelTest.Text = "Comprobando I/O VO0=15..."
                fComms.TxSer("#41VO0=15", 5000)
                fComms.Delay(5000)
                ReadTest()
                If Diag.DIN <> 1 Then
                    MsgBox("Error en entradas digitales, se esperaba 1, lectura=" & Diag.DIN)
                    ErrorTest = True
                End If
                ' AI1 is converted to volts and must be within 5 % of 15; a raw 9 gives
                ' 9/1000*1624+0.6 = 15.216 V, a 1.44 % error, which passes.
                If (errorCalc(15, CurrentToVolt(Diag.AI1)) > 5) Then
                    MsgBox("Error en entrada salida de tension, se esperaba 15, lectura=" & CurrentToVolt(Diag.AI1))
                    ErrorTest = True
                End If


                LabelTest.Text = "Comprobando I/O VO0=20..."
                fComms.TxSer("#41VO0=20", 5000)
                fComms.Delay(5000)
                ReadTest()
                If (errorCalc(20, CurrentToVolt(Diag.AI1)) > 5) Then
                    MsgBox("Error en entrada salida de tension, se esperaba 20, lectura=" & CurrentToVolt(Diag.AI1))
                    ErrorTest = True
                End If

                LabelTest.Text = "Comprobando I/O VO1=15..."
                fComms.TxSer("#41VO1=15", 5000)
                fComms.Delay(5000)
                ReadTest()
                If Diag.DIN <> 2 Then
                    MsgBox("Error en entradas digitales, se esperaba 2, lectura=" & Diag.DIN)
                    ErrorTest = True
                End If
                ' The 0.35 limit is a percentage, so for 12 the reading must lie within about
                ' 0.042.
                If errorCalc(12, Diag.AI0) > 0.35 Then
                    MsgBox("Error en entrada analogica 0, se esperaba " & 12.0F & ", lectura=" & Diag.AI0)
                    ErrorTest = True
                End If
                If errorCalc(20, Diag.AI1) > 0.35 Then
                    MsgBox("Error en entrada analogica 1, se esperaba " & 20.0F & ", lectura=" & Diag.AI1)
                    ErrorTest = True
                End If
                LabelTest.Text = "Comprobando I/O VO1=20..."
                fComms.TxSer("#41VO1=20", 5000)
                fComms.Delay(5000)
                ReadTest()
                If errorCalc(12, Diag.AI0) > 0.35 Then
                    MsgBox("Error en entrada analogica 0, se esperaba " & 12.0F & ", lectura=" & Diag.AI0)
                    ErrorTest = True
                End If
                If errorCalc(20, Diag.AI1) > 0.35 Then
                    MsgBox("Error en entrada analogica 1, se esperaba " & 20.0F & ", lectura=" & Diag.AI1)
                    ErrorTest = True
                End If


                ' Returns the second output to 0; VO0 is not reset here and stays at 20.
                fComms.TxSer("#41VO1=0", 5000)

            Else
                If testPress Then
                    ReadTest()
                    If Diag.subModel <> 2 Then
                        MsgBox("Modelo de hardware no concuerda con seleccion")
                        ErrorTest = True
                    End If

                    LabelTest.Text = "Compruebe que la presion es precisa"

                    ' Polls the pressure reading until the operator ticks CheckOk or CheckNOk;
                    ' those boxes are the only exit.
                    Do

                        fComms.TxSer("#FC00", 1000)
                        fComms.TxSer("#FC10", 1000)
                        If Mid(fComms.RxBuf, 1, 5) = "#0311" Then
                            ' Takes five characters from position 16 of the reply; when the reply
                            ' prefix differs, pressure keeps its previous value, 0 at first.
                            pressure = Val(Mid(fComms.RxBuf, 16, 5))

                        End If

                        Display.Text = Format(ADC2Pressure(CInt(pressure), presure_max), "0.00")
                        If CheckOk.Checked Then
                            Exit Do
                        End If
                        If CheckNOk.Checked Then
                            ErrorTest = True
                            Exit Do
                        End If
                        fComms.Delay(50)
                    Loop
                    ' Ends the pressure session once the operator has judged the reading.
                    fComms.PressCalEnd(0)
                    fComms.TxSer("#FC4", 1000)

                End If

                ' The manual short checks run only when Check1 is unchecked.
                If Check1.CheckState = Windows.Forms.CheckState.Unchecked Then

                    LabelTest.Text = "Cortocircuite cables verde y blanco"

                    fComms.Delay(500)
                    ' Waits with no timeout or cancel until DIN reads 1; the operator must make
                    ' the short for the test to continue.
                    Do
                        ReadTest()
                    Loop Until Diag.DIN = 1
                    LabelTest.Text = "Ok"
                    fComms.Delay(500)

                    LabelTest.Text = "Cortocircuite cables amarillo y marron"
                    fComms.Delay(500)
                    Do
                        ReadTest()
                    Loop Until Diag.DIN = 2
                    LabelTest.Text = "Ok"
                    fComms.Delay(500)
                End If

            End If

            LabelTest.Text = "Comprobando GSM..."
            cancelWait = False
            ButtonCancel.Visible = True
            ' Polls up to 61 times at 3 s intervals, about three minutes, while the status is 0 or
            ' 4; any other status, or the cancel button, ends the wait early.
            For j = 0 To 60

                fComms.Delay(3000)
                ReadTest()

                If (Diag.GSMStatus <> 0) And (Diag.GSMStatus <> 4) Then
                    Exit For
                End If
                If cancelWait Then
                    Exit For
                End If
            Next
            ButtonCancel.Visible = False
            ' Status 1 is the only value that counts as a pass; every other value, including a
            ' wait that ran out on 0 or 4, adds a failure.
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

        Finally
            fComms.CommsSem.ReleaseMutex()
        End Try


        ' Each non-empty line of the device error log, split on line feeds, is shown and fails the
        ' test.
        message = TestErrorLogCheck()
        mystr = message.ToString()
        myStrArray = mystr.Split(vbLf)
        len = myStrArray.Length
        For linea = 0 To len - 1
            If myStrArray(linea) <> "" Then
                MsgBox(myStrArray(linea))
                ErrorTest = True

            End If

        Next

        fComms.CommsSem.WaitOne()
        ' A serial is assigned only to a device still reporting "0".
        If CurrentDevice.Serial = "0" Then
            LabelTest.Text = "Escribiendo numero de serie"

            Dim stationNumber As Integer = CInt(Val(GetSetting("TestHermes", "STATION_ID", "STATION_ID", 0)))

            ' Only stations configured with an ID from 1 to 99 may assign serials.
            If stationNumber > 0 And stationNumber < 100 Then
                Dim NS As Integer = CInt(Val(GetSetting("TestHermes", "NS", "NS", 0)))
                ' The per-station counter is saved before use and wraps from 9999 to 0. For
                ' station 7 with a stored counter of 41 the serial is four year-month digits, then
                ' 07, then 0042.
                NS = (NS + 1) Mod (10000)
                SaveSetting("TestHermes", "NS", "NS", NS)
                nuevoSerial = Val(Now.ToString("yyMM") & stationNumber.ToString("00") & NS.ToString("0000"))
                fComms.TxSer("#F6" & nuevoSerial, 5000)
            Else
                MsgBox("Error, este ordenador no esta autorizado para escribir numeros de serie.")
                ErrorTest = True

            End If

        End If


        fComms.CommsSem.ReleaseMutex()

        ' Rereads device info so CurrentDevice.Serial shows the serial just written.
        fComms.ReadInfo()

        DigitSerial.Text = CurrentDevice.Serial


        LabelTest.Text = "Comprobacion de consumo en modo idle"
        fComms.CommsSem.WaitOne()
        ' Sends the command for idle mode, then starts the 30-step countdown that Timer1 shows on
        ' Display while the operator reads the current meter.
        fComms.TxSer("#FB", 5000)
        fComms.CommsSem.ReleaseMutex()
        CountDown = 30
        MsgBox("Compruebe que al llegar la cuenta atras a 0 el consumo es inferior a 80uA.")

        If ErrorTest Then
            LabelTest.Text = "Control de calidad NO SUPERADO"
        Else
            LabelTest.Text = "Control de calidad superado con exito"
            ' The label uses the manufacturer and alias derived from the stored selection; Mid
            ' from position 7 takes the three characters after "MC0000", and Mid from position 12
            ' takes the text after the 11-character code prefix.
            If CustomCheckBoxCymeto.Checked Then
                Manufacturer = "CYMETO GROUP"
                mystr = "MARS " & Mid(ModelSelection, 7, 3)
            Else
                Manufacturer = "RALTEFEN"
                mystr = Mid(ModelSelection, 12)
            End If
            GenerateStickerFileForDevice(False, Manufacturer, mystr)
        End If

        fGeneral.StartStopComRequest()
    End Sub

    ''' <summary>
    ''' Only the cellular wait loop reads this flag; it is reset at the start of that wait.
    ''' </summary>
    Private Sub ButtonCancel_Click(sender As Object, e As EventArgs) Handles ButtonCancel.Click
        cancelWait = True
    End Sub

    ''' <summary>
    ''' Requests a diagnostic frame and decodes it into Diag, the object every check in
    ''' Command1_Click reads.
    ''' </summary>
    Private Sub ReadTest()
        fComms.TxSer("#F4", 5000)

        ' Diag is updated only when the reply starts with #0B; otherwise it is cleared to zero
        ' values, which the waiting loops then read.
        If Mid(fComms.RxBuf, 1, 3) = "#0B" Then
            Diag.subModel = Val(fComms.GetField(2, ""))
            Diag.DIN = Val(fComms.GetField(3, ""))
            Diag.Flag = Val(fComms.GetField(4, ""))
            Diag.Vin = Val(fComms.GetField(5, ""))
            Diag.GSMStatus = Val(fComms.GetField(6, ""))
            Diag.RSSI = Val(fComms.GetField(7, ""))
            Diag.Pressure = Val(fComms.GetField(8, ""))
            Diag.AI0 = Val(fComms.GetField(9, ""))
            Diag.AI1 = Val(fComms.GetField(10, ""))

        Else
            Diag = New TPDiag
        End If
    End Sub

    ''' <summary>
    ''' Returns the absolute error as a percentage of Reference; a reference of 20 and a reading of
    ''' 19 give 5.
    ''' </summary>
    Private Function errorCalc(Reference As Single, realVal As Single) As Single
        Dim Value As Single
        Value = Abs(((realVal - Reference) / Reference) * 100)
        Return (Value)
    End Function

    ''' <summary>
    ''' Converts an analogue current reading to volts with a fixed linear scale and offset; a
    ''' reading of 0 gives 0.6.
    ''' </summary>
    Private Function CurrentToVolt(Current As Single) As Single
        Dim Value As Single

        Value = (Current / 1000) * 1624 + 0.6
        Return (Value)
    End Function

    Private Function ADC2Pressure(ADC As Integer, PressureFE As Double) As Double
        Dim pressure As Double

        ' Maps the raw reading linearly, scaled by full scale; with full scale 10, 3500 becomes 2.5 and 0 becomes -1.
        pressure = ((ADC / 1000.0) - 1.0) * (PressureFE / 10.0)


        Return (pressure)
    End Function


    ''' <summary>
    ''' Refreshes station ID, battery voltage, serial and signal bar, and enables the start button
    ''' only while the device is online.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        LabelStatID.Text = "STATION ID: " & GetSetting("TestHermes", "STATION_ID", "STATION_ID", 0)
        If fComms.OnLine Then
            Command1.Enabled = True
            ' The comma is replaced so the voltage always shows with a dot, whatever the decimal
            ' separator.
            DigitVin.Text = CStr(CurrentDevice.VBat).Replace(",", ".")

            DigitSerial.Text = CurrentDevice.Serial


            ' RSSI values of 32 or more leave the bar at its previous value.
            If CurrentDevice.RSSI < 32 Then
                ProgressBar1.Value = CurrentDevice.RSSI
            End If
        Else
            Command1.Enabled = False
        End If
        ' Counts down to 0 and then stops, since CountDown ends at -1.
        If CountDown >= 0 Then
            Display.Text = CountDown
            CountDown -= 1


        End If
    End Sub

    ''' <summary>
    ''' Records the selection that Command1_Click later uses for the label, and shows the alias in
    ''' the same format it will use.
    ''' </summary>
    Private Sub ComboBoxModel_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxModel.SelectedIndexChanged
        If CustomCheckBoxCymeto.Checked Then
            Manufacturer = "GARRIVO"
            LabelAlias.Text = "MARS " & Mid(ComboBoxModel.Text, 7, 3)
        Else
            Manufacturer = "RALTEFEN"
            LabelAlias.Text = Mid(ComboBoxModel.Text, 12)

        End If
        ModelSelection = ComboBoxModel.Text

    End Sub

    Private Sub BackgroundWorkerComms_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorkerComms.DoWork
        Dim bw As BackgroundWorker = CType(sender, BackgroundWorker)

    End Sub

    ''' <summary>
    ''' A positive progress value carries a message to show in a box; zero or less carries status
    ''' text for the label.
    ''' </summary>
    Private Sub BackgroundWorkerComms_ProgressChanged(ByVal sender As Object, ByVal e As ProgressChangedEventArgs) Handles BackgroundWorkerComms.ProgressChanged

        If (e.ProgressPercentage > 0) Then
            MsgBox(e.UserState)
        Else
            LabelTest.Text = e.UserState
        End If
    End Sub


End Class
End Namespace
