' Runs a production test on a connected device from a form. A background worker locks the shared
' serial link, energises one output channel at a time and checks the parsed diagnostic reply
' against voltage windows. It then checks an optional MODBUS reading and the GSM status, merges an
' external error log, writes a serial number when the device reports none, and ends with an idle
' step. ReadTest fills the shared Diag object that each check reads, so it must run after the
' command and delay for that step. The worker reaches the UI only through ReportProgress codes,
' and a timer that runs only while the form is active enables the start button when the link is
' online.
Imports Microsoft.VisualBasic
Imports System
Imports System.ComponentModel
Imports System.Text

Namespace UniversalConfigTool
Public Class TestLPPlus

    ''' <summary>
    ''' Multiplier that turns raw ADC counts from the reply into the values compared in DoWork. For
    ''' example, a raw count of 14000 gives 14000 × 0.0003135 = 4.389, which falls inside the
    ''' 4.3–4.5 window. ADC2Pressure declares a local Ratio that shadows this constant.
    ''' </summary>
    Private Const Ratio As Single = 0.0003135F
    Private Names As Boolean
    Private WrOut As Boolean
    Private OutLatch As Short
    Private Manufacturer As String
    Private ModelSelection As String
    Private MODBUSEnabled As Boolean
    Private TestPresion0 As Boolean
    Private PressureFS0 As Double
    Private TestPresion1 As Boolean
    Private TestMODBUS As Boolean
    Private PressureFS1 As Double
    Private TestTHOR7 As Boolean

    ''' <summary>
    ''' Holds the fields of the last "#0B" reply parsed by ReadTest. They are cleared to zero when
    ''' a read gets no "#0B" reply.
    ''' </summary>
    Private Class TPDiag

        Public DIN As Short
        Public DOUT As Short
        Public ADC0 As Single
        Public ADC1 As Single
        Public ADC2 As Single
        Public ADC3 As Single
        Public Flag As Short
        ''' <summary>
        ''' Unlike ADC0–ADC3, Vin is stored as parsed, without the Ratio scaling.
        ''' </summary>
        Public Vin As Single
        Public GSMStatus As Short
        Public RSSI As Short
    End Class

    ''' <summary>
    ''' ReadTest writes this object and DoWork's checks read it. ReadTest may replace it with a
    ''' fresh instance, so code should read Diag again after each ReadTest rather than keep a
    ''' reference to the old object.
    ''' </summary>
    Private Diag As New TPDiag

    Private Sub TestN200_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    ''' <summary>
    ''' The status timer runs only while this form is the active window, so polling stops when focus
    ''' moves to another form.
    ''' </summary>
    Private Sub Test_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        Timer1.Enabled = True
    End Sub

    Private Sub Test_Deactivate(sender As Object, e As EventArgs) Handles Me.Deactivate
        Timer1.Enabled = False
    End Sub

    Private Sub Command2_Click(sender As Object, e As EventArgs) Handles Command2.Click
        ' DoWork makes the same call when it finishes.
        fGeneral.StartStopComRequest()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Command1.Click
        ' RunWorkerAsync throws InvalidOperationException if the worker is already running, so
        ' extra clicks during a test are ignored.
        If BackgroundWorkerComms.IsBusy Then Exit Sub
        BackgroundWorkerComms.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' Writer and Reader are the same fComms object: TxSer leaves the device's reply in RxBuf,
    ''' which is then split with GetField. Fields 2 to 11 go into Diag. Val gives 0 for a field that
    ''' isn't numeric, and assigning to a Short field raises an overflow if the value is out of that
    ''' type's range. CurrentMode only selects which of two commands is sent, and every shown call
    ''' passes False. ReadTest does not take CommsSem; DoWork calls it while holding the lock.
    ''' </summary>
    Private Sub ReadTest(ByRef CurrentMode As Boolean)
        Dim Writer As Comms = fComms
        Dim Reader As Comms = fComms

        If CurrentMode Then
            Writer.TxSer("#F41111", 5000)
        Else
            Writer.TxSer("#F40000", 5000)
        End If

        ' A reply without the "#0B" prefix clears Diag, so later checks see zero values rather
        ' than the previous step's readings.
        If Mid(Reader.RxBuf, 1, 3) = "#0B" Then
            Diag.DIN = Val(Reader.GetField(2, ""))
            Diag.DOUT = Val(Reader.GetField(3, ""))
            Diag.ADC0 = Val(Reader.GetField(4, "")) * Ratio
            Diag.ADC1 = Val(Reader.GetField(5, "")) * Ratio
            Diag.ADC2 = Val(Reader.GetField(6, "")) * Ratio
            Diag.ADC3 = Val(Reader.GetField(7, "")) * Ratio
            Diag.Flag = Val(Reader.GetField(8, ""))
            Diag.Vin = Val(Reader.GetField(9, ""))
            Diag.GSMStatus = Val(Reader.GetField(10, ""))
            Diag.RSSI = Val(Reader.GetField(11, ""))
        Else
            Diag = New TPDiag
        End If
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' GetSetting reads the station ID from the per-user settings store and falls back to 0
        ' when none is saved.
        LabelStatID.Text = "STATION ID: " + GetSetting("TestHermes", "STATION_ID", "STATION_ID", 0)
        If fComms.OnLine Then
            Command1.Enabled = True
            ' CStr follows the current culture, so a comma decimal separator is changed to a dot
            ' for display.
            DigitVin.Text = CStr(CurrentDevice.VBat).Replace(",", ".")
            DigitSerial.Text = CurrentDevice.Serial
            ' Readings of 32 and above skip the update, so the bar keeps its last value.
            If CurrentDevice.RSSI < 32 Then
                ProgressBar1.Value = CurrentDevice.RSSI
            End If
        Else
            Command1.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Steps run in order on a worker thread: version checks, a locked block of I/O, MODBUS and GSM
    ''' checks, the error log, the serial number write, then an idle step. A failed check sets
    ''' WithErrors and reports through code 1 but never stops the run, so every later check still
    ''' executes. WithErrors alone decides the pass or fail message at the end and whether the final
    ''' sticker file is written.
    ''' </summary>
    Private Sub BackgroundWorkerComms_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorkerComms.DoWork
        Dim WithErrors As Boolean
        Dim BackWorker = CType(sender, BackgroundWorker)
        Dim j As Short
        Dim ErrorList As StringBuilder = New StringBuilder
        Dim PressureSensors As Boolean
        Dim GSMStringPres As String = ""

        BackWorker.ReportProgress(0, "Iniciando...")

        ' Called here with True and an empty model. A second call with False and the model follows
        ' only when the whole test passes.
        GenerateStickerFileForDevice(True, "RALTEFEN", "")
        If CurrentDevice.FW_Ver < 800 Then
            Call BackWorker.ReportProgress(1, "Error, la version de firmware debe ser 8.0 o superior.")
            WithErrors = True
        End If

        If CurrentDevice.PIC_Ver < 3 Then
            Call BackWorker.ReportProgress(1, "Error, la version del PIC no es correcta")
            WithErrors = True
        End If

        ' CommsSem is released with ReleaseMutex, so it is a mutex owned by this thread. The
        ' Finally block frees it even if a command throws.
        fComms.CommsSem.WaitOne()
        Try

        fComms.TxSer("#651", 5000)
        fComms.TxSer("#41DISPOF;MNOPROF=100;RAT=9;M1BANDMASK=80000;NB1BANDMASK=80000;SVCDOM=2", 5000)
        fComms.TxSer("#41VO0=0;VO1=0;VO2=0;VO3=0", 5000)

        ' RxBuf now holds the reply to the last command sent. The channel checks run only if that
        ' reply starts with "#BE1"; otherwise the run goes straight to the error at the Else
        ' branch.
        If Mid(fComms.RxBuf, 1, 4) = "#BE1" Then
            If CurrentDevice.VBat < 5 Then
                BackWorker.ReportProgress(1, "Tension de bateria demasiado baja")
                WithErrors = True
            End If

            BackWorker.ReportProgress(0, "Comprobando E/S (1/8)...")

            ' Each of the eight steps follows the same pattern: zero all four VO channels, set one
            ' channel, wait 3 s to settle, read Diag, then expect only that channel's input high.
            ' The expected DIN values are bit pairs: 5 is bits 0 and 2, 10 is bits 1 and 3, 80 is
            ' bits 4 and 6, and 160 is bits 5 and 7.
            fComms.TxSer("#41VO0=0;VO1=0;VO2=0;VO3=0", 5000)
            fComms.TxSer("#41VO0=12", 5000)
            fComms.Delay(3000)

            ReadTest(False)

            If Diag.DIN <> 5 Then
                BackWorker.ReportProgress(1, "Error en S0, se esperaba 5, lectura=" + CStr(Diag.DIN))
                WithErrors = True
            End If

            If (Diag.ADC0) > 4.5 Or (Diag.ADC0) < 4.3 Then
                BackWorker.ReportProgress(1, "Error en A0, se esperaba 4.36, lectura=" + CStr(Diag.ADC0))
                WithErrors = True
            End If

            If Diag.ADC1 > 0.7 Then
                BackWorker.ReportProgress(1, "Error en A1, se esperaba < 0.7, lectura=" + CStr(Diag.ADC1))
                WithErrors = True
            End If

            If Diag.ADC2 > 0.7 Then
                BackWorker.ReportProgress(1, "Error en A2, se esperaba < 0.7, lectura=" + CStr(Diag.ADC2))
                WithErrors = True
            End If

            If Diag.ADC3 > 0.7 Then
                BackWorker.ReportProgress(1, "Error en A3, se esperaba < 0.7, lectura=" + CStr(Diag.ADC3))
                WithErrors = True
            End If

            BackWorker.ReportProgress(0, "Comprobando E/S (2/8)...")

            fComms.TxSer("#41VO0=0;VO1=0;VO2=0;VO3=0", 5000)
            fComms.TxSer("#41VO1=12", 5000)
            fComms.Delay(3000)

            ReadTest(False)

            If Diag.DIN <> 10 Then
                BackWorker.ReportProgress(1, "Error en S1, se esperaba 10, lectura=" + CStr(Diag.DIN))
                WithErrors = True
            End If
            If Diag.ADC0 > 0.7 Then
                BackWorker.ReportProgress(1, "Error en A0, se esperaba < 0.7, lectura=" + CStr(Diag.ADC0))
                WithErrors = True
            End If

            If (Diag.ADC1 > 4.5) Or (Diag.ADC1 < 4.3) Then
                BackWorker.ReportProgress(1, "Error en A1, se esperaba 4.36, lectura=" + CStr(Diag.ADC1))
                WithErrors = True
            End If

            If Diag.ADC2 > 0.7 Then
                BackWorker.ReportProgress(1, "Error en A2, se esperaba < 0.7, lectura=" + CStr(Diag.ADC2))
                WithErrors = True
            End If

            If Diag.ADC3 > 0.7 Then
                BackWorker.ReportProgress(1, "Error en A3, se esperaba < 0.7, lectura=" + CStr(Diag.ADC3))
                WithErrors = True
            End If

            BackWorker.ReportProgress(0, "Comprobando E/S (3/8)...")

            fComms.TxSer("#41VO0=0;VO1=0;VO2=0;VO3=0", 5000)
            fComms.TxSer("#41VO2=12", 5000)
            fComms.Delay(3000)

            ReadTest(False)

            If Diag.DIN <> 80 Then
                BackWorker.ReportProgress(1, "Error en S2, se esperaba 80, lectura=" + CStr(Diag.DIN))
                WithErrors = True
            End If

            If Diag.ADC0 > 0.7 Then
                BackWorker.ReportProgress(1, "Error en A0, se esperaba < 0.7, lectura=" + CStr(Diag.ADC0))
                WithErrors = True
            End If

            If Diag.ADC1 > 0.7 Then
                BackWorker.ReportProgress(1, "Error en A1, se esperaba < 0.7, lectura=" + CStr(Diag.ADC1))
                WithErrors = True
            End If

            If (Diag.ADC2 > 4.5) Or (Diag.ADC2 < 4.3) Then
                BackWorker.ReportProgress(1, "Error en A2, se esperaba 4.36, lectura=" + CStr(Diag.ADC2))
                WithErrors = True
            End If

            If Diag.ADC3 > 0.7 Then
                BackWorker.ReportProgress(1, "Error en A3, se esperaba < 0.7, lectura=" + CStr(Diag.ADC3))
                WithErrors = True
            End If

            BackWorker.ReportProgress(0, "Comprobando E/S (4/8)...")

            fComms.TxSer("#41VO0=0;VO1=0;VO2=0;VO3=0", 5000)
            fComms.TxSer("#41VO3=12", 5000)
            fComms.Delay(3000)

            ReadTest(False)

            If Diag.DIN <> 160 Then
                BackWorker.ReportProgress(1, "Error en S3, se esperaba 160, lectura=" + CStr(Diag.DIN))
                WithErrors = True
            End If

            If Diag.ADC0 > 0.7 Then
                BackWorker.ReportProgress(1, "Error en A0, se esperaba < 0.7, lectura=" + CStr(Diag.ADC0))
                WithErrors = True
            End If

            If Diag.ADC1 > 0.7 Then
                BackWorker.ReportProgress(1, "Error en A1, se esperaba < 0.7, lectura=" + CStr(Diag.ADC1))
                WithErrors = True
            End If

            If Diag.ADC2 > 0.7 Then
                BackWorker.ReportProgress(1, "Error en A2, se esperaba < 0.7, lectura=" + CStr(Diag.ADC2))
                WithErrors = True
            End If

            ' The window for A3 is 2.49–2.51 at both the 12 and the 24 setting. With Ratio this is
            ' a raw count of about 7943 to 8006.
            If (Diag.ADC3 > 2.51) Or (Diag.ADC3 < 2.49) Then
                BackWorker.ReportProgress(1, "Error en A3, se esperaba 2.5, lectura=" + CStr(Diag.ADC3))
                WithErrors = True
            End If

            BackWorker.ReportProgress(0, "Comprobando E/S (5/8)...")

            fComms.TxSer("#41VO0=0;VO1=0;VO2=0;VO3=0", 5000)
            ' Steps 5 to 8 repeat steps 1 to 4 with 24 instead of 12 and expect about 8.6. For
            ' example, a raw count of 27432 × 0.0003135 ≈ 8.5999, which is inside the 8.4–8.8
            ' window.
            fComms.TxSer("#41VO0=24", 5000)
            fComms.Delay(3000)
            ReadTest(False)

            If Diag.DIN <> 5 Then
                BackWorker.ReportProgress(1, "Error en S0, se esperaba 5, lectura=" + CStr(Diag.DIN))
                WithErrors = True
            End If
            If Diag.ADC0 > 8.8 Or Diag.ADC0 < 8.4 Then
                BackWorker.ReportProgress(1, "Error en A0, se esperaba 8.6, lectura=" + CStr(Diag.ADC0))
                WithErrors = True
            End If
            If Diag.ADC1 > 0.7 Then
                BackWorker.ReportProgress(1, "Error en A1, se esperaba < 0.7, lectura=" + CStr(Diag.ADC1))
                WithErrors = True
            End If
            If Diag.ADC2 > 0.7 Then
                BackWorker.ReportProgress(1, "Error en A2, se esperaba < 0.7, lectura=" + CStr(Diag.ADC2))
                WithErrors = True
            End If
            If Diag.ADC3 > 0.7 Then
                BackWorker.ReportProgress(1, "Error en A3, se esperaba < 0.7, lectura=" + CStr(Diag.ADC3))
                WithErrors = True
            End If

            BackWorker.ReportProgress(0, "Comprobando E/S (6/8)...")

            fComms.TxSer("#41VO0=0;VO1=0;VO2=0;VO3=0", 5000)
            fComms.TxSer("#41VO1=24", 5000)
            fComms.Delay(3000)
            ReadTest(False)

            If Diag.DIN <> 10 Then
                BackWorker.ReportProgress(1, "Error en S1, se esperaba 10, lectura=" + CStr(Diag.DIN))
                WithErrors = True
            End If
            If Diag.ADC0 > 0.7 Then
                BackWorker.ReportProgress(1, "Error en A0, se esperaba < 0.7, lectura=" + CStr(Diag.ADC0))
                WithErrors = True
            End If
            If Diag.ADC1 > 8.8 Or Diag.ADC1 < 8.4 Then
                BackWorker.ReportProgress(1, "Error en A1, se esperaba 8.6, lectura=" + CStr(Diag.ADC1))
                WithErrors = True
            End If
            If Diag.ADC2 > 0.7 Then
                BackWorker.ReportProgress(1, "Error en A2, se esperaba < 0.7, lectura=" + CStr(Diag.ADC2))
                WithErrors = True
            End If
            If Diag.ADC3 > 0.7 Then
                BackWorker.ReportProgress(1, "Error en A3, se esperaba < 0.7, lectura=" + CStr(Diag.ADC3))
                WithErrors = True
            End If

            BackWorker.ReportProgress(0, "Comprobando E/S (7/8)...")

            fComms.TxSer("#41VO0=0;VO1=0;VO2=0;VO3=0", 5000)
            fComms.TxSer("#41VO2=24", 5000)
            fComms.Delay(3000)
            ReadTest(False)

            If Diag.DIN <> 80 Then
                BackWorker.ReportProgress(1, "Error en S2, se esperaba 80, lectura=" + CStr(Diag.DIN))
                WithErrors = True
            End If
            If Diag.ADC0 > 0.7 Then
                BackWorker.ReportProgress(1, "Error en A0, se esperaba < 0.7, lectura=" + CStr(Diag.ADC0))
                WithErrors = True
            End If
            If Diag.ADC1 > 0.7 Then
                BackWorker.ReportProgress(1, "Error en A1, se esperaba < 0.7, lectura=" + CStr(Diag.ADC1))
                WithErrors = True
            End If
            If Diag.ADC2 > 8.8 Or Diag.ADC2 < 8.4 Then
                BackWorker.ReportProgress(1, "Error en A2, se esperaba 8.6, lectura=" + CStr(Diag.ADC2))
                WithErrors = True
            End If
            If Diag.ADC3 > 0.7 Then
                BackWorker.ReportProgress(1, "Error en A3, se esperaba < 0.7, lectura=" + CStr(Diag.ADC3))
                WithErrors = True
            End If

            BackWorker.ReportProgress(0, "Comprobando E/S (8/8)...")

            fComms.TxSer("#41VO0=0;VO1=0;VO2=0;VO3=0", 5000)
            fComms.TxSer("#41VO3=24", 5000)
            fComms.Delay(3000)
            ReadTest(False)

            If Diag.DIN <> 160 Then
                BackWorker.ReportProgress(1, "Error en S3, se esperaba 160, lectura=" + CStr(Diag.DIN))
                WithErrors = True
            End If
            If Diag.ADC0 > 0.7 Then
                BackWorker.ReportProgress(1, "Error en A0, se esperaba < 0.7, lectura=" + CStr(Diag.ADC0))
                WithErrors = True
            End If
            If Diag.ADC1 > 0.7 Then
                BackWorker.ReportProgress(1, "Error en A1, se esperaba < 0.7, lectura=" + CStr(Diag.ADC1))
                WithErrors = True
            End If
            If Diag.ADC2 > 0.7 Then
                BackWorker.ReportProgress(1, "Error en A2, se esperaba < 0.7, lectura=" + CStr(Diag.ADC2))
                WithErrors = True
            End If
            If (Diag.ADC3 > 2.51) Or (Diag.ADC3 < 2.49) Then
                BackWorker.ReportProgress(1, "Error en A3, se esperaba 2.5, lectura=" + CStr(Diag.ADC3))
                WithErrors = True
            End If

            ' All channels are zeroed before the MODBUS and GSM checks so no output is left set.
            fComms.TxSer("#41VO0=0;VO1=0;VO2=0;VO3=0", 5000)

            If CheckTestMODBUS.Checked Then
                Dim i As Integer
                BackWorker.ReportProgress(0, "Comprobando MODBUS...")
                fComms.TxSer("#41VO0=12", 10000)
                fComms.Delay(5000)
                fComms.TxSer("#F7009600019C41", 10000)
                If Mid(fComms.RxBuf, 1, 3) = "#08" Then
                    ' Five characters after the "#08" prefix are parsed. A reply of "#0800250"
                    ' gives 250, which passes the 100–450 range. A reply without "#08" sets
                    ' WithErrors without showing a message.
                    i = Val(Mid(fComms.RxBuf, 4, 5))
                    If (i < 100) Or (i > 450) Then
                        BackWorker.ReportProgress(1, "Error MODBUS")
                        WithErrors = True
                    End If
                Else
                    WithErrors = True
                End If
                fComms.TxSer("#41VO0=0", 10000)
            End If

            BackWorker.ReportProgress(0, "Comprobando GSM...")
            ' Runs up to 11 polls, 3 s apart, so about 33 s plus command time. The loop stops at
            ' the first non-zero status. A read with no "#0B" reply clears Diag to zero, so it
            ' keeps polling.
            For j = 0 To 10
                fComms.Delay(3000)
                ReadTest(False)
                If Diag.GSMStatus <> 0 Then
                    Exit For
                End If
            Next

            ' Only status 1 passes. Status 0 means polling ran out; every other value, including
            ' values outside 2–8, adds a specific or generic error.
            Select Case Diag.GSMStatus
                Case 0
                    Call BackWorker.ReportProgress(1, "Error, GSM inicializando")
                    WithErrors = True
                Case 1
                    ' no error, ok
                Case 2
                    Call BackWorker.ReportProgress(1, "Error, PIN bloqueado")
                    WithErrors = True
                Case 3
                    Call BackWorker.ReportProgress(1, "Error, PUK bloqueado")
                    WithErrors = True
                Case 4
                    Call BackWorker.ReportProgress(1, "Error, GSM no registrado")
                    WithErrors = True
                Case 5
                    Call BackWorker.ReportProgress(1, "Error, GSM no presente")
                    WithErrors = True
                Case 6
                    Call BackWorker.ReportProgress(1, "Error, GSM SIM no presente")
                    WithErrors = True
                Case 7
                    Call BackWorker.ReportProgress(1, "Error, GSM SIM invalida")
                    WithErrors = True
                Case 8
                    Call BackWorker.ReportProgress(1, "Error, GSM PIN no valido")
                    WithErrors = True
                Case Else
                    Call BackWorker.ReportProgress(1, "Error, estado GSM inesperado")
                    WithErrors = True
            End Select

        Else
            Call BackWorker.ReportProgress(1, "Error, respuesta inesperada del equipo")
            WithErrors = True
        End If

        Finally
            fComms.CommsSem.ReleaseMutex()
        End Try

        ' Runs after the mutex is released. Each non-empty line of the returned text is reported
        ' as its own error. The empty pieces that split yields, such as the one after a trailing
        ' line feed, are skipped.
        ErrorList = TestErrorLogCheck()
        Dim errores() As String =
            ErrorList.ToString.Split(ControlChars.Lf)

        For j = 0 To errores.Length - 1
            If errores(j) <> "" Then
                BackWorker.ReportProgress(1, errores(j))
                WithErrors = True
            End If
        Next

        fComms.CommsSem.WaitOne()
        ' A serial number is written only when the device reports "0".
        If CurrentDevice.Serial = "0" Then
            Dim PCIndex As Integer
            Dim NumSerie As Integer
            Dim NS As String
            BackWorker.ReportProgress(0, "Escribiendo numero de serie")
            PCIndex = Val(GetSetting("TestHermes", "STATION_ID", "STATION_ID", 0))
            ' Only station IDs 1 to 99 may write serial numbers. The number is two digits for the
            ' year, two for the month, the station ID padded to two digits and a four-digit
            ' counter. The counter wraps with Mod 10000, so a stored 9999 becomes 0000. Val then
            ' CStr removes any leading zeros from the joined digits.
            If (PCIndex > 0) And (PCIndex < 100) Then
                NumSerie = Val(GetSetting("TestHermes", "NS", "NS", 0))
                NumSerie = (NumSerie + 1) Mod 10000
                ' The counter is saved before the write command is sent, so a failed write still
                ' uses up that number.
                SaveSetting("TestHermes", "NS", "NS", CStr(NumSerie))
                NS = CStr(Val(Now.ToString("yyMM") + PCIndex.ToString("00") + NumSerie.ToString("0000")))
                fComms.TxSer("#F6" + NS, 5000)
            Else
                Call BackWorker.ReportProgress(1, "Error, este ordenador no esta autorizado para escribir numeros de serie.")
                WithErrors = True
            End If
        End If
        fComms.CommsSem.ReleaseMutex()
        ' ReadInfo refreshes CurrentDevice so the new serial can be shown. Invoke is needed
        ' because this code runs off the UI thread.
        fComms.ReadInfo()
        Me.Invoke(New Action(Sub() DigitSerial.Text = CurrentDevice.Serial))

        BackWorker.ReportProgress(0, "Comprobacion de consumo en modo idle")
        fComms.CommsSem.WaitOne()
        ' Code 1 shows a message box on the UI thread. ReportProgress posts the message and does
        ' not wait for the user, so the next command is sent right away.
        BackWorker.ReportProgress(1, "Desconecte el cable de diagnostico y compruebe que la tension del polimetro es menor de 50mV")
        fComms.TxSer("#FB", 5000)
        fComms.CommsSem.ReleaseMutex()
        If WithErrors Then
            BackWorker.ReportProgress(0, "Control de calidad NO SUPERADO")
        Else
            BackWorker.ReportProgress(0, "Control de calidad superado con exito")
            Manufacturer = "RALTEFEN"
            Dim Model As String
            ' Mid returns the text from the 12th character onward, or an empty string if
            ' ModelSelection is shorter than that.
            Model = Mid(ModelSelection, 12)
            GenerateStickerFileForDevice(False, Manufacturer, Model)
        End If
        fGeneral.StartStopComRequest()
    End Sub

    ''' <summary>
    ''' Maps a raw ADC value linearly between the counts for 0.5 V (102.3) and 4.5 V (920.7) onto 0
    ''' to PressureFE. For example, with PressureFE 10 and ADC 511.5, the ratio is 10 / 818.4 and
    ''' the result is (511.5 − 102.3) × 10 / 818.4 = 5.0. An ADC below 102.3 gives a negative
    ''' result.
    ''' </summary>
    Private Function ADC2Pressure(ByVal ADC As Integer, ByVal PressureFE As Double) As Double

        ' ADC value corresponding to 0.5 V
        ' Datasheet MS5803 (4.2 PA)
        Dim PressureMin As Double = 102.3
        ' ADC value corresponding to 4.5 V
        ' Datasheet MS5803 (4.2 PA)
        Dim PressureMax As Double = 920.7

        Dim Ratio As Double = PressureFE / (PressureMax - PressureMin)
        Dim offset As Double

        offset = (ADC - PressureMin) * Ratio
        ADC2Pressure = offset
    End Function

    ''' <summary>
    ''' The worker's progress code selects the target: 0 sets the status label, 1 shows a blocking
    ''' message box used for errors and operator instructions, 2 writes the value to Display, and 3
    ''' resets Display to "0". Other codes are ignored.
    ''' </summary>
    Private Sub BackgroundWorkerComms_ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorkerComms.ProgressChanged
        Select Case e.ProgressPercentage
            Case 0
                LabelTest.Text = CStr(e.UserState)
            Case 1
                MsgBox(e.UserState)
            Case 2
                Display.Text = CStr(e.UserState)
            Case 3
                Display.Text = "0"
        End Select
    End Sub
End Class
End Namespace
