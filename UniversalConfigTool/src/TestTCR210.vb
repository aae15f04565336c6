' Runs a production test of a TCR210 unit over the serial link and decides whether it passes.
' Picking a model in the combo box sets the alias label, and a timer refreshes live device
' readings while the form is active. Command1 starts a BackgroundWorker whose DoWork drives the
' whole test while holding fComms.CommsSem; it calls ReadTest to parse each diagnostic reply into
' the shared Diag object that the checks then read. Each failure sets Fallo and is sent through
' ReportProgress with percentage 1, which ProgressChanged shows as a message box, while percentage
' 0 only updates the status label.
Imports System.ComponentModel
Imports System.Text

Namespace UniversalConfigTool
Public Class TestTCR210
    ''Constantes
    Const Ratio As Single = 0.0024475
    ''Global variables
    Dim Names As Boolean, WrOut As Boolean, OutLatch As Short
    Dim ModelSelection As String

    ''DIAG_TP declaration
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
    ''' Shared by ReadTest and DoWork. A fresh instance has every field at zero, so after a bad
    ''' reply Vin is 0 and fails both voltage windows, and DIN is 0, which reports the relay failure
    ''' for each output.
    ''' </summary>
    Dim Diag As TPDiag = New TPDiag

    Private Sub TestTCR210_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.ComboBoxModel.Items.Add("MC0000243: HERMES TCR210 2G")
        ComboBoxModel.Items.Add("MC0000277: HERMES TCR210 2G/3G")
        Me.ComboBoxModel.Items.Add("MC0000349: HERMES TCR210 2G/4G-E")
        Me.ComboBoxModel.Items.Add("MC0000364: HERMES TCR210 2G/4G-L")

    End Sub
    Private Sub ComboBoxModel_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxModel.SelectedIndexChanged
        ' Skips the first 11 characters, the part number, colon and space, so "MC0000243: HERMES
        ' TCR210 2G" shows as "HERMES TCR210 2G".
        LabelAlias.Text = Mid(Me.ComboBoxModel.Text, 12)
        ModelSelection = Me.ComboBoxModel.Text
    End Sub

    Private Sub Test_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

        ' The timer runs only while this form has focus, so readings stop refreshing once the user
        ' switches away.
        Timer1.Enabled = True
    End Sub

    Private Sub Test_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        Timer1.Enabled = False
    End Sub


    Private Sub Command2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command2.Click
        fGeneral.StartStopComRequest()
    End Sub

    Private Sub Command1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command1.Click

        ' RunWorkerAsync throws if the worker is already running, so a second click during a test
        ' is ignored.
        If Me.BackgroundWorkerComms.IsBusy Then Exit Sub
        Me.BackgroundWorkerComms.RunWorkerAsync()
    End Sub
    'Test CONNECTOR Read the DiAG_TP info
    Private Sub ReadTest()
        ' Sends the diagnostic request and waits up to 1000 for the reply in fComms.RxBuf.
        fComms.TxSer("#F40", 1000)
        ' Diag is updated only when the reply starts with "#0B". Otherwise it is cleared to zero
        ' values.
        If Mid(fComms.RxBuf, 1, 3) = "#0B" Then

            ' Val stops at the first non-numeric character and gives 0 for an empty field, so a
            ' missing field reads as zero.
            Diag.DIN = CShort(Val(fComms.GetField(2, "")))
            Diag.DOUT = CShort(Val(fComms.GetField(3, "")))
            Diag.Flag = CShort(Val(fComms.GetField(4, "")))
            Diag.Vin = CSng(Val(fComms.GetField(5, "")))
            Diag.GSMStatus = CShort(Val(fComms.GetField(6, "")))
            Diag.RSSI = CShort(Val(fComms.GetField(7, "")))
        Else
            Diag = New TPDiag
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The station ID is read from the stored settings on every tick, with 0 as the default
        ' when none is saved.
        LabelStatID.Text = "STATION ID: " & GetSetting("TestHermes", "STATION_ID", "STATION_ID", 0)
        If fComms.OnLine Then
            ' The test button is usable only while the device link is online.
            Command1.Enabled = True

            ' Shows the battery voltage with a dot as decimal separator whatever the culture uses,
            ' for example "3,85" becomes "3.85".
            DigitVin.Text = CStr(CurrentDevice.VBat).Replace(",", ".")
            DigitSerial.Text = CurrentDevice.Serial

            ' ProgressBar1.Maximum is 32. An RSSI outside 0 to 32 is shown as the minimum.
            ProgressBar1.Value = If(CurrentDevice.RSSI >= ProgressBar1.Minimum And CurrentDevice.RSSI <= ProgressBar1.Maximum, CurrentDevice.RSSI, ProgressBar1.Minimum)
        Else
            Command1.Enabled = False
        End If

    End Sub

    Private Sub BackgroundWorkerComms_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorkerComms.DoWork
        Dim worker As BackgroundWorker = CType(sender, BackgroundWorker)
        Dim Sp As Short
        Dim Res As Integer
        Dim Base As Integer
        Dim Fallo As Boolean
        Dim Sernum As String
        Dim Numero_Serie As Integer
        Dim MsgBuilder As StringBuilder = New StringBuilder
        Sernum = ""
        ' Progress 0 only updates the status label; every failure below uses 1 so it pops up as a
        ' message box.
        worker.ReportProgress(0, "Iniciando...")
        GenerateStickerFileForDevice(True, "RALTEFEN", "")
        ' 712 stands for firmware 7.12. Failing here marks the test as failed but does not stop
        ' it, so the remaining checks still run and report.
        If CurrentDevice.FW_Ver < 712 Then
            worker.ReportProgress(1, "Error, la version de firmware debe ser 7.12 o superior.")
            Fallo = True
        End If

        ' Held until the Finally block so that no other code sends on the link during the test
        ' sequence; the Finally releases it even if a step throws.
        fComms.CommsSem.WaitOne()
        Try

        fComms.Delay(2000)

        fComms.TxSer("#651", 5000)


        ' All outputs are switched off first. The I/O, MODBUS and GSM checks run only if the reply
        ' starts with "#BE1"; any other reply fails the test.
        fComms.TxSer("#41OUT0=0;OUT1=0;OUT2=0;OUT3=0", 1000)
        If Mid(fComms.RxBuf, 1, 4) = "#BE1" Then
            'Comprobar linea vIN 3.8v
            'loop until the line stabilizes in 3.8v
            For Sp = 0 To 40
                fComms.Delay(100)
                ReadTest()
                If Diag.Vin < 3.9 And Diag.Vin > 3.7 Then
                    Exit For
                End If
            Next
            If Sp >= 40 Then
                Fallo = True
                worker.ReportProgress(1, "Error en circuito de carga, tension flotante fuera de rango: " & Str(Diag.Vin) & "v")
            End If
            'loop until the VIN goes to 4.15 to charge de capacitor quickly
            For Sp = 0 To 40
                fComms.Delay(100)
                ReadTest()
                If Diag.Vin > 4.15 Then
                    Exit For
                End If
            Next
            If Sp >= 40 Then
                Fallo = True
                worker.ReportProgress(1, "Error en circuito de carga, la tension no alcanza 4.2v")
            End If

            worker.ReportProgress(0, "Comprobando E/S...")

            'Comprobando Digital OUTPUT
            fComms.TxSer("#41OUT0=1;OUT1=0;OUT2=0;OUT3=0", 1000)
            fComms.Delay(1000)
            ReadTest()
            ' With OUT0 on, inputs 0 and 2 must both read high, giving 5. Only bit 0 set (1) means
            ' input 2 did not see it, only bit 2 set (4) means input 0 did not, and 0 means the
            ' relay never switched.
            Select Case Diag.DIN
                Case 5 ' 00000101  CORRECTO
                Case 0 ' 00000000
                    worker.ReportProgress(1, "Fallo en rele 0")
                    Fallo = True
                Case 1 ' 00000001
                    worker.ReportProgress(1, "Fallo en DI2")
                    Fallo = True
                Case 4 ' 00000100
                    worker.ReportProgress(1, "Fallo en DI0")
                    Fallo = True

                Case Else
                    worker.ReportProgress(1, "Error desconocido salida 0")
                    Fallo = True
            End Select

            fComms.TxSer("#41OUT0=0;OUT1=1;OUT2=0;OUT3=0", 1000)
            fComms.Delay(1000)
            ReadTest()
            ' OUT1 must drive bits 1 and 3, giving 10; 2 or 8 names the input that stayed low.
            Select Case Diag.DIN
                Case 10 ' 00001010  CORRECTO
                Case 0 ' 00000000
                    worker.ReportProgress(1, "Fallo en rele 1")
                    Fallo = True
                Case 2 ' 00000010
                    worker.ReportProgress(1, "Fallo en DI3")
                    Fallo = True
                Case 8 ' 00001000
                    worker.ReportProgress(1, "Fallo en DI1")
                    Fallo = True
                Case Else
                    worker.ReportProgress(1, "Error desconocido salida 1")
                    Fallo = True
            End Select

            fComms.TxSer("#41OUT0=0;OUT1=0;OUT2=1;OUT3=0", 1000)
            fComms.Delay(1000)
            ReadTest()
            ' OUT2 must drive bits 4 and 6, 16 plus 64 giving 80.
            Select Case Diag.DIN
                Case 80 ' 001010000  CORRECTO
                Case 0 ' 00000000
                    worker.ReportProgress(1, "Fallo en rele 2")
                    Fallo = True
                Case 16 ' 00010000
                    worker.ReportProgress(1, "Fallo en DI6")
                    Fallo = True
                Case 64 ' 01000000
                    worker.ReportProgress(1, "Fallo en DI4")
                    Fallo = True
                Case Else
                    worker.ReportProgress(1, "Error desconocido salida 2")
                    Fallo = True
            End Select

            fComms.TxSer("#41OUT0=0;OUT1=0;OUT2=0;OUT3=1", 1000)
            fComms.Delay(1000)
            ReadTest()
            ' OUT3 must drive bits 5 and 7, 32 plus 128 giving 160.
            Select Case Diag.DIN
                Case 160 ' 10100000   CRRECTO
                Case 0 ' 00000000
                    worker.ReportProgress(1, "Fallo en rele 3")
                    Fallo = True
                Case 32 ' 00100000
                    worker.ReportProgress(1, "Fallo en DI7")
                    Fallo = True
                Case 128 ' 10000000
                    worker.ReportProgress(1, "Fallo en DI5")
                    Fallo = True
                Case Else
                    worker.ReportProgress(1, "Error desconocido salida 3")
                    Fallo = True
            End Select
            'Test normal OUTPUT ON/OFF
            fComms.TxSer("#41OUT0=0;OUT1=0;OUT2=0;OUT3=0", 1000)
            worker.ReportProgress(0, "Comprobando MODBUS...")
            fComms.TxSer("#F7009600019C41", 10000)
            ' Accepts a reply starting with "#08" and reads the five characters after it as a
            ' number. For example "#0800230" gives 230, which lies within the accepted range of
            ' 100 to 450 inclusive.
            If Mid(fComms.RxBuf, 1, 3) = "#08" Then
                Res = CInt(Val(Mid(fComms.RxBuf, 4, 5)))
                If Res < 100 Or Res > 450 Then
                    worker.ReportProgress(1, "Error MODBUS")
                    Fallo = True
                End If
            Else
                worker.ReportProgress(1, "Error MODBUS, respuesta no valida")
                Fallo = True
            End If


            worker.ReportProgress(0, "Comprobando GSM...")

            ' Polls up to 11 times, 3000 apart, stopping at the first non-zero GSM status; a modem
            ' that stays at 0 is reported as still initialising.
            For Sp = 0 To 10
                fComms.Delay(3000)
                ReadTest()
                If Diag.GSMStatus <> 0 Then Exit For
            Next

            ' Status 1 is the only value that passes. Every listed failure jumps straight to fin,
            ' where the mains check still runs.
            Select Case Diag.GSMStatus
                Case 0
                    worker.ReportProgress(1, "Error, GSM inicializando")
                    Fallo = True
                    GoTo fin

                Case 1

                Case 2
                    worker.ReportProgress(1, "Error, PIN bloqueado")
                    Fallo = True
                    GoTo fin

                Case 3
                    worker.ReportProgress(1, "Error, PUK bloqueado")
                    Fallo = True
                    GoTo fin

                Case 4
                    worker.ReportProgress(1, "Error, GSM no registrado")
                    Fallo = True
                    GoTo fin

                Case 5
                    worker.ReportProgress(1, "Error, GSM no presente")
                    Fallo = True
                    GoTo fin

                Case 6
                    worker.ReportProgress(1, "Error, GSM SIM no presente")
                    Fallo = True
                    GoTo fin

                Case 7
                    worker.ReportProgress(1, "Error, GSM SIM invalida")
                    Fallo = True
                    GoTo fin

                Case 8
                    worker.ReportProgress(1, "Error, GSM PIN no valido")
                    Fallo = True
                    GoTo fin

                Case Else
                    worker.ReportProgress(1, "Error, estado GSM inesperado")
                    Fallo = True

            End Select
        Else
            worker.ReportProgress(1, "Error, respuesta inesperada al apagar las salidas")
            Fallo = True
        End If
