' A Windows Forms editor for 16 flag alarm entries held in the shared FlagConf array: Index picks
' the entry and ConfSelect picks one of four configurations through the Config0 to Config3
' buttons. While the form is active, a timer runs FormLogicMan on every tick. It reloads the
' controls when the entry or configuration changes, enables or disables the dependent controls,
' and then writes the controls back through SaveData, so edits are committed continuously rather
' than on a save command. SaveConf writes configuration 0 of all 16 entries to an IniFile, and
' RestoreConf reads them back from CurrentIniFile after resetting everything with Clear. The high
' and low action lists are edited in the fActEdit dialog through the shared Actions buffer.
Namespace UniversalConfigTool
Public Class Flags
    
    ''' <summary>
    ''' FlagConf entry being edited; ChangeIndex sets it and FormLogicMan notices the change on its
    ''' next tick.
    ''' </summary>
    Dim Index As Short
    ''' <summary>
    ''' Configuration slot 0 to 3 within the entry, taken from the Config0 to Config3 buttons and
    ''' reset to 0 on activation and on every entry change.
    ''' </summary>
    Dim ConfSelect As Short
    Private DataLock As New Object

    ''' <summary>
    ''' The eight high-level actions of the selected configuration are copied into the shared
    ''' Actions buffer, edited modally in fActEdit, and copied back. The copy back uses whatever
    ''' Actions holds when the dialog returns, because no dialog result is checked. The gear icon is
    ''' refreshed afterwards.
    ''' </summary>
    Private Sub BotonAlto_Click(sender As Object, e As EventArgs) Handles BotonAlto.MouseClick
        Dim cont As Short

        For cont = 0 To 7
            Actions(cont) = FlagConf(Index).ActHi(ConfSelect, cont)
        Next

        fActEdit.Owner = Principal
        fActEdit.ShowDialog()

        For cont = 0 To 7
            FlagConf(Index).ActHi(ConfSelect, cont) = Actions(cont)
        Next

        Call comprobar_icono_engranaje_acciones_configuradas()
    End Sub

    ''' <summary>
    ''' Same round trip as the high-level button, but over the ActLo actions.
    ''' </summary>
    Private Sub BotonBajo_Click(sender As Object, e As EventArgs) Handles BotonBajo.MouseClick
        Dim cont As Short

        For cont = 0 To 7
            Actions(cont) = FlagConf(Index).ActLo(ConfSelect, cont)
        Next

        fActEdit.Owner = Principal
        fActEdit.ShowDialog()

        For cont = 0 To 7
            FlagConf(Index).ActLo(ConfSelect, cont) = Actions(cont)
        Next

        Call comprobar_icono_engranaje_acciones_configuradas()
    End Sub
    Private Sub Flags_Load(sender As Object, e As EventArgs) Handles Me.Load
        LoadText()
    End Sub
    ''' <summary>
    ''' Runs on Load and again on every activation, so a language change made elsewhere shows the
    ''' next time this form is activated. Some option captions are fixed text that is not passed
    ''' through fLang.
    ''' </summary>
    Public Sub LoadText()
        FrameNombre.Text = fLang.Translate("Nombre")
        AlarmaHabil.Text = fLang.Translate("Habilitar alarma")
        BotonAlto.Text = fLang.Translate("Nivel alto")
        BotonBajo.Text = fLang.Translate("Nivel bajo")
        CheckDom.Text = fLang.Translate("Dom")
        CheckLun.Text = fLang.Translate("Lun")
        CheckMar.Text = fLang.Translate("Mar")
        CheckMie.Text = fLang.Translate("Mié")
        CheckJue.Text = fLang.Translate("Jue")
        CheckVie.Text = fLang.Translate("Vie")
        CheckSab.Text = fLang.Translate("Sáb")
        Config0.Text = fLang.Translate("Configuración 0")
        Config1.Text = fLang.Translate("Configuración 1")
        Config2.Text = fLang.Translate("Configuración 2")
        Config3.Text = fLang.Translate("Configuración 3")
        FrameAcciones.Text = fLang.Translate("Acciones a ejecutar por alarma")
        FrameAlarma.Text = fLang.Translate("Alarmas")
        FrameHorario.Text = fLang.Translate("Rango horario de habilitación")
        FrameNotificacion.Text = fLang.Translate("Notificación por")
        FrameTexto.Text = fLang.Translate("Texto de alarma")
        LabelFinal.Text = fLang.Translate("Final:")
        LabelInicio.Text = fLang.Translate("Inicio:")
        NotGPRS.Text = "Zenrilin"
        NotNone.Text = fLang.Translate("No enviar aviso")
        NotSMS.Text = "SMS"
        NotVoz.Text = fLang.Translate("SMS y llamada")
        NotGPRSSMS.Text = fLang.Translate("Zenrilin y SMS")
        NotGPRSVoz.Text = fLang.Translate("Zenrilin, SMS y llamada")
        ReenvHabil.Text = fLang.Translate("Reenviar")
        RestHabil.Text = fLang.Translate("Mensaje restauración")
        HorarioHabil.Text = fLang.Translate("Siempre")
        FrameConsigna.Text = fLang.Translate("Parámetros de consigna")
        Label7.Text = fLang.Translate("Persist:")
        Label100.Text = fLang.Translate("Rearme:")
    End Sub
    ''' <summary>
    ''' Only stores the number; the controls are reloaded by the next FormLogicMan tick, which also
    ''' forces configuration 0.
    ''' </summary>
    Public Sub ChangeIndex(ByRef NewIndex As Short)
        Index = NewIndex
    End Sub
    ''' <summary>
    ''' Packs the day boxes into a bit mask from Monday = 1 up to Sunday = 64. For example, Monday,
    ''' Wednesday and Sunday give 1 + 4 + 64 = 69.
    ''' </summary>
    Private Function GetWeek() As Byte
        Dim ReturnValue As Byte = 0

        If (CheckLun.CheckState = CheckState.Checked) Then ReturnValue = ReturnValue Or 1
        If (CheckMar.CheckState = CheckState.Checked) Then ReturnValue = ReturnValue Or 2
        If (CheckMie.CheckState = CheckState.Checked) Then ReturnValue = ReturnValue Or 4
        If (CheckJue.CheckState = CheckState.Checked) Then ReturnValue = ReturnValue Or 8
        If (CheckVie.CheckState = CheckState.Checked) Then ReturnValue = ReturnValue Or 16
        If (CheckSab.CheckState = CheckState.Checked) Then ReturnValue = ReturnValue Or 32
        If (CheckDom.CheckState = CheckState.Checked) Then ReturnValue = ReturnValue Or 64

        Return ReturnValue
    End Function

    ''' <summary>
    ''' Inverse of GetWeek: 69 checks Lun, Mie and Dom. Bit 128 is not tied to any box and is
    ''' dropped the next time GetWeek rebuilds the value.
    ''' </summary>
    Private Sub SetWeek(ByRef Week As Byte)
        CheckLun.CheckState = If((Week And 1) = 0, CheckState.Unchecked, CheckState.Checked)
        CheckMar.CheckState = If((Week And 2) = 0, CheckState.Unchecked, CheckState.Checked)
        CheckMie.CheckState = If((Week And 4) = 0, CheckState.Unchecked, CheckState.Checked)
        CheckJue.CheckState = If((Week And 8) = 0, CheckState.Unchecked, CheckState.Checked)
        CheckVie.CheckState = If((Week And 16) = 0, CheckState.Unchecked, CheckState.Checked)
        CheckSab.CheckState = If((Week And 32) = 0, CheckState.Unchecked, CheckState.Checked)
        CheckDom.CheckState = If((Week And 64) = 0, CheckState.Unchecked, CheckState.Checked)
    End Sub

    ''' <summary>
    ''' Fills every control from FlagConf(Index) at slot ConfSelect. It must run before the next
    ''' SaveData whenever Index or ConfSelect changes; otherwise the controls of the previous slot
    ''' would be written into the new one.
    ''' </summary>
    Public Sub LoadData()

        Nombre.Text = FlagConf(Index).Nombre
        AlarmaHabil.CheckState = If(FlagConf(Index).HabilAlarma(ConfSelect), CheckState.Checked, CheckState.Unchecked)
        RestHabil.CheckState = If(FlagConf(Index).HabilRest(ConfSelect), CheckState.Checked, CheckState.Unchecked)
        ReenvHabil.CheckState = If(FlagConf(Index).HabilRenv(ConfSelect), CheckState.Checked, CheckState.Unchecked)

        ' NotNone is set first and each later option is then set from the stored flags. The two
        ' combined options come out true only when both of their flags are true.
        NotNone.Checked = True
        NotSMS.Checked = FlagConf(Index).HabilSMS(ConfSelect)
        NotVoz.Checked = FlagConf(Index).HabilCall(ConfSelect)
        NotGPRS.Checked = FlagConf(Index).HabilGPRS(ConfSelect)
        NotGPRSSMS.Checked = FlagConf(Index).HabilGPRS(ConfSelect) And FlagConf(Index).HabilSMS(ConfSelect)
        NotGPRSVoz.Checked = FlagConf(Index).HabilGPRS(ConfSelect) And FlagConf(Index).HabilCall(ConfSelect)

        TextoAlarma.Text = FlagConf(Index).TextoAlarma(ConfSelect)

        HorarioHabil.CheckState = If(FlagConf(Index).Siempre(ConfSelect), CheckState.Checked, CheckState.Unchecked)
        ' Only the stored hour, minute and second are carried over, placed on today's date. If
        ' reading the stored time fails, the picker falls back to 00:00:00 today.
        Try
            HoraInicio.Value = New Date(Now.Year, Now.Month, Now.Day, _
                            FlagConf(Index).StartTime(ConfSelect).Hour, _
                            FlagConf(Index).StartTime(ConfSelect).Minute, _
                            FlagConf(Index).StartTime(ConfSelect).Second)
        Catch ex As Exception
            HoraInicio.Value = New Date(Now.Year, Now.Month, Now.Day, 0, 0, 0)
        End Try

        Try
            HoraFinal.Value = New Date(Now.Year, Now.Month, Now.Day, _
                            FlagConf(Index).StopTime(ConfSelect).Hour, _
                            FlagConf(Index).StopTime(ConfSelect).Minute, _
                            FlagConf(Index).StopTime(ConfSelect).Second)
        Catch ex As Exception
            HoraFinal.Value = New Date(Now.Year, Now.Month, Now.Day, 0, 0, 0)
        End Try

        Call SetWeek(FlagConf(Index).Week(ConfSelect))

        ' CStr follows the current culture, so under a comma decimal separator 1.5 would show as
        ' "1,5". The replacement gives "1.5", which Val in SaveData reads as 1.5 rather than
        ' stopping at the comma and returning 1.
        Persist.Text = CStr(FlagConf(Index).Persist(ConfSelect)).Replace(",", ".")
        Rearm.Text = CStr(FlagConf(Index).Rearm(ConfSelect)).Replace(",", ".")

        Call comprobar_icono_engranaje_acciones_configuradas()
        Call comprobar_icono_campana_alarmas_configuradas()
    End Sub
    ''' <summary>
    ''' Called on every timer tick. With On Error Resume Next, a failing assignment is skipped and
    ''' the remaining fields are still written.
    ''' </summary>
    Public Sub SaveData()
        On Error Resume Next

        FlagConf(Index).Nombre = Nombre.Text
        FlagConf(Index).HabilAlarma(ConfSelect) = AlarmaHabil.Checked
        FlagConf(Index).HabilRest(ConfSelect) = RestHabil.Checked
        FlagConf(Index).HabilRenv(ConfSelect) = ReenvHabil.Checked
        FlagConf(Index).HabilSMS(ConfSelect) = NotSMS.Checked
        FlagConf(Index).HabilCall(ConfSelect) = NotVoz.Checked
        FlagConf(Index).HabilGPRS(ConfSelect) = NotGPRS.Checked

        ' The combined options override the three separate flags written just above. If both
        ' combined options were checked, the second block runs last and wins: SMS false, call
        ' true, GPRS true.
        If (NotGPRSSMS.Checked = True) Then
            FlagConf(Index).HabilSMS(ConfSelect) = True
            FlagConf(Index).HabilCall(ConfSelect) = False
            FlagConf(Index).HabilGPRS(ConfSelect) = True
        End If
        If (NotGPRSVoz.Checked = True) Then
            FlagConf(Index).HabilSMS(ConfSelect) = False
            FlagConf(Index).HabilCall(ConfSelect) = True
            FlagConf(Index).HabilGPRS(ConfSelect) = True
        End If

        FlagConf(Index).TextoAlarma(ConfSelect) = TextoAlarma.Text

        FlagConf(Index).Siempre(ConfSelect) = HorarioHabil.Checked
        ' The full picker value is stored, so the date part is whatever date the picker holds,
        ' which LoadData sets to today.
        FlagConf(Index).StartTime(ConfSelect) = HoraInicio.Value
        FlagConf(Index).StopTime(ConfSelect) = HoraFinal.Value
        FlagConf(Index).Week(ConfSelect) = GetWeek()

        ' Val reads a leading number with a period as separator regardless of culture: "2.5" gives
        ' 2.5, while an empty or non-numeric text gives 0.
        FlagConf(Index).Persist(ConfSelect) = Val(Persist.Text)
        FlagConf(Index).Rearm(ConfSelect) = Val(Rearm.Text)

    End Sub
    ''' <summary>
    ''' Arguments go in the order value, section, key. The sections are "FLAG 0" to "FLAG 15", and
    ''' the keys carry a space after the parenthesis, as in "HABIL( 0)". RestoreConf builds the same
    ''' strings, so the two must change together.
    ''' </summary>
    Public Sub SaveConf(ByRef ini As IniFile)
        Dim Flag As Short
        Dim Config As Short
        Dim Action As Short

        For Flag = 0 To 15
            ini.SetKeyValue(FlagConf(Flag).Nombre, "FLAG " & CStr(Flag), "NOMBRE")
            ' The slot loop covers only configuration 0, so slots 1 to 3 are not written to the
            ' file.
            For Config = 0 To 0
                ini.SetKeyValue(BoolToString(FlagConf(Flag).HabilAlarma(Config)), "FLAG " & CStr(Flag), "HABIL( " & CStr(Config) & ")")
                ini.SetKeyValue(BoolToString(FlagConf(Flag).HabilRest(Config)), "FLAG " & CStr(Flag), "REST( " & CStr(Config) & ")")
                ini.SetKeyValue(BoolToString(FlagConf(Flag).HabilRenv(Config)), "FLAG " & CStr(Flag), "RENV( " & CStr(Config) & ")")

                ini.SetKeyValue(BoolToString(FlagConf(Flag).HabilSMS(Config)), "FLAG " & CStr(Flag), "SMS( " & CStr(Config) & ")")

                ini.SetKeyValue(BoolToString(FlagConf(Flag).HabilCall(Config)), "FLAG " & CStr(Flag), "VOZ( " & CStr(Config) & ")")
                ini.SetKeyValue(BoolToString(FlagConf(Flag).HabilGPRS(Config)), "FLAG " & CStr(Flag), "GPRS( " & CStr(Config) & ")")

                ini.SetKeyValue(FlagConf(Flag).TextoAlarma(Config), "FLAG " & CStr(Flag), "TEXTO( " & CStr(Config) & ")")

                ' The comma is replaced so the file always holds a period decimal separator, which
                ' Val in RestoreConf reads back under any culture.
                ini.SetKeyValue(CStr(FlagConf(Flag).Persist(Config)).Replace(",", "."), "FLAG " & CStr(Flag), "PERSIST( " & CStr(Config) & ")")
                ini.SetKeyValue(CStr(FlagConf(Flag).Rearm(Config)).Replace(",", "."), "FLAG " & CStr(Flag), "REARM( " & CStr(Config) & ")")

                ini.SetKeyValue(BoolToString(FlagConf(Flag).Siempre(Config)), "FLAG " & CStr(Flag), "SIEMPRE( " & CStr(Config) & ")")

                ' The colons are escaped so they are written literally rather than as the
                ' culture's time separator, for example "07:05:00".
                ini.SetKeyValue(FlagConf(Flag).StartTime(Config).ToString("HH\:mm\:ss"), "FLAG " & CStr(Flag), "INICIO( " & CStr(Config) & ")")
                ini.SetKeyValue(FlagConf(Flag).StopTime(Config).ToString("HH\:mm\:ss"), "FLAG " & CStr(Flag), "FINAL( " & CStr(Config) & ")")
                ini.SetKeyValue(CStr(FlagConf(Flag).Week(Config)), "FLAG " & CStr(Flag), "SEMANA( " & CStr(Config) & ")")

                For Action = 0 To 7
                    ' Action keys hold the slot and the action number separated by a space, for
                    ' example "ACTHI( 0 3)" for action 3 of slot 0.
                    ini.SetKeyValue(CStr(FlagConf(Flag).ActHi(Config, Action)), "FLAG " & CStr(Flag), "ACTHI( " & CStr(Config) & " " & CStr(Action) & ")")
                    ini.SetKeyValue(CStr(FlagConf(Flag).ActLo(Config, Action)), "FLAG " & CStr(Flag), "ACTLO( " & CStr(Config) & " " & CStr(Action) & ")")
                Next
            Next
        Next
    End Sub

    Public Sub RestoreConf()
        ' A failing line is skipped and keeps whatever Clear left; the rest are still read, and
        ' LoadData, SaveData and the name refresh still run.
        On Error Resume Next

        Dim Flag As Short
        Dim Config As Short
        Dim Action As Short

        ' Clear resets every entry first, so any key missing from the file keeps its default
        ' rather than an older value.
        Call Clear()

        For Flag = 0 To 15
            FlagConf(Flag).Nombre = CurrentIniFile.GetKeyValue("FLAG " & CStr(Flag), "NOMBRE")
            For Config = 0 To 0
                FlagConf(Flag).HabilAlarma(Config) = StringToBool(CurrentIniFile.GetKeyValue("FLAG " & CStr(Flag), "HABIL( " & CStr(Config) & ")"))
                FlagConf(Flag).HabilRest(Config) = StringToBool(CurrentIniFile.GetKeyValue("FLAG " & CStr(Flag), "REST( " & CStr(Config) & ")"))
                FlagConf(Flag).HabilRenv(Config) = StringToBool(CurrentIniFile.GetKeyValue("FLAG " & CStr(Flag), "RENV( " & CStr(Config) & ")"))

                FlagConf(Flag).HabilSMS(Config) = StringToBool(CurrentIniFile.GetKeyValue("FLAG " & CStr(Flag), "SMS( " & CStr(Config) & ")"))
                FlagConf(Flag).HabilCall(Config) = StringToBool(CurrentIniFile.GetKeyValue("FLAG " & CStr(Flag), "VOZ( " & CStr(Config) & ")"))
                FlagConf(Flag).HabilGPRS(Config) = StringToBool(CurrentIniFile.GetKeyValue("FLAG " & CStr(Flag), "GPRS( " & CStr(Config) & ")"))

                FlagConf(Flag).TextoAlarma(Config) = CurrentIniFile.GetKeyValue("FLAG " & CStr(Flag), "TEXTO( " & CStr(Config) & ")")

                FlagConf(Flag).Persist(Config) = Val(CurrentIniFile.GetKeyValue("FLAG " & CStr(Flag), "PERSIST( " & CStr(Config) & ")"))
                FlagConf(Flag).Rearm(Config) = Val(CurrentIniFile.GetKeyValue("FLAG " & CStr(Flag), "REARM( " & CStr(Config) & ")"))

                FlagConf(Flag).Siempre(Config) = StringToBool(CurrentIniFile.GetKeyValue("FLAG " & CStr(Flag), "SIEMPRE( " & CStr(Config) & ")"))

                ' "H:m:s" accepts both "07:05:00", as SaveConf writes it, and "7:5:0". A missing
                ' or malformed time raises and that line is skipped. The date part is today's date.
                FlagConf(Flag).StartTime(Config) = Date.ParseExact(CurrentIniFile.GetKeyValue("FLAG " & CStr(Flag), "INICIO( " & CStr(Config) & ")").Trim(), "H:m:s", Nothing)
                FlagConf(Flag).StopTime(Config) = Date.ParseExact(CurrentIniFile.GetKeyValue("FLAG " & CStr(Flag), "FINAL( " & CStr(Config) & ")").Trim(), "H:m:s", Nothing)
                ' A stored value above 255 overflows the Byte and that line is also skipped.
                FlagConf(Flag).Week(Config) = Val(CurrentIniFile.GetKeyValue("FLAG " & CStr(Flag), "SEMANA( " & CStr(Config) & ")"))

                For Action = 0 To 7
                    FlagConf(Flag).ActHi(Config, Action) = Val(CurrentIniFile.GetKeyValue("FLAG " & CStr(Flag), "ACTHI( " & CStr(Config) & " " & CStr(Action) & ")"))
                    FlagConf(Flag).ActLo(Config, Action) = Val(CurrentIniFile.GetKeyValue("FLAG " & CStr(Flag), "ACTLO( " & CStr(Config) & " " & CStr(Action) & ")"))
                Next
            Next
        Next

        ' Once everything is read, the selected entry is shown and written back from the controls,
        ' so it ends up holding the form's reading of the loaded values, with times on today's
        ' date. The navigation subtitles are then updated to the new names.
        LoadData()
        SaveData()
        UpdateNavigationIndexName()

