' Runs a quality-control test on a connected device from a form, all through the shared fComms
' link and the CurrentDevice data. Command1_Click holds the comms mutex for the whole test. It
' sends a start command, then checks battery voltage, the operator-pressed inputs and the GSM
' status, each read through ReadTest into the Diag snapshot. It then writes a generated serial
' number if the device has none, and ends in a pass or fail label. While the form is active, a
' timer keeps the live voltage and serial shown and enables the test button only when the link is
' online.
Namespace UniversalConfigTool
Public Class TestLQ
    ''' <summary>
    ''' Multiplier that ReadTest applies to the four raw ADC fields only; other fields are stored
    ''' unscaled.
    ''' </summary>
    Const Ratio As Single = 0.0024475
    Private Names As Boolean
    Private WrOut As Boolean
    Private OutLatch As Short
    ''' <summary>
    ''' Latest decoded diagnostic reply, overwritten on every ReadTest call.
    ''' </summary>
    Private Diag As New TPDiag

    Private Sub Test_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Polling runs only while this form is the active window.
        Timer1.Enabled = True
    End Sub

    Private Sub Test_Deactivate(sender As Object, e As EventArgs) Handles Me.Deactivate
        Timer1.Enabled = False
    End Sub

    Private Sub Command2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command2.Click
        fGeneral.IniCom_Click(Nothing, New System.EventArgs)
    End Sub

    Private Sub Command1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command1.Click
        Dim FailFlag As Boolean
        Dim ok As Short
        Dim num As Integer
        Dim NuevoSerial As String = ""
        FailFlag = False

        LabelTest.Text = "Iniciando..."
        ' The mutex stays held from here to the Finally, so no other comms traffic can come
        ' between these commands and their replies. An exception still releases it.
        fComms.CommsSem.WaitOne()
        Try

        fComms.TxSer("#41DISPOF", 1000)

        If Mid(fComms.RxBuf, 1, 4) = "#BE1" Then
            ' The counter is kept in the application settings store and wraps at 10000. A stored
            ' 9999 becomes 0, and a stored 41 becomes 42, which gives the six date digits followed
            ' by "0042".
            num = Val(GetSetting("TestHermes", "NS", "NS", 0))
            num = (num + 1) Mod 10000
            SaveSetting("TestHermes", "NS", "NS", num)
            NuevoSerial = Val(Now.ToString("yyMMdd") & num.ToString("0000"))

            ' A low battery marks the test failed, but the remaining checks still run.
            If CurrentDevice.VBat < 5 Then
                MsgBox("Tension de bateria demasiado baja")
                FailFlag = True
            End If

            ' Ticking Check1 skips all six input checks.
            If Check1.CheckState = CheckState.Unchecked Then
                LabelTest.Text = "Comprobacion de IN0, pulse la tecla 0"
                fComms.Delay(1000)
                ' These loops only end when DIN equals exactly the expected single bit (IN0: 1,
                ' 16, 4; IN1: 2, 32, 8), or when the device stops replying, which fails the test;
                ' any other key combination keeps waiting.
                Do
                    ReadTest()
                Loop Until Diag.DIN = 1 Or fComms.RxBuf = ""
                If fComms.RxBuf = "" Then FailFlag = True
                LabelTest.Text = "Ok"
                fComms.Delay(1000)

                LabelTest.Text = "Comprobacion de IN0, pulse la tecla 1"
                fComms.Delay(1000)
                Do
                    ReadTest()
                Loop Until Diag.DIN = 16 Or fComms.RxBuf = ""
                If fComms.RxBuf = "" Then FailFlag = True
                LabelTest.Text = "Ok"
                fComms.Delay(1000)

                LabelTest.Text = "Comprobacion de IN0, pulse la tecla 2"
                fComms.Delay(1000)
                Do
                    ReadTest()
                Loop Until Diag.DIN = 4 Or fComms.RxBuf = ""
                If fComms.RxBuf = "" Then FailFlag = True
                LabelTest.Text = "Ok"
                fComms.Delay(1000)

                LabelTest.Text = "Comprobacion de IN1, pulse la tecla 0"
                fComms.Delay(1000)
                Do
                    ReadTest()
                Loop Until Diag.DIN = 2 Or fComms.RxBuf = ""
                If fComms.RxBuf = "" Then FailFlag = True
                LabelTest.Text = "Ok"
                fComms.Delay(1000)

                LabelTest.Text = "Comprobacion de IN1, pulse la tecla 1"
                fComms.Delay(1000)
                Do
                    ReadTest()
                Loop Until Diag.DIN = 32 Or fComms.RxBuf = ""
                If fComms.RxBuf = "" Then FailFlag = True
                LabelTest.Text = "Ok"
                fComms.Delay(1000)

                LabelTest.Text = "Comprobacion de IN1, pulse la tecla 2"
                fComms.Delay(1000)
                Do
                    ReadTest()
                Loop Until Diag.DIN = 8 Or fComms.RxBuf = ""
                If fComms.RxBuf = "" Then FailFlag = True
                LabelTest.Text = "Ok"
                fComms.Delay(1000)
            End If

            LabelTest.Text = "Comprobando GSM..."

            ' Polls up to 11 times, 3 s apart (about 33 s at most), and stops at the first
            ' non-zero status. An invalid reply resets GSMStatus to 0, so it simply counts as a
            ' retry.
            For ok = 0 To 10
                fComms.Delay(3000)
                ReadTest()
                If Diag.GSMStatus <> 0 Then
                    Exit For
                End If
            Next ok

            ' Only status 1 passes. A value above 8 matches no case and so does not set FailFlag.
            Select Case Diag.GSMStatus
                Case 0
                    MsgBox("Error, Gsm inicializando")
                    FailFlag = True
                Case 1
                Case 2
                    MsgBox("Error, PIN bloqueado")
                    FailFlag = True
                Case 3
                    MsgBox("Error, PUK bloqueado")
                    FailFlag = True
                Case 4
                    MsgBox("Error, Gsm no registrado")
                    FailFlag = True
                Case 5
                    MsgBox("Error, Gsm no presente")
                    FailFlag = True
                Case 6
                    MsgBox("Error, Gsm SIM no presente")
                    FailFlag = True
                Case 7
                    MsgBox("Error, Gsm SIM invalida")
                    FailFlag = True
                Case 8
                    MsgBox("Error, Gsm PIN no valido")
                    FailFlag = True
            End Select

            ' The bar's Maximum is 32; a value outside 0 to 32 is shown as the minimum.
            ProgressBar1.Value = If(CurrentDevice.RSSI >= ProgressBar1.Minimum And CurrentDevice.RSSI <= ProgressBar1.Maximum, CurrentDevice.RSSI, ProgressBar1.Minimum)

        Else
            FailFlag = True
        End If

        ' NuevoSerial is only set when the first reply started with "#BE1"; otherwise no serial
        ' is written.
        If CurrentDevice.Serial = "0" AndAlso NuevoSerial <> "" Then
            ' A new serial is written only when the device reports "0" as its serial.
            fComms.TxSer("#F6" & NuevoSerial, 1000)
        End If

        ' Reloads CurrentDevice so the label below shows the serial as the device now reports it.
        fComms.ReadInfo()

        DigitSerial.Text = CurrentDevice.Serial
        LabelTest.Text = "Comprobacion de consumo en modo idle"

        fComms.TxSer("#FB", 1000)

        fGeneral.IniCom_Click(Nothing, New System.EventArgs)

        ' The consumption check is done by the operator and is not part of FailFlag, so the result
        ' below reflects only the automatic checks.
        MsgBox("Desconecte el cable de diagnostico y compruebe que la tension del polimetro es menor de 50mV")

        If FailFlag Then
            LabelTest.Text = "Control de calidad NO SUPERADO"
        Else
            LabelTest.Text = "Control de calidad superado con exito"
        End If
        Finally
            fComms.CommsSem.ReleaseMutex()
        End Try

    End Sub

    ''' <summary>
    ''' Must be called while CommsSem is held, because it does not take the mutex itself.
    ''' Command1_Click is the only caller and already holds it.
    ''' </summary>
    Private Sub ReadTest()
        fComms.TxSer("#F4", 1000)

        ' Fields are parsed only from a "#0B" reply; otherwise Diag is cleared to zero values.
        If Mid(fComms.RxBuf, 1, 3) = "#0B" Then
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
            ' A fresh instance leaves DIN and GSMStatus at 0, so the waiting loops in
            ' Command1_Click keep polling after a reply that is not "#0B".
            Diag = New TPDiag
        End If

    End Sub

    ''' <summary>
    ''' Plain field holder for one "#F4" reply, in reply field order 2 to 11.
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

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Stopped while the handler runs so that ticks do not overlap, then restarted at the end.
        Timer1.Enabled = False
        If fComms.OnLine Then
            Command1.Enabled = True

            ' The voltage is always shown with a dot as the decimal separator, whatever the
            ' locale's separator is.
            DigitVin.Text = CStr(CurrentDevice.VBat).Replace(",", ".")
            DigitSerial.Text = CurrentDevice.Serial

        Else
            Command1.Enabled = False
        End If
        Timer1.Enabled = True
    End Sub

End Class
End Namespace
