' A real-time monitor form repeatedly polls the connected device and mirrors its analog,
' auxiliary, digital, flag, math-channel, math-register and clock values onto labels and LED
' panels. Activation marks the form as focused and starts Timer1, and deactivation clears the flag
' and stops it. Each tick disables the timer, reads fresh data through fComms, updates the
' controls, and re-arms the timer only while the form is focused and online. A pending output
' write held in WrOut and OutLatch is sent during a tick, and the Names flag makes the analog
' names and units load only once.
Namespace UniversalConfigTool
Public Class T_Real_Telrolio
    ''' <summary>
    ''' Set on the first online tick, so analog names and units are copied only once for the life of
    ''' this form instance.
    ''' </summary>
    Dim Names As Boolean
	''' <summary>
	''' When true, the next online tick clears it and sends OutLatch through fComms.SetOutput, so
	''' each request produces exactly one write.
	''' </summary>
	Dim WrOut As Boolean
    Dim OutLatch As Short
    ''' <summary>
    ''' Set on activation and cleared on deactivation. The tick polls and re-arms the timer only
    ''' while it is true.
    ''' </summary>
    Dim FocusOnMe As Boolean
    ''' <summary>
    ''' Captions go through fLang.Translate, but the unit labels are fixed strings that are never
    ''' translated. This runs on activation and on every tick, so a language change appears within
    ''' one tick.
    ''' </summary>
    Sub LoadText()
        Titulo.Text = fLang.Translate("Tiempo real", -1)

        'Labels group
        Frame1.Text = fLang.Translate("Entradas analógicas", -1)
        Frame2.Text = fLang.Translate("Entradas/ Salidas digitales", -1)
        Frame4.Text = fLang.Translate("Flags", -1)

        _Label_AUX_Name_0.Text = fLang.Translate("Canal 0 (15VCC):", -1)
        _Label_AUX_Unit_0.Text = "V"
        _Label_AUX_Name_1.Text = fLang.Translate("Canal 1 (150mVCC):", -1)
        _Label_AUX_Unit_1.Text = "mV"
        _Label_AUX_Name_2.Text = fLang.Translate("Canal 2 (100VCA):", -1)
        _Label_AUX_Unit_2.Text = "V"
        _Label_AUX_Name_3.Text = fLang.Translate("Canal 3 (100VCC):", -1)
        _Label_AUX_Unit_3.Text = "V"

    End Sub

    ''' <summary>
    ''' The flag is set before the timer is enabled, so the first tick's focus check already passes.
    ''' </summary>
    Private Sub T_Real_Telrolio_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        FocusOnMe = True
        LoadText()
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Stops polling while another window has focus. Activated restarts it.
    ''' </summary>
    Private Sub T_Real_Telrolio_Deactivate(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        FocusOnMe = False
        Timer1.Enabled = False
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Disarming first keeps a slow comms read from overlapping the next tick. If the form is
        ' unfocused or offline, the timer stays off until the next Activated event.
        Timer1.Enabled = False

        LoadText()
        If FocusOnMe And fComms.OnLine Then

            ' Both reads run before any control is touched, so every value shown below comes from
            ' after this tick's reads.
            fComms.ReadRealTime()
            fComms.ReadDeviceRTC()
            ' The output write is sent after the reads, and at most once per request because the
            ' flag is cleared first.
            If WrOut Then
                WrOut = False
                fComms.SetOutput(OutLatch)
            End If

            'Nombres y unidades analógicas una vez que conexión
            If Not Names Then
                Names = True
                ' Or evaluates both comparisons. Text is reassigned only on a mismatch to avoid
                ' needless redraws.
                If _Label_AN_Name_0.Text <> RealTime.AnalogName(0) Or _Label_AN_Unit_0.Text <> RealTime.AnalogUnit(0) Then
                    _Label_AN_Name_0.Text = RealTime.AnalogName(0)
                    _Label_AN_Unit_0.Text = RealTime.AnalogUnit(0)
                End If
                If _Label_AN_Name_1.Text <> RealTime.AnalogName(1) Or _Label_AN_Unit_1.Text <> RealTime.AnalogUnit(1) Then
                    _Label_AN_Name_1.Text = RealTime.AnalogName(1)
                    _Label_AN_Unit_1.Text = RealTime.AnalogUnit(1)
                End If
                If _Label_AN_Name_2.Text <> RealTime.AnalogName(2) Or _Label_AN_Unit_2.Text <> RealTime.AnalogUnit(2) Then
                    _Label_AN_Name_2.Text = RealTime.AnalogName(2)
                    _Label_AN_Unit_2.Text = RealTime.AnalogUnit(2)
                End If
                If _Label_AN_Name_3.Text <> RealTime.AnalogName(3) Or _Label_AN_Unit_3.Text <> RealTime.AnalogUnit(3) Then
                    _Label_AN_Name_3.Text = RealTime.AnalogName(3)
                    _Label_AN_Unit_3.Text = RealTime.AnalogUnit(3)
                End If
            End If

            'Valores analógicos
            If _Digit_AN_0.Text <> CStr(RealTime.AnalogIn(0)).Replace(",", ".") Then _Digit_AN_0.Text = CStr(RealTime.AnalogIn(0)).Replace(",", ".")
            If _Digit_AN_1.Text <> CStr(RealTime.AnalogIn(1)).Replace(",", ".") Then _Digit_AN_1.Text = CStr(RealTime.AnalogIn(1)).Replace(",", ".")
            If _Digit_AN_2.Text <> CStr(RealTime.AnalogIn(2)).Replace(",", ".") Then _Digit_AN_2.Text = CStr(RealTime.AnalogIn(2)).Replace(",", ".")
            If _Digit_AN_3.Text <> CStr(RealTime.AnalogIn(3)).Replace(",", ".") Then _Digit_AN_3.Text = CStr(RealTime.AnalogIn(3)).Replace(",", ".")

            'Valores analógicos auxiliares
            If _Digit_AUX_0.Text <> CStr(RealTime.AuxIn(0)).Replace(",", ".") Then _Digit_AUX_0.Text = CStr(RealTime.AuxIn(0)).Replace(",", ".")
            If _Digit_AUX_1.Text <> CStr(RealTime.AuxIn(1)).Replace(",", ".") Then _Digit_AUX_1.Text = CStr(RealTime.AuxIn(1)).Replace(",", ".")
            If _Digit_AUX_2.Text <> CStr(RealTime.AuxIn(2)).Replace(",", ".") Then _Digit_AUX_2.Text = CStr(RealTime.AuxIn(2)).Replace(",", ".")
            If _Digit_AUX_3.Text <> CStr(RealTime.AuxIn(3)).Replace(",", ".") Then _Digit_AUX_3.Text = CStr(RealTime.AuxIn(3)).Replace(",", ".")

            ' Each LED tests one bit of DigitalIn, and a nonzero And result counts as True. For
            ' example, DigitalIn = 5 (binary 101) lights D_0 and D_2 and turns D_1 and D_3 to D_7
            ' off.
            _Led_D_0.BackColor = If(RealTime.DigitalIn And 1, PatronLedEncendido.BackColor, PatronLedApagado.BackColor)
            _Led_D_1.BackColor = If(RealTime.DigitalIn And 2, PatronLedEncendido.BackColor, PatronLedApagado.BackColor)
            _Led_D_2.BackColor = If(RealTime.DigitalIn And 4, PatronLedEncendido.BackColor, PatronLedApagado.BackColor)
            _Led_D_3.BackColor = If(RealTime.DigitalIn And 8, PatronLedEncendido.BackColor, PatronLedApagado.BackColor)
            _Led_D_4.BackColor = If(RealTime.DigitalIn And 16, PatronLedEncendido.BackColor, PatronLedApagado.BackColor)
            _Led_D_5.BackColor = If(RealTime.DigitalIn And 32, PatronLedEncendido.BackColor, PatronLedApagado.BackColor)
            _Led_D_6.BackColor = If(RealTime.DigitalIn And 64, PatronLedEncendido.BackColor, PatronLedApagado.BackColor)
            _Led_D_7.BackColor = If(RealTime.DigitalIn And 128, PatronLedEncendido.BackColor, PatronLedApagado.BackColor)

            ' Flag bit n drives _Led_F_n across sixteen bits, from 1 up to 32768 for bit 15.
            _Led_F_0.BackColor = If(RealTime.Flag And 1, PatronLedEncendido.BackColor, PatronLedApagado.BackColor)
            _Led_F_1.BackColor = If(RealTime.Flag And 2, PatronLedEncendido.BackColor, PatronLedApagado.BackColor)
            _Led_F_2.BackColor = If(RealTime.Flag And 4, PatronLedEncendido.BackColor, PatronLedApagado.BackColor)
            _Led_F_3.BackColor = If(RealTime.Flag And 8, PatronLedEncendido.BackColor, PatronLedApagado.BackColor)
            _Led_F_4.BackColor = If(RealTime.Flag And 16, PatronLedEncendido.BackColor, PatronLedApagado.BackColor)
            _Led_F_5.BackColor = If(RealTime.Flag And 32, PatronLedEncendido.BackColor, PatronLedApagado.BackColor)
            _Led_F_6.BackColor = If(RealTime.Flag And 64, PatronLedEncendido.BackColor, PatronLedApagado.BackColor)
            _Led_F_7.BackColor = If(RealTime.Flag And 128, PatronLedEncendido.BackColor, PatronLedApagado.BackColor)
            _Led_F_8.BackColor = If(RealTime.Flag And 256, PatronLedEncendido.BackColor, PatronLedApagado.BackColor)
            _Led_F_9.BackColor = If(RealTime.Flag And 512, PatronLedEncendido.BackColor, PatronLedApagado.BackColor)
            _Led_F_10.BackColor = If(RealTime.Flag And 1024, PatronLedEncendido.BackColor, PatronLedApagado.BackColor)
            _Led_F_11.BackColor = If(RealTime.Flag And 2048, PatronLedEncendido.BackColor, PatronLedApagado.BackColor)
            _Led_F_12.BackColor = If(RealTime.Flag And 4096, PatronLedEncendido.BackColor, PatronLedApagado.BackColor)
            _Led_F_13.BackColor = If(RealTime.Flag And 8192, PatronLedEncendido.BackColor, PatronLedApagado.BackColor)
            _Led_F_14.BackColor = If(RealTime.Flag And 16384, PatronLedEncendido.BackColor, PatronLedApagado.BackColor)
            _Led_F_15.BackColor = If(RealTime.Flag And 32768, PatronLedEncendido.BackColor, PatronLedApagado.BackColor)

            'Canales matemáticos
            If CurrentDevice.Features And FEATURE_MATH_CHANEL Then
                If CurrentDevice.MaxMath >= 1 Then
                    If _Digit_MAT_0.Text <> CStr(RealTime.MathIn(0)).Replace(",", ".") Then _Digit_MAT_0.Text = CStr(RealTime.MathIn(0)).Replace(",", ".")
                End If
                If CurrentDevice.MaxMath >= 2 Then
                    If _Digit_MAT_1.Text <> CStr(RealTime.MathIn(1)).Replace(",", ".") Then _Digit_MAT_1.Text = CStr(RealTime.MathIn(1)).Replace(",", ".")
                End If
                If CurrentDevice.MaxMath >= 3 Then
                    If _Digit_MAT_2.Text <> CStr(RealTime.MathIn(2)).Replace(",", ".") Then _Digit_MAT_2.Text = CStr(RealTime.MathIn(2)).Replace(",", ".")
                End If
                If CurrentDevice.MaxMath >= 4 Then
                    If _Digit_MAT_3.Text <> CStr(RealTime.MathIn(3)).Replace(",", ".") Then _Digit_MAT_3.Text = CStr(RealTime.MathIn(3)).Replace(",", ".")
                End If

                'Registros matematicos
                If _Digit_RMAT_0.Text <> CStr(CDbl(RealTime.MReg(0))).Replace(",", ".") Then _Digit_RMAT_0.Text = CStr(CDbl(RealTime.MReg(0))).Replace(",", ".")
                If _Digit_RMAT_1.Text <> CStr(CDbl(RealTime.MReg(1))).Replace(",", ".") Then _Digit_RMAT_1.Text = CStr(CDbl(RealTime.MReg(1))).Replace(",", ".")
                If _Digit_RMAT_2.Text <> CStr(CDbl(RealTime.MReg(2))).Replace(",", ".") Then _Digit_RMAT_2.Text = CStr(CDbl(RealTime.MReg(2))).Replace(",", ".")
                If _Digit_RMAT_3.Text <> CStr(CDbl(RealTime.MReg(3))).Replace(",", ".") Then _Digit_RMAT_3.Text = CStr(CDbl(RealTime.MReg(3))).Replace(",", ".")
                If _Digit_RMAT_4.Text <> CStr(CDbl(RealTime.MReg(4))).Replace(",", ".") Then _Digit_RMAT_4.Text = CStr(CDbl(RealTime.MReg(4))).Replace(",", ".")
                If _Digit_RMAT_5.Text <> CStr(CDbl(RealTime.MReg(5))).Replace(",", ".") Then _Digit_RMAT_5.Text = CStr(CDbl(RealTime.MReg(5))).Replace(",", ".")
                If _Digit_RMAT_6.Text <> CStr(CDbl(RealTime.MReg(6))).Replace(",", ".") Then _Digit_RMAT_6.Text = CStr(CDbl(RealTime.MReg(6))).Replace(",", ".")
                If _Digit_RMAT_7.Text <> CStr(CDbl(RealTime.MReg(7))).Replace(",", ".") Then _Digit_RMAT_7.Text = CStr(CDbl(RealTime.MReg(7))).Replace(",", ".")
            End If

            'Actualizar RTC
            If RTCText.Text <> "RTC: " & CurrentDevice.RTC Then
                RTCText.Text = "RTC: " & CurrentDevice.RTC
            End If

            ' The timer is re-armed only at the end of a completed online, focused pass.
            Timer1.Enabled = True
        End If
    End Sub

End Class
End Namespace