L0:
    End Sub
    ''' <summary>
    ''' The timer is enabled only between Activated and Deactivate, so edits are saved only while
    ''' the form is active.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        FormLogicMan()
    End Sub
    Private Sub Flags_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated

        Call LoadText()

        ' Every activation starts on configuration 0. If the previous tick was on another slot,
        ' the next tick sees the change in ConfSelect and reloads.
        Me.Config0.Checked = True
        ConfSelect = 0

        Me.Timer1.Enabled = True
    End Sub

    Private Sub Flags_Deactivate(sender As Object, e As EventArgs) Handles MyBase.Deactivate
        ' Stopping the timer ends the continuous SaveData. The subtitles are refreshed so the
        ' latest names show while the form is inactive.
        Me.Timer1.Enabled = False
        UpdateNavigationIndexName()

    End Sub
    ''' <summary>
    ''' Static locals keep the last seen values between ticks. Starting at -1 makes the first tick
    ''' always load the current entry.
    ''' </summary>
    Private Sub FormLogicMan()

        Static LastID As Integer = -1
        Static LastIndex As Integer = -1
        Static LastConf As Integer = -1
        Static LastRow As Integer = -1
        Dim BoolAux As Boolean

        If (Not LastID = CurrentDevice.ID) Then
            LastID = CurrentDevice.ID
        End If


        ' The reload on an entry change, and the one on a slot change below, must both happen
        ' before SaveData at the end of this tick. Otherwise the controls of the old entry or slot
        ' would overwrite the new one.
        If (Not LastIndex = Index) Then
            LastIndex = Index
            Me.Config0.Checked = True
            ConfSelect = 0
            Call LoadData()
        End If

        ' ConfSelect follows whichever Config button is checked. The buttons are checked in order
        ' 0 to 3, so if several were checked, the highest would win.
        If (Me.Config0.Checked = True) Then ConfSelect = 0
        If (Me.Config1.Checked = True) Then ConfSelect = 1
        If (Me.Config2.Checked = True) Then ConfSelect = 2
        If (Me.Config3.Checked = True) Then ConfSelect = 3

        If (Not LastConf = ConfSelect) Then
            LastConf = ConfSelect
            LoadData()
        End If


        ' Every alarm detail control follows the Habilitar alarma box.
        If (AlarmaHabil.CheckState = CheckState.Checked) Then
            BoolAux = True
        Else
            BoolAux = False
        End If

        RestHabil.Enabled = BoolAux
        ReenvHabil.Enabled = BoolAux
        NotSMS.Enabled = BoolAux
        NotVoz.Enabled = BoolAux
        NotGPRS.Enabled = BoolAux
        NotGPRSSMS.Enabled = BoolAux
        NotGPRSVoz.Enabled = BoolAux
        NotNone.Enabled = BoolAux
        TextoAlarma.Enabled = BoolAux
        Persist.Enabled = BoolAux
        Rearm.Enabled = BoolAux
        Persist.Enabled = BoolAux
        BotonAlto.Enabled = BoolAux
        BotonBajo.Enabled = BoolAux
        LabelInicio.Enabled = BoolAux
        LabelFinal.Enabled = BoolAux
        HorarioHabil.Enabled = BoolAux

        ' The schedule controls are enabled only when the alarm is enabled and Siempre is
        ' unchecked. HorarioHabil.Enabled was just set from the alarm box, so testing it here
        ' covers a disabled alarm.
        If ((HorarioHabil.CheckState = CheckState.Checked) Or _
            (HorarioHabil.Enabled = False)) Then
            BoolAux = False
        Else
            BoolAux = True
        End If
        HoraInicio.Enabled = BoolAux
        HoraFinal.Enabled = BoolAux
        CheckLun.Enabled = BoolAux
        CheckMar.Enabled = BoolAux
        CheckMie.Enabled = BoolAux
        CheckJue.Enabled = BoolAux
        CheckVie.Enabled = BoolAux
        CheckSab.Enabled = BoolAux
        CheckDom.Enabled = BoolAux

        Call BoxError(Persist, "float")
        Call BoxError(Rearm, "float")

        ' Writes the controls into the current entry and slot on every tick, then refreshes the
        ' icons and subtitles from the values just saved.
        Call SaveData()
        Call comprobar_icono_engranaje_acciones_configuradas()
        Call comprobar_icono_campana_alarmas_configuradas()
        UpdateNavigationIndexName()

    End Sub

    ''' <summary>
    ''' Only the bell for configuration 0 reflects data; the bells for slots 1 to 3 are always
    ''' hidden, matching SaveConf, which persists only slot 0.
    ''' </summary>
    Private Sub comprobar_icono_campana_alarmas_configuradas()
        ImagenAlarmaConfigurada_0.Visible = FlagConf(Index).HabilAlarma(0)
        ImagenAlarmaConfigurada_1.Visible = False
        ImagenAlarmaConfigurada_2.Visible = False
        ImagenAlarmaConfigurada_3.Visible = False
    End Sub
    ''' <summary>
    ''' A button shows the gear image from Principal when any of its eight action values for the
    ''' selected slot is above zero. Zero or negative values count as no action.
    ''' </summary>
    Private Sub comprobar_icono_engranaje_acciones_configuradas()
        Dim MostarAcciones As Boolean = False
        For cont = 0 To 7
            If FlagConf(Index).ActHi(ConfSelect, cont) > 0 Then
                MostarAcciones = True
            End If
        Next
        If MostarAcciones Then
            BotonAlto.Image = Principal.ImagenEngranaje.Image
        Else
            BotonAlto.Image = Nothing
        End If

        MostarAcciones = False
        For cont = 0 To 7
            If FlagConf(Index).ActLo(ConfSelect, cont) > 0 Then
                MostarAcciones = True
            End If
        Next
        If MostarAcciones Then
            BotonBajo.Image = Principal.ImagenEngranaje.Image
        Else
            BotonBajo.Image = Nothing
        End If
    End Sub
    ''' <summary>
    ''' Refreshes the subtitles of all 16 flag navigation buttons on Principal, not only the entry
    ''' being edited.
    ''' </summary>
    Public Sub UpdateNavigationIndexName()
        Dim IndexButton As Short
        For IndexButton = 0 To 15
            Call ActualizarSubtituloBotonSubnavegacion(IndexButton)
        Next
    End Sub

    '----------------------------------------------------------------
    Private Sub ActualizarSubtituloBotonSubnavegacion(ByRef Index As Short)

        ' The Index parameter shadows the field, so this method works on the button number it is
        ' given, not on the entry being edited.
        Dim nombre_subtitulo_boton_subnavegacion As String = ""

        If FlagConf(Index).Nombre <> "" Then
            nombre_subtitulo_boton_subnavegacion = FlagConf(Index).Nombre
        Else
            nombre_subtitulo_boton_subnavegacion = ""
        End If

        ' The button key is built as "Flag_" & number & "subtitulo", for example
        ' "Flag_3subtitulo". An empty name is passed on as an empty subtitle.
        Call Principal.cambiar_subtitulo_boton_subnavegacion("Flag_" + CStr(Index) + "subtitulo", nombre_subtitulo_boton_subnavegacion)
    End Sub
    Private Sub CheckVie_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckVie.CheckedChanged
    End Sub
    Private Sub CheckJue_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckJue.CheckedChanged
    End Sub
    Private Sub CheckMie_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckMie.CheckedChanged
    End Sub
    Private Sub CheckMar_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckMar.CheckedChanged
    End Sub
    Private Sub CheckLun_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckLun.CheckedChanged
    End Sub
    ''' <summary>
    ''' Puts every one of the flags back to its defaults (see ClearConf) and shows them.
    ''' </summary>
    Public Sub Clear()
        For Each c In FlagConf
            ClearConf(c)
        Next
        LoadData()
    End Sub

End Class
End Namespace
