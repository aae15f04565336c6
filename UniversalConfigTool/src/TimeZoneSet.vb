' Lets the user set the device's time zone and daylight-saving rule, either by copying this
' computer's settings or by picking values by hand. On load, the computer's settings are read into
' CurrentTimeSettings and compared with the stored AdvConf/GeneralConf values to choose the mode.
' LoadText then fills the captions and combos, and LoadData copies the stored values into them.
' While the form is open, Timer1 keeps calling FormLogicMan to enable or disable controls. OK
' calls SaveData, which writes either the computer's values or the combo selections back to
' AdvConf and GeneralConf.
Namespace UniversalConfigTool
Public Class TimeZoneSet

    ''' <summary>
    ''' Holds the computer's time settings as read when the form loads. It is the reference for
    ''' CheckDeviceTimeZoneSameAsComputer and the source SaveData copies from in "same as computer"
    ''' mode. It is created with New so it is not Nothing before Load runs.
    ''' </summary>
    Private CurrentTimeSettings As New Globales.TimeZoneSettings

    Private Sub TimeZoneSet_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This must run before the comparison on the next line, because
        ' CheckDeviceTimeZoneSameAsComputer reads CurrentTimeSettings.
        CurrentTimeSettings = GetComputerTimeSettings()

        If CheckDeviceTimeZoneSameAsComputer() Then
            OptSameAsComputer.Checked = True
        Else
            OptManual.Checked = True
        End If

        ' LoadText must come before LoadData, because LoadData sets SelectedIndex on combos that
        ' LoadText fills. An index past the item count raises ArgumentOutOfRangeException.
        Call LoadText()
        Call LoadData()
    End Sub

    ''' <summary>
    ''' Each combo's item order defines the mapping used by LoadData and SaveData. Weeks run
    ''' First..Last (index 0..4), days run Monday..Sunday (index 0..6) and months run
    ''' January..December (index 0..11).
    ''' </summary>
    Sub LoadText() 'Esta funcion añade los strings traducidos al formulario
        Dim TZS As List(Of KeyValuePair(Of String, Single))

        TituloVentana.Text = fLang.Translate("Ajustes de zona horaria", -1)

        FrameDST.Text = fLang.Translate("Config. horario verano / invierno", -1)

        LabelALas.Text = fLang.Translate("A las", -1)
        LabelALas1.Text = fLang.Translate("A las", -1)
        LabelDe.Text = fLang.Translate("De", -1)
        LabelDe1.Text = fLang.Translate("De", -1)
        LabelWinter.Text = fLang.Translate("Se retrasará una hora el", -1)
        LabelSummer.Text = fLang.Translate("Se adelantará una hora el", -1)
        CheckDisable.Text = fLang.Translate("Inhibir", -1)

        OptSameAsComputer.Text = fLang.Translate("La de este ordenador", -1)
        OptManual.Text = fLang.Translate("Manual", -1)

        'Rellena los combos
        Me.ComboDSTWeekSummer.Items.Clear()
        Me.ComboDSTWeekSummer.Items.Add(fLang.Translate("Primer", -1))
        Me.ComboDSTWeekSummer.Items.Add(fLang.Translate("Segundo", -1))
        Me.ComboDSTWeekSummer.Items.Add(fLang.Translate("Tercer", -1))
        Me.ComboDSTWeekSummer.Items.Add(fLang.Translate("Cuarto", -1))
        ' "Último" is index 4, which is stored as week 5 after the +1 shift in SaveData.
        Me.ComboDSTWeekSummer.Items.Add(fLang.Translate("Último", -1))

        Me.ComboDSTDaySummer.Items.Clear()
        ' Unlike week and month, the day index is stored without any shift, so Monday is 0 and
        ' Sunday is 6.
        Me.ComboDSTDaySummer.Items.Add(fLang.Translate("Lunes", -1))
        Me.ComboDSTDaySummer.Items.Add(fLang.Translate("Martes", -1))
        Me.ComboDSTDaySummer.Items.Add(fLang.Translate("Miércoles", -1))
        Me.ComboDSTDaySummer.Items.Add(fLang.Translate("Jueves", -1))
        Me.ComboDSTDaySummer.Items.Add(fLang.Translate("Viernes", -1))
        Me.ComboDSTDaySummer.Items.Add(fLang.Translate("Sábado", -1))
        Me.ComboDSTDaySummer.Items.Add(fLang.Translate("Domingo", -1))


        Me.ComboDSTMonthSummer.Items.Clear()
        Me.ComboDSTMonthSummer.Items.Add(fLang.Translate("Enero", -1))
        Me.ComboDSTMonthSummer.Items.Add(fLang.Translate("Febrero", -1))
        Me.ComboDSTMonthSummer.Items.Add(fLang.Translate("Marzo", -1))
        Me.ComboDSTMonthSummer.Items.Add(fLang.Translate("Abril", -1))
        Me.ComboDSTMonthSummer.Items.Add(fLang.Translate("Mayo", -1))
        Me.ComboDSTMonthSummer.Items.Add(fLang.Translate("Junio", -1))
        Me.ComboDSTMonthSummer.Items.Add(fLang.Translate("Julio", -1))
        Me.ComboDSTMonthSummer.Items.Add(fLang.Translate("Agosto", -1))
        Me.ComboDSTMonthSummer.Items.Add(fLang.Translate("Septiembre", -1))
        Me.ComboDSTMonthSummer.Items.Add(fLang.Translate("Octubre", -1))
        Me.ComboDSTMonthSummer.Items.Add(fLang.Translate("Noviembre", -1))
        Me.ComboDSTMonthSummer.Items.Add(fLang.Translate("Diciembre", -1))

        Me.ComboDSTWeekWinter.Items.Clear()
        Me.ComboDSTWeekWinter.Items.Add(fLang.Translate("Primer", -1))
        Me.ComboDSTWeekWinter.Items.Add(fLang.Translate("Segundo", -1))
        Me.ComboDSTWeekWinter.Items.Add(fLang.Translate("Tercer", -1))
        Me.ComboDSTWeekWinter.Items.Add(fLang.Translate("Cuarto", -1))
        Me.ComboDSTWeekWinter.Items.Add(fLang.Translate("Último", -1))

        Me.ComboDSTDayWinter.Items.Clear()
        Me.ComboDSTDayWinter.Items.Add(fLang.Translate("Lunes", -1))
        Me.ComboDSTDayWinter.Items.Add(fLang.Translate("Martes", -1))
        Me.ComboDSTDayWinter.Items.Add(fLang.Translate("Miércoles", -1))
        Me.ComboDSTDayWinter.Items.Add(fLang.Translate("Jueves", -1))
        Me.ComboDSTDayWinter.Items.Add(fLang.Translate("Viernes", -1))
        Me.ComboDSTDayWinter.Items.Add(fLang.Translate("Sábado", -1))
        Me.ComboDSTDayWinter.Items.Add(fLang.Translate("Domingo", -1))


        Me.ComboDSTMonthWinter.Items.Clear()
        Me.ComboDSTMonthWinter.Items.Add(fLang.Translate("Enero", -1))
        Me.ComboDSTMonthWinter.Items.Add(fLang.Translate("Febrero", -1))
        Me.ComboDSTMonthWinter.Items.Add(fLang.Translate("Marzo", -1))
        Me.ComboDSTMonthWinter.Items.Add(fLang.Translate("Abril", -1))
        Me.ComboDSTMonthWinter.Items.Add(fLang.Translate("Mayo", -1))
        Me.ComboDSTMonthWinter.Items.Add(fLang.Translate("Junio", -1))
        Me.ComboDSTMonthWinter.Items.Add(fLang.Translate("Julio", -1))
        Me.ComboDSTMonthWinter.Items.Add(fLang.Translate("Agosto", -1))
        Me.ComboDSTMonthWinter.Items.Add(fLang.Translate("Septiembre", -1))
        Me.ComboDSTMonthWinter.Items.Add(fLang.Translate("Octubre", -1))
        Me.ComboDSTMonthWinter.Items.Add(fLang.Translate("Noviembre", -1))
        Me.ComboDSTMonthWinter.Items.Add(fLang.Translate("Diciembre", -1))


        LabelTZ.Text = fLang.Translate("Zona horaria", -1) & ":"

        'Rellena el combo de la Zona Horaria
        TZS = New List(Of KeyValuePair(Of String, Single))

        ' Entry 0 stands for "this computer" and carries the system offset. LoadData selects it
        ' when the device already matches the computer, so it must stay first.
        TZS.Add(New KeyValuePair(Of String, Single)(fLang.Translate("La de este ordenador", -1), GetSystemTZ()))
        TZS.Add(New KeyValuePair(Of String, Single)("GMT+0", 0.0))
        TZS.Add(New KeyValuePair(Of String, Single)("GMT+0:30", 0.5))
        TZS.Add(New KeyValuePair(Of String, Single)("GMT+1", 1.0))
        TZS.Add(New KeyValuePair(Of String, Single)("GMT+1:30", 1.5))
        TZS.Add(New KeyValuePair(Of String, Single)("GMT+2", 2.0))
        TZS.Add(New KeyValuePair(Of String, Single)("GMT+2:30", 2.5))
        TZS.Add(New KeyValuePair(Of String, Single)("GMT+3", 3.0))
        TZS.Add(New KeyValuePair(Of String, Single)("GMT+3:30", 3.5))
        TZS.Add(New KeyValuePair(Of String, Single)("GMT+4", 4.0))
        TZS.Add(New KeyValuePair(Of String, Single)("GMT+4:30", 4.5))
        TZS.Add(New KeyValuePair(Of String, Single)("GMT+5", 5.0))
        TZS.Add(New KeyValuePair(Of String, Single)("GMT+5:30", 5.5))
        TZS.Add(New KeyValuePair(Of String, Single)("GMT+6", 6.0))
        TZS.Add(New KeyValuePair(Of String, Single)("GMT+6:30", 6.5))
        TZS.Add(New KeyValuePair(Of String, Single)("GMT+7", 7.0))
        TZS.Add(New KeyValuePair(Of String, Single)("GMT+7:30", 7.5))
        TZS.Add(New KeyValuePair(Of String, Single)("GMT+8", 8.0))
        TZS.Add(New KeyValuePair(Of String, Single)("GMT+8:30", 8.5))
        TZS.Add(New KeyValuePair(Of String, Single)("GMT+9", 9.0))
        TZS.Add(New KeyValuePair(Of String, Single)("GMT+9:30", 9.5))
        TZS.Add(New KeyValuePair(Of String, Single)("GMT+10", 10.0))
        TZS.Add(New KeyValuePair(Of String, Single)("GMT+10:30", 10.5))
        TZS.Add(New KeyValuePair(Of String, Single)("GMT+11", 11.0))
        TZS.Add(New KeyValuePair(Of String, Single)("GMT+11:30", 11.5))
        TZS.Add(New KeyValuePair(Of String, Single)("GMT+12", 12.0))

        ' Negative offsets come after the positive ones, so list position is not in numeric order.
        ' LoadData finds entries by value, not by position.
        TZS.Add(New KeyValuePair(Of String, Single)("GMT-1", -1.0))
        TZS.Add(New KeyValuePair(Of String, Single)("GMT-1:30", -1.5))
        TZS.Add(New KeyValuePair(Of String, Single)("GMT-2", -2.0))
        TZS.Add(New KeyValuePair(Of String, Single)("GMT-2:30", -2.5))
        TZS.Add(New KeyValuePair(Of String, Single)("GMT-3", -3.0))
        TZS.Add(New KeyValuePair(Of String, Single)("GMT-3:30", -3.5))
        TZS.Add(New KeyValuePair(Of String, Single)("GMT-4", -4.0))
        TZS.Add(New KeyValuePair(Of String, Single)("GMT-4:30", -4.5))
        TZS.Add(New KeyValuePair(Of String, Single)("GMT-5", -5.0))
        TZS.Add(New KeyValuePair(Of String, Single)("GMT-5:30", -5.5))
        TZS.Add(New KeyValuePair(Of String, Single)("GMT-6", -6.0))
        TZS.Add(New KeyValuePair(Of String, Single)("GMT-6:30", -6.5))
        TZS.Add(New KeyValuePair(Of String, Single)("GMT-7", -7.0))
        TZS.Add(New KeyValuePair(Of String, Single)("GMT-7:30", -7.5))
        TZS.Add(New KeyValuePair(Of String, Single)("GMT-8", -8.0))
        TZS.Add(New KeyValuePair(Of String, Single)("GMT-8:30", -8.5))
        TZS.Add(New KeyValuePair(Of String, Single)("GMT-9", -9.0))
        TZS.Add(New KeyValuePair(Of String, Single)("GMT-9:30", -9.5))
        TZS.Add(New KeyValuePair(Of String, Single)("GMT-10", -10.0))
        TZS.Add(New KeyValuePair(Of String, Single)("GMT-10:30", -10.5))
        TZS.Add(New KeyValuePair(Of String, Single)("GMT-11", -11.0))
        TZS.Add(New KeyValuePair(Of String, Single)("GMT-11:30", -11.5))
        TZS.Add(New KeyValuePair(Of String, Single)("GMT-12", -12.0))

        ' The BindingSource wraps the list. DisplayMember "Key" shows the label, and ValueMember
        ' "Value" exposes the offset that SaveData stores in GeneralConf.TZ.
        ComboTZ.DataSource = New BindingSource(TZS, "")
        ComboTZ.DisplayMember = "Key"
        ComboTZ.ValueMember = "Value"
    End Sub

    ''' <summary>
    ''' Sets the Enabled state of every control from the two switches. Everything is enabled only in
    ''' manual mode. The DST combos and their labels also need the "Inhibir" box to be unchecked.
    ''' </summary>
    Private Sub FormLogicMan()

        ' In "same as computer" mode everything below is disabled, so the user cannot edit values
        ' that SaveData would ignore.
        Dim LocalEnabled As Boolean = OptManual.Checked
        Dim LocalDisabled As Boolean = CheckDisable.Checked

        LabelTZ.Enabled = LocalEnabled
        ComboTZ.Enabled = LocalEnabled

        CheckDisable.Enabled = LocalEnabled
        FrameDST.Enabled = LocalEnabled

        ' Checking CheckDisable greys out both the summer and winter rows, while the checkbox
        ' itself stays usable so it can be unchecked.
        ComboDSTWeekSummer.Enabled = LocalEnabled And (Not LocalDisabled)
        ComboDSTDaySummer.Enabled = LocalEnabled And (Not LocalDisabled)
        ComboDSTMonthSummer.Enabled = LocalEnabled And (Not LocalDisabled)
        ComboDSTHourSummer.Enabled = LocalEnabled And (Not LocalDisabled)
        LabelSummer.Enabled = LocalEnabled And (Not LocalDisabled)
        LabelDe.Enabled = LocalEnabled And (Not LocalDisabled)
        LabelALas.Enabled = LocalEnabled And (Not LocalDisabled)

        ComboDSTWeekWinter.Enabled = LocalEnabled And (Not LocalDisabled)
        ComboDSTDayWinter.Enabled = LocalEnabled And (Not LocalDisabled)
        ComboDSTMonthWinter.Enabled = LocalEnabled And (Not LocalDisabled)
        ComboDSTHourWinter.Enabled = LocalEnabled And (Not LocalDisabled)
        LabelWinter.Enabled = LocalEnabled And (Not LocalDisabled)
        LabelDe1.Enabled = LocalEnabled And (Not LocalDisabled)
        LabelALas1.Enabled = LocalEnabled And (Not LocalDisabled)
    End Sub

    ''' <summary>
    ''' Copies the stored configuration into the controls. The combos must already be filled by
    ''' LoadText.
    ''' </summary>
    Sub LoadData()

        'Gestión de Horario de verano
        If AdvConf.DSTDisabled Then
            CheckDisable.CheckState = CheckState.Checked
        Else
            CheckDisable.CheckState = CheckState.Unchecked
        End If

        'El indexado es 0 pero los valores en el micro van de 1 a nW, y nD
        ComboDSTWeekSummer.SelectedIndex = AdvConf.DSTSummerWeek - 1
        ' Day and hour values are used directly as indices, matching the unshifted write in
        ' SaveData.
        ComboDSTDaySummer.SelectedIndex = CInt(AdvConf.DSTSummerDay)
        ComboDSTMonthSummer.SelectedIndex = AdvConf.DSTSummerMonth - 1
        ComboDSTHourSummer.SelectedIndex = CInt(AdvConf.DSTSummerHour)

        ComboDSTWeekWinter.SelectedIndex = AdvConf.DSTWinterWeek - 1
        ComboDSTDayWinter.SelectedIndex = CInt(AdvConf.DSTWinterDay)
        ComboDSTMonthWinter.SelectedIndex = AdvConf.DSTWinterMonth - 1
        ComboDSTHourWinter.SelectedIndex = CInt(AdvConf.DSTWinterHour)

        'Seleccionar el primer elemento del combo si está seleccionada la TZ de Windows
        If CheckDeviceTimeZoneSameAsComputer() Then
            OptSameAsComputer.Checked = True
        Else
            OptManual.Checked = True
        End If
        ' When the device matches the computer, entry 0 is chosen so the combo shows "this
        ' computer" rather than a bare offset.
        If CheckDeviceTimeZoneSameAsComputer() Then
            ComboTZ.SelectedIndex = 0
        Else
            ' The loop does not stop at the first match, so the last matching entry wins. For
            ' example, with a system offset of 1.0 and DST rules that differ, the device is in
            ' manual mode. Entry 0 and "GMT+1" both carry 1.0, so index 3 ends up selected. If
            ' nothing matches, the selection left by data binding is kept.
            For Index As Integer = 0 To ComboTZ.Items.Count - 1
                ' Items are read as Object, so .Value is resolved late-bound on the KeyValuePair.
                ' The offsets are compared by exact equality.
                If (GeneralConf.TZ = ComboTZ.Items(Index).Value) Then
                    ComboTZ.SelectedIndex = Index
                End If
            Next

        End If

    End Sub

    ''' <summary>
    ''' Returns True only if the stored offset equals the system offset, the DST on/off state agrees
    ''' and, when the computer uses DST, all eight rule fields agree. Every check runs even after a
    ''' mismatch; each one can only turn the result False.
    ''' </summary>
    Function CheckDeviceTimeZoneSameAsComputer() As Boolean
        Dim Coinciden As Boolean = True
        Dim DSTEnabled As Boolean

        'comprobar si las zonas horarias son exactamente iguales
        If AdvConf.DSTDisabled Then DSTEnabled = False Else DSTEnabled = True

        ' The stored offset is compared with GetSystemTZ(), in hours, not with
        ' CurrentTimeSettings.TZ, which SaveData divides by 60 before storing.
        If GeneralConf.TZ <> GetSystemTZ() Then Coinciden = False
        If DSTEnabled <> CurrentTimeSettings.DSTEnabled Then Coinciden = False

        ' The rule fields are compared only when the computer has DST on. If both sides have DST
        ' off and the offsets are equal, the result is True even when the stored week, day, month
        ' and hour differ.
        If CurrentTimeSettings.DSTEnabled Then
            If AdvConf.DSTSummerWeek <> CurrentTimeSettings.DSTSummerWeek Then Coinciden = False
            If AdvConf.DSTSummerDay <> CurrentTimeSettings.DSTSummerDay Then Coinciden = False
            If AdvConf.DSTSummerMonth <> CurrentTimeSettings.DSTSummerMonth Then Coinciden = False
            If AdvConf.DSTSummerHour <> CurrentTimeSettings.DSTSummerHour Then Coinciden = False
            If AdvConf.DSTWinterWeek <> CurrentTimeSettings.DSTWinterWeek Then Coinciden = False
            If AdvConf.DSTWinterDay <> CurrentTimeSettings.DSTWinterDay Then Coinciden = False
            If AdvConf.DSTWinterMonth <> CurrentTimeSettings.DSTWinterMonth Then Coinciden = False
            If AdvConf.DSTWinterHour <> CurrentTimeSettings.DSTWinterHour Then Coinciden = False
        End If

        Return Coinciden

    End Function

    ''' <summary>
    ''' Writes the form's choice back to AdvConf and GeneralConf. It is public, so it can also be
    ''' called from outside this form.
    ''' </summary>
    Public Sub SaveData()
        ' Any statement that fails is skipped and the rest still run. For example, if ComboTZ has
        ' no selected item, GeneralConf.TZ keeps its previous value while the DST fields are still
        ' written.
        On Error Resume Next

        ' In "same as computer" mode the combos are ignored, and all values come from the settings
        ' read at load time.
        If OptSameAsComputer.Checked Then
            If CurrentTimeSettings.DSTEnabled Then
                AdvConf.DSTDisabled = False
            Else
                AdvConf.DSTDisabled = True
            End If
            AdvConf.DSTSummerWeek = CurrentTimeSettings.DSTSummerWeek
            AdvConf.DSTSummerDay = CurrentTimeSettings.DSTSummerDay
            AdvConf.DSTSummerMonth = CurrentTimeSettings.DSTSummerMonth
            AdvConf.DSTSummerHour = CurrentTimeSettings.DSTSummerHour
            AdvConf.DSTWinterWeek = CurrentTimeSettings.DSTWinterWeek
            AdvConf.DSTWinterDay = CurrentTimeSettings.DSTWinterDay
            AdvConf.DSTWinterMonth = CurrentTimeSettings.DSTWinterMonth
            AdvConf.DSTWinterHour = CurrentTimeSettings.DSTWinterHour
            ' CurrentTimeSettings.TZ is divided by 60 to give the hour units the combo values use.
            ' For example, 330 becomes 5.5, the same value as "GMT+5:30".
            GeneralConf.TZ = CurrentTimeSettings.TZ / 60
        Else

            If CheckDisable.CheckState = CheckState.Checked Then
                AdvConf.DSTDisabled = True
            Else
                AdvConf.DSTDisabled = False
            End If
            'El indexado es 0 pero los valores en el micro van de 1 a nW, y nD
            AdvConf.DSTSummerWeek = ComboDSTWeekSummer.SelectedIndex + 1
            AdvConf.DSTSummerDay = ComboDSTDaySummer.SelectedIndex
            AdvConf.DSTSummerMonth = ComboDSTMonthSummer.SelectedIndex + 1
            AdvConf.DSTSummerHour = ComboDSTHourSummer.SelectedIndex
            AdvConf.DSTWinterWeek = ComboDSTWeekWinter.SelectedIndex + 1
            AdvConf.DSTWinterDay = ComboDSTDayWinter.SelectedIndex
            AdvConf.DSTWinterMonth = ComboDSTMonthWinter.SelectedIndex + 1
            AdvConf.DSTWinterHour = ComboDSTHourWinter.SelectedIndex
            ' Stores the bound offset of the chosen entry through late binding. Picking entry 0
            ' stores the system offset that was read in LoadText.
            GeneralConf.TZ = ComboTZ.SelectedItem.Value
        End If
    End Sub

    Private Sub OKButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OKButton.Click
        ' Saving happens before closing, so the configuration is updated even though the form then
        ' goes away.
        SaveData()
        Me.Close()
    End Sub


    Private Sub BtnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCerrar.Click
        ' Closes without calling SaveData, so any edits on the form are discarded.
        Me.Close()
    End Sub


    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The enabled states follow the radio buttons and checkbox on each tick, so changes show
        ' with a short delay rather than on the click itself.
        FormLogicMan()
    End Sub

    ''' <summary>
    ''' Lets the custom title bar move the window. A single left press is passed to the default
    ''' window procedure as a non-client button-down on the caption, so Windows starts its own drag.
    ''' </summary>
    Private Sub BarraTituloVentana_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BarraTituloVentana.MouseDown
        If e.Clicks = 1 Then
            If e.Button = MouseButtons.Left Then
                ' The control's mouse capture is released first; otherwise the control keeps the
                ' mouse and the caption drag does not begin.
                BarraTituloVentana.Capture = False
                Dim Msg As Message = Nothing
                Msg = Message.Create(Handle, WM_NCLBUTTONDOWN, New IntPtr(HTCAPTION), IntPtr.Zero)
                DefWndProc(Msg)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same drag behaviour for the title label, so pressing on the text also moves the window.
    ''' </summary>
    Private Sub TituloVentana_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TituloVentana.MouseDown
        If e.Clicks = 1 Then
            If e.Button = MouseButtons.Left Then
                TituloVentana.Capture = False
                Dim Msg As Message = Nothing
                Msg = Message.Create(Handle, WM_NCLBUTTONDOWN, New IntPtr(HTCAPTION), IntPtr.Zero)
                DefWndProc(Msg)
            End If
        End If
    End Sub
End Class
End Namespace
