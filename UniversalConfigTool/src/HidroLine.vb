' A form that works with two sensors over the device's serial link. It switches the sensor session
' on and off, polls live chlorine, temperature and turbidity registers into labels, and runs
' chlorine and pH calibrations. Button handlers only confirm with the user and set request fields
' (SwitchOnReq, SwitchOffReq, TaskReq, CalValue). TimerComms_Tick is the only code that talks to
' the device, and it consumes those requests while holding fComms.CommsSem. Every register access
' goes through JunoRead or JunoWrite, which build text commands for fComms.TxSerEx and set
' JunoComFail on a failed exchange. Once JunoComFail is set, the rest of that tick's accesses are
' skipped.
Imports System.Threading.Thread
Imports System.Windows.Forms

Namespace UniversalConfigTool
Public Class HidroLine
    ''' <summary>
    ''' Values held in TaskReq. The tick resets TaskReq to None before running the matching
    ''' calibration, so each request runs at most once.
    ''' </summary>
    Public Enum junoCalTask
        None = 0
        ChlZero = 2
        SetChlDef = 3
        SetChlVal = 4
        SetpHVal = 5
    End Enum

    ''' <summary>
    ''' Bit flags tested against the status word read from register 41007 in JunoCalWait. For
    ''' example, status 0xC000 has both InProcess and Completed set, and counts as completed because
    ''' Completed is checked first.
    ''' </summary>
    Public Enum junoCalMask
        InProcess = 32768   '0x8000
        Completed = 16384   '0x4000
        CalError = 8192     '0x2000
    End Enum

    ''' <summary>
    ''' Each member's numeric value is written as a single digit into the read and write commands,
    ''' so mbFLOAT adds the character "2".
    ''' </summary>
    Public Enum mbSize
        mbINT16 = 0
        mbINT32 = 1
        mbFLOAT = 2
        mbDOUBLE = 3
    End Enum

    Public Enum mbEndian
        mbBIG = 0
        mbLITTLE = 1
    End Enum

    ''' <summary>
    ''' Like mbSize, the value becomes one digit of the read command: 1 for unsigned, 0 for signed.
    ''' </summary>
    Public Enum mbSign
        mbUNSIGNED = 1
        mbSIGNED = 0
    End Enum

    Private Active As Boolean = False
    Private OwnComs As Boolean = False
    ''' <summary>
    ''' Set by JunoComBegin and JunoComStop. The tick clears each flag once it has acted on it.
    ''' </summary>
    Private SwitchOnReq As Boolean = False
    Private SwitchOffReq As Boolean = False
    Private TaskReq As junoCalTask = junoCalTask.None
    ''' <summary>
    ''' Parsed from CalVal when a calibration is confirmed, then read by the tick when it runs the
    ''' queued task.
    ''' </summary>
    Private CalValue As Single
    ''' <summary>
    ''' Set only after the switch-on sequence finishes. It decides whether a tick polls the sensors
    ''' or only checks for a switch-on request.
    ''' </summary>
    Private JunoIsOn As Boolean = False
    ''' <summary>
    ''' While true, JunoRead returns NaN and JunoWrite returns False without sending anything. It is
    ''' cleared at the start of each poll and at switch-on.
    ''' </summary>
    Private JunoComFail As Boolean = False
    ''' <summary>
    ''' Slave IDs passed to JunoRead and JunoWrite: ChlSlvAdd for chlorine values and calibration,
    ''' TurSlvAdd for the turbidity readings.
    ''' </summary>
    Private Const ChlSlvAdd As Integer = 11
    Private Const TurSlvAdd As Integer = 3
    ''' <summary>
    ''' Sets captions through fLang.Translate. It runs on every activation, so captions follow the
    ''' current language.
    ''' </summary>
    Sub LoadText()
        FrameRT.Text = fLang.Translate("Datos instantáneos", -1)
        FrameCal.Text = fLang.Translate("Calibración", -1)
        LabelChlorine.Text = fLang.Translate("Cloro", -1)
        LabelTemp.Text = fLang.Translate("Temperatura", -1)
        LabelCalVal.Text = fLang.Translate("Valor de calibración", -1)
        ButtonCalChl.Text = fLang.Translate("Cal. Cloro", -1)
        ButtonCalTurbi.Text = fLang.Translate("Cal. Turbidez", -1)
        ButtonRstChl.Text = fLang.Translate("Reset Cloro", -1)
        ButtonRstTurbi.Text = fLang.Translate("Reset Turbi.", -1)
    End Sub

    Private Sub JunoMP_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        Active = True
        LoadText()
    End Sub

    Private Sub JunoMP_Deactivated(sender As Object, e As EventArgs) Handles Me.Deactivate
        Active = False
    End Sub

    Private Sub ButEncender_Click(sender As Object, e As EventArgs) Handles ButEncender.Click
        ' Only raises a request. The switch-on commands are sent by the next tick.
        If fComms.OnLine And Not JunoIsOn Then
            JunoComBegin()
        End If
    End Sub

    Private Sub ButApagar_Click(sender As Object, e As EventArgs) Handles ButApagar.Click
        If fComms.OnLine And JunoIsOn Then
            JunoComStop()
        End If
    End Sub

    Private Sub ButtonRstChl_Click(sender As Object, e As EventArgs) Handles ButtonRstChl.Click
        Dim Q As String

        If fComms.OnLine And JunoIsOn Then
            Q = fLang.Translate("¿Desea cargar la calibración por defecto en el sensor de cloro?", -1)
            If MsgBox(Q, MsgBoxStyle.YesNo, CurrentDevice.ModelName) = MsgBoxResult.No Then
                Exit Sub
            End If

            ' The wait cursor stays until a tick finds no switch or task request pending.
            Cursor = Cursors.WaitCursor
            TaskReq = junoCalTask.SetChlDef
        End If
    End Sub

    Private Sub ButtonRstTurbi_Click(sender As Object, e As EventArgs) Handles ButtonRstTurbi.Click
        Dim Q As String

        If fComms.OnLine And JunoIsOn Then
            Q = fLang.Translate("¿Desea cargar la calibración por defecto?", -1)
            If MsgBox(Q, MsgBoxStyle.YesNo, CurrentDevice.ModelName) = MsgBoxResult.No Then
                Exit Sub
            End If

            Cursor = Cursors.WaitCursor
        End If
    End Sub

    Private Sub ButtonCalChl_Click(sender As Object, e As EventArgs) Handles ButtonCalChl.Click
        Dim Q As String

        If fComms.OnLine And JunoIsOn Then
            ' Val reads a leading number with '.' as the decimal separator whatever the culture,
            ' so "1,5" gives 1 and non-numeric text gives 0.
            CalValue = Val(CalVal.Text)
            Q = fLang.Translate("¿Desea ajustar el dato de cloro actual a [CHL] ppm?", -1)
            ' ToString uses the current culture, so 1.5 may come out as "1,5". Replacing the comma
            ' shows "1.5", matching how Val read the input.
            Q = Q.Replace("[CHL]", CalValue.ToString.Replace(",", "."))
            If MsgBox(Q, MsgBoxStyle.YesNo, CurrentDevice.ModelName) = MsgBoxResult.No Then
                Exit Sub
            End If

            Cursor = Cursors.WaitCursor
            TaskReq = junoCalTask.SetChlVal
        End If
    End Sub

    Private Sub ButtonCalTurbi_Click(sender As Object, e As EventArgs) Handles ButtonCalTurbi.Click
        Dim Q As String

        If fComms.OnLine And JunoIsOn Then
            CalValue = Val(CalVal.Text)
            Q = fLang.Translate("¿Desea ajustar el dato de pH actual a [pH]?", -1)
            Q = Q.Replace("[pH]", CalValue.ToString.Replace(",", "."))
            If MsgBox(Q, MsgBoxStyle.YesNo, CurrentDevice.ModelName) = MsgBoxResult.No Then
                Exit Sub
            End If

            Cursor = Cursors.WaitCursor
            ' Queues the pH calibration. The tick sends CalValue times 100 through JunoCalpH.
            TaskReq = junoCalTask.SetpHVal
        End If
    End Sub
    Private Sub JunoComBegin()
        Cursor = Cursors.WaitCursor
        ' Navigation in fPrincipal is disabled while the sensor session is being started and
        ' re-enabled by JunoComStop. Both methods only set a flag for the tick.
        fPrincipal.habilitar_deshabilitar_navegacion(False)
        SwitchOnReq = True
    End Sub

    Private Sub JunoComStop()
        Cursor = Cursors.WaitCursor
        fPrincipal.habilitar_deshabilitar_navegacion(True)
        SwitchOffReq = True
    End Sub

    ''' <summary>
    ''' Returns NaN without any traffic if a previous exchange failed. Otherwise it sends a read
    ''' command and waits up to 20000 for the expected reply. On failure it sets JunoComFail, so the
    ''' remaining reads in the same poll return NaN at once.
    ''' </summary>
    Private Function JunoRead(ByVal SlaveID As Integer, ByVal RegAddr As Integer, ByVal Size As Integer, ByVal Endian As Integer, ByVal Signed As Integer) As Double
        Dim BufTx As String
        Dim BufRx As String

        JunoRead = Double.NaN
        If JunoComFail Then
            Exit Function
        End If

        ' For slave 11, register 40001, mbFLOAT, mbLITTLE and mbUNSIGNED, the command is "#672" &
        ' "011" & "040001" & "2" & "1" & "1" = "#672011040001211".
        BufTx = ("#672" & SlaveID.ToString("000") & RegAddr.ToString("000000") & Size.ToString("0") & Endian.ToString("0") & Signed.ToString("0"))
        BufRx = "#9821"
        If fComms.TxSerEx(BufTx, BufRx, 20000) Then
            ' Skips the first five characters, the length of the expected reply prefix, and parses
            ' the rest with Val.
            JunoRead = Val(Mid(fComms.RxBuf, 6))
        Else
            JunoComFail = True
        End If
    End Function

    ''' <summary>
    ''' Builds a write command like JunoRead's, with the value instead of the sign digit, and
    ''' returns TxSerEx's result. A failure sets JunoComFail, which suppresses later accesses.
    ''' </summary>
    Private Function JunoWrite(ByVal SlaveID As Integer, ByVal RegAddr As Integer, ByVal Size As Integer, ByVal Endian As Integer, ByVal Value As Double) As Boolean
        Dim BufTx As String
        Dim BufRx As String

        JunoWrite = False
        If JunoComFail Then
            Exit Function
        End If

        ' The value is formatted with the invariant culture and up to four decimals: 1.23456 is
        ' sent as "1.2346" and 100 as "100".
        BufTx = ("#674" & SlaveID.ToString("000") & RegAddr.ToString("000000") & Size.ToString("0") & Endian.ToString("0") & Value.ToString("0.####", System.Globalization.CultureInfo.InvariantCulture))
        BufRx = "#9841"
        JunoWrite = fComms.TxSerEx(BufTx, BufRx, 20000)
        If Not JunoWrite Then
            JunoComFail = True
        End If
    End Function

    ''' <summary>
    ''' Clears registers 41007 and 41008, waits 10 s, writes 1 to register 43004 on slave SlaveID,
    ''' then polls the status with JunoCalWait. Returns True only if the final status has the
    ''' Completed bit set.
    ''' </summary>
    Private Function JunoCalChZero(ByVal SlaveID As Integer) As Boolean
        Dim Res As Integer
        Dim Msk As Boolean = False
        Dim Mk1 As Boolean = False
        Dim Mk2 As Boolean = False

        Msk = JunoWrite(SlaveID, 41007, mbSize.mbINT16, mbEndian.mbLITTLE, 0)
        Mk1 = JunoWrite(SlaveID, 41008, mbSize.mbINT16, mbEndian.mbLITTLE, 0)
        fComms.Delay(10000)

        ' Comparison binds tighter than And, so this is Msk And Mk1. The start value is written
        ' only if both clears succeeded, but the status is polled either way.
        If Msk And Mk1 = True Then
            Mk2 = JunoWrite(SlaveID, 43004, mbSize.mbINT16, mbEndian.mbLITTLE, 1)
        End If

        Res = JunoCalWait(SlaveID)
        ' Res And Completed gives 16384 or 0, and the conversion to Boolean turns any nonzero
        ' value into True.
        JunoCalChZero = (Res And junoCalMask.Completed)
    End Function

    ''' <summary>
    ''' Writes zero 0, span 100 and a time stamp to the calibration registers. It succeeds only if
    ''' the zero and span read back as exactly 0 and 100.
    ''' </summary>
    Private Function JunoSetChlDefault(ByVal SlaveID As Integer) As Boolean
        Dim Idt As UInt32
        Dim Res As Single

        Dim Ndt As String = DateTime.Now().ToString("yyMMddHHmm")
        ' The ten digits of "yyMMddHHmm" are converted implicitly to UInt32, written as INT32 to
        ' register 40523, and shown back through DataCalDate.
        Idt = Ndt

        JunoWrite(SlaveID, 40519, mbSize.mbFLOAT, mbEndian.mbLITTLE, 0)
        JunoWrite(SlaveID, 40521, mbSize.mbFLOAT, mbEndian.mbLITTLE, 100)
        JunoWrite(SlaveID, 40523, mbSize.mbINT32, mbEndian.mbLITTLE, Idt)

        Res = JunoRead(SlaveID, 40519, mbSize.mbFLOAT, mbEndian.mbLITTLE, mbSign.mbUNSIGNED)
        Dim Span As Single = JunoRead(SlaveID, 40521, mbSize.mbFLOAT, mbEndian.mbLITTLE, mbSign.mbUNSIGNED)

        ' A failed read yields NaN, which is never equal to anything, so any communication error
        ' makes the result False.
        JunoSetChlDefault = ((Res = 0.0) And (Span = 100.0))
    End Function

    ''' <summary>
    ''' Sets the span so that the current raw reading from register 40003 maps to the reference
    ''' value Chl. The zero is written as 0 and a time stamp is stored with it.
    ''' </summary>
    Private Function JunoCalClh(ByVal SlaveID As Integer, ByVal Chl As Single) As Boolean
        Dim Idt As UInt32
        Dim Res As Single

        Dim Chc As Single = JunoRead(SlaveID, 40003, mbSize.mbFLOAT, mbEndian.mbLITTLE, mbSign.mbUNSIGNED)
        ' For example, a raw reading of 2.5 with Chl = 1.25 gives Spn = 2.
        Dim Spn As Single = Chc / Chl
        ' With Chl = 0, the function leaves before any write and returns its default, False.
        If Chl = 0 Then
            Exit Function
        End If

        Dim Ndt As String = DateTime.Now().ToString("yyMMddHHmm")
        Idt = Ndt

        JunoWrite(SlaveID, 40519, mbSize.mbFLOAT, mbEndian.mbLITTLE, 0)
        JunoWrite(SlaveID, 40521, mbSize.mbFLOAT, mbEndian.mbLITTLE, Spn)
        JunoWrite(SlaveID, 40523, mbSize.mbINT32, mbEndian.mbLITTLE, Idt)
        Res = JunoRead(SlaveID, 40519, mbSize.mbFLOAT, mbEndian.mbLITTLE, mbSign.mbUNSIGNED)
        Dim Span As Single = JunoRead(SlaveID, 40521, mbSize.mbFLOAT, mbEndian.mbLITTLE, mbSign.mbUNSIGNED)

        ' Success only if the read-back zero is 0 and the read-back span equals the computed Spn
        ' as sent with up to four decimals.
        JunoCalClh = ((Res = 0.0) And (Span = CSng(Val(CDbl(Spn).ToString("0.####", System.Globalization.CultureInfo.InvariantCulture)))))
    End Function

    ''' <summary>
    ''' Same sequence as JunoCalChZero, but the start write goes to register 43001 and carries the
    ''' pH value.
    ''' </summary>
    Private Function JunoCalpH(ByVal SlaveID As Integer, ByVal pH As Single) As Boolean
        Dim Res As Integer
        Dim Msk As Boolean = False
        Dim Mk1 As Boolean = False
        Dim Mk2 As Boolean = False

        Msk = JunoWrite(SlaveID, 41007, mbSize.mbINT16, mbEndian.mbLITTLE, 0)
        Mk1 = JunoWrite(SlaveID, 41008, mbSize.mbINT16, mbEndian.mbLITTLE, 0)
        fComms.Delay(10000)

        If Msk And Mk1 = True Then
            ' The pH is sent in hundredths, so 6.5 is written as 650.
            Mk2 = JunoWrite(SlaveID, 43001, mbSize.mbINT16, mbEndian.mbLITTLE, pH * 100)
        End If

        Res = JunoCalWait(SlaveID)
        JunoCalpH = (Res And junoCalMask.Completed)
    End Function

    ''' <summary>
    ''' Polls status register 41007 for up to 30000 ms with no pause between reads apart from each
    ''' exchange's own wait. Returns the last status that was read successfully, or 0 if none was.
    ''' </summary>
    Private Function JunoCalWait(ByVal SlaveID As Integer) As Integer
        Dim CalStatus As Double
        Dim CalInt As Integer

        Dim SW As Stopwatch

        SW = Stopwatch.StartNew
        CalInt = 0
        While SW.ElapsedMilliseconds < 30000
            CalStatus = JunoRead(SlaveID, 41007, mbSize.mbINT16, mbEndian.mbLITTLE, mbSign.mbUNSIGNED)
            ' NaN results are skipped. Once JunoComFail is set, every read is NaN, so the loop
            ' runs until the time limit.
            If Not Double.IsNaN(CalStatus) Then
                CalInt = CalStatus
                If (CalInt And junoCalMask.Completed) <> 0 Then
                    Exit While
                End If

                If (CalInt And junoCalMask.CalError) <> 0 Then
                    Exit While
                End If

                ' Neither Completed nor CalError is set and InProcess is clear, so no calibration
                ' is running and waiting longer would not change the result.
                If (CalInt And junoCalMask.InProcess) = 0 Then
                    Exit While
                End If
            End If
        End While

        JunoCalWait = CalInt
    End Function

    ''' <summary>
    ''' Each tick updates the cursor and the on/off LED. If the sensors are on, it polls all
    ''' readings, runs any queued calibration and then any switch-off request. Otherwise it handles
    ''' a pending switch-on request. Every device exchange happens here, while holding
    ''' fComms.CommsSem.
    ''' </summary>
    Private Sub TimerComms_Tick(sender As Object, e As EventArgs) Handles TimerComms.Tick
        Dim Step_ As Integer
        Dim BufTx As String

        ' The timer stays disabled for the whole tick, which can block for many seconds, so no
        ' further tick fires until this one has finished.
        TimerComms.Enabled = False
        If (SwitchOnReq Or SwitchOffReq Or TaskReq <> junoCalTask.None) Then
            Cursor = Cursors.WaitCursor
        Else
            Cursor = Cursors.Default
        End If

        If JunoIsOn Then
            LedOn.BackColor = PatronLedEncendido.BackColor
        Else
            LedOn.BackColor = PatronLedApagado.BackColor
        End If

        If fComms.OnLine Then
            If JunoIsOn Then
                ' Thirteen increments of 7 bring the progress to 91. It is then set to 100 after
                ' the last read.
                Step_ = 7
                ' Held for the poll, the calibration task and the switch-off, and released only
                ' after all three, so no other code can use the channel in between.
                fComms.CommsSem.WaitOne()

                ComStat.Text = fLang.Translate("Actualizando", -1) & "..."
                JunoComFail = False

                PCircle.Percentage = 0
                DataChlorine.Text = JunoRead(ChlSlvAdd, 40001, mbSize.mbFLOAT, mbEndian.mbLITTLE, mbSign.mbUNSIGNED).ToString("F2").Replace(",", ".")
                PCircle.Percentage += Step_

                DatanA.Text = JunoRead(ChlSlvAdd, 40003, mbSize.mbFLOAT, mbEndian.mbLITTLE, mbSign.mbUNSIGNED).ToString("F2").Replace(",", ".")
                PCircle.Percentage += Step_

                DataChlZero.Text = JunoRead(ChlSlvAdd, 40519, mbSize.mbFLOAT, mbEndian.mbLITTLE, mbSign.mbUNSIGNED).ToString("F2").Replace(",", ".")
                PCircle.Percentage += Step_

                DataSpan.Text = JunoRead(ChlSlvAdd, 40521, mbSize.mbFLOAT, mbEndian.mbLITTLE, mbSign.mbUNSIGNED).ToString("F2").Replace(",", ".")
                PCircle.Percentage += Step_

                ' The calibration time stamp is shown as a plain integer, matching the digits
                ' written by the calibration functions.
                DataCalDate.Text = JunoRead(ChlSlvAdd, 40523, mbSize.mbINT32, mbEndian.mbLITTLE, mbSign.mbUNSIGNED).ToString("F0")
                PCircle.Percentage += Step_

                DataTemp.Text = JunoRead(ChlSlvAdd, 40005, mbSize.mbFLOAT, mbEndian.mbLITTLE, mbSign.mbUNSIGNED).ToString("F1").Replace(",", ".")
                PCircle.Percentage += Step_

                ' The turbidity register is scaled by 0.02, so a raw 150 shows as "3.00".
                DataTurbi.Text = (JunoRead(TurSlvAdd, 40001, mbSize.mbINT16, mbEndian.mbLITTLE, mbSign.mbUNSIGNED) * 0.02).ToString("F2").Replace(",", ".")
                PCircle.Percentage += Step_

                ' A raw 215 shows as "21.5".
                DataTurbiTemp.Text = (JunoRead(TurSlvAdd, 40004, mbSize.mbINT16, mbEndian.mbLITTLE, mbSign.mbUNSIGNED) * 0.1).ToString("F1").Replace(",", ".")
                PCircle.Percentage += Step_

                ' Scaled by 0.1 and then shown with no decimals, so a raw 1234 shows as "123".
                DataCheckSignal.Text = (JunoRead(TurSlvAdd, 40003, mbSize.mbINT16, mbEndian.mbLITTLE, mbSign.mbUNSIGNED) * 0.1).ToString("F0").Replace(",", ".")
                PCircle.Percentage += Step_

                DataCheckFouling.Text = (JunoRead(TurSlvAdd, 40005, mbSize.mbINT16, mbEndian.mbLITTLE, mbSign.mbUNSIGNED) * 1.0).ToString("F0").Replace(",", ".")
                PCircle.Percentage += Step_

                DataCheckDry.Text = (JunoRead(TurSlvAdd, 40006, mbSize.mbINT16, mbEndian.mbLITTLE, mbSign.mbUNSIGNED) * 1.0).ToString("F0").Replace(",", ".")
                PCircle.Percentage += Step_

                DataCheckError.Text = (JunoRead(TurSlvAdd, 40007, mbSize.mbINT16, mbEndian.mbLITTLE, mbSign.mbUNSIGNED) * 1.0).ToString("F0").Replace(",", ".")
                PCircle.Percentage += Step_

                DataELV.Text = (JunoRead(TurSlvAdd, 40008, mbSize.mbINT16, mbEndian.mbLITTLE, mbSign.mbUNSIGNED) * 0.1).ToString("F0").Replace(",", ".")
                PCircle.Percentage += Step_

                DataELE.Text = (JunoRead(TurSlvAdd, 40009, mbSize.mbINT16, mbEndian.mbLITTLE, mbSign.mbUNSIGNED) * 1.0).ToString("F0").Replace(",", ".")
                PCircle.Percentage = 100

                ComStat.Text = ""

                ' Runs after the poll, so the labels show the values from before the calibration
                ' until the next tick.
                Select Case TaskReq
                    Case junoCalTask.ChlZero
                        TaskReq = junoCalTask.None
                        ComStat.Text = fLang.Translate("Escribiendo calibración", -1) & "..."

                        ' This task and the pH task address slave ID 125 rather than ChlSlvAdd.
                        If JunoCalChZero(125) Then
                            ComStat.Text = fLang.Translate("Calibración con éxito", -1)
                        Else
                            ComStat.Text = fLang.Translate("Error", -1)
                            MsgBox(fLang.Translate("Error", -1), MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, CurrentDevice.ModelName)
                        End If

                    Case junoCalTask.SetChlDef
                        TaskReq = junoCalTask.None
                        ComStat.Text = fLang.Translate("Escribiendo calibración", -1) & "..."

                        If JunoSetChlDefault(ChlSlvAdd) Then
                            ComStat.Text = fLang.Translate("Calibración con éxito", -1)
                        Else
                            ComStat.Text = fLang.Translate("Error", -1)
                            MsgBox(fLang.Translate("Error", -1), MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, CurrentDevice.ModelName)
                        End If

                    Case junoCalTask.SetChlVal
                        TaskReq = junoCalTask.None
                        ComStat.Text = fLang.Translate("Escribiendo calibración", -1) & "..."

                        If JunoCalClh(ChlSlvAdd, CalValue) Then
                            ComStat.Text = fLang.Translate("Calibración con éxito", -1)
                        Else
                            ComStat.Text = fLang.Translate("Error", -1)
                            MsgBox(fLang.Translate("Error", -1), MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, CurrentDevice.ModelName)
                        End If

                    Case junoCalTask.SetpHVal
                        TaskReq = junoCalTask.None
                        ComStat.Text = fLang.Translate("Escribiendo calibración", -1) & "..."

                        If JunoCalpH(125, CalValue) Then
                            ComStat.Text = fLang.Translate("Calibración con éxito", -1)
                        Else
                            ComStat.Text = fLang.Translate("Error", -1)
                            MsgBox(fLang.Translate("Error", -1), MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, CurrentDevice.ModelName)
                        End If

                    Case Else
                        TaskReq = junoCalTask.None
                End Select

                ' The switch-off happens after one last poll. JunoIsOn is cleared first, so later
                ' ticks stop polling. The replies to these commands are not checked.
                If SwitchOffReq Then
                    SwitchOffReq = False
                    JunoIsOn = False

                    ' Battery-powered devices get an extra command both here and at switch-on.
                    If CurrentDevice.BatteryPowered Then
                        BufTx = "#41VO0=0"
                        fComms.TxSerEx(BufTx, "BE1", 0)
                    End If

                    BufTx = "#675"
                    fComms.TxSerEx(BufTx, "9851", 0)
                    BufTx = "#6700"
                    fComms.TxSerEx(BufTx, "9801", 0)

                    BufTx = "#3A1"
                    fComms.TxSerEx(BufTx, "C511", 0)
                End If
                fComms.CommsSem.ReleaseMutex()
            Else
                ' While the sensors are off, the channel is taken only when a switch-on has been
                ' requested.
                If SwitchOnReq Then
                    SwitchOnReq = False
                    JunoComFail = False
                    fComms.CommsSem.WaitOne()

                    BufTx = "#3A0"
                    fComms.TxSerEx(BufTx, "C501", 0)

                    BufTx = "#6701"
                    fComms.TxSerEx(BufTx, "9801", 0)

                    BufTx = "#67101920001"
                    fComms.TxSerEx(BufTx, "9811", 0)

                    If CurrentDevice.BatteryPowered Then
                        BufTx = "#41VO0=25"
                        fComms.TxSerEx(BufTx, "BE1", 0)
                    End If

                    ' A 5000 ms pause comes before the first register reads of the session.
                    fComms.Delay(5000)
                    ' The version registers are read in thousandths, so a raw 1203 shows as
                    ' "1.203".
                    DataHwVer.Text = CStr(JunoRead(ChlSlvAdd, 40777, mbSize.mbINT16, mbEndian.mbLITTLE, mbSign.mbUNSIGNED) / 1000.0).Replace(",", ".")
                    DataFW.Text = CStr(JunoRead(ChlSlvAdd, 40778, mbSize.mbINT16, mbEndian.mbLITTLE, mbSign.mbUNSIGNED) / 1000.0).Replace(",", ".")

                    fComms.CommsSem.ReleaseMutex()
                    ' Set after the channel is released, so the next tick starts polling.
                    JunoIsOn = True
                End If
            End If
        End If

        ' Re-enabling the timer at the end schedules the next tick only after this one has
        ' finished.
        TimerComms.Enabled = True
    End Sub
End Class
End Namespace
