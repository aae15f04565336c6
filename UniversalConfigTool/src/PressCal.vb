' Runs a pressure-sensor calibration dialog as a state machine kept in StateMachine. Load only
' sets INITIALIZING; the first Timer1 tick in that state reads the device characteristics and
' stored tables through fComms, fills the combos and moves to READY_TO_START. Each click of
' ButtonCalPoint then does one step: a start click clears the New arrays, each click while in
' progress takes one raw reading against the reference pressure the user typed, and the final
' click writes the table and reloads everything. Input is a snapshot of the form that
' ReadInputParameter refreshes before each step, while Current* holds the tables read from the
' device and New* holds the table being built.
Namespace UniversalConfigTool
Public Class PressCal
    Private Const MAX_PSENS = 2 'From 0 to (MAX_PSENS-1)
    Private Const MAX_CAL_POINTS = 10
    Private StateMachine As Integer = State.NO_INIT
    Private CalPointIndex As Integer
    Private Abort As Boolean
    ''' <summary>
    ''' VB array bounds are upper indices, so each sensor dimension has MAX_PSENS+1 slots (0 to 2)
    ''' and each point dimension has MAX_CAL_POINTS+1 slots (0 to 10).
    ''' </summary>
    Private CurrentPressCalDate(MAX_PSENS) As Date 'PSens index
    Private CurrentPressCalSensorRange(MAX_PSENS) As Single
    Private CurrentPressCalRaw(MAX_PSENS, MAX_CAL_POINTS) As Integer 'PSens index
    Private CurrentPressCalValue(MAX_PSENS, MAX_CAL_POINTS) As Single
    ''' <summary>
    ''' Filled one point per successful reading, zeroed by NewPressCalInitialize, and sent to the
    ''' device by WriteCalData.
    ''' </summary>
    Private NewPressCalRaw(MAX_PSENS, MAX_CAL_POINTS) As Integer 'PSens index
    Private NewPressCalValue(MAX_PSENS, MAX_CAL_POINTS) As Single
    ''' <summary>
    ''' Filled by PressCalCharRead in PressCalInit. SensorNum sets the sensor choices, CalTableDepth
    ''' sets both the point-count choices and how many entries WriteCalData writes, and BSADC/FSADC
    ''' are the ADC ends that CalcPressFromRaw maps to 0 and full range.
    ''' </summary>
    Private DeviceChar As DeviceCharacteristic
    Private Input As New InputParameter

#Region "Subs"
#Region "Structures and enumeration"
    Private Structure DeviceCharacteristic
        Dim SensorNum As Integer
        Dim CalTableDepth As Integer
        Dim BSADC As Single
        Dim FSADC As Single
    End Structure

    Private Structure InputParameter
        Dim SelectedSensor As Integer
        Dim SensorRange As Single
        Dim CalPoints As Integer
        Dim NewPointPress As Single
    End Structure

    Enum State
        NO_INIT
        INITIALIZING
        READY_TO_START
        CAL_IN_PROGRESS
        READY_TO_WRITE
        ERASING
    End Enum
#End Region

    ''' <summary>
    ''' Device access waits for Timer1_Tick, which does the initialisation only while the state is
    ''' INITIALIZING.
    ''' </summary>
    Private Sub PressCal_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        StateMachine = State.INITIALIZING
        LoadText()
        UpdateForm()
    End Sub

    Sub LoadText()
        Me.Text = fLang.Translate("Calibración sondas de presión", -1)
        TituloVentana.Text = fLang.Translate("Calibración sondas de presión", -1)
        FrameChar.Text = fLang.Translate("Parámetros de calibración", -1)
        LabelSensorSel.Text = fLang.Translate("Sonda a calibrar:", -1)
        LabelRange.Text = fLang.Translate("Rango de la sonda:", -1)
        LabelCalPoints.Text = fLang.Translate("Puntos de calibración:", -1)
        LabelCalDate.Text = fLang.Translate("Fecha ultima calibración:", -1)
        FrameCalProccess.Text = fLang.Translate("Proceso de calibración", -1)
        LabelCurrentPress.Text = fLang.Translate("Presión de calibración recomendada:", -1)
        LabelRealPress.Text = fLang.Translate("Presión de referencia:", -1)
        ButtonCalPoint.Text = fLang.Translate("Tomar medida", -1)
        ButtonDelete.Text = fLang.Translate("Borrar datos de calibración", -1)
        ButQuit.Text = fLang.Translate("Salir", -1)
        Cancelar.Text = fLang.Translate("Cancelar", -1)
    End Sub

    ''' <summary>
    ''' On Error Resume Next skips any failing statement, such as indexing with SelectedIndex -1.
    ''' The range-to-index mapping (10→0, 20→1, 1→2) must match the item order in PressCalInit and
    ''' ReadInputParameter; any other stored range leaves the range combo unchanged.
    ''' </summary>
    Private Sub ComboSensorSel_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboSensorSel.SelectedIndexChanged
        On Error Resume Next
        TextBoxCalDate.Text = CurrentPressCalDate(ComboSensorSel.SelectedIndex)

        If ComboSensorSel.Items.Count > 0 Then
            Select Case CurrentPressCalSensorRange(ComboSensorSel.SelectedIndex)
                Case 10
                    ComboRangeSel.SelectedIndex = 0
                Case 20
                    ComboRangeSel.SelectedIndex = 1
                Case 1
                    ComboRangeSel.SelectedIndex = 2
            End Select
        End If

        ' False shows the stored table of the newly selected sensor.
        DisplayCalData(False)
    End Sub

    Private Sub ButtonCalPoint_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonCalPoint.Click
        Dim CalPointRaw As Integer

        ' Input must be refreshed before the state logic, because every branch reads from it.
        ReadInputParameter()
        DisplayCalData(True)
        UpdateForm()

        ButtonCalPoint.Enabled = False
        Me.Cursor = Cursors.WaitCursor

        Select Case StateMachine
            Case State.NO_INIT, State.INITIALIZING
                Exit Sub

            ' This click only arms the calibration and clears the New tables; the first reading
            ' comes with the next click.
            Case State.READY_TO_START
                StateMachine = State.CAL_IN_PROGRESS
                Abort = False
                CalPointIndex = 0
                TextBoxRealPress.Text = ""
                NewPressCalInitialize()

            Case State.CAL_IN_PROGRESS
                ' A point is attempted only when BoxError accepts the reference text as "float";
                ' otherwise the user is asked for it and the index stays put.
                If Not BoxError(TextBoxRealPress, "float") Then
                    MsgBox(fLang.Translate("Introduzca la presión de referencia", -1), MsgBoxStyle.Exclamation, CurrentDevice.ModelName)
                Else
                    ' Reference pressures must rise strictly. For example, with 5.0 stored for the
                    ' previous point, entering 5.0 again is rejected.
                    If CalPointIndex > 0 AndAlso Input.NewPointPress <= NewPressCalValue(Input.SelectedSensor, CalPointIndex - 1) Then
                        MsgBox(fLang.Translate("La presión de referencia debe ser superior a la del punto anterior", -1), MsgBoxStyle.Exclamation, CurrentDevice.ModelName)
                    Else
                        If CalPointIndex < Input.CalPoints Then
                            ComStat.Text = fLang.Translate("Calibración de punto", -1) & " " & CalPointIndex & " " & fLang.Translate("en curso...", -1)
                            CalPointRaw = GetNewCalPoint()

                            ' Only a positive raw value is stored and advances the index. Codes 0,
                            ' -1, -2 and -3 leave CalPointIndex unchanged, so the same point is
                            ' taken again on the next click.
                            Select Case CalPointRaw
                                Case Is > 0
                                    NewPressCalRaw(Input.SelectedSensor, CalPointIndex) = CalPointRaw
                                    NewPressCalValue(Input.SelectedSensor, CalPointIndex) = Input.NewPointPress
                                    CalPointIndex += 1
                                Case 0
                                    MsgBox(fLang.Translate("Error, sonda de presión no presente o averiada", -1), MsgBoxStyle.Exclamation, CurrentDevice.ModelName)
                                Case -1
                                    MsgBox(fLang.Translate("Error, la presión no es estable. Se debe repetir la medida", -1), MsgBoxStyle.Exclamation, CurrentDevice.ModelName)
                                Case -2 'The calibration is aborted
                                Case -3
                                    MsgBox(fLang.Translate("Error de lectura. Se debe repetir la medida", -1), MsgBoxStyle.Exclamation, CurrentDevice.ModelName)
                                Case Else
                                    MsgBox(fLang.Translate("Error desconocido", -1), MsgBoxStyle.Exclamation, CurrentDevice.ModelName)
                            End Select
                        End If

                        ' Calibration ends once the index reaches the chosen point count.
                        If CalPointIndex >= Input.CalPoints Then
                            StateMachine = State.READY_TO_WRITE
                        Else
                            ' The suggested pressure for the next point is spaced evenly over the
                            ' range. For example, with range 10, 5 points and index 2, it is
                            ' 10/4*2 = 5. The point list starts at 2, so the divisor is at least
                            ' 1.
                            TextBoxCurrentPress.Text = MyStr(Input.SensorRange / (Input.CalPoints - 1) * CalPointIndex)
                            TextBoxRealPress.Text = ""
                            ComStat.Text = fLang.Translate("Preparado", -1)
                        End If
                    End If
                End If

            ' The device tables are reloaded and the state returns to READY_TO_START whether or
            ' not the write succeeded.
            Case State.READY_TO_WRITE
                ComStat.Text = fLang.Translate("Escribiendo datos de calibración...", -1)
                If Not WriteCalData() Then
                    MsgBox(fLang.Translate("Error al escribir los datos de calibración", -1), MsgBoxStyle.Exclamation, CurrentDevice.ModelName)
                End If
                PressCalInit()
                StateMachine = State.READY_TO_START
        End Select

        Me.Cursor = Cursors.Default
        ButtonCalPoint.Enabled = True

        DisplayCalData(True)
        UpdateForm()
    End Sub

    ''' <summary>
    ''' Val yields 0 for text that is not a number. Range index -1 (nothing selected) falls to Else
    ''' and uses 10.
    ''' </summary>
    Private Sub ReadInputParameter()
        Input.SelectedSensor = ComboSensorSel.SelectedIndex
        Input.CalPoints = Val(ComboCalPoints.Text)
        Input.NewPointPress = Val(TextBoxRealPress.Text)

        Select Case ComboRangeSel.SelectedIndex
            Case 0
                Input.SensorRange = 10
            Case 1
                Input.SensorRange = 20
            Case 2
                Input.SensorRange = 1
            Case Else
                Input.SensorRange = 10
        End Select
    End Sub

    ''' <summary>
    ''' RealPressFieldCtrl starts False, so the reference-pressure field is enabled only in
    ''' CAL_IN_PROGRESS.
    ''' </summary>
    Private Sub UpdateForm()
        Dim RealPressFieldCtrl As Boolean

        Select Case StateMachine
            Case State.NO_INIT, State.INITIALIZING
                FrameChar.Enabled = False
                ComStat.Text = fLang.Translate("Inicializando...", -1)
                ButtonCalPoint.Text = fLang.Translate("Iniciar calibración", -1)
                TextBoxCurrentPress.Text = "0"
                ButtonDelete.Enabled = False

            Case State.READY_TO_START
                FrameChar.Enabled = True
                ComStat.Text = fLang.Translate("Preparado", -1)
                ButtonCalPoint.Text = fLang.Translate("Iniciar calibración", -1)
                TextBoxCurrentPress.Text = "0"
                ButtonDelete.Enabled = True

            Case State.CAL_IN_PROGRESS
                FrameChar.Enabled = False
                ComStat.Text = fLang.Translate("Establezca la presión de referencia para el punto", -1) & " " & CalPointIndex & " " & fLang.Translate("y haga clic en Tomar medida cuando esté preparado.", -1)
                ButtonCalPoint.Text = fLang.Translate("Tomar medida", -1)
                ButtonDelete.Enabled = False
                RealPressFieldCtrl = True

            Case State.READY_TO_WRITE
                FrameChar.Enabled = False
                ComStat.Text = fLang.Translate("Calibración finalizada con éxito, preparado para escribir los nuevos parámetros de calibración", -1)
                ButtonCalPoint.Text = fLang.Translate("Escribir datos de calibración", -1)
                ButtonDelete.Enabled = False

            Case State.ERASING
                FrameChar.Enabled = False
                ' Uses Input.SelectedSensor, so ReadInputParameter must run before entering
                ' ERASING.
                ComStat.Text = fLang.Translate("Borrando datos de calibración de la sonda", -1) & " " & Input.SelectedSensor & "..."
                ButtonDelete.Enabled = False
        End Select

        LabelRealPress.Enabled = RealPressFieldCtrl
        TextBoxRealPress.Enabled = RealPressFieldCtrl
        LabelBar.Enabled = RealPressFieldCtrl
    End Sub

    ''' <summary>
    ''' Current_New True shows the New table with Input.SensorRange; False shows the stored table
    ''' and stored range for the selected sensor. Only points 0 to 4 are shown, and a point whose
    ''' raw value is not positive is shown as dashes. Each label gives the reference pressure plus
    ''' its signed difference from the pressure computed from the raw reading.
    ''' </summary>
    Private Sub DisplayCalData(ByVal Current_New As Boolean)
        Dim SensorRange As Single
        Dim P0 As Single
        Dim P1 As Single
        Dim P2 As Single
        Dim P3 As Single
        Dim P4 As Single
        Dim Raw0 As Integer
        Dim Raw1 As Integer
        Dim Raw2 As Integer
        Dim Raw3 As Integer
        Dim Raw4 As Integer
        Dim SensorIndex As Integer

        SensorIndex = ComboSensorSel.SelectedIndex

        If Current_New Then 'Show new data
            SensorRange = Input.SensorRange
            P0 = NewPressCalValue(SensorIndex, 0)
            P1 = NewPressCalValue(SensorIndex, 1)
            P2 = NewPressCalValue(SensorIndex, 2)
            P3 = NewPressCalValue(SensorIndex, 3)
            P4 = NewPressCalValue(SensorIndex, 4)
            Raw0 = NewPressCalRaw(SensorIndex, 0)
            Raw1 = NewPressCalRaw(SensorIndex, 1)
            Raw2 = NewPressCalRaw(SensorIndex, 2)
            Raw3 = NewPressCalRaw(SensorIndex, 3)
            Raw4 = NewPressCalRaw(SensorIndex, 4)
        Else 'Show current data
            SensorRange = CurrentPressCalSensorRange(SensorIndex)
            P0 = CurrentPressCalValue(SensorIndex, 0)
            P1 = CurrentPressCalValue(SensorIndex, 1)
            P2 = CurrentPressCalValue(SensorIndex, 2)
            P3 = CurrentPressCalValue(SensorIndex, 3)
            P4 = CurrentPressCalValue(SensorIndex, 4)
            Raw0 = CurrentPressCalRaw(SensorIndex, 0)
            Raw1 = CurrentPressCalRaw(SensorIndex, 1)
            Raw2 = CurrentPressCalRaw(SensorIndex, 2)
            Raw3 = CurrentPressCalRaw(SensorIndex, 3)
            Raw4 = CurrentPressCalRaw(SensorIndex, 4)
        End If

        If Raw0 > 0 Then
            LabelP0.Text = "P0: " + MyStr(P0) + " (" + PrintPressErr(Raw0, P0, SensorRange) + ")"
        Else
            LabelP0.Text = "P0: ----"
        End If

        If Raw1 > 0 Then
            LabelP1.Text = "P1: " + MyStr(P1) + " (" + PrintPressErr(Raw1, P1, SensorRange) + ")"
        Else
            LabelP1.Text = "P1: ----"
        End If

        If Raw2 > 0 Then
            LabelP2.Text = "P2: " + MyStr(P2) + " (" + PrintPressErr(Raw2, P2, SensorRange) + ")"
        Else
            LabelP2.Text = "P2: ----"
        End If

        If Raw3 > 0 Then
            LabelP3.Text = "P3: " + MyStr(P3) + " (" + PrintPressErr(Raw3, P3, SensorRange) + ")"
        Else
            LabelP3.Text = "P3: ----"
        End If

        If Raw4 > 0 Then
            LabelP4.Text = "P4: " + MyStr(P4) + " (" + PrintPressErr(Raw4, P4, SensorRange) + ")"
        Else
            LabelP4.Text = "P4: ----"
        End If
    End Sub

    ''' <summary>
    ''' The sign is "+" only when the reference is above the computed pressure; equal values get
    ''' "-". The value has three decimals and any comma becomes a dot, so output does not depend on
    ''' the culture's decimal separator. For example, a reference of 5 with 4.98 computed gives
    ''' "+0.020".
    ''' </summary>
    Private Function PrintPressErr(ByVal Raw As Integer, ByVal Press As Single, ByVal SensorRange As Single) As String
        Dim CalcPress As Single
        Dim ErrSign As String

        CalcPress = CalcPressFromRaw(Raw, SensorRange)

        If Press > CalcPress Then
            ErrSign = "+"
        Else
            ErrSign = "-"
        End If

        PrintPressErr = ErrSign + Format(Math.Abs(Press - CalcPress), "0.000").Replace(",", ".")
    End Function

    ''' <summary>
    ''' The range item order here sets the index mapping used elsewhere. DeviceChar must be read
    ''' before GetCalData and before the combo loops, which depend on SensorNum and CalTableDepth.
    ''' Setting the sensor index to 0 after Clear changes it from -1, which raises
    ''' SelectedIndexChanged.
    ''' </summary>
    Private Sub PressCalInit()
        ComboRangeSel.Items.Clear()
        ComboRangeSel.Items.Add("0-10 Bar")
        ComboRangeSel.Items.Add("0-20 Bar")
        ComboRangeSel.Items.Add("0-1 Bar")
        ComboRangeSel.SelectedIndex = 0
        fComms.PressCalCharRead(DeviceChar.SensorNum, DeviceChar.CalTableDepth, DeviceChar.BSADC, DeviceChar.FSADC)
        GetCalData()

        ComboSensorSel.Items.Clear()
        For i = 0 To DeviceChar.SensorNum - 1
            ComboSensorSel.Items.Add(CStr(i))
        Next i
        ComboSensorSel.SelectedIndex = 0

        ComboCalPoints.Items.Clear()
        ' Index 0 of this list is 2 points, the smallest count, which keeps the suggested-pressure
        ' divisor nonzero.
        For i = 2 To DeviceChar.CalTableDepth
            ComboCalPoints.Items.Add(CStr(i))
        Next i
        ComboCalPoints.SelectedIndex = 0
    End Sub

    Private Sub GetCalData()
        'Pressure sensor 0
        For i = 0 To 4
            ' Entries 0 to 4 of sensor 0 are read. The date and range arguments repeat on every
            ' iteration, so the last read supplies them.
            fComms.PressCalTableRead(0, i, CurrentPressCalRaw(0, i), CurrentPressCalValue(0, i), CurrentPressCalDate(0), CurrentPressCalSensorRange(0))
        Next i

        'Pressure sensor 1
        If CurrentDevice.ID = 10 Or CurrentDevice.ID = 14 Then
            For i = 0 To 4
                fComms.PressCalTableRead(1, i, CurrentPressCalRaw(1, i), CurrentPressCalValue(1, i), CurrentPressCalDate(1), CurrentPressCalSensorRange(1))
            Next i
        End If
    End Sub

    ''' <summary>
    ''' Writes CalTableDepth entries for Input.SelectedSensor, all tagged with Input.SensorRange. It
    ''' stops at the first failed write and returns False, leaving later entries unwritten. With a
    ''' depth of 0 it returns True.
    ''' </summary>
    Private Function WriteCalData() As Boolean
        Dim WriteError As Boolean = False
        Dim i As Integer
        Dim SelectedSensor As Integer
        Dim SensorRange As Single
        Dim WriteSuccess As Boolean = False

        SelectedSensor = Input.SelectedSensor
        SensorRange = Input.SensorRange

        For i = 0 To DeviceChar.CalTableDepth - 1
            If Not fComms.PressCalTableWrite(SelectedSensor, i, NewPressCalRaw(SelectedSensor, i), NewPressCalValue(SelectedSensor, i), SensorRange) Then
                WriteError = True
                Exit For
            End If
        Next

        If Not WriteError Then WriteSuccess = True

        WriteCalData = WriteSuccess
    End Function

    ''' <summary>
    ''' Starts a measurement on the sensor, waits with Delay(1000), reads two samples plus a raw
    ''' value, and calls PressCalEnd even when the read fails. The result is raw, or -1 when the
    ''' samples differ by more than 10 (for example 500 and 511), or -3 on a comm failure. Later
    ''' assignments override earlier ones, so -3 wins over -1. A stable read with raw 0 returns 0,
    ''' which the caller reports as a missing sensor.
    ''' </summary>
    Private Function GetNewCalPoint() As Integer
        Dim P As Single
        Dim RawVal As Integer
        Dim EndLoop As Boolean = False
        Dim Stable As Boolean
        Dim ReadA, ReadB As Integer
        Dim CommError As Boolean = False
        Dim SelectedSensor As Integer

        SelectedSensor = ComboSensorSel.SelectedIndex
        fComms.PressCalStart(SelectedSensor)
        fComms.Delay(1000)

        If Not fComms.PressCalRead(SelectedSensor, ReadA, ReadB, RawVal) Then
            CommError = True
        End If

        fComms.PressCalEnd(SelectedSensor)

        If Math.Abs(ReadA - ReadB) <= 10 Then
            Stable = True
        Else
            Stable = False
        End If

        'Return value
        GetNewCalPoint = RawVal

        'Error management
        If Stable = False Then GetNewCalPoint = -1

        If EndLoop Then GetNewCalPoint = -2

        If CommError Then GetNewCalPoint = -3
    End Function

    ''' <summary>
    ''' Loops run to the inclusive upper bounds, clearing every slot of every sensor, not only the
    ''' selected one.
    ''' </summary>
    Private Sub NewPressCalInitialize()
        Dim i, j As Integer

        For i = 0 To MAX_PSENS
            For j = 0 To MAX_CAL_POINTS
                NewPressCalRaw(i, j) = 0
                NewPressCalValue(i, j) = 0.0
            Next j
        Next i
    End Sub

    ''' <summary>
    ''' For digital sensors, 1000 counts is 0 and each 1000 counts is one unit: raw 6000 gives 5.0.
    ''' For analog sensors the mapping is linear from BSADC to FSADC. For example, with BSADC 400,
    ''' FSADC 3600 and range 10, raw 2000 gives 1600*10/3200 = 5.0.
    ''' </summary>
    Private Function CalcPressFromRaw(ByVal Raw As Integer, ByVal SensorRange As Single) As Single
        Dim Scale As Single

        If CurrentDevice.DigitalInternalPSens Then
            CalcPressFromRaw = (Raw - 1000) / 1000
        Else
            Scale = SensorRange / (DeviceChar.FSADC - DeviceChar.BSADC)
            CalcPressFromRaw = (Raw - DeviceChar.BSADC) * Scale
        End If
    End Function

    Private Sub ButQuit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButQuit.Click
        ' Asks for confirmation only when a finished calibration has not yet been written.
        If StateMachine = State.READY_TO_WRITE Then
            If MsgBox(fLang.Translate("¿Está seguro de que desea salir sin escribir los datos de calibración?", -1), MsgBoxStyle.YesNo, CurrentDevice.ModelName) = MsgBoxResult.Yes Then
                Me.Close()
            End If
        Else
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Erasing writes the zeroed New table over CalTableDepth entries of the selected sensor, then
    ''' reloads from the device. ReadInputParameter runs before UpdateForm so the ERASING message
    ''' names the right sensor.
    ''' </summary>
    Private Sub ButtonDelete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonDelete.Click
        If MsgBox(fLang.Translate("¿Está seguro de que desea borrar los datos de calibración para la sonda seleccionada?", -1), MsgBoxStyle.YesNo, CurrentDevice.ModelName) = MsgBoxResult.Yes Then
            Me.Cursor = Cursors.WaitCursor
            StateMachine = State.ERASING
            ReadInputParameter()
            UpdateForm()
            NewPressCalInitialize()
            If Not WriteCalData() Then
                MsgBox(fLang.Translate("Error al escribir los datos de calibración", -1), MsgBoxStyle.Exclamation, CurrentDevice.ModelName)
            End If
            PressCalInit()
            StateMachine = State.READY_TO_START
            UpdateForm()
            Me.Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Progress is abandoned, but collected New values remain until the next start clears them.
    ''' </summary>
    Private Sub Cancelar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Cancelar.Click
        StateMachine = State.READY_TO_START
        CalPointIndex = 0
        Abort = True
        UpdateForm()
    End Sub

    ''' <summary>
    ''' Returns the flag and clears it, so each abort is reported once.
    ''' </summary>
    Private Function CheckAbort() As Boolean
        CheckAbort = Abort
        Abort = False
    End Function

    ''' <summary>
    ''' The timer stops during the body so slow device I/O cannot re-enter, and it restarts at the
    ''' end. The reference text is checked with "ufloat" on every tick. Initialisation runs once,
    ''' because the state leaves INITIALIZING.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        BoxError(TextBoxRealPress, "ufloat")

        If StateMachine = State.INITIALIZING Then
            ReadInputParameter()
            UpdateForm()
            Me.Cursor = Cursors.WaitCursor
            PressCalInit()
            ' Called directly so the stored data of sensor 0 is shown after loading.
            ComboSensorSel_SelectedIndexChanged(Nothing, Nothing)
            Me.Cursor = Cursors.Default
            StateMachine = State.READY_TO_START
            UpdateForm()
        End If

        Timer1.Enabled = True
    End Sub

    Private Sub BtnCerrar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnCerrar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Releasing capture and sending WM_NCLBUTTONDOWN with HTCAPTION makes Windows treat the press
    ''' as a caption drag, so the window can be moved by this bar.
    ''' </summary>
    Private Sub BarraTituloVentana_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BarraTituloVentana.MouseDown
        If e.Clicks = 1 AndAlso e.Button = Windows.Forms.MouseButtons.Left Then
            Me.BarraTituloVentana.Capture = False
            DefWndProc(Message.Create(Me.Handle, WM_NCLBUTTONDOWN, New IntPtr(HTCAPTION), IntPtr.Zero))
        End If
    End Sub

    ''' <summary>
    ''' Lets the title label drag the window the same way.
    ''' </summary>
    Private Sub TituloVentana_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TituloVentana.MouseDown
        If e.Clicks = 1 AndAlso e.Button = Windows.Forms.MouseButtons.Left Then
            Me.TituloVentana.Capture = False
            DefWndProc(Message.Create(Me.Handle, WM_NCLBUTTONDOWN, New IntPtr(HTCAPTION), IntPtr.Zero))
        End If
    End Sub
#End Region
End Class
End Namespace
