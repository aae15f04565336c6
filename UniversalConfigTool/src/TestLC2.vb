' A Windows Forms test station that runs a quality check on a connected device over the shared
' serial channel (fComms) in a background worker. A timer runs only while the form is active; it
' shows the station ID and enables the start button only while the device is online. The worker
' sends configuration commands and polls diagnostic replies through ReadTest into the shared Diag
' object. It then checks charging, I/O, probe temperature, GSM and mains detection, and assigns a
' serial number if the device has none. Progress value 0 updates the status label and 1 shows a
' message box; channel access is held between CommsSem.WaitOne and ReleaseMutex.
Imports System.ComponentModel


Namespace UniversalConfigTool
Public Class TestLC2

    Private Const Ratio As Single = 0.0024475

    ''' <summary>
    ''' Holds one parsed diagnostic reply. ReadTest fills the ten fields in declaration order from
    ''' reply fields 2 to 11, and a fresh instance has every value at zero.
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

    Private Names As Boolean
    Private WrOut As Boolean
    Private OutLatch As Short
    ''' <summary>
    ''' Shared between ReadTest and the worker checks; each check reads whatever the latest ReadTest
    ''' left here.
    ''' </summary>
    Private Diag As New TPDiag

    ''' <summary>
    ''' Status refresh runs only while this form has focus, so it does not poll device state behind
    ''' other windows.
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

    Private Sub Command1_Click(sender As Object, e As EventArgs) Handles Command1.Click
        ' RunWorkerAsync throws if the worker is already running, so a second click during a test
        ' is ignored.
        If BackgroundWorkerComms.IsBusy Then Exit Sub
        BackgroundWorkerComms.RunWorkerAsync()
    End Sub

    Private Sub ReadTest()
        fComms.TxSer("#F4", 1000)
        ' Only a reply starting with "#0B" updates Diag. Any other reply clears it to zero
        ' values.
        If Mid(fComms.RxBuf, 1, 3) = "#0B" Then
            ' Val returns a Double, which is narrowed into the Short and Single fields on
            ' assignment.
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
        Else
            Diag = New TPDiag
        End If
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' GetSetting reads the per-user VB settings store and shows 0 when no station ID has been
        ' saved.
        LabelStatID.Text = "STATION ID: " & GetSetting("TestHermes", "STATION_ID", "STATION_ID", 0)
        If fComms.OnLine Then
            Command1.Enabled = True
            ' Forces a dot as decimal separator whatever the culture, so "3,95" is shown as
            ' "3.95".
            DigitVin.Text = CStr(CurrentDevice.VBat).Replace(",", ".")
            DigitSerial.Text = CurrentDevice.Serial
        Else
            Command1.Enabled = False
        End If
    End Sub

    Private Sub BackgroundWorkerComms_DoWork(sender As Object, e As DoWorkEventArgs) Handles BackgroundWorkerComms.DoWork
        Dim Bw As BackgroundWorker = DirectCast(sender, BackgroundWorker)
        Dim TestError As Boolean
        Dim i As Short
        Dim ErrorLog As New Text.StringBuilder
        Dim CurrentSerial As String = ""
        Dim N As Integer
        Dim Year As Integer
        Dim Station As Integer

        ' Progress 0 only updates the status label and does not stop the test.
        Bw.ReportProgress(0, "Iniciando...")

        'Generate sticker file
        GenerateStickerFileForDevice(True, "RALTEFEN", "")

        'comprobar versión firmware 

        If CurrentDevice.FW_Ver < 712 Then
            ' FW_Ver is compared as an integer; the message treats 712 as version 7.12. Failing
            ' here marks the test failed but the checks still run.
            Bw.ReportProgress(1, "Error, la version de firmware debe ser 7.12 o superior.")
            TestError = True
        End If

        ' Held for the whole hardware sequence; Finally releases it even if a command throws.
        fComms.CommsSem.WaitOne()
        Try

        'Configuramos hardware según LC2
        fComms.Delay(2000)
        fComms.TxSer("#651", 5000)
        fComms.TxSer("#41ONEWCONF0=,UNIT=,ONEWADD=000.000.000.000.000.000.000.000,1WTEMP", 1000)
        fComms.TxSer("#41OUT0=0;OUT1=0", 1000)

        ' Only the reply to the last command is checked. Any other reply fails the test, skips the
        ' charging, I/O, probe and GSM checks and goes straight to the mains check.
        If Mid(fComms.RxBuf, 1, 4) = "#BE1" Then

            ' ReadTest has no delay, so this wait lasts only as long as up to 21 replies take. A
            ' full run leaves i at 21, and an exit on the last pass leaves i at 20, which is also
            ' reported as an error.
            For i = 0 To 20
                Call ReadTest()
                If Diag.Vin < 0.1 Then Exit For
            Next i

            If i >= 20 Then
                TestError = True
                Bw.ReportProgress(1, "Error en circuito de carga, la tension no baja")
            End If

            ' Same pattern, now waiting for the charged voltage; 4.18 is the threshold and the
            ' message rounds it to 4.2v.
            For i = 0 To 20
                Call ReadTest()
                If Diag.Vin > 4.18 Then Exit For
            Next i

            If i >= 20 Then
                TestError = True
                Bw.ReportProgress(1, "Error en circuito de carga, la tension no alcanza 4.2v")
            End If


            ' ReportProgress posts asynchronously, so unlike the Invoke prompt later, the worker
            ' does not wait for this box to close.
            Bw.ReportProgress(1, "Conecte la bateria")

            Bw.ReportProgress(0, "Comprobando E/S...")
            ' With both outputs on, DIN must read 85 (binary 01010101), and with both off 170
            ' (binary 10101010), each after a 3 second settle.
            fComms.TxSer("#41OUT0=1;OUT1=1", 1000)
            fComms.Delay(3000)
            Call ReadTest()
            If Diag.DIN <> 85 Then
                Bw.ReportProgress(1, "Error en S0, se esperaba 85, lectura=" & Diag.DIN)
                TestError = True
            End If

            fComms.TxSer("#41OUT0=0;OUT1=0", 1000)
            fComms.Delay(3000)
            Call ReadTest()
            If Diag.DIN <> 170 Then
                Bw.ReportProgress(1, "Error en S0, se esperaba 170, lectura=" & Diag.DIN)
                TestError = True
            End If

            fComms.TxSer("#41OUT0=0;OUT1=0", 1000)
            ' Uses the reading taken with outputs off; the accepted probe range is 5 to 40
            ' inclusive.
            If Diag.ADC0 > 40 Or Diag.ADC0 < 5 Then
                Bw.ReportProgress(1, "Error temperatura de sonda fuera de rango, lectura=" & Diag.ADC0)
                TestError = True
            End If


            Bw.ReportProgress(0, "Comprobando GSM...")
            ' Up to 11 polls 3 seconds apart, stopping at the first non-zero status; only status 1
            ' passes.
            For i = 0 To 10
                fComms.Delay(3000)
                Call ReadTest()
                If Diag.GSMStatus <> 0 Then Exit For
            Next i

            Select Case Diag.GSMStatus
                Case 0
                    Bw.ReportProgress(1, "Error, GSM inicializando")
                    TestError = True
                Case 1
                Case 2
                    Bw.ReportProgress(1, "Error, PIN bloqueado")
                    TestError = True
                Case 3
                    Bw.ReportProgress(1, "Error, PUK bloqueado")
                    TestError = True
                Case 4
                    Bw.ReportProgress(1, "Error, GSM no registrado")
                    TestError = True
                Case 5
                    Bw.ReportProgress(1, "Error, GSM no presente")
                    TestError = True
                Case 6
                    Bw.ReportProgress(1, "Error, GSM SIM no presente")
                    TestError = True
                Case 7
                    Bw.ReportProgress(1, "Error, GSM SIM invalida")
                    TestError = True
                Case 8
                    Bw.ReportProgress(1, "Error, GSM PIN no valido")
                    TestError = True
                Case Else
                    Bw.ReportProgress(1, "Error, estado GSM inesperado")
                    TestError = True
            End Select

            ' Controls must be touched on the form's thread. An RSSI outside the bar's range shows
            ' the minimum; the value comes from CurrentDevice, not Diag.
            Me.Invoke(New MethodInvoker(Sub() ProgressBar1.Value = If(CurrentDevice.RSSI >= ProgressBar1.Minimum And CurrentDevice.RSSI <= ProgressBar1.Maximum, CurrentDevice.RSSI, ProgressBar1.Minimum)))
        Else
            Bw.ReportProgress(1, "Error, respuesta inesperada al apagar las salidas")
            TestError = True
        End If

        ' The prompt is shown on the form's thread and the worker waits until it is closed.
        Me.Invoke(New MethodInvoker(Sub() MsgBox("Desconecte la tension de red")))
        fComms.Delay(3000)
        Call ReadTest()
        ' After the mains prompt, bit value 256 of DIN must be set.
        If (Diag.DIN And 256) = 0 Then
            Bw.ReportProgress(1, "Error en deteccion fallo de red")
            TestError = True
        End If

        'Liberamos puerto de comunica9ciones y comprobamos errores
        Finally
            fComms.CommsSem.ReleaseMutex()
        End Try

        ' Runs outside the lock. Each non-empty LF-separated line of the log is reported and fails
        ' the test.
        ErrorLog = TestErrorLogCheck()

        Dim words As String() = ErrorLog.ToString.Split(New Char() {ControlChars.Lf})
        For i = 0 To words.Length - 1
            If words(i) <> "" Then
                Bw.ReportProgress(1, words(i))
                TestError = True
            End If
        Next

        fComms.CommsSem.WaitOne()
        ' A serial number is written only when the device reports "0".
        If CurrentDevice.Serial = "0" Then

            Bw.ReportProgress(0, "Escribiendo numero de serie")
            Station = Val(GetSetting("TestHermes", "STATION_ID", "STATION_ID", 0))
            ' Station must be 1 to 99 so it fits the two-digit slot in the serial.
            If Station > 0 And Station < 100 Then

                'Leer numero de serie actual
                N = CInt(Val(GetSetting("TestHermes", "NS", "NS", 0)))
                ' Counter wraps after 9999 back to 0 and is saved before the serial is sent.
                N += 1
                N = N Mod 10000
                'Guardar el numero de serie actual
                SaveSetting("TestHermes", "NS", "NS", N)
                ' Year and month (yyMM), then station as two digits, then counter as four digits;
                ' station 7 with counter 42 ends in "070042".
                CurrentSerial = Val(Now.ToString("yyMM") & Station.ToString("00") & N.ToString("0000"))
                'Escribimos el numero de serie
                fComms.TxSer("#F6" & CurrentSerial, 1000)

            Else
                'Eror
                Bw.ReportProgress(1, "Error, este ordenador no esta autorizado para escribir numeros de serie.")
                TestError = True
            End If
        End If
        fComms.CommsSem.ReleaseMutex()

        ' Reloads device info so the label shows the serial the device now reports.
        fComms.ReadInfo()
        Me.Invoke(New MethodInvoker(Sub() DigitSerial.Text = CurrentDevice.Serial))

        If TestError Then
            Bw.ReportProgress(0, "Control de calidad NO SUPERADO")
        Else
            Bw.ReportProgress(0, "Control de calidad superado con exito")
            ' A sticker file is generated again, with False, only when every check passed.
            GenerateStickerFileForDevice(False, "RALTEFEN", "")
        End If

        'Reinicia la comunicación a petición del usuario
        fGeneral.StartStopComRequest()

    End Sub

    Private Sub BackgroundWorkerComms_ProgressChanged(sender As Object, e As ProgressChangedEventArgs) Handles BackgroundWorkerComms.ProgressChanged
        ' The percentage is used as a channel: any value above 0 shows a message box, 0 sets the
        ' status label.
        If e.ProgressPercentage > 0 Then
            MsgBox(e.UserState)
        Else
            LabelTest.Text = e.UserState
        End If

    End Sub

End Class
End Namespace
