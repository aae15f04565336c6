' Runs a production quality test on a connected device from a form: the operator picks a model,
' presses Command1, and a BackgroundWorker drives the device over fComms with text commands. It
' checks keys, analog inputs, battery voltage, GSM status and an error log, then writes a serial
' number if the device has none. ReadTest fills the shared Diag record from a diagnostic reply,
' and DoWork reads it after each request. Failed checks only set AbortComms, so the run goes on to
' the end, and the final verdict and the second sticker call depend on that flag. Each serial
' exchange is bracketed by fComms.CommsSem.
Namespace UniversalConfigTool
Public Class TestN200
    ''' <summary>
    ''' Holds one decoded diagnostic reply; ReadTest replaces the whole instance on each call, so
    ''' readings never carry over from one poll to the next.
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

    Private Const Ratio As Single = 0.0003135F        'Relacion tension de salida

    Private Names As Boolean                'Si los nombres estan presentes en el frame => True
    Private WrOut As Boolean
    Private OutLatch As Short
    ''' <summary>
    ''' Set by the model selection handler and empty until a model is chosen; DoWork falls back to
    ''' the default manufacturer string when it is still empty.
    ''' </summary>
    Private Manufacturer As String

    ''' <summary>
    ''' Shared state: ReadTest writes it, and the checks in DoWork read whatever the latest call
    ''' left.
    ''' </summary>
    Private Diag As New TPDiag()

    ''' <summary>
    ''' The entry the operator picks is used for the alias mapping and, on a pass, as the model name
    ''' given to the sticker file.
    ''' </summary>
    Private Sub TestN200_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ComboBoxModel.Items.Add("NEMOS N200")
        ComboBoxModel.Items.Add("NEMOS N201")
        ComboBoxModel.Items.Add("NEMOS N202")
        ComboBoxModel.Items.Add("NEMOS N203")
        ComboBoxModel.Items.Add("NEMOS N210-P1")
        ComboBoxModel.Items.Add("NEMOS N210-P10")
        ComboBoxModel.Items.Add("NEMOS N220-P10")
        ComboBoxModel.Items.Add("NEMOS N211-P10")
        ComboBoxModel.Items.Add("NEMOS N221-P10")
        ComboBoxModel.Items.Add("NEMOS N213-P10")
        ComboBoxModel.Items.Add("NEMOS N210-P20")
        ComboBoxModel.Items.Add("NEMOS N220-P20")
        ComboBoxModel.Items.Add("NEMOS N211-P20")
        ComboBoxModel.Items.Add("NEMOS N221-P20")
        ComboBoxModel.Items.Add("NEMOS N213-P20")
        ComboBoxModel.Items.Add("NEMOS N200/3G")
        ComboBoxModel.Items.Add("NEMOS N201/3G")
        ComboBoxModel.Items.Add("NEMOS N202/3G")
        ComboBoxModel.Items.Add("NEMOS N203/3G")
        ComboBoxModel.Items.Add("NEMOS N210-P10/3G")
        ComboBoxModel.Items.Add("NEMOS N220-P10/3G")
        ComboBoxModel.Items.Add("NEMOS N211-P10/3G")
        ComboBoxModel.Items.Add("NEMOS N221-P10/3G")
        ComboBoxModel.Items.Add("NEMOS N213-P10/3G")
        ComboBoxModel.Items.Add("NEMOS N210-P20/3G")
        ComboBoxModel.Items.Add("NEMOS N220-P20/3G")
        ComboBoxModel.Items.Add("NEMOS N211-P20/3G")
        ComboBoxModel.Items.Add("NEMOS N221-P20/3G")
        ComboBoxModel.Items.Add("NEMOS N213-P20/3G")
        ComboBoxModel.Items.Add("APOLLO 130")
        ComboBoxModel.Items.Add("APOLLO 135")
        ComboBoxModel.Items.Add("APOLLO 148")
        ComboBoxModel.Items.Add("APOLLO 150")
        ComboBoxModel.Items.Add("APOLLO 154")
        ComboBoxModel.Items.Add("APOLLO 156")
        ComboBoxModel.Items.Add("APOLLO 173")
    End Sub

    ''' <summary>
    ''' The status timer runs only while the form is active, so the device fields refresh only while
    ''' the operator is on this form.
    ''' </summary>
    Private Sub Test_Activated(sender As Object, e As System.EventArgs) Handles Me.Activated
        Timer1.Enabled = True
    End Sub

    Private Sub Test_Deactivate(sender As Object, e As System.EventArgs) Handles Me.Deactivate
        Timer1.Enabled = False
    End Sub

    Private Sub Command2_Click(sender As System.Object, e As System.EventArgs) Handles Command2.Click
        fGeneral.StartStopComRequest()
    End Sub

    ''' <summary>
    ''' Ignores the click while a run is in progress, so this form never starts two runs at once.
    ''' </summary>
    Private Sub Command1_Click(sender As System.Object, e As System.EventArgs) Handles Command1.Click
        If BackgroundWorkerComms.IsBusy Then Exit Sub
        BackgroundWorkerComms.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' Polls the device for one diagnostic frame: True sends "#F41" and False sends "#F40", each
    ''' with a 1000 timeout, and the reply left in fComms.RxBuf is parsed into Diag.
    ''' </summary>
    Private Sub ReadTest(ByRef CurrentMode As Boolean)
        If (CurrentMode) Then
            fComms.TxSer("#F41", 1000)
        Else
            fComms.TxSer("#F40", 1000)
        End If
        ' Diag is cleared first and only filled when the reply starts with "#0B". Any other reply
        ' leaves zero readings, and the checks that follow use those.
        Diag = New TPDiag()
        If (Mid(fComms.RxBuf, 1, 3) <> "#0B") Then Exit Sub
        ' Fields are taken by position 2 to 12. Val returns 0 for an empty or non-numeric field,
        ' so a short reply reads as zeros rather than failing.
        Diag.DIN = Val(fComms.GetField(2, ""))
        ' Only ADC0 and ADC1 are scaled by Ratio, VOut is divided by 1067.662 and the rest stay
        ' raw; a raw 19170 here gives 19170 × 0.0003135 ≈ 6.01, and a raw 12833 on field 7 gives
        ' about 12.02.
        Diag.ADC0 = Val(fComms.GetField(3, "")) * Ratio
        Diag.ADC1 = Val(fComms.GetField(4, "")) * Ratio
        ' ADC2 and ADC3 stay raw counts, which is why DoWork compares them with 506 to 510 rather
        ' than with volts.
        Diag.ADC2 = Val(fComms.GetField(5, ""))
        Diag.ADC3 = Val(fComms.GetField(6, ""))
        Diag.VOut = Val(fComms.GetField(7, "")) / 1067.662
        Diag.Flag = Val(fComms.GetField(8, ""))
        Diag.Vin1 = Val(fComms.GetField(9, ""))
        Diag.Vin2 = Val(fComms.GetField(10, ""))
        Diag.GSMStatus = Val(fComms.GetField(11, ""))
        Diag.RSSI = Val(fComms.GetField(12, ""))
    End Sub

    ''' <summary>
    ''' Command1 is enabled only while fComms reports the device online, so a test cannot be started
    ''' without a connection.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As System.EventArgs) Handles Timer1.Tick
        ' Reads the same stored station setting that DoWork uses to decide whether this computer
        ' may write serial numbers.
        LabelStatID.Text = "STATION ID: " & GetSetting("TestHermes", "STATION_ID", "STATION_ID", 0)
        If fComms.OnLine Then
            Command1.Enabled = True
            ' Replacing the comma shows the battery voltage with a dot whatever decimal separator
            ' the current culture uses.
            DigitVin.Text = CStr(CurrentDevice.VBat).Replace(",", ".")
            DigitSerial.Text = CurrentDevice.Serial
            ' ProgressBar1 accepts only 0..32, its Maximum. Any value outside that range is shown
            ' as the minimum.
            ProgressBar1.Value = If(CurrentDevice.RSSI >= ProgressBar1.Minimum And CurrentDevice.RSSI <= ProgressBar1.Maximum, CurrentDevice.RSSI, ProgressBar1.Minimum)
        Else
            Command1.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Seven entries map to a fixed alias and the second manufacturer string; every other entry
    ''' shows its own text as alias and uses the default manufacturer. Only Manufacturer is used
    ''' later, by the sticker call on a pass.
    ''' </summary>
    Private Sub ComboBoxModel_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBoxModel.SelectedIndexChanged
        Dim model As String = ComboBoxModel.Text
        If (model = "APOLLO 130") Then
            LabelAlias.Text = "NEMOS N200"
            Manufacturer = "CYMETO GROUP"
        ElseIf (model = "APOLLO 148") Then
            LabelAlias.Text = "NEMOS N210-P20"
            Manufacturer = "CYMETO GROUP"
        ElseIf (model = "APOLLO 135") Then
            LabelAlias.Text = "NEMOS N220-P10"
            Manufacturer = "CYMETO GROUP"
        ElseIf (model = "APOLLO 156") Then
            LabelAlias.Text = "NEMOS N220-P20"
            Manufacturer = "CYMETO GROUP"
        ElseIf (model = "APOLLO 154") Then
            LabelAlias.Text = "NEMOS N212-P20"
            Manufacturer = "CYMETO GROUP"
        ElseIf (model = "APOLLO 150") Then
            LabelAlias.Text = "NEMOS N213"
            Manufacturer = "CYMETO GROUP"
        ElseIf (model = "APOLLO 173") Then
            LabelAlias.Text = "NEMOS N200/3G"
            Manufacturer = "CYMETO GROUP"
        Else
            LabelAlias.Text = ComboBoxModel.Text
            Manufacturer = "RALTEFEN"
        End If
    End Sub

    ''' <summary>
    ''' Runs the whole test on the worker thread. Failures build up in AbortComms instead of
    ''' stopping the run, so the serial write, the idle consumption step and the final verdict
    ''' happen whatever failed before.
    ''' </summary>
    Private Sub BackgroundWorkerComms_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorkerComms.DoWork

        Dim AbortComms As Boolean
        Dim bw As System.ComponentModel.BackgroundWorker = CType(sender, System.ComponentModel.BackgroundWorker)

        Dim sb As New System.Text.StringBuilder()
        Dim SerialNumber As String = ""
        Dim StationID As Integer
        Dim Serie As Integer
        Dim modeloequipo As String
        Dim i As Short

        ' Progress code 0 is a status line and 1 is an error shown in a message box; see
        ' ProgressChanged.
        bw.ReportProgress(0, "Iniciando...")

        ' Called with True and no model before any check; the call with False, the manufacturer
        ' and the model happens only on a pass.
        GenerateStickerFileForDevice(True, "RALTEFEN", "")

        ' Old firmware marks the run as failed, but the remaining checks still run.
        If (CurrentDevice.FW_Ver < 712) Then
            bw.ReportProgress(1, "Error, la version de firmware debe ser 7.12 o superior.")
            AbortComms = True
        End If

        ' This first lock is released in the Finally block, so an exception during the checks
        ' still frees the port for the later sections.
        fComms.CommsSem.WaitOne()
        Try

        ' RxBuf is tested after the second command, so the branch below depends on the reply to
        ' "#41DISPOF", not on the reply to "#651".
        fComms.TxSer("#651", 5000)
        fComms.TxSer("#41DISPOF", 1000)
        ' All key, analog and GSM checks run only when the reply starts with "#BE1"; any other
        ' reply fails the test.
        If (Mid(fComms.RxBuf, 1, 4) = "#BE1") Then
            ' Uses the battery value CurrentDevice already holds; anything from 6.4 to 7.2
            ' inclusive passes.
            If (CurrentDevice.VBat < 6.4 Or CurrentDevice.VBat > 7.2) Then
                bw.ReportProgress(1, "Tension de bateria fuera de rango")
                AbortComms = True
            End If

            ' Ticking Check1 skips the key test. Each key must set one bit of DIN, giving 1, 2, 4
            ' and 8 for keys 0 to 3, and each loop polls until DIN equals exactly that value, so
            ' two keys held together do not count.
            If Check1.CheckState = CheckState.Unchecked Then
                bw.ReportProgress(0, "Pulse la tecla 0")
                fComms.Delay(500)
                Do
                    ReadTest(False)
                Loop Until Diag.DIN = 1
                bw.ReportProgress(0, "Ok")
                fComms.Delay(500)
                bw.ReportProgress(0, "Pulse la tecla 1")
                fComms.Delay(500)
                Do
                    ReadTest(False)
                Loop Until Diag.DIN = 2
                bw.ReportProgress(0, "Ok")
                fComms.Delay(500)
                bw.ReportProgress(0, "Pulse la tecla 2")
                fComms.Delay(500)
                Do
                    ReadTest(False)
                Loop Until Diag.DIN = 4
                bw.ReportProgress(0, "Ok")
                fComms.Delay(500)
                bw.ReportProgress(0, "Pulse la tecla 3")
                fComms.Delay(500)
                Do
                    ReadTest(False)
                Loop Until Diag.DIN = 8
                bw.ReportProgress(0, "Ok")
                fComms.Delay(500)
            End If

            ' The block repeats while CheckBoxTestAI stays ticked; the box is read again at the
            ' end of each pass, so the operator can keep the analog checks running.
            Do
                Dim CurrentA0 As Single

                'Comprobar A0
                bw.ReportProgress(0, "Comprobando offset entrada analogica 0...")
                ' Both outputs are set to 0 before the offset reading, and ADC0 must then lie
                ' within ±0.006 of zero.
                fComms.TxSer("#41VO0=0;VO1=0", 10000)
                fComms.Delay(1000)
                ReadTest(False)
                If (Math.Abs(Diag.ADC0) > 0.006F) Then
                    bw.ReportProgress(1, "Error de offset en A0, se esperaba 0, lectura=" & Diag.ADC0)
                    AbortComms = True
                End If

                bw.ReportProgress(0, "Comprobando entrada analogica 0 a 5v...")
                fComms.TxSer("#41VO0=5", 10000)

                fComms.Delay(1000)
                ReadTest(False)
                ' The output goes back to 0 right after the reading and before the comparison, so
                ' the next step starts from 0 whatever the result.
                fComms.TxSer("#41VO0=0", 10000)
                ' The input is checked only if the measured output is in tolerance, and its
                ' expected value is half that output; VOut 5.04 gives 2.52, so ADC0 must lie
                ' between 2.47 and 2.57.
                If (Math.Abs(Diag.VOut - 5) > 0.2F) Then
                    bw.ReportProgress(1, "Error en tension de salida, se esperaba 5, lectura=" & Diag.VOut)
                    AbortComms = True
                Else
                    CurrentA0 = Diag.VOut / 2
                    If (Math.Abs(Diag.ADC0 - CurrentA0) > 0.05F) Then
                        bw.ReportProgress(1, "Error en A0, se esperaba " & CurrentA0 & ", lectura=" & Diag.ADC0)
                        AbortComms = True
                    End If
                End If

                bw.ReportProgress(0, "Comprobando entrada analogica 0 a 12v...")
                fComms.TxSer("#41VO0=12", 10000)

                fComms.Delay(1000)
                ReadTest(False)
                fComms.TxSer("#41VO0=0", 10000)
                ' Output tolerance grows with the level: ±0.2 at 5, ±0.5 at 12 and ±1 at 20 and
                ' 24; the input tolerance is 0.05 at 5 and 12 and 0.07 at 20.
                If (Math.Abs(Diag.VOut - 12) > 0.5F) Then
                    bw.ReportProgress(1, "Error en tension de salida, se esperaba 12, lectura=" & Diag.VOut)
                    AbortComms = True
                Else
                    CurrentA0 = Diag.VOut / 2
                    If (Math.Abs(Diag.ADC0 - CurrentA0) > 0.05F) Then
                        bw.ReportProgress(1, "Error en A0, se esperaba " & CurrentA0 & ", lectura=" & Diag.ADC0)
                        AbortComms = True
                    End If
                End If

                bw.ReportProgress(0, "Comprobando entrada analogica 0 a 20v...")
                fComms.TxSer("#41VO0=20", 10000)

                fComms.Delay(1000)
                ReadTest(False)
                fComms.TxSer("#41VO0=0", 10000)
                If (Math.Abs(Diag.VOut - 20) > 1) Then
                    bw.ReportProgress(1, "Error en tension de salida, se esperaba 20, lectura=" & Diag.VOut)
                    AbortComms = True
                Else
                    CurrentA0 = Diag.VOut / 2
                    If (Math.Abs(Diag.ADC0 - CurrentA0) > 0.07F) Then
                        bw.ReportProgress(1, "Error en A0, se esperaba " & CurrentA0 & ", lectura=" & Diag.ADC0)
                        AbortComms = True
                    End If
                End If

                bw.ReportProgress(0, "Comprobando entrada analogica 0 a 24v...")
                fComms.TxSer("#41VO0=24", 10000)

                fComms.Delay(1000)
                ReadTest(False)
                fComms.TxSer("#41VO0=0", 10000)
                If (Math.Abs(Diag.VOut - 24) > 1) Then
                    bw.ReportProgress(1, "Error en tension de salida, se esperaba 24, lectura=" & Diag.VOut)
                    AbortComms = True
                Else
                    ' Only after 24 is confirmed is it applied again and read with ReadTest(True),
                    ' which sends "#F41". The expected ADC0 is then the new VOut divided by 18.13,
                    ' for example 24.0 / 18.13 ≈ 1.32, within ±0.1.
                    fComms.TxSer("#41VO0=24", 10000)

                    fComms.Delay(1000)
                    ReadTest(True)
                    CurrentA0 = CSng(Diag.VOut / 18.13)
                    fComms.TxSer("#41VO0=0", 10000)
                    If (Math.Abs(Diag.ADC0 - CurrentA0) > 0.1) Then
                        bw.ReportProgress(1, "Error en A0 modo corriente, se esperaba " & CurrentA0 & ", lectura=" & Diag.ADC0)
                        AbortComms = True
                    End If
                End If


                ' Ticking Check2 skips A1 entirely; on a pass the same box also adds "-MODBUS" to
                ' the model name.
                fComms.Delay(1000)
                If (Check2.CheckState = CheckState.Unchecked) Then
                    'Comprobar A1
                    bw.ReportProgress(0, "Comprobando offset entrada analogica 1...")
                    ' Repeats the A0 sequence with output VO1 and input ADC1 at the same levels
                    ' and tolerances, reusing CurrentA0 for the expected value.
                    fComms.TxSer("#41VO0=0;VO1=0", 10000)
                    fComms.Delay(1000)
                    ReadTest(False)
                    If (Math.Abs(Diag.ADC1) > 0.006F) Then
                        bw.ReportProgress(1, "Error de offset en A1, se esperaba 0, lectura=" & Diag.ADC1)
                        AbortComms = True
                    End If

                    bw.ReportProgress(0, "Comprobando entrada analogica 1 a 5v...")
                    fComms.TxSer("#41VO1=5", 10000)

                    fComms.Delay(1000)
                    ReadTest(False)
                    fComms.TxSer("#41VO1=0", 10000)
                    If (Math.Abs(Diag.VOut - 5) > 0.2F) Then
                        bw.ReportProgress(1, "Error en tension de salida, se esperaba 5, lectura=" & Diag.VOut)
                        AbortComms = True
                    Else
                        CurrentA0 = Diag.VOut / 2
                        If (Math.Abs(Diag.ADC1 - CurrentA0) > 0.05F) Then
                            bw.ReportProgress(1, "Error en A1, se esperaba " & CurrentA0 & ", lectura=" & Diag.ADC1)
                            AbortComms = True
                        End If
                    End If

                    bw.ReportProgress(0, "Comprobando entrada analogica 1 a 12v...")
                    fComms.TxSer("#41VO1=12", 10000)

                    fComms.Delay(1000)
                    ReadTest(False)
                    fComms.TxSer("#41VO1=0", 10000)
                    If (Math.Abs(Diag.VOut - 12) > 0.5F) Then
                        bw.ReportProgress(1, "Error en tension de salida, se esperaba 12, lectura=" & Diag.VOut)
                        AbortComms = True
                    Else
                        CurrentA0 = Diag.VOut / 2
                        If (Math.Abs(Diag.ADC1 - CurrentA0) > 0.05F) Then
                            bw.ReportProgress(1, "Error en A1, se esperaba " & CurrentA0 & ", lectura=" & Diag.ADC1)
                            AbortComms = True
                        End If
                    End If

                    bw.ReportProgress(0, "Comprobando entrada analogica 1 a 20v...")
                    fComms.TxSer("#41VO1=20", 10000)

                    fComms.Delay(1000)
                    ReadTest(False)
                    fComms.TxSer("#41VO1=0", 10000)
                    If (Math.Abs(Diag.VOut - 20) > 1) Then
                        bw.ReportProgress(1, "Error en tension de salida, se esperaba 20, lectura=" & Diag.VOut)
                        AbortComms = True
                    Else
                        CurrentA0 = Diag.VOut / 2
                        If (Math.Abs(Diag.ADC1 - CurrentA0) > 0.07F) Then
                            bw.ReportProgress(1, "Error en A1, se esperaba " & CurrentA0 & ", lectura=" & Diag.ADC1)
                            AbortComms = True
                        End If
                    End If

                    bw.ReportProgress(0, "Comprobando entrada analogica 1 a 24v...")
                    fComms.TxSer("#41VO1=24", 10000)

                    fComms.Delay(1000)
                    ReadTest(False)
                    fComms.TxSer("#41VO1=0", 10000)
                    If (Math.Abs(Diag.VOut - 24) > 1) Then
                        bw.ReportProgress(1, "Error en tension de salida, se esperaba 24, lectura=" & Diag.VOut)
                        AbortComms = True
                    Else
                        fComms.TxSer("#41VO1=24", 10000)

                        fComms.Delay(1000)
                        ReadTest(True)
                        CurrentA0 = CSng(Diag.VOut / 18.13)
                        fComms.TxSer("#41VO1=0", 10000)
                        CurrentA0 = CSng(Diag.VOut / 18.13)
                        If (Math.Abs(Diag.ADC1 - CurrentA0) > 0.1) Then
                            bw.ReportProgress(1, "Error en A1 modo corriente, se esperaba " & CurrentA0 & ", lectura=" & Diag.ADC1)
                            AbortComms = True
                        End If
                    End If
                End If

            Loop While CheckBoxTestAI.CheckState = CheckState.Checked


            ' A2 and A3 are not driven here; they use the Diag left by the most recent ReadTest
            ' and must read raw values from 506 to 510 inclusive.
            If (Diag.ADC2 > 510 Or Diag.ADC2 < 506) Then
                bw.ReportProgress(1, "Error en A2, se esperaba 508, lectura=" & Diag.ADC2)
                AbortComms = True
            End If

            If (Diag.ADC3 > 510 Or Diag.ADC3 < 506) Then
                bw.ReportProgress(1, "Error en A3, se esperaba 508, lectura=" & Diag.ADC3)
                AbortComms = True
            End If

            'Comprobar GSM
            bw.ReportProgress(0, "Comprobando GSM...")
            ' Polls up to 11 times, 3000 apart, and stops at the first nonzero GSMStatus; if every
            ' poll reads 0, the status stays 0 and is reported as still initialising.
            For i = 0 To 10
                fComms.Delay(3000)
                ReadTest(False)
                If (Diag.GSMStatus <> 0) Then Exit For
            Next

            ' Only status 1 passes; every other value, unknown ones included, marks the run as
            ' failed.
            Select Case Diag.GSMStatus
                Case 0       'No inicializado completamente
                    bw.ReportProgress(1, "Error, GSM inicializando")
                    AbortComms = True
                Case 1       'OK
                Case 2       'PIN bloqueado
                    bw.ReportProgress(1, "Error, PIN bloqueado")
                    AbortComms = True
                Case 3       'PUK bloquado
                    bw.ReportProgress(1, "Error, PUK bloqueado")
                    AbortComms = True
                Case 4       'No esta registrado en su operador
                    bw.ReportProgress(1, "Error, GSM no registrado")
                    AbortComms = True
                Case 5       'Modulo no instalado
                    bw.ReportProgress(1, "Error, GSM no presente")
                    AbortComms = True
                Case 6       'SIM no presente
                    bw.ReportProgress(1, "Error, GSM SIM no presente")
                    AbortComms = True
                Case 7    'SIM Invalida
                    bw.ReportProgress(1, "Error, GSM SIM invalida")
                    AbortComms = True
                Case 8    'PIN No valido
                    bw.ReportProgress(1, "Error, GSM PIN no valido")
                    AbortComms = True
                Case Else
                    bw.ReportProgress(1, "Error, estado GSM inesperado")
                    AbortComms = True
            End Select
        Else
            ' Without the expected reply, none of the key, analog or GSM checks run, and the run
            ' is marked as failed.
            bw.ReportProgress(1, "Error, respuesta inesperada al iniciar la prueba")
            AbortComms = True
        End If

        Finally
            fComms.CommsSem.ReleaseMutex()
        End Try

        ' Each non-empty line of the returned log is shown as an error and fails the run; empty
        ' pieces from the split, such as the one after a final line feed, are skipped.
        sb = TestErrorLogCheck()

        Dim lines As String() = sb.ToString().Split(vbLf)
        Dim NLines As Integer = lines.Length
        For i = 0 To NLines - 1
            If (lines(i) <> "") Then
                bw.ReportProgress(1, lines(i))
                AbortComms = True
            End If
        Next

        '---------------- Configuracion ------------------------------

        fComms.CommsSem.WaitOne()

        ' A serial is written only when the device reports "0", whether or not earlier checks
        ' failed.
        If (CurrentDevice.Serial = "0") Then
            'Escribir numer de serie
            bw.ReportProgress(0, "Escribiendo numero de serie")
            StationID = Val(GetSetting("TestHermes", "STATION_ID", "STATION_ID", 0))
            ' Only station IDs 1 to 99 may write serials, which keeps the ID at two digits in the
            ' number built below.
            If (StationID > 0 And StationID < 100) Then
                Serie = Val(GetSetting("TestHermes", "NS", "NS", 0))
                ' The stored counter is advanced and saved before the write, and after 9999 it
                ' wraps to 0.
                Serie = (Serie + 1) Mod 10000
                SaveSetting("TestHermes", "NS", "NS", Serie)
                ' The serial is the year and month, then two station digits, then four counter
                ' digits; station 7 with counter 42 gives the month prefix followed by 070042.
                SerialNumber = Val(Now.ToString("yyMM") & StationID.ToString("00") & Serie.ToString("0000"))
                fComms.TxSer("#F6" & SerialNumber, 1000)
            Else
                bw.ReportProgress(1, "Error, este ordenador no esta autorizado para escribir numeros de serie.")
                AbortComms = True
            End If
        End If

        fComms.CommsSem.ReleaseMutex()

        ' ReadInfo runs after the lock is released. The serial label is then set through Invoke
        ' because this code runs on the worker thread.
        fComms.ReadInfo()

        Me.Invoke(New MethodInvoker(Sub() DigitSerial.Text = CurrentDevice.Serial))
        bw.ReportProgress(0, "Comprobacion de consumo en modo idle")
        fComms.CommsSem.WaitOne()
        ' Sends "#FB" for the idle consumption check; the operator then measures with the meter as
        ' the next message says.
        fComms.TxSer("#FB", 1000)
        fComms.CommsSem.ReleaseMutex()

        'La espera del igual, e incluso el reset no funcionan porque se han quedado puestos los leds de debug. para desactivarlos hay que desenchufar al cable.
        bw.ReportProgress(1, "Desconecte el cable de diagnostico y compruebe que la tension del polimetro es menor de 50mV")

        '----------------------------- END ----------------------------------------

        If (AbortComms) Then
            ' The verdict reflects every failure reported above, since none of them stopped the
            ' run.
            bw.ReportProgress(0, "Control de calidad NO SUPERADO")
        Else
            bw.ReportProgress(0, "Control de calidad superado con exito")
            ' An empty Manufacturer means no model was selected, so the default string is used.
            If (Manufacturer = "") Then Manufacturer = "RALTEFEN"
            If Check2.CheckState = CheckState.Checked Then
                modeloequipo = ComboBoxModel.Text & "-MODBUS"
            Else
                modeloequipo = ComboBoxModel.Text
            End If

            ' On a pass the sticker file gets the chosen manufacturer and model, with the suffix
            ' when Check2 is ticked.
            GenerateStickerFileForDevice(False, Manufacturer, modeloequipo)
        End If

        ' Ends with the same request that Command2 sends.
        fGeneral.StartStopComRequest()
    End Sub

    ''' <summary>
    ''' Runs on the UI thread. A percentage above 0 shows the text in a message box and 0 writes it
    ''' to LabelTest, so each error from DoWork appears in its own box.
    ''' </summary>
    Private Sub BackgroundWorkerComms_ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorkerComms.ProgressChanged
        If e.ProgressPercentage > 0 Then
            MsgBox(e.UserState)
        Else
            LabelTest.Text = e.UserState
        End If
    End Sub
End Class
End Namespace