' Reached from every path inside the Try, including a wrong reply to the outputs-off command, so
' the mains-failure check runs on every test.
fin:
        ' The prompt is shown on the form's thread and the worker waits until it is closed.
        Me.Invoke(New MethodInvoker(Sub() MsgBox("Desconecte la tension de red")))
        fComms.Delay(5000)
        ReadTest()
        ' After mains is removed, bit 8 (&H100) of DIN must be set; if it reads zero the detection
        ' circuit failed.
        If (Diag.DIN And &H100) = 0 Then
            worker.ReportProgress(1, "Error en deteccion fallo de red")
            Fallo = True

        End If
        Finally
            fComms.CommsSem.ReleaseMutex()
        End Try
        MsgBuilder = TestErrorLogCheck()
        ' Each line of the error log counts as a separate failure; empty pieces, such as the one
        ' after a trailing line feed, are skipped.
        Dim ErrArr() As String = MsgBuilder.ToString().Split(vbLf)
        Dim NumEntriesArr As Integer = ErrArr.Length
        For Sp = 0 To (NumEntriesArr - 1)
            If ErrArr(Sp) <> "" Then
                worker.ReportProgress(1, ErrArr(Sp))
                Fallo = True
            End If
        Next

        ''Add the serial number here ''IF NEED IT''
        fComms.CommsSem.WaitOne()
        ' A serial of "0" means the unit has none yet, so a new one is issued only then.
        If CurrentDevice.Serial = "0" Then
            worker.ReportProgress(0, "Escribiendo numero de serie")
            Base = CInt(Val(GetSetting("TestHermes", "STATION_ID", "STATION_ID", 0)))

            ' Only stations numbered 1 to 99 may issue numbers, which keeps Base to two digits in
            ' the serial.
            If Base > 0 And Base < 100 Then ' Sólo si la estación de trabajo está registrada, podemos escribir nº de serie
                Numero_Serie = CInt(Val(GetSetting("TestHermes", "NS", "NS", 0)))
                ' The stored counter is advanced and saved before use, wrapping from 9999 back to
                ' 0.
                Numero_Serie = (Numero_Serie + 1) Mod 10000
                SaveSetting("TestHermes", "NS", "NS", Numero_Serie)
                ' Year and month, then the station as two digits, then the counter as four. For
                ' station 7 and counter 42 the value ends in "070042". Val removes any leading
                ' zero before the result is stored as text.
                Sernum = Val(Now.ToString("yyMM") & Base.ToString("00") & Numero_Serie.ToString("0000"))


                fComms.TxSer("#F6" & Sernum, 1000)
            Else
                worker.ReportProgress(1, "Error, este ordenador no esta autorizado para escribir numeros de serie.")
                Fallo = True
            End If
        End If
        fComms.CommsSem.ReleaseMutex()
        fComms.ReadInfo()
        ' The serial label lives on the form's thread, so the update is marshalled there with
        ' Invoke.
        Me.Invoke(New MethodInvoker(Sub() DigitSerial.Text = CurrentDevice.Serial))

        If Fallo Then
            worker.ReportProgress(0, "Control de calidad NO SUPERADO")
        Else
            worker.ReportProgress(0, "Control de calidad superado con exito")

            'PRODUCE Sticker file
            If Check2.Checked = False Then
                GenerateStickerFileForDevice(False, "RALTEFEN", LabelAlias.Text)
            Else
                GenerateStickerFileForDevice(False, "ALRITEC", "IMES 210")
            End If

        End If
        fGeneral.StartStopComRequest()

    End Sub

    Private Sub BackgroundWorkerComms_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorkerComms.ProgressChanged
        ' Percentage above zero carries an error text shown as a message box; zero carries a
        ' status text for the label. This handler runs on the form's thread.
        If e.ProgressPercentage > 0 Then
            MsgBox(e.UserState)
        Else
            LabelTest.Text = CStr(e.UserState)
        End If

    End Sub
End Class
End Namespace
