' Drives a sensor over a serial link through fComms: it powers the sensor on and off, polls its
' live readings and runs calibration commands. Button handlers never talk to the device. They only
' set request flags (SwitchOnReq, SwitchOffReq, TaskReq, plus CalValue), and TimerComms_Tick acts
' on them at its next tick. The tick holds fComms.CommsSem around its exchanges. If the sensor is
' off, it runs the switch-on sequence; once JunoIsOn is set, it refreshes the readings, runs at
' most one pending calibration and then handles a switch-off request. JunoRead and JunoWrite build
' text frames and share the JunoComFail latch: after the first failure, later calls return NaN or
' False until the latch is reset.
Namespace UniversalConfigTool
Public Class JunoMP

    'Data variables
    Public Class JunoRT
        Public Chlorine As Single
        Public pH As Single
        Public Conductivity As Single
        Public ORP As Single
        Public Temperature As Single
        Public MotorRpm As Single
        Public AuxVolt As Single
        Public FirmVer As Integer
        Public PSU As Single
        Public SN As Integer
        Public DateCode As Integer
        Public nA As Single
        Public Errors0 As Integer
        Public Errors1 As Integer
        Public Errors2 As Integer
        Public Errors3 As Integer
    End Class
    ''' <summary>
    ''' Bits of the status word read from register 41007 by JunoCalWait. For example, 49152 has
    ''' InProcess and Completed set, and 8192 is CalError alone.
    ''' </summary>
    Enum junoCalMask
        InProcess = 1 << 15
        Completed = 1 << 14
        CalError = 1 << 13
    End Enum
    Enum junoCalTask
        None
        SetDefault
        ChlZero
        SetChlVal
        SetpHVal
    End Enum
    ''' <summary>
    ''' Each value is sent as one digit of the request frame (big = 0, little = 1), so the numbering
    ''' is part of the frame format.
    ''' </summary>
    Enum mbEndian
        mbBIG
        mbLITTLE
    End Enum
    ''' <summary>
    ''' The numbering is inverted relative to the names: unsigned goes out as digit 1 and signed as
    ''' digit 0.
    ''' </summary>
    Enum mbSign
        mbUNSIGNED = 1
        mbSIGNED = 0
    End Enum
    ''' <summary>
    ''' Sent as one digit in the frame: INT16 = 0, INT32 = 1, FLOAT = 2, DOUBLE = 3.
    ''' </summary>
    Enum mbSize
        mbINT16
        mbINT32
        mbFLOAT
        mbDOUBLE
    End Enum
    'Requests and flags
    Dim Active As Boolean = False
    Dim OwnComs As Boolean = False
    ''' <summary>
    ''' Holds one pending calibration. A later click overwrites a request the timer has not yet
    ''' taken, and the timer resets it to None before running it.
    ''' </summary>
    Dim TaskReq As junoCalTask = junoCalTask.None
    Dim SwitchOnReq As Boolean = False
    Dim SwitchOffReq As Boolean = False
    ''' <summary>
    ''' Becomes True only after the switch-on sequence has finished inside the timer, and False
    ''' while a switch-off is handled. Both the buttons and the tick branch on it.
    ''' </summary>
    Dim JunoIsOn As Boolean = False
    ''' <summary>
    ''' Failure latch shared by JunoRead and JunoWrite. It is cleared at the start of each polling
    ''' tick and on switch-on.
    ''' </summary>
    Dim JunoComFail As Boolean = False
    'Cal Params
    Dim CalValue As Single

    ''' <summary>
    ''' Called on every activation, so the captions follow the current fLang state each time the
    ''' form gains focus.
    ''' </summary>
    Public Sub LoadText()

        FrameRT.Text = fLang.Translate("Datos instantáneos", -1)
        FrameCal.Text = fLang.Translate("Calibración", -1)
        LabelChlorine.Text = fLang.Translate("Cloro", -1)
        LabelConduct.Text = fLang.Translate("Conductividad", -1)
        LabelTemp.Text = fLang.Translate("Temperatura", -1)

        LabelCalVal.Text = fLang.Translate("Valor de calibración", -1)
        ButtonFastCal.Text = fLang.Translate("Cal. Cloro", -1)
        ButtonpHCal.Text = fLang.Translate("Cal. pH", -1)
        ButtonChlZero.Text = fLang.Translate("Cero Cloro", -1)
        ButtonCalDef.Text = fLang.Translate("Cal. Reset", -1)

    End Sub

    Private Sub JunoMP_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        Active = True
        Call LoadText()
    End Sub
    Private Sub JunoMP_Deactivated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Deactivate
        Active = False
    End Sub
    ''' <summary>
    ''' Only requests power-up; the work happens in TimerComms_Tick. Nothing happens if the link is
    ''' offline or the sensor is already on.
    ''' </summary>
    Private Sub ButEncender_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButEncender.Click
        If fComms.OnLine = True Then
            If JunoIsOn = False Then Call JunoComBegin()
        End If
    End Sub
    ''' <summary>
    ''' Only requests power-down. The timer performs it after any pending calibration in the same
    ''' tick.
    ''' </summary>
    Private Sub ButApagar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButApagar.Click
        If fComms.OnLine = True Then
            If JunoIsOn = True Then Call JunoComStop()
        End If
    End Sub
    Private Sub ButtonChlZero_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonChlZero.Click
        If fComms.OnLine = True Then
            If JunoIsOn = True Then
                ' Answering No leaves TaskReq unchanged. Yes shows the wait cursor, which the
                ' timer keeps until no request is pending.
                If MsgBox(fLang.Translate("¿Desea realizar el ajuste de cero para el sensor de cloro?", -1), MsgBoxStyle.YesNo, CurrentDevice.ModelName) = MsgBoxResult.No Then Exit Sub
                Me.Cursor = Cursors.WaitCursor
                TaskReq = junoCalTask.ChlZero
            End If
        End If
    End Sub
    Private Sub ButtonCalDef_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCalDef.Click
        If fComms.OnLine = True Then
            If JunoIsOn = True Then
                If MsgBox(fLang.Translate("¿Desea cargar la calibración por defecto?", -1), MsgBoxStyle.YesNo, CurrentDevice.ModelName) = MsgBoxResult.No Then Exit Sub
                Me.Cursor = Cursors.WaitCursor
                TaskReq = junoCalTask.SetDefault
            End If
        End If
    End Sub
    Private Sub ButtonFastCal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFastCal.Click
        Dim MsgBuf As String
        If fComms.OnLine = True Then
            If JunoIsOn = True Then
                ' Val reads only a leading number and always treats '.' as the decimal point. So
                ' "7.2" gives 7.2, "7,2" gives 7 and empty text gives 0.
                CalValue = Val(CalVal.Text)
                ' The value is shown with '.' even where the current culture formats Single with a
                ' comma.
                MsgBuf = fLang.Translate("¿Desea ajustar el dato de cloro actual a [CHL] ppm?", -1).Replace("[CHL]", CalValue.ToString.Replace(",", "."))
                If MsgBox(MsgBuf, MsgBoxStyle.YesNo, CurrentDevice.ModelName) = MsgBoxResult.No Then Exit Sub
                Me.Cursor = Cursors.WaitCursor
                TaskReq = junoCalTask.SetChlVal
            End If
        End If
    End Sub
    Private Sub ButtonpHCal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonpHCal.Click
        Dim MsgBuf As String
        If fComms.OnLine = True Then
            If JunoIsOn = True Then
                CalValue = Val(CalVal.Text)
                MsgBuf = fLang.Translate("¿Desea ajustar el dato de pH actual a [pH]?", -1).Replace("[pH]", CalValue.ToString.Replace(",", "."))
                If MsgBox(MsgBuf, MsgBoxStyle.YesNo, CurrentDevice.ModelName) = MsgBoxResult.No Then Exit Sub
                Me.Cursor = Cursors.WaitCursor
                TaskReq = junoCalTask.SetpHVal
            End If
        End If
    End Sub

    ''' <summary>
    ''' Navigation is disabled here and re-enabled by JunoComStop, so the rest of the application
    ''' stays locked while the sensor is on.
    ''' </summary>
    Private Sub JunoComBegin()
        Me.Cursor = Cursors.WaitCursor
        fPrincipal.habilitar_deshabilitar_navegacion(False)
        SwitchOnReq = True
    End Sub
    Private Sub JunoComStop()
        Me.Cursor = Cursors.WaitCursor
        fPrincipal.habilitar_deshabilitar_navegacion(True)
        SwitchOffReq = True
    End Sub
    ''' <summary>
    ''' Returns the register value parsed from the reply, or NaN if the latch is already set or the
    ''' exchange fails. A failure also sets the latch, so the remaining reads in the tick return NaN
    ''' quickly.
    ''' </summary>
    Private Function JunoRead(ByVal SlaveID As Integer, ByVal RegAddr As Integer, ByVal Size As Integer, ByVal Endian As Integer, ByVal Signed As Integer) As Double

        Dim MsgTx As String
        Dim InFrame As String
        Dim ResultStr As String
        Dim ResultVal As Double

        ResultVal = Double.NaN

        'abortar
        If JunoComFail = True Then Return ResultVal

        ' For example, slave 125, register 30001, size 0, endian 1, sign 1 give
        ' "#672125030001011". The digit widths fix every field's position.
        MsgTx = "#672" & SlaveID.ToString("000") & RegAddr.ToString("000000") & Size.ToString("0") & Endian.ToString("0") & Signed.ToString("0")
        InFrame = "#9821"

        If fComms.TxSerEx(MsgTx, InFrame, 20000) = True Then
            ' Skips the first five characters, the length of the expected reply prefix. Val then
            ' parses whatever number follows.
            ResultStr = Mid(fComms.RxBuf, 6)
            ResultVal = Val(ResultStr)
        Else
            JunoComFail = True
        End If

        Return ResultVal

    End Function
    ''' <summary>
    ''' Returns whether fComms.TxSerEx reported success for the write frame. It returns False
    ''' without sending if the latch is set, and a failure sets the latch.
    ''' </summary>
    Private Function JunoWrite(ByVal SlaveID As Integer, ByVal RegAddr As Integer, ByVal Size As Integer, ByVal Endian As Integer, ByVal Value As Integer) As Boolean

        Dim MsgTx As String
        Dim InFrame As String
        Dim rtVal As Boolean = False

        'abortar
        If JunoComFail = True Then Return False

        ' For example, slave 125, register 43003, size 0, endian 1, value 150 give "#674125043003"
        ' followed by "01150". The value has no fixed width, so it ends the frame.
        MsgTx = "#674" & SlaveID.ToString("000") & RegAddr.ToString("000000") & Size.ToString("0") & Endian.ToString("0") & Value.ToString("0")
        InFrame = "#9841"
        rtVal = fComms.TxSerEx(MsgTx, InFrame, 20000)

        If rtVal = False Then JunoComFail = True
        Return rtVal

    End Function
    
    ''' <summary>
    ''' Zero-point calibration. It writes 0 to registers 41007 and 41008, waits 10 s, triggers
    ''' 43004, and then judges the result only by the Completed bit that JunoCalWait returns.
    ''' </summary>
    Private Function JunoCalChZero(ByVal SlaveID As Integer) As Boolean

        Dim ResultVal As Integer
        Dim rtVal As Boolean
        Dim CalId As Boolean = False
        Dim VwOff As Boolean = False
        Dim Trg As Boolean = False

        'Deshabilitar la captura de la medición:
        CalId = JunoWrite(SlaveID, 41007, mbSize.mbINT16, mbEndian.mbLITTLE, 0)
        'Vaciar el buffer de captura:
        VwOff = JunoWrite(SlaveID, 41008, mbSize.mbINT16, mbEndian.mbLITTLE, 0)
        'Si el proceso previo fue exitoso procedemos a ejecutar el ajuste de cero. Comando de calibración ZERO-C
        fComms.Delay(10000)
        ' The trigger is sent only when both preparatory writes succeeded. The status wait below
        ' runs either way, so the result comes from the status bits alone.
        If CalId = True And VwOff = True Then
            Trg = JunoWrite(SlaveID, 43004, mbSize.mbINT16, mbEndian.mbLITTLE, 1)
        End If

        'esperar a que termine el timer de calibración
        ResultVal = JunoCalWait(SlaveID)

        'Informar del resultado de la calibración del sensor
        rtVal = (ResultVal And CInt(junoCalMask.Completed)) <> 0

        Return rtVal

    End Function
    ''' <summary>
    ''' Unlike the other calibrations, no status is polled. Success means only that the trigger
    ''' write to 41501 was accepted, and the fixed 15 s delay follows whether or not it was sent.
    ''' </summary>
    Private Function JunoCalDefault(ByVal SlaveID As Integer) As Boolean

        Dim rtVal As Boolean
        Dim CalId As Boolean = False
        Dim VwOff As Boolean = False
        Dim Trg As Boolean = False

        'Deshabilitar la captura de la medición:
        CalId = JunoWrite(SlaveID, 41007, mbSize.mbINT16, mbEndian.mbLITTLE, 0)
        'Vaciar el buffer de captura:
        VwOff = JunoWrite(SlaveID, 41008, mbSize.mbINT16, mbEndian.mbLITTLE, 0)
        'Si el proceso previo fue exitoso procedemos a cargar la calibración por defecto
        fComms.Delay(10000)
        If CalId = True And VwOff = True Then
            Trg = JunoWrite(SlaveID, 41501, mbSize.mbINT16, mbEndian.mbLITTLE, 1)
        End If
        rtVal = Trg

        'esperar a que termine el timer de calibración
        fComms.Delay(15000)

        Return rtVal

    End Function
    ''' <summary>
    ''' Same preparation and status check as the zero calibration, but the target chlorine value is
    ''' written to 43003 as the trigger.
    ''' </summary>
    Private Function JunoCalClh(ByVal SlaveID As Integer, ByVal Chl As Single) As Boolean

        Dim ResultVal As Integer
        Dim rtVal As Boolean
        Dim CalId As Boolean = False
        Dim VwOff As Boolean = False
        Dim Trg As Boolean = False

        'Deshabilitar la captura de la medición:
        CalId = JunoWrite(SlaveID, 41007, mbSize.mbINT16, mbEndian.mbLITTLE, 0)
        'Vaciar el buffer de captura:
        VwOff = JunoWrite(SlaveID, 41008, mbSize.mbINT16, mbEndian.mbLITTLE, 0)
        'Si el proceso previo fue exitoso procedemos a ejecutar el ajuste de cloro
        fComms.Delay(10000)
        If CalId = True And VwOff = True Then
            ' The value is sent in hundredths, so 1.5 ppm becomes 150. The Single product is
            ' rounded when it is converted to the Integer parameter.
            Trg = JunoWrite(SlaveID, 43003, mbSize.mbINT16, mbEndian.mbLITTLE, Chl * 100)
        End If

        'esperar a que termine el timer de calibración
        ResultVal = JunoCalWait(SlaveID)

        'Informar del resultado de la calibración del sensor
        rtVal = (ResultVal And CInt(junoCalMask.Completed)) <> 0

        Return rtVal

    End Function
    ''' <summary>
    ''' Same sequence as the chlorine calibration, with the target written to 43001.
    ''' </summary>
    Private Function JunoCalpH(ByVal SlaveID As Integer, ByVal pH As Single) As Boolean

        Dim ResultVal As Integer
        Dim rtVal As Boolean
        Dim CalId As Boolean = False
        Dim VwOff As Boolean = False
        Dim Trg As Boolean = False

        'Deshabilitar la captura de la medición:
        CalId = JunoWrite(SlaveID, 41007, mbSize.mbINT16, mbEndian.mbLITTLE, 0)
        'Vaciar el buffer de captura:
        VwOff = JunoWrite(SlaveID, 41008, mbSize.mbINT16, mbEndian.mbLITTLE, 0)
        'Si el proceso previo fue exitoso procedemos a ejecutar el ajuste de pH
        fComms.Delay(10000)
        If CalId = True And VwOff = True Then
            ' For example, pH 7.2 is sent as 720.
            Trg = JunoWrite(SlaveID, 43001, mbSize.mbINT16, mbEndian.mbLITTLE, pH * 100)
        End If

        'esperar a que termine el timer de calibración
        ResultVal = JunoCalWait(SlaveID)

        'Informar del resultado de la calibración del sensor
        rtVal = (ResultVal And CInt(junoCalMask.Completed)) <> 0

        Return rtVal

    End Function
    ''' <summary>
    ''' Polls register 41007 for up to 30 s and returns the last status word read, or 0 if no read
    ''' succeeded. NaN reads are skipped, so once the latch is set the loop keeps running until the
    ''' watchdog ends.
    ''' </summary>
    Private Function JunoCalWait(ByVal SlaveID As Integer) As Integer

        Dim CalStatus As Double
        Dim CalState As Integer
        'iniciar contador
        Dim Watchdog As Stopwatch = Stopwatch.StartNew
        CalState = 0
        ' Exits early on Completed or CalError. It also exits as soon as InProcess is clear, so a
        ' status of 0 ends the wait immediately with a failed result.
        While Watchdog.ElapsedMilliseconds < 30000

            CalStatus = JunoRead(SlaveID, 41007, mbSize.mbINT16, mbEndian.mbLITTLE, mbSign.mbUNSIGNED)
            If Double.IsNaN(CalStatus) = False Then
                CalState = CalStatus
                If (CalState And CInt(junoCalMask.Completed)) <> 0 Then Exit While 'Bit 14 calibracion finalizada
                If (CalState And CInt(junoCalMask.CalError)) <> 0 Then Exit While 'Bit 13 calibracion fallida
                ' 32768 (InProcess only) keeps polling, 49152 stops at the Completed test, and
                ' 40960 stops at the CalError test.
                If (CalState And CInt(junoCalMask.InProcess)) = 0 Then Exit While 'Bit 15 calibracion en proceso. Salir si no esta en proceso
            End If

        End While

        Label1.TabIndex = Str(CalState)
        Return CalState

    End Function

    ''' <summary>
    ''' Does all device work for the form. Each tick shows the pending-request cursor and LED, then
    ''' either polls and serves requests while the sensor is on, or runs a requested switch-on.
    ''' </summary>
    Private Sub TimerComms_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerComms.Tick

        ' The timer stays disabled for the whole handler, because the serial calls and delays can
        ' take seconds. This keeps ticks from overlapping, and it is re-enabled at the end.
        TimerComms.Enabled = False

        If SwitchOnReq = True Or SwitchOffReq = True Or TaskReq <> junoCalTask.None Then
            Me.Cursor = Cursors.WaitCursor
        Else
            Me.Cursor = Cursors.Default
        End If

        'Actualizacion del led
        If JunoIsOn = True Then
            LedOn.BackColor = PatronLedEncendido.BackColor
        Else
            LedOn.BackColor = PatronLedApagado.BackColor
        End If

        If fComms.OnLine = True Then

            'Bifurcar segun el estado del sensor

            If JunoIsOn = True Then

                ' Every read and write in this branch, including a calibration that can last well
                ' over 30 s, runs while the communications lock is held.
                fComms.CommsSem.WaitOne() 'Semaphore: Esperar a que las comunicaciones estén libres
                '*** Comms ***
                ComStat.Text = fLang.Translate("Actualizando", -1) & "..."
                ' Clearing the latch here lets each tick try again after a failed one.
                JunoComFail = False

                'Read RT DATA
                PCircle.Percentage = 0
                ' Values are scaled from raw integers: a raw 1500 shows as "1.5". A failed read
                ' gives NaN, which is displayed as "NaN".
                DataChlorine.Text = CStr(JunoRead(125, 30001, mbSize.mbINT16, mbEndian.mbLITTLE, mbSign.mbUNSIGNED) * 0.001).Replace(",", ".")
                PCircle.Percentage = 12
                DatapH.Text = CStr(JunoRead(125, 30002, mbSize.mbINT16, mbEndian.mbLITTLE, mbSign.mbUNSIGNED) * 0.01).Replace(",", ".")
                PCircle.Percentage = 25
                DataConduct.Text = CStr(JunoRead(125, 30003, mbSize.mbINT16, mbEndian.mbLITTLE, mbSign.mbUNSIGNED)).Replace(",", ".")
                PCircle.Percentage = 37
                DataORP.Text = CStr(JunoRead(125, 30004, mbSize.mbINT16, mbEndian.mbLITTLE, mbSign.mbUNSIGNED)).Replace(",", ".")
                PCircle.Percentage = 50
                DataTemp.Text = CStr(JunoRead(125, 30005, mbSize.mbINT16, mbEndian.mbLITTLE, mbSign.mbUNSIGNED) * 0.1).Replace(",", ".")
                PCircle.Percentage = 62
                DataRPM.Text = CStr(JunoRead(125, 30006, mbSize.mbINT16, mbEndian.mbLITTLE, mbSign.mbUNSIGNED)).Replace(",", ".")
                PCircle.Percentage = 75
                ' An offset is removed from the raw value: a raw 3700 shows as 1200.
                DataAV.Text = CStr(JunoRead(125, 30008, mbSize.mbINT16, mbEndian.mbLITTLE, mbSign.mbUNSIGNED) - 2500).Replace(",", ".")
                PCircle.Percentage = 87
                ' The only 32-bit value, read big-endian and signed.
                DatanA.Text = CStr(JunoRead(125, 30019, mbSize.mbINT32, mbEndian.mbBIG, mbSign.mbSIGNED)).Replace(",", ".")
                PCircle.Percentage = 100
                ComStat.Text = ""

                ' At most one calibration runs per tick, after the readings. Resetting TaskReq
                ' before the call means a failed calibration is not retried.
                Select Case TaskReq

                    Case junoCalTask.ChlZero

                        TaskReq = junoCalTask.None
                        ComStat.Text = fLang.Translate("Escribiendo calibración", -1) & "..."
                        If JunoCalChZero(125) = True Then
                            ComStat.Text = fLang.Translate("Calibración con éxito", -1)
                        Else
                            ComStat.Text = fLang.Translate("Error", -1)
                            MsgBox(fLang.Translate("Error", -1), vbExclamation, CurrentDevice.ModelName)
                        End If

                    Case junoCalTask.SetDefault

                        TaskReq = junoCalTask.None
                        ComStat.Text = fLang.Translate("Escribiendo calibración", -1) & "..."
                        If JunoCalDefault(125) = True Then
                            ComStat.Text = fLang.Translate("Calibración con éxito", -1)
                        Else
                            ComStat.Text = fLang.Translate("Error", -1)
                            MsgBox(fLang.Translate("Error", -1), vbExclamation, CurrentDevice.ModelName)
                        End If

                    Case junoCalTask.SetChlVal

                        TaskReq = junoCalTask.None
                        ComStat.Text = fLang.Translate("Escribiendo calibración", -1) & "..."
                        If JunoCalClh(125, CalValue) = True Then
                            ComStat.Text = fLang.Translate("Calibración con éxito", -1)
                        Else
                            ComStat.Text = fLang.Translate("Error", -1)
                            MsgBox(fLang.Translate("Error", -1), vbExclamation, CurrentDevice.ModelName)
                        End If

                    Case junoCalTask.SetpHVal

                        TaskReq = junoCalTask.None
                        ComStat.Text = fLang.Translate("Escribiendo calibración", -1) & "..."
                        If JunoCalpH(125, CalValue) = True Then
                            ComStat.Text = fLang.Translate("Calibración con éxito", -1)
                        Else
                            ComStat.Text = fLang.Translate("Error", -1)
                            MsgBox(fLang.Translate("Error", -1), vbExclamation, CurrentDevice.ModelName)
                        End If

                    Case Else

                        TaskReq = junoCalTask.None

                End Select

                '***Apagar si se ha pedido***
                If SwitchOffReq = True Then

                    ' The switch-off commands run while the lock is still held. Their replies are
                    ' not checked, and JunoIsOn is cleared even if they fail.
                    SwitchOffReq = False
                    JunoIsOn = False
                    If CurrentDevice.BatteryPowered = True Then fComms.TxSerEx("#41VO0=0", "BE1", 0) 'Apagar 5Vout

                    fComms.TxSerEx("#675", "9851", 0) 'SERIAL_STOP
                    fComms.TxSerEx("#6700", "9801", 0) 'SIFT_READ
                    fComms.TxSerEx("#3A1", "C511", 0) 'Apagar Vout

                End If

                fComms.CommsSem.ReleaseMutex() 'Semaphore: Liberar comunicaciones 

            Else
                '*** Encender ***
                If SwitchOnReq = True Then

                    SwitchOnReq = False
                    JunoComFail = False

                    ' The lock is taken only when a switch-on is actually pending, and released
                    ' after the identity reads.
                    fComms.CommsSem.WaitOne() 'Semaphore: Esperar a que las comunicaciones estén libres
                    fComms.TxSerEx("#3A0", "C501", 0) 'Encender Vout

                    fComms.TxSerEx("#6701", "9801", 0) 'SIFT_READ

                    fComms.TxSerEx("#67101920001", "9811", 0) 'SIFT_WRITE

                    If CurrentDevice.BatteryPowered = True Then fComms.TxSerEx("#41VO0=25", "BE1", 0) 'Encender 5Vout
                    ' Waits 5 s after the power commands before reading the firmware, supply,
                    ' serial and date values.
                    fComms.Delay(5000)

                    DataFW.Text = CStr(JunoRead(125, 30012, mbSize.mbINT16, mbEndian.mbLITTLE, mbSign.mbUNSIGNED))
                    DataPSU.Text = CStr(JunoRead(125, 30013, mbSize.mbINT16, mbEndian.mbLITTLE, mbSign.mbUNSIGNED))
                    DataSN.Text = CStr(JunoRead(125, 30017, mbSize.mbINT16, mbEndian.mbLITTLE, mbSign.mbUNSIGNED))
                    DataDC.Text = CStr(JunoRead(125, 30018, mbSize.mbINT16, mbEndian.mbLITTLE, mbSign.mbUNSIGNED))

                    fComms.CommsSem.ReleaseMutex() 'Semaphore: Liberar comunicaciones 
                    ' Set only after the lock is released, so live polling begins at the next
                    ' tick.
                    JunoIsOn = True
                End If
            End If
        End If

        ' Re-enabled on every path, including when the link is offline, so the form keeps polling
        ' for requests.
        TimerComms.Enabled = True

    End Sub

End Class
End Namespace
