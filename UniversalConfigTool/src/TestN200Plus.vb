' Runs a production quality-control test on a connected device from a Windows Forms form and
' reports each step to the operator. The operator picks a model, and its text sets the pressure,
' MODBUS and analog-input options. Command1 or Button1 then starts BackgroundWorkerComms, and
' DoWork takes one of three paths: an output open/close sweep, operator-judged readout loops, or
' the full automatic sequence. Each serial exchange runs while the worker holds fComms.CommsSem.
' ReadTest refreshes the shared Diag snapshot that the checks and the key LEDs read. Results
' travel through ReportProgress codes to ProgressChanged on the UI thread.
Imports System.ComponentModel

Namespace UniversalConfigTool
Public Class TestN200Plus

    ''' <summary>
    ''' Scales raw ADC0 and ADC1 counts to volts in ReadTest. A raw 7975 gives 7975 × 0.0003135 ≈
    ''' 2.50 V. ADC2 and ADC3 are not scaled, so their later checks compare raw counts.
    ''' </summary>
    Const Ratio As Single = 0.0003135F

    Dim Names As Boolean

    Dim WrOut As Boolean
    Dim OutLatch As Short

    Dim Manufacturer As String
    Dim ModelSelection As String
    Dim MODBUSEnabled As Boolean

    ''' <summary>
    ''' Run selectors set on the UI thread before RunWorkerAsync and read by DoWork. If either
    ''' pressure flag or TestMODBUS is True, DoWork runs only the operator-judged loops and skips
    ''' the full sequence.
    ''' </summary>
    Dim TestPresion0 As Boolean
    ''' <summary>
    ''' Full scale passed to ADC2Pressure for probe 0. Command1 assigns it only when the model text
    ''' contains a known range suffix, so otherwise the value from an earlier selection stays.
    ''' </summary>
    Dim PressureFS0 As Double
    Dim TestPresion1 As Boolean
    Dim TestMODBUS As Boolean
    Dim PressureFS1 As Double
    ''' <summary>
    ''' Set by Button1 and cleared by DoWork as soon as it is seen. The output sweep therefore runs
    ''' once per click, and the next Command1 run reaches the other branches.
    ''' </summary>
    Dim TestTHOR7 As Boolean

    ''' <summary>
    ''' Latest decoded diagnostic reply. ReadTest writes it on the worker thread, and both DoWork's
    ''' checks and ProgressChanged's LED update read it. A reply that is not recognised replaces it
    ''' with a fresh all-zero instance.
    ''' </summary>
    Dim Diag As New TPDiag

    ''' <summary>
    ''' Set True by ButtonCancel on the UI thread and polled by the GSM wait loop in DoWork. DoWork
    ''' clears it just before that loop, so an earlier click cannot end the wait.
    ''' </summary>
    Dim cancelWait As Boolean


    ''' <summary>
    ''' One decoded reply to the diagnostic request. ADC0 and ADC1 are in volts and VOut is the raw
    ''' field divided by 1067.662. ADC2, ADC3, Vin1 and Vin2 keep the raw field value. DIN is a key
    ''' bit mask: 1, 2, 4 and 8 for keys 0–3.
    ''' </summary>
    Private Class TPDiag
        Public DIN As Short
        Public DOUT As Short
        Public ADC0 As Single
        Public ADC1 As Single
        Public ADC2 As Single
        Public ADC3 As Single
        Public VOut As Single
        Public Flag As Short
        Public Vin1 As Single
        Public Vin2 As Single
        Public GSMStatus As Short
        Public RSSI As Short
    End Class


    ''' <summary>
    ''' Fills the model list with 96 entries in the form "code: name". SelectedIndexChanged slices
    ''' the text by position, so new entries must keep the same 11-character prefix. Command1 and
    ''' the MODBUS rule match substrings such as "N21", "N22", "P10-P20" and "N212" in the name.
    ''' </summary>
    Private Sub TestN200_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ComboBoxModel.Items.Add("MC0000184: NEMOS N200+ 2G")
        ComboBoxModel.Items.Add("MC0000173: NEMOS N200+ 2G/3G")
        ComboBoxModel.Items.Add("MC0000214: NEMOS N200+ 2G/NB-IoT")
        ComboBoxModel.Items.Add("MC0000187: NEMOS N201+ 2G")
        ComboBoxModel.Items.Add("MC0000221: NEMOS N201+ 2G/3G")
        ComboBoxModel.Items.Add("MC0000191: NEMOS N201+ 2G/NB-IoT")
        ComboBoxModel.Items.Add("MC0000143: NEMOS N202+ 2G")
        ComboBoxModel.Items.Add("MC0000232: NEMOS N202+ 2G/3G")
        ComboBoxModel.Items.Add("MC0000233: NEMOS N202+ 2G/NB-IoT")
        ComboBoxModel.Items.Add("MC0000219: NEMOS N203+ 2G")
        ComboBoxModel.Items.Add("MC0000220: NEMOS N203+ 2G/3G")
        ComboBoxModel.Items.Add("MC0000234: NEMOS N203+ 2G/NB-IoT")
        ComboBoxModel.Items.Add("MC0000194: NEMOS N210+ P10 2G")
        ComboBoxModel.Items.Add("MC0000176: NEMOS N210+ P10 2G/3G")
        ComboBoxModel.Items.Add("MC0000215: NEMOS N210+ P10 2G/NB-IoT")
        ComboBoxModel.Items.Add("MC0000186: NEMOS N210+ P20 2G")
        ComboBoxModel.Items.Add("MC0000182: NEMOS N210+ P20 2G/3G")
        ComboBoxModel.Items.Add("MC0000???: NEMOS N210+ P20 2G/NB-IoT")
        ComboBoxModel.Items.Add("MC0000235: NEMOS N210+ P01 2G")
        ComboBoxModel.Items.Add("MC0000236: NEMOS N210+ P01 2G/3G")
        ComboBoxModel.Items.Add("MC0000237: NEMOS N210+ P01 2G/NB-IoT")
        ComboBoxModel.Items.Add("MC0000134: NEMOS N211+ P10 2G")
        ComboBoxModel.Items.Add("MC0000227: NEMOS N211+ P10 2G/3G")
        ComboBoxModel.Items.Add("MC0000238: NEMOS N211+ P10 2G/NB-IoT")
        ComboBoxModel.Items.Add("MC0000???: NEMOS N211+ P20 2G")
        ComboBoxModel.Items.Add("MC0000???: NEMOS N211+ P20 2G/3G")
        ComboBoxModel.Items.Add("MC0000???: NEMOS N211+ P20 2G/NB-IoT")
        ComboBoxModel.Items.Add("MC0000???: NEMOS N211+ P01 2G")
        ComboBoxModel.Items.Add("MC0000???: NEMOS N211+ P01 2G/3G")
        ComboBoxModel.Items.Add("MC0000???: NEMOS N211+ P01 2G/NB-IoT")
        ComboBoxModel.Items.Add("MC0000188: NEMOS N212+ P10 2G")
        ComboBoxModel.Items.Add("MC0000???: NEMOS N212+ P10 2G/3G")
        ComboBoxModel.Items.Add("MC0000???: NEMOS N212+ P10 2G/NB-IoT")
        ComboBoxModel.Items.Add("MC0000154: NEMOS N212+ P20 2G")
        ComboBoxModel.Items.Add("MC0000???: NEMOS N212+ P20 2G/3G")
        ComboBoxModel.Items.Add("MC0000???: NEMOS N212+ P20 2G/NB-IoT")
        ComboBoxModel.Items.Add("MC0000211: NEMOS N212+ P01 2G")
        ComboBoxModel.Items.Add("MC0000???: NEMOS N212+ P01 2G/3G")
        ComboBoxModel.Items.Add("MC0000???: NEMOS N212+ P01 2G/NB-IoT")
        ComboBoxModel.Items.Add("MC0000198: NEMOS N213+ P10 2G")
        ComboBoxModel.Items.Add("MC0000???: NEMOS N213+ P10 2G/3G")
        ComboBoxModel.Items.Add("MC0000???: NEMOS N213+ P10 2G/NB-IoT")
        ComboBoxModel.Items.Add("MC0000213: NEMOS N213+ P20 2G")
        ComboBoxModel.Items.Add("MC0000224: NEMOS N213+ P20 2G/3G")
        ComboBoxModel.Items.Add("MC0000???: NEMOS N213+ P20 2G/NB-IoT")
        ComboBoxModel.Items.Add("MC0000???: NEMOS N213+ P01 2G")
        ComboBoxModel.Items.Add("MC0000???: NEMOS N213+ P01 2G/3G")
        ComboBoxModel.Items.Add("MC0000???: NEMOS N213+ P01 2G/NB-IoT")
        ComboBoxModel.Items.Add("MC0000135: NEMOS N220+ P10-P10 2G")
        ComboBoxModel.Items.Add("MC0000231: NEMOS N220+ P10-P10 2G/3G")
        ComboBoxModel.Items.Add("MC0000???: NEMOS N220+ P10-P10 2G/NB-IoT")
        ComboBoxModel.Items.Add("MC0000165: NEMOS N220+ P10-P20 2G")
        ComboBoxModel.Items.Add("MC0000???: NEMOS N220+ P10-P20 2G/3G")
        ComboBoxModel.Items.Add("MC0000???: NEMOS N220+ P10-P20 2G/NB-IoT")
        ComboBoxModel.Items.Add("MC0000156: NEMOS N220+ P20-P20 2G")
        ComboBoxModel.Items.Add("MC0000197: NEMOS N220+ P20-P20 2G/3G")
        ComboBoxModel.Items.Add("MC0000???: NEMOS N220+ P20-P20 2G/NB-IoT")
        ComboBoxModel.Items.Add("MC0000166: NEMOS N220+ P01-P10 2G")
        ComboBoxModel.Items.Add("MC0000???: NEMOS N220+ P01-P10 2G/3G")
        ComboBoxModel.Items.Add("MC0000???: NEMOS N220+ P01-P10 2G/NB-IoT")
        ComboBoxModel.Items.Add("MC0000136: NEMOS N221+ P10-P10 2G")
        ComboBoxModel.Items.Add("MC0000???: NEMOS N221+ P10-P10 2G/3G")
        ComboBoxModel.Items.Add("MC0000???: NEMOS N221+ P10-P10 2G/NB-IoT")
        ComboBoxModel.Items.Add("MC0000???: NEMOS N221+ P10-P20 2G")
        ComboBoxModel.Items.Add("MC0000???: NEMOS N221+ P10-P20 2G/3G")
        ComboBoxModel.Items.Add("MC0000???: NEMOS N221+ P10-P20 2G/NB-IoT")
        ComboBoxModel.Items.Add("MC0000???: NEMOS N221+ P20-P20 2G")
        ComboBoxModel.Items.Add("MC0000???: NEMOS N221+ P20-P20 2G/3G")
        ComboBoxModel.Items.Add("MC0000???: NEMOS N221+ P20-P20 2G/NB-IoT")
        ComboBoxModel.Items.Add("MC0000???: NEMOS N221+ P01-P10 2G")
        ComboBoxModel.Items.Add("MC0000???: NEMOS N221+ P01-P10 2G/3G")
        ComboBoxModel.Items.Add("MC0000???: NEMOS N221+ P01-P10 2G/NB-IoT")
        ComboBoxModel.Items.Add("MC0000???: NEMOS N222+ P10-P10 2G")
        ComboBoxModel.Items.Add("MC0000???: NEMOS N222+ P10-P10 2G/3G")
        ComboBoxModel.Items.Add("MC0000???: NEMOS N222+ P10-P10 2G/NB-IoT")
        ComboBoxModel.Items.Add("MC0000???: NEMOS N222+ P10-P20 2G")
        ComboBoxModel.Items.Add("MC0000???: NEMOS N222+ P10-P20 2G/3G")
        ComboBoxModel.Items.Add("MC0000???: NEMOS N222+ P10-P20 2G/NB-IoT")
        ComboBoxModel.Items.Add("MC0000???: NEMOS N222+ P20-P20 2G")
        ComboBoxModel.Items.Add("MC0000???: NEMOS N222+ P20-P20 2G/3G")
        ComboBoxModel.Items.Add("MC0000???: NEMOS N222+ P20-P20 2G/NB-IoT")
        ComboBoxModel.Items.Add("MC0000???: NEMOS N222+ P01-P10 2G")
        ComboBoxModel.Items.Add("MC0000???: NEMOS N222+ P01-P10 2G/3G")
        ComboBoxModel.Items.Add("MC0000???: NEMOS N222+ P01-P10 2G/NB-IoT")
        ComboBoxModel.Items.Add("MC0000189: NEMOS N223+ P10-P10 2G")
        ComboBoxModel.Items.Add("MC0000228: NEMOS N223+ P10-P10 2G/3G")
        ComboBoxModel.Items.Add("MC0000???: NEMOS N223+ P10-P10 2G/NB-IoT")
        ComboBoxModel.Items.Add("MC0000???: NEMOS N223+ P10-P20 2G")
        ComboBoxModel.Items.Add("MC0000???: NEMOS N223+ P10-P20 2G/3G")
        ComboBoxModel.Items.Add("MC0000???: NEMOS N223+ P10-P20 2G/NB-IoT")
        ComboBoxModel.Items.Add("MC0000230: NEMOS N223+ P20-P20 2G")
        ComboBoxModel.Items.Add("MC0000229: NEMOS N223+ P20-P20 2G/3G")
        ComboBoxModel.Items.Add("MC0000???: NEMOS N223+ P20-P20 2G/NB-IoT")
        ComboBoxModel.Items.Add("MC0000???: NEMOS N223+ P01-P10 2G")
        ComboBoxModel.Items.Add("MC0000???: NEMOS N223+ P01-P10 2G/3G")
        ComboBoxModel.Items.Add("MC0000???: NEMOS N223+ P01-P10 2G/NB-IoT")

    End Sub


    ''' <summary>
    ''' The status timer runs only while this form is active, so polling stops when another window
    ''' has focus.
    ''' </summary>
    Private Sub Test_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        Timer1.Enabled = True
    End Sub

    Private Sub Test_Deactivate(sender As Object, e As EventArgs) Handles Me.Deactivate
        Timer1.Enabled = False
    End Sub


    ''' <summary>
    ''' Makes the same fGeneral call that DoWork makes at the end of the interactive and full runs.
    ''' </summary>
    Private Sub Command2_Click(sender As Object, e As EventArgs) Handles Command2.Click

        fGeneral.StartStopComRequest()

    End Sub

    ''' <summary>
    ''' Turns the selected model and check boxes into run flags, then starts the worker. The
    ''' pressure flags are reset first, so a model matching neither family leaves both False.
    ''' </summary>
    Private Sub Command1_Click(sender As Object, e As EventArgs) Handles Command1.Click


        '       ------ N21 (2 sensores capacitivos)
        '       N211: flujo simple
        '       N212: doble flujo (2 sensores)


        If BackgroundWorkerComms.IsBusy Then Exit Sub

        TestPresion0 = False
        TestPresion1 = False

        ' Models containing "N21" get one pressure probe. For a name ending "P20 2G", only the
        ' third If matches and PressureFS0 becomes 20.
        If ComboBoxModel.Text.Contains("N21") Then
            TestPresion0 = True
            TestPresion1 = False

            If ComboBoxModel.Text.Contains("P01") Then
                PressureFS0 = 1
            End If

            If ComboBoxModel.Text.Contains("P10") Then
                PressureFS0 = 10
            End If

            If ComboBoxModel.Text.Contains("P20") Then
                PressureFS0 = 20
            End If

        End If


        '       ------ N222 (2 sensores cerámicos)
        '       N221: flujo simple     
        '       N222: doble flujo (2 sensores)

        If ComboBoxModel.Text.Contains("N22") Then
            ' "N22" models test two probes, and the paired suffix sets both full scales. For
            ' example, "P01-P10" gives 1 for probe 0 and 10 for probe 1.
            TestPresion0 = True
            TestPresion1 = True

            If ComboBoxModel.Text.Contains("P01-P10") Then
                PressureFS0 = 1
                PressureFS1 = 10
            End If

            If ComboBoxModel.Text.Contains("P10-P10") Then
                PressureFS0 = 10
                PressureFS1 = 10
            End If

            If ComboBoxModel.Text.Contains("P10-P20") Then
                PressureFS0 = 10
                PressureFS1 = 20
            End If

            If ComboBoxModel.Text.Contains("P20-P20") Then
                PressureFS0 = 20
                PressureFS1 = 20
            End If

        End If


        ' An unchecked pressure box overrides the model. If MODBUS is also unchecked, the run
        ' falls through to the full automatic sequence.
        If CheckTestPress.Checked = False Then
            TestPresion0 = False
            TestPresion1 = False
        End If

        ' Taken from the check box alone, whatever the model. Any True value here sends DoWork
        ' into the interactive loops only.
        TestMODBUS = CheckTestMODBUS.Checked

        ' RunWorkerAsync throws if the worker is still busy, so a click during a run returns early
        ' above.
        BackgroundWorkerComms.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' Unlike Command1, this needs no model and is not disabled by the timer when offline. The busy
    ''' check still prevents a second RunWorkerAsync.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If BackgroundWorkerComms.IsBusy Then Exit Sub
        TestTHOR7 = True
        BackgroundWorkerComms.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' Only the GSM wait in DoWork reads this flag. During the other loops a click has no effect.
    ''' </summary>
    Private Sub ButtonCancel_Click(sender As Object, e As EventArgs) Handles ButtonCancel.Click
        cancelWait = True
    End Sub

    ''' <summary>
    ''' Sends one of two diagnostic requests and decodes the reply into Diag. Callers pass 0 or 1,
    ''' which convert to False and True. Only the 24 V current-mode checks pass 1.
    ''' </summary>
    Private Sub ReadTest(ByRef CurrentMode As Boolean)

        If CurrentMode = True Then
            fComms.TxSer("#F41", 5000)
        Else
            fComms.TxSer("#F40", 5000)
        End If

        ' If the reply does not start with #0B, Diag is cleared to zero values. Every check that
        ' follows then reads those.
        If Mid(fComms.RxBuf, 1, 3) = "#0B" Then

            ' Reply fields 2 to 12 map in order onto Diag. Val yields 0 for an empty or
            ' non-numeric field, so a short reply leaves the missing members at 0 without raising
            ' an error.
            Diag.DIN = Val(fComms.GetField(2, ""))
            Diag.ADC0 = Val(fComms.GetField(3, "")) * Ratio  'convierte a voltios
            Diag.ADC1 = Val(fComms.GetField(4, "")) * Ratio
            Diag.ADC2 = Val(fComms.GetField(5, ""))
            Diag.ADC3 = Val(fComms.GetField(6, ""))
            ' For example, a raw 5338 gives 5338 / 1067.662 ≈ 5.00 V, which the 5 V output check
            ' then compares within ±0.35.
            Diag.VOut = (Val(fComms.GetField(7, "")) / 1067.662)
            Diag.Flag = Val(fComms.GetField(8, ""))
            Diag.Vin1 = Val(fComms.GetField(9, ""))
            Diag.Vin2 = Val(fComms.GetField(10, ""))
            Diag.GSMStatus = Val(fComms.GetField(11, ""))
            Diag.RSSI = Val(fComms.GetField(12, ""))
        Else
            ' With an all-zero Diag, the key loops keep waiting, and the offset checks pass. The
            ' voltage checks fail with a reading of 0, and GSMStatus reads as 0.
            Diag = New TPDiag
        End If

    End Sub

    ''' <summary>
    ''' Rereads the station ID from the saved settings on every tick. It enables Command1 only while
    ''' fComms reports the device online.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        LabelStatID.Text = "STATION ID: " + GetSetting("TestHermes", "STATION_ID", "STATION_ID", 0)

        If fComms.OnLine = True Then
            Command1.Enabled = True

            ' Replaces a decimal comma with a point, so a culture with comma decimals still shows,
            ' for example, "6.8".
            DigitVin.Text = CStr(CurrentDevice.VBat).Replace(",", ".")
            DigitSerial.Text = CurrentDevice.Serial

            ' RSSI readings of 32 or more leave the bar at its previous value.
            If CurrentDevice.RSSI < 32 Then
                ProgressBar1.Value = CurrentDevice.RSSI
            End If

        Else
            Command1.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Recomputes the label, stored model and MODBUS option whenever the selection changes. DoWork
    ''' later reuses ModelSelection for the sticker model.
    ''' </summary>
    Private Sub ComboBoxModel_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxModel.SelectedIndexChanged


        If CustomCheckBoxCymeto.Checked = True Then
            Manufacturer = "CYMETO GROUP"
            ' Mid(…, 7, 3) takes the three characters after "MC0000", for example "184", or "???"
            ' for entries without a code. Mid(…, 12) drops the whole "MCxxxxxxx: " prefix.
            LabelAlias.Text = "APOLLO " + Mid(ComboBoxModel.Text, 7, 3)
        Else
            Manufacturer = "RALTEFEN"
            LabelAlias.Text = Mid(ComboBoxModel.Text, 12)
        End If

        ModelSelection = ComboBoxModel.Text

        ' Reset first so that switching models clears the option. The If blocks are independent,
        ' so any one substring match sets it.
        MODBUSEnabled = False
        If InStr(ModelSelection, "N202") <> 0 Then
            MODBUSEnabled = True
        End If
        If InStr(ModelSelection, "N203") <> 0 Then
            MODBUSEnabled = True
        End If
        If InStr(ModelSelection, "N204") <> 0 Then
            MODBUSEnabled = True
        End If
        If InStr(ModelSelection, "N212") <> 0 Then
            MODBUSEnabled = True
        End If
        If InStr(ModelSelection, "N213") <> 0 Then
            MODBUSEnabled = True
        End If
        If InStr(ModelSelection, "N214") <> 0 Then
            MODBUSEnabled = True
        End If
        If InStr(ModelSelection, "N222") <> 0 Then
            MODBUSEnabled = True
        End If
        If InStr(ModelSelection, "N223") <> 0 Then
            MODBUSEnabled = True
        End If
        If InStr(ModelSelection, "N224") <> 0 Then
            MODBUSEnabled = True
        End If

        ' Check2 checked makes the full sequence skip every analog input 1 check. Selecting a
        ' MODBUS model therefore also skips that input unless the operator unchecks the box.
        Check2.Checked = MODBUSEnabled

    End Sub

    ''' <summary>
    ''' Runs on the worker thread. UI controls are read directly but changed only through
    ''' ReportProgress or Me.Invoke. The output sweep is chosen first, then the interactive loops,
    ''' and otherwise the full sequence runs. Error1 collects every failure so the final verdict
    ''' reflects all checks rather than the first.
    ''' </summary>
    Private Sub BackgroundWorkerComms_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorkerComms.DoWork
        Dim worker As BackgroundWorker = CType(sender, BackgroundWorker)
        Dim stickerModel As String
        Dim MsgError As System.Text.StringBuilder
        Dim Error1 As Boolean
        Dim errorLines As String()
        Dim errorLinesLen As Integer
        Dim i As Short
        Dim Addr As Integer
        Dim ADCValue As Integer
        Dim NS As Integer
        Dim NSStr As String
        Dim ExpOutputvalue As Single
        Dim PresionTemp As Double

        MsgError = New System.Text.StringBuilder

        NSStr = ""


        If TestTHOR7 = True Then
            TestTHOR7 = False

            ' The mutex is taken and released on this worker thread for all 17 sends of the sweep.
            ' A Mutex must be released by the thread that acquired it.
            fComms.CommsSem.WaitOne()

            worker.ReportProgress(0, "TEST THOR7")
            fComms.TxSer("#41OUTDEV=1;DIAF=8", 5000)

            ' Sends the open command for outputs 0–7 in order, then the close command for the same
            ' eight. Each command is the prefix plus the output digit, for example "#473".
            For i = 0 To 7
                worker.ReportProgress(0, "TEST THOR7: ABRIR SALIDA " + Format(i, ""))
                fComms.TxSer("#47" + Format(i, ""), 5000)
            Next

            For i = 0 To 7
                worker.ReportProgress(0, "TEST THOR7: CERRAR SALIDA " + Format(i, ""))
                fComms.TxSer("#48" + Format(i, ""), 5000)
            Next

            fComms.CommsSem.ReleaseMutex()

            worker.ReportProgress(0, "TEST THOR7: FINALIZADO")

            ' Returns without the fGeneral call that the other two paths make at the end.
            Exit Sub

        ElseIf TestPresion0 Or TestPresion1 Or TestMODBUS Then

            ' A single acquisition covers every interactive loop. The Finally below releases it
            ' even if a send raises.
            fComms.CommsSem.WaitOne()
            Try

            ' ******** PRUEBA DE PRESION (SONDA 0) ********

            If TestPresion0 Then

                worker.ReportProgress(0, "Compruebe que la presion es precisa (sonda 0)")

                ' Polls until the operator ticks OK or NOK. No timeout applies, so the loop ends
                ' only through the check boxes.
                Do
                    ' Se hacen dos accesos consecutivos a la sonda 0 por si esta en modo calibracion.
                    ' Se hace el segundo acceso (el bueno) con baja granularidad para no saturar al ordenador.
                    fComms.TxSer("#FC00", 1000)
                    fComms.TxSer("#FC10", 1000)

                    ' Only a reply starting with "#0311" updates the reading, from characters
                    ' 16–20. Otherwise the previous value is shown again, and it is 0 before the
                    ' first valid reply.
                    If Mid(fComms.RxBuf, 1, 5) = "#0311" Then
                        PresionTemp = Val(Mid(fComms.RxBuf, 16, 5))
                    End If

                    ' Refreshes Diag only so that ProgressChanged keeps the key LEDs current. The
                    ' pressure value does not come from it.
                    ReadTest(0)

                    ' With a full scale of 10 and a raw 921, ADC2Pressure gives (921 − 102.3) × 10
                    ' / 818.4 ≈ 10.0037, shown as "10.00".
                    worker.ReportProgress(2, Format(ADC2Pressure(PresionTemp, PressureFS0), "0.00"))

                    ' ProgressChanged code 3 unchecks both boxes after each probe. Without that
                    ' reset, the next probe's loop would exit on its first pass.
                    If CheckOk.Checked = True Then

                        Exit Do
                    End If

                    If CheckNOk.Checked = True Then
                        Error1 = True
                        Exit Do
                    End If

                    fComms.Delay(50)

                Loop


                ' Fin de test. Salir del modo calibracion y parar el aspirador.

                fComms.PressCalEnd(0)

                fComms.TxSer("#FC4", 1000)

                ' Clears the display and the OK/NOK boxes before the next loop starts. Because
                ' ReportProgress does not wait, the reset could still be pending when the next
                ' loop first reads the boxes.
                worker.ReportProgress(3, "")

            End If


            ' ******** PRUEBA DE PRESION (SONDA 1) ********

            If TestPresion1 Then

                worker.ReportProgress(0, "Compruebe que la presion es precisa (sonda 1)")

                Do

                    fComms.TxSer("#FC00", 1000)
                    fComms.TxSer("#FC11", 1000)

                    If Mid(fComms.RxBuf, 1, 5) = "#0311" Then
                        PresionTemp = Val(Mid(fComms.RxBuf, 16, 5))
                    End If

                    ReadTest(0)

                    ' Same conversion as probe 0, but scaled by PressureFS1, so the two-probe
                    ' models with different ranges show each probe in its own scale.
                    worker.ReportProgress(2, Format(ADC2Pressure(PresionTemp, PressureFS1), "0.00"))

                    If CheckOk.Checked = True Then
                        Exit Do
                    End If

                    If CheckNOk.Checked = True Then
                        Error1 = True
                        Exit Do
                    End If

                    fComms.Delay(50)

                Loop


                ' Fin de test. Salir de modo calibracion.

                fComms.PressCalEnd(0)

                fComms.TxSer("#FC4", 1000)

                worker.ReportProgress(3, "")

            End If

            ' ******** PRUEBA DE TEMPERATURA (SONDA 0) ********

            If TestMODBUS = True Then

                worker.ReportProgress(0, "Compruebe que la temperatura es precisa")

                ' Desexcita APOLLO 
                fComms.TxSer("#41VO0=12", 10000)
                ' Gives the device 5 s after the command before the first MODBUS read.
                fComms.Delay(5000)

                Do


                    ' Lee MODBUS

                    fComms.TxSer("#F7009600019C41", 10000)

                    ' No reply prefix is checked here: characters 4–8 are taken as they are. A raw
                    ' 235 is shown as 23.5.
                    ADCValue = Val(Mid(fComms.RxBuf, 4, 5))

                    worker.ReportProgress(2, Val(ADCValue / 10))

                    If CheckOk.Checked = True Then

                        Exit Do
                    End If

                    If CheckNOk.Checked = True Then
                        Error1 = True
                        Exit Do
                    End If

                    fComms.Delay(50)
                Loop

                ' Entre nueva sonda y siguiente paso: Volver a excitar APOLLO 

                fComms.TxSer("#41VO0=0", 10000)

                worker.ReportProgress(3, "")


            End If

            ' Error1 is set only by a NOK answer in these loops, so the verdict reflects the
            ' operator's judgements.
            If Error1 Then
                worker.ReportProgress(0, "Control de calidad NO SUPERADO")
            Else
                worker.ReportProgress(0, "Control de calidad superado con exito")
            End If

            'Fin de seccion critica. Libera recursos para otro hilo
            Finally
                ' Runs after the verdict messages, even when a send raises.
                fComms.CommsSem.ReleaseMutex()
            End Try

            'Terminar de testear. Parar el hilo.
            fGeneral.StartStopComRequest()


            ' Skips the full sequence entirely. An interactive run never writes a serial number or
            ' creates the pass sticker file.
            Exit Sub

        End If


        ' Full automatic sequence. Checks keep running after a failure, and each failure only sets
        ' Error1 and reports a message.
        worker.ReportProgress(0, "Iniciando...")


        'Generar pegatinas

        GenerateStickerFileForDevice(True, "RALTEFEN", "")

        ' FW_Ver is compared in hundredths, so 800 matches the "8.0" in the message. An older
        ' firmware is reported, but the sequence still continues.
        If CurrentDevice.FW_Ver < 800 Then
            worker.ReportProgress(1, "Error, la version de firmware debe ser 8.0 o superior.")
            Error1 = True
        End If

        ' Held from the initial command through the GSM wait. The Finally releases it on every
        ' exit from this block.
        fComms.CommsSem.WaitOne()
        Try

        ' Only the reply to the second command is tested below. A reply not starting with "#BE1"
        ' skips every check in this block and records a single error.
        fComms.TxSer("#651", 5000)
        fComms.TxSer("#41DISPOF;MNOPROF=100;RAT=9;M1BANDMASK=80000;NB1BANDMASK=80000;SVCDOM=2", 5000)
        ' Tiene que dar echo InitDev

        If Mid(fComms.RxBuf, 1, 4) = "#BE1" Then

            ' The accepted battery range is 6.4 V to 7.2 V inclusive.
            If CurrentDevice.VBat < 6.4 Or CurrentDevice.VBat > 7.2 Then
                worker.ReportProgress(1, "Tension de bateria fuera de rango")
                Error1 = True
            End If

            ' Check1 checked skips the key test. Each wait polls every 500 ms with no timeout and
            ' needs DIN to equal exactly one bit, so two keys held together (DIN 3) do not count
            ' as key 0 or key 1.
            If Check1.CheckState = CheckState.Unchecked Then
                worker.ReportProgress(0, "Pulse la tecla 0")
                Do
                    fComms.Delay(500)
                    ReadTest(0)
                Loop While Diag.DIN <> 1
                worker.ReportProgress(0, "Ok")

                worker.ReportProgress(0, "Pulse la tecla 1")
                Do
                    fComms.Delay(500)
                    ReadTest(0)
                Loop While Diag.DIN <> 2
                worker.ReportProgress(0, "Ok")

                worker.ReportProgress(0, "Pulse la tecla 2")
                Do
                    fComms.Delay(500)
                    ReadTest(0)
                Loop While Diag.DIN <> 4
                worker.ReportProgress(0, "Ok")

                worker.ReportProgress(0, "Pulse la tecla 3")
                Do
                    fComms.Delay(500)
                    ReadTest(0)
                Loop While Diag.DIN <> 8
                worker.ReportProgress(0, "Ok")

            End If

            ' One pass checks analog input 0, and input 1 unless Check2 is set. The pass repeats
            ' while CheckBoxTestAI is checked, which the condition reads each time, so unchecking
            ' it lets the sequence continue.
            Do

                'Test Analog Inputs

                '******* Offset
                worker.ReportProgress(0, "Comprobando offset entrada analogica 0...")
                ' Both outputs are set to 0 before the offset reading, and the 1 s delay lets the
                ' inputs settle.
                fComms.TxSer("#41VO0=0;VO1=0", 10000)


                fComms.Delay(1000)

                ReadTest(0)
                ' A limit of 0.006 V equals about 19 raw counts: raw 19 gives 0.00596 and passes,
                ' while raw 20 gives 0.00627 and fails.
                If Math.Abs(Diag.ADC0) > 0.006F Then
                    worker.ReportProgress(1, "Error de offset en A0, se esperaba 0, lectura=" & Diag.ADC0)
                    Error1 = True
                End If

                '******* Excitacion 5v
                worker.ReportProgress(0, "Comprobando entrada analogica 0 a 5v...")
                ' Each step follows the same pattern: drive the output, wait, read, then return
                ' the output to 0. The check then uses the snapshot taken while the output was
                ' driven.
                fComms.TxSer("#41VO0=5", 10000)
                fComms.Delay(1000)
                ReadTest(0)
                fComms.TxSer("#41VO0=0", 10000)

                ' The input is judged only when the output itself is close enough. A bad VOut
                ' reports the output and skips the A0 comparison.
                If Math.Abs(Diag.VOut - 5) > 0.35F Then
                    worker.ReportProgress(1, "Error en tension de salida, se esperaba 5, lectura=" & Diag.VOut)
                    Error1 = True
                Else
                    ' The expected input reading is half the measured output. For example, a VOut
                    ' of 4.9 gives an expected 2.45, so 2.40–2.50 passes.
                    ExpOutputvalue = Diag.VOut / 2
                    If Math.Abs(Diag.ADC0 - ExpOutputvalue) > 0.05F Then
                        worker.ReportProgress(1, "Error en A0, se esperaba " & ExpOutputvalue & ", lectura=" & Diag.ADC0)
                        Error1 = True
                    End If
                End If

                worker.ReportProgress(0, "Comprobando entrada analogica 0 a 12v...")
                fComms.TxSer("#41VO0=12", 10000)
                fComms.Delay(1000)
                ReadTest(0)
                fComms.TxSer("#41VO0=0", 10000)

                If Math.Abs(Diag.VOut - 12) > 0.6F Then
                    worker.ReportProgress(1, "Error en tension de salida, se esperaba 12, lectura=" & Diag.VOut)
                    Error1 = True
                Else
                    ExpOutputvalue = Diag.VOut / 2
                    If Math.Abs(Diag.ADC0 - ExpOutputvalue) > 0.05F Then
                        worker.ReportProgress(1, "Error en A0, se esperaba " & ExpOutputvalue & ", lectura=" & Diag.ADC0)
                        Error1 = True
                    End If
                End If

                worker.ReportProgress(0, "Comprobando entrada analogica 0 a 20v...")
                fComms.TxSer("#41VO0=20", 10000)
                fComms.Delay(1000)
                ReadTest(0)
                fComms.TxSer("#41VO0=0", 10000)

                ' Tolerances grow with the level: ±0.35, ±0.6, ±1 and ±1.2 V on the output, and
                ' ±0.05, ±0.05, ±0.07 and ±0.1 on the input.
                If Math.Abs(Diag.VOut - 20) > 1 Then
                    worker.ReportProgress(1, "Error en tension de salida, se esperaba 20, lectura=" & Diag.VOut)
                    Error1 = True
                Else
                    ExpOutputvalue = Diag.VOut / 2
                    If Math.Abs(Diag.ADC0 - ExpOutputvalue) > 0.07000000074505806 Then
                        worker.ReportProgress(1, "Error en A0, se esperaba " & ExpOutputvalue & ", lectura=" & Diag.ADC0)
                        Error1 = True
                    End If
                End If

                worker.ReportProgress(0, "Comprobando entrada analogica 0 a 24v...")
                fComms.TxSer("#41VO0=24", 10000)
                fComms.Delay(1000)
                ReadTest(0)
                fComms.TxSer("#41VO0=0", 10000)

                If Math.Abs(Diag.VOut - 24) > 1.2F Then
                    worker.ReportProgress(1, "Error en tension de salida, se esperaba 24, lectura=" & Diag.VOut)
                    Error1 = True
                Else
                    fComms.TxSer("#41VO0=24", 10000)
                    fComms.Delay(1000)
                    ' Drives 24 V again and reads with the other diagnostic request. The expected
                    ' value is VOut / 18.13, so 24 V gives about 1.324 with a ±0.1 window.
                    ReadTest(1)
                    ExpOutputvalue = Diag.VOut / 18.13

                    fComms.TxSer("#41VO0=0", 10000)
                    If Math.Abs(Diag.ADC0 - ExpOutputvalue) > 0.1 Then
                        worker.ReportProgress(1, "Error en A0 modo corriente, se esperaba " & ExpOutputvalue & ", lectura=" & Diag.ADC0)
                        Error1 = True

                    End If
                End If


                '******** Test Analog Inputs 1

                fComms.Delay(1000)

                ' Input 1 repeats input 0's steps on output 1 and ADC1, with the same limits.
                If Check2.CheckState = CheckState.Unchecked Then


                    '******* Offset
                    worker.ReportProgress(0, "Comprobando offset entrada analogica 1...")
                    fComms.TxSer("#41VO0=0;VO1=0", 10000)

                    fComms.Delay(1000)

                    ReadTest(0)
                    If Math.Abs(Diag.ADC1) > 0.006F Then
                        worker.ReportProgress(1, "Error de offset en A1, se esperaba 0, lectura=" & Diag.ADC1)
                        Error1 = True
                    End If


                    '******* Excitacion 5v
                    worker.ReportProgress(0, "Comprobando entrada analogica 1 a 5v...")
                    fComms.TxSer("#41VO1=5", 10000)
                    fComms.Delay(1000)
                    ReadTest(0)
                    fComms.TxSer("#41VO1=0", 10000)

                    If Math.Abs(Diag.VOut - 5) > 0.35F Then
                        worker.ReportProgress(1, "Error en tension de salida, se esperaba 5, lectura=" & Diag.VOut)
                        Error1 = True
                    Else
                        ExpOutputvalue = Diag.VOut / 2
                        If Math.Abs(Diag.ADC1 - ExpOutputvalue) > 0.05F Then
                            worker.ReportProgress(1, "Error en A1, se esperaba " & ExpOutputvalue & ", lectura=" & Diag.ADC1)
                            Error1 = True
                        End If
                    End If

                    worker.ReportProgress(0, "Comprobando entrada analogica 1 a 12v...")
                    fComms.TxSer("#41VO1=12", 10000)
                    fComms.Delay(1000)
                    ReadTest(0)
                    fComms.TxSer("#41VO1=0", 10000)

                    If Math.Abs(Diag.VOut - 12) > 0.6F Then
                        worker.ReportProgress(1, "Error en tension de salida, se esperaba 12, lectura=" & Diag.VOut)
                        Error1 = True
                    Else
                        ExpOutputvalue = Diag.VOut / 2
                        If Math.Abs(Diag.ADC1 - ExpOutputvalue) > 0.05F Then
                            worker.ReportProgress(1, "Error en A1, se esperaba " & ExpOutputvalue & ", lectura=" & Diag.ADC1)
                            Error1 = True
                        End If
                    End If

                    worker.ReportProgress(0, "Comprobando entrada analogica 1 a 20v...")
                    fComms.TxSer("#41VO1=20", 10000)
                    fComms.Delay(1000)
                    ReadTest(0)
                    fComms.TxSer("#41VO1=0", 10000)

                    If Math.Abs(Diag.VOut - 20) > 1 Then
                        worker.ReportProgress(1, "Error en tension de salida, se esperaba 20, lectura=" & Diag.VOut)
                        Error1 = True
                    Else
                        ExpOutputvalue = Diag.VOut / 2
                        If Math.Abs(Diag.ADC1 - ExpOutputvalue) > 0.07000000074505806 Then
                            worker.ReportProgress(1, "Error en A1, se esperaba " & ExpOutputvalue & ", lectura=" & Diag.ADC1)
                            Error1 = True
                        End If
                    End If

                    worker.ReportProgress(0, "Comprobando entrada analogica 1 a 24v...")
                    fComms.TxSer("#41VO1=24", 10000)
                    fComms.Delay(1000)
                    ReadTest(0)
                    fComms.TxSer("#41VO1=0", 10000)

                    If Math.Abs(Diag.VOut - 24) > 1.2F Then
                        worker.ReportProgress(1, "Error en tension de salida, se esperaba 24, lectura=" & Diag.VOut)
                        Error1 = True
                    Else

                        fComms.TxSer("#41VO1=24", 10000)
                        fComms.Delay(1000)
                        ' Same current-mode check as input 0, comparing ADC1 against VOut / 18.13.
                        ReadTest(1)
                        ExpOutputvalue = Diag.VOut / 18.13

                        fComms.TxSer("#41VO1=0", 10000)
                        ExpOutputvalue = Diag.VOut / 18.13
                        If Math.Abs(Diag.ADC1 - ExpOutputvalue) > 0.1 Then
                            worker.ReportProgress(1, "Error en A1 modo corriente, se esperaba " & ExpOutputvalue & ", lectura=" & Diag.ADC1)
                            Error1 = True
                        End If

                    End If

                End If

            Loop While CheckBoxTestAI.CheckState = CheckState.Checked

            '******** Test Battery Voltage

            If Diag.ADC2 > 510 Or Diag.ADC2 < 500 Then
                ' No new read is made here. A2 and A3 come from the last snapshot of the loop, and
                ' raw values 500–510 inclusive pass.
                worker.ReportProgress(1, "Error en A2, se esperaba 508, lectura=" & Diag.ADC2)
                Error1 = True
            End If

            '******** Test Power Supply

            If Diag.ADC3 > 510 Or Diag.ADC3 < 500 Then
                worker.ReportProgress(1, "Error en A3, se esperaba 508, lectura=" & Diag.ADC3)
                Error1 = True
            End If

            '******** Test MODBUS

            If MODBUSEnabled = True Then

                ' Runs only for models that SelectedIndexChanged flagged, whatever Check2 shows
                ' now.
                worker.ReportProgress(0, "Comprobando MODBUS...")

                'Desexcita APOLLO 
                fComms.TxSer("#41VO0=12", 10000)
                fComms.Delay(5000)    'Delay added.   To make Master time to read the lateset APOLLO 

                ' Lee MODBUS
                fComms.TxSer("#F7009600019C41", 10000)

                ' Requires the "#08" prefix and a raw value from 100 to 450, which is 10.0–45.0 on
                ' the interactive display's scale. A missing prefix fails without a message box.
                If Mid(fComms.RxBuf, 1, 3) = "#08" Then
                    ADCValue = Val(Mid(fComms.RxBuf, 4, 5))
                    If ADCValue < 100 Or ADCValue > 450 Then
                        worker.ReportProgress(1, "Error MODBUS")
                        Error1 = True
                    End If
                Else
                    Error1 = True
                End If

                ' Fin de prueba
                fComms.TxSer("#41VO0=0", 10000)

            End If

            worker.ReportProgress(0, "Comprobando GSM...")
            cancelWait = False
            ' The worker must not touch controls directly, so the Cancel button is shown and
            ' hidden through Invoke.
            Me.Invoke(New MethodInvoker(Sub() ButtonCancel.Visible = True))

            ' Runs at most 61 passes of 3 s each, about 183 s plus reply time. A cancel click is
            ' noticed only after the current pass's delay and read.
            For i = 0 To 60
                fComms.Delay(3000)
                ReadTest(0)

                ' Statuses 0 and 4 keep waiting. Any other value, including 1, ends the wait
                ' immediately.
                If Diag.GSMStatus <> 0 And Diag.GSMStatus <> 4 Then
                    ' Si el GSM no esta inicializando, y no hemos llegado a registrarlo, asumimos que es un error y salimos del bucle.
                    Exit For
                End If

                If cancelWait = True Then Exit For
            Next

            Me.Invoke(New MethodInvoker(Sub() ButtonCancel.Visible = False))

            ' Only status 1 passes. The status is taken from the last read, so a cancel or a
            ' timeout while the status is still 0 or 4 reports that state as an error.
            Select Case Diag.GSMStatus

                Case 0
                    worker.ReportProgress(1, "Error, GSM inicializando")
                    Error1 = True
                Case 1
                Case 2
                    worker.ReportProgress(1, "Error, PIN bloqueado")
                    Error1 = True
                Case 3
                    worker.ReportProgress(1, "Error, PUK bloqueado")
                    Error1 = True
                Case 4
                    worker.ReportProgress(1, "Error, GSM no registrado")
                    Error1 = True
                Case 5
                    worker.ReportProgress(1, "Error, GSM no presente")
                    Error1 = True
                Case 6
                    worker.ReportProgress(1, "Error, GSM SIM no presente")
                    Error1 = True
                Case 7
                    worker.ReportProgress(1, "Error, GSM SIM invalida")
                    Error1 = True
                Case 8
                    worker.ReportProgress(1, "Error, GSM PIN no valido")
                    Error1 = True
                Case Else
                    worker.ReportProgress(1, "Error, estado GSM inesperado")
                    Error1 = True

            End Select

        Else
            ' The "#BE1" check failed, so the battery, key, analog, MODBUS and GSM checks were all
            ' skipped.
            worker.ReportProgress(1, "Error, respuesta inesperada al iniciar la prueba")
            Error1 = True
        End If


        Finally
            fComms.CommsSem.ReleaseMutex()
        End Try

        'Chequea el logger de eventos por errores

        MsgError = TestErrorLogCheck()

        ' Each non-empty line returned by TestErrorLogCheck becomes its own message box and marks
        ' the run as failed. This runs outside the mutex.
        errorLines = MsgError.ToString.Split(vbLf)

        errorLinesLen = errorLines.Length

        For i = 0 To errorLinesLen - 1
            If errorLines(i) <> "" Then
                worker.ReportProgress(1, errorLines(i))
                Error1 = True
            End If
        Next

        ' Serial-number writing holds the mutex again, but without Try/Finally. A send that raises
        ' here would leave it held.
        fComms.CommsSem.WaitOne()

        ' Escribe el numero de serie
        If CurrentDevice.Serial = "0" Then
            ' Only a device whose serial reads "0" gets a new one. An already numbered device
            ' keeps its serial, even on a failed run.
            worker.ReportProgress(0, "Escribiendo numero de serie")

            ' The station ID comes from the saved settings, and only stations 1–99 may assign
            ' numbers.
            Addr = Val(GetSetting("TestHermes", "STATION_ID", "STATION_ID", 0))

            ' Solo en estaciones del 1 al 99
            If (Addr > 0) And (Addr < 100) Then
                NS = Val(GetSetting("TestHermes", "NS", "NS", 0))    ' Numero de serie
                ' The counter is saved before the send, so a failed write still uses up the
                ' number. A stored 9999 wraps to 0.
                NS = (NS + 1) Mod 10000                            ' Siguente numero de serie y reset a cero cada 10.000
                SaveSetting("TestHermes", "NS", "NS", NS)

                ' Built from four date digits, the two-digit station and the four-digit counter.
                ' Station 7 with counter 42 gives the digits "070042" after the date part.
                NSStr = Val(CStr(Now.ToString("yyMM") & Addr.ToString("00") & NS.ToString("0000")))   ' Valor a armar para el numero de serie

                fComms.TxSer("#F6" + NSStr, 5000)
            Else
                worker.ReportProgress(1, "Error, este ordenador no esta autorizado para escribir numeros de serie.")
                Error1 = True
            End If
        End If

        fComms.CommsSem.ReleaseMutex()

        ' Rereads the device information after the mutex is released. The serial box is then
        ' refreshed through Invoke because this is the worker thread.
        fComms.ReadInfo()
        Me.Invoke(New MethodInvoker(Sub() DigitSerial.Text = CurrentDevice.Serial))

        worker.ReportProgress(0, "Comprobacion de consumo en modo idle")

        fComms.CommsSem.WaitOne()

        ' Sent under the mutex just before the idle-consumption prompt. The multimeter reading is
        ' left to the operator and is not checked in code.
        fComms.TxSer("#FB", 5000)

        fComms.CommsSem.ReleaseMutex()

        ' Code 1 shows a message box. ReportProgress posts to the UI thread and returns without
        ' waiting, so the verdict below can follow before the box is closed.
        worker.ReportProgress(1, "Desconecte el cable de diagnostico y compruebe que la tension del polimetro es menor de 50mV")


        If Error1 = True Then
            worker.ReportProgress(0, "Control de calidad NO SUPERADO")

        Else
            worker.ReportProgress(0, "Control de calidad superado con exito")

            'Genera pegatinas
            If CustomCheckBoxCymeto.Checked = True Then
                ' The sticker file is produced only when no failure was recorded. The manufacturer
                ' and model come from the check box and ModelSelection, cut the same way as the
                ' label.
                Manufacturer = "GARRIVO"
                stickerModel = "APOLLO " + Mid(ModelSelection, 7, 3)
            Else
                Manufacturer = "RALTEFEN"
                stickerModel = Mid(ModelSelection, 12)
            End If

            ' This second call passes False with the computed manufacturer and model, while the
            ' call at the start passed True with fixed values.
            GenerateStickerFileForDevice(False, Manufacturer, stickerModel)

        End If

        ' Ends the full sequence with the same fGeneral call as the interactive path.
        fGeneral.StartStopComRequest()

    End Sub


    ''' <summary>
    ''' Linear conversion between a zero point of 102.3 and a full-scale point of 920.7 counts, a
    ''' span of 818.4. With a full scale of 10, raw 511 gives (511 − 102.3) × 10 / 818.4 ≈ 4.99.
    ''' Readings below 102.3 give negative values.
    ''' </summary>
    Private Function ADC2Pressure(ADC As Integer, PressureFE As Double) As Double
        Dim ADCzero As Double
        Dim k As Double
        Dim ADCFE As Double
        Dim Pressure As Double

        ADCzero = 102.3
        ADCFE = 920.7
        k = PressureFE / (ADCFE - ADCzero)

        Pressure = (ADC - ADCzero) * k

        ADC2Pressure = Pressure

        Return ADC2Pressure

    End Function

    ''' <summary>
    ''' Runs on the UI thread for every ReportProgress call. Code 0 sets the step label, 1 shows a
    ''' message box, 2 shows a reading, and 3 clears the reading and both OK/NOK boxes. Any other
    ''' code only refreshes the LEDs.
    ''' </summary>
    Private Sub BackgroundWorkerComms_ProgressChanged(ByVal sender As Object, ByVal e As ProgressChangedEventArgs) Handles BackgroundWorkerComms.ProgressChanged

        Select Case e.ProgressPercentage
            Case 0
                LabelTest.Text = e.UserState
            Case 1
                MsgBox(e.UserState)
            Case 2
                Display.Text = e.UserState
            Case 3
                Display.Text = "0"
                CheckOk.Checked = False
                CheckNOk.Checked = False

        End Select

        ' Each LED follows one DIN bit from the latest Diag, so the LEDs track the keys whenever
        ' any progress is reported.
        _Led_D_0.BackColor = If(Diag.DIN And 1, PatronLedEncendido.BackColor, PatronLedApagado.BackColor)
        _Led_D_1.BackColor = If(Diag.DIN And 2, PatronLedEncendido.BackColor, PatronLedApagado.BackColor)
        _Led_D_2.BackColor = If(Diag.DIN And 4, PatronLedEncendido.BackColor, PatronLedApagado.BackColor)
        _Led_D_3.BackColor = If(Diag.DIN And 8, PatronLedEncendido.BackColor, PatronLedApagado.BackColor)

    End Sub

End Class
End Namespace
