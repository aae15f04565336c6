' Saves the sixteen 1-Wire probe settings to an INI file, restores them, and runs the form's
' polling UI logic. SaveConf writes each probe to a "1WIRE n" section, with four alarm
' configurations per probe and eight action slots per alarm. RestoreConf reads the same keys back
' from CurrentInifile after resetting every probe with Clear, then refreshes the form. While the
' form is active, a timer calls FormLogicMan repeatedly. It reloads the controls when the selected
' probe (Index) or alarm configuration (ConfSelect) changes, enables controls from the checkboxes,
' writes the controls back with SaveData and redraws the icons. All of these share OneWireConf,
' Index and ConfSelect.
Namespace UniversalConfigTool
Partial Public Class E_OneWire
    Inherits Form

#Region "Config Save/Restore"

    Public Sub SaveConf(ByRef ini As IniFile)

        ' Probe i goes to section "1WIRE i", so probe 3 uses "1WIRE 3". Every key name here,
        ' including the space after the opening parenthesis in keys like "HABIL( 0)", must match
        ' RestoreConf character for character or the value will not be found on restore.
        For i As Int16 = 0 To 15
            ini.SetKeyValue(OneWireConf(i).Nombre, "1WIRE " & i, "NOMBRE")
            ini.SetKeyValue(OneWireConf(i).Unidad, "1WIRE " & i, "UNIDAD")
            ini.SetKeyValue(CStr(OneWireConf(i).ProbeHeight), "1WIRE " & i, "PRHEIGHT")
            ini.SetKeyValue(CStr(OneWireConf(i).Filtering), "1WIRE " & i, "FILTER")
            ini.SetKeyValue(CStr(OneWireConf(i).Interfaz), "1WIRE " & i, "INTERFAZ")

            ' Booleans pass through BoolToString here and StringToBool on restore, so those two
            ' must stay inverse to each other.
            ini.SetKeyValue(BoolToString(OneWireConf(i).ID), "1WIRE " & i, "ID")

            'OW ADDRESS TRIMMING
            ini.SetKeyValue(Mid(OneWireConf(i).Address, 1, 15), "1WIRE " & i, "ADDRESS1")
            ' The address is stored as two 15-character halves: characters 1–15 and characters
            ' 17–31. Character 16 is not written, and RestoreConf always rejoins the halves with
            ' ".", so whatever sat at position 16 comes back as a dot.
            ini.SetKeyValue(Mid(OneWireConf(i).Address, 17, 15), "1WIRE " & i, "ADDRESS2")

            ' The four alarm configurations j = 0..3 are the ones chosen on the form with
            ' Config0..Config3.
            For j As Int16 = 0 To 3
                ini.SetKeyValue(BoolToString(OneWireConf(i).HabilAlarma(j)), "1WIRE " & i, "HABIL( " & j & ")")
                ini.SetKeyValue(BoolToString(OneWireConf(i).HabilRest(j)), "1WIRE " & i, "REST( " & j & ")")
                ini.SetKeyValue(BoolToString(OneWireConf(i).HabilRenv(j)), "1WIRE " & i, "RENV( " & j & ")")
                ini.SetKeyValue(BoolToString(OneWireConf(i).HabilSMS(j)), "1WIRE " & i, "SMS( " & j & ")")
                ini.SetKeyValue(BoolToString(OneWireConf(i).HabilCall(j)), "1WIRE " & i, "VOZ( " & j & ")")
                ini.SetKeyValue(BoolToString(OneWireConf(i).HabilGPRS(j)), "1WIRE " & i, "GPRS( " & j & ")")
                ini.SetKeyValue(OneWireConf(i).TextoAlarma(j), "1WIRE " & i, "TEXTO( " & j & ")")
                ' CStr formats with the current culture, so on a comma-decimal system 1.5 becomes
                ' "1,5". Val on restore only accepts "." and would read "1,5" as 1. Replacing the
                ' comma keeps the round trip exact.
                ini.SetKeyValue(CStr(OneWireConf(i).Minimo(j)).Replace(",", "."), "1WIRE " & i, "MINIMO( " & j & ")")
                ini.SetKeyValue(CStr(OneWireConf(i).Maximo(j)).Replace(",", "."), "1WIRE " & i, "MAXIMO( " & j & ")")
                ini.SetKeyValue(CStr(OneWireConf(i).Histeresis(j)).Replace(",", "."), "1WIRE " & i, "HISTERESIS( " & j & ")")
                ini.SetKeyValue(CStr(OneWireConf(i).Persistencia(j)).Replace(",", "."), "1WIRE " & i, "PERSISTENCIA( " & j & ")")
                ini.SetKeyValue(BoolToString(OneWireConf(i).Siempre(j)), "1WIRE " & i, "SIEMPRE( " & j & ")")
                ' The colons are escaped so they are written literally instead of as the culture's
                ' time separator. RestoreConf parses with "H:m:s", which accepts this "08:05:00"
                ' form. Only the time of day is kept.
                ini.SetKeyValue((OneWireConf(i).StartTime(j)).ToString("HH\:mm\:ss"), "1WIRE " & i, "INICIO( " & j & ")") 'TIME FORMAT
                ini.SetKeyValue((OneWireConf(i).StopTime(j)).ToString("HH\:mm\:ss"), "1WIRE " & i, "FINAL( " & j & ")") 'TIME FORMAT
                ini.SetKeyValue(CStr(OneWireConf(i).Week(j)), "1WIRE " & i, "SEMANA( " & j & ")")
                ' Eq is stored as its integer value under the key FLAG and read back with Val.
                ini.SetKeyValue(CStr(CInt(OneWireConf(i).Eq(j))), "1WIRE " & i, "FLAG( " & j & ")")

                ' Each alarm has eight action slots each for high alarm (ActHi), low alarm (ActLo)
                ' and end of alarm (ActNo). Keys hold both indexes, for example "ACTHI( 2 5)".
                For k As Int16 = 0 To 7
                    ini.SetKeyValue(CStr(CInt(OneWireConf(i).ActHi(j, k))), "1WIRE " & i, "ACTHI( " & j & " " & k & ")")
                    ini.SetKeyValue(CStr(CInt(OneWireConf(i).ActLo(j, k))), "1WIRE " & i, "ACTLO( " & j & " " & k & ")")
                    ini.SetKeyValue(CStr(CInt(OneWireConf(i).ActNo(j, k))), "1WIRE " & i, "ACTNO( " & j & " " & k & ")")
                Next
            Next
        Next
    End Sub

    ''' <summary>
    ''' On Error Resume Next skips any statement that throws and continues with the next one. An
    ''' empty or malformed INICIO/FINAL value makes ParseExact throw, so that assignment is skipped
    ''' and the field keeps what Clear gave it.
    ''' </summary>
    Public Sub RestoreConf()

        On Error Resume Next

        ' Clear runs first so that any field whose read or parse fails is left at its default
        ' rather than at the previously loaded probe's value.
        Clear()

        For i As Int16 = 0 To 15
            OneWireConf(i).Nombre = CurrentInifile.GetKeyValue("1WIRE " & CStr(i), "NOMBRE")
            OneWireConf(i).Unidad = CurrentInifile.GetKeyValue("1WIRE " & CStr(i), "UNIDAD")
            ' Val returns 0 for empty or non-numeric text and stops at the first invalid
            ' character, so "12abc" gives 12.
            OneWireConf(i).ProbeHeight = Val(CurrentInifile.GetKeyValue("1WIRE " & CStr(i), "PRHEIGHT"))
            OneWireConf(i).Filtering = Val(CurrentInifile.GetKeyValue("1WIRE " & CStr(i), "FILTER"))
            OneWireConf(i).Interfaz = Val(CurrentInifile.GetKeyValue("1WIRE " & CStr(i), "INTERFAZ"))

            OneWireConf(i).ID = StringToBool(CurrentInifile.GetKeyValue("1WIRE " & CStr(i), "ID"))
            ' This rebuilds the address in the layout SaveConf split it from, with "." as the 16th
            ' character.
            OneWireConf(i).Address = CurrentInifile.GetKeyValue("1WIRE " & CStr(i), "ADDRESS1") & "." & CurrentInifile.GetKeyValue("1WIRE " & CStr(i), "ADDRESS2")

            For j As Int16 = 0 To 3
                OneWireConf(i).HabilAlarma(j) = StringToBool(CurrentInifile.GetKeyValue("1WIRE " & CStr(i), "HABIL( " & CStr(j) & ")"))
                OneWireConf(i).HabilRest(j) = StringToBool(CurrentInifile.GetKeyValue("1WIRE " & CStr(i), "REST( " & CStr(j) & ")"))
                OneWireConf(i).HabilRenv(j) = StringToBool(CurrentInifile.GetKeyValue("1WIRE " & CStr(i), "RENV( " & CStr(j) & ")"))
                OneWireConf(i).HabilSMS(j) = StringToBool(CurrentInifile.GetKeyValue("1WIRE " & CStr(i), "SMS( " & CStr(j) & ")"))
                OneWireConf(i).HabilGPRS(j) = StringToBool(CurrentInifile.GetKeyValue("1WIRE " & CStr(i), "GPRS( " & CStr(j) & ")"))
                OneWireConf(i).HabilCall(j) = StringToBool(CurrentInifile.GetKeyValue("1WIRE " & CStr(i), "VOZ( " & CStr(j) & ")"))
                OneWireConf(i).TextoAlarma(j) = CurrentInifile.GetKeyValue("1WIRE " & CStr(i), "TEXTO( " & CStr(j) & ")")
                OneWireConf(i).Minimo(j) = Val(CurrentInifile.GetKeyValue("1WIRE " & CStr(i), "MINIMO( " & CStr(j) & ")"))
                OneWireConf(i).Maximo(j) = Val(CurrentInifile.GetKeyValue("1WIRE " & CStr(i), "MAXIMO( " & CStr(j) & ")"))
                OneWireConf(i).Histeresis(j) = Val(CurrentInifile.GetKeyValue("1WIRE " & CStr(i), "HISTERESIS( " & CStr(j) & ")"))
                OneWireConf(i).Persistencia(j) = Val(CurrentInifile.GetKeyValue("1WIRE " & CStr(i), "PERSISTENCIA( " & CStr(j) & ")"))
                OneWireConf(i).Siempre(j) = StringToBool(CurrentInifile.GetKeyValue("1WIRE " & CStr(i), "SIEMPRE( " & CStr(j) & ")"))
                ' ParseExact with "H:m:s" accepts both "08:05:00" and "8:5:0". Trim removes spaces
                ' the INI reader may leave. With a Nothing provider the current culture is used,
                ' and the date part is the current date, which SaveConf discards again.
                OneWireConf(i).StartTime(j) = DateTime.ParseExact(CurrentInifile.GetKeyValue("1WIRE " & CStr(i), "INICIO( " & CStr(j) & ")").Trim, "H:m:s", Nothing) 'TIME FORMAT
                OneWireConf(i).StopTime(j) = DateTime.ParseExact(CurrentInifile.GetKeyValue("1WIRE " & CStr(i), "FINAL( " & CStr(j) & ")").Trim, "H:m:s", Nothing) 'TIME FORMAT
                OneWireConf(i).Week(j) = Val(CurrentInifile.GetKeyValue("1WIRE " & CStr(i), "SEMANA( " & CStr(j) & ")"))
                OneWireConf(i).Eq(j) = Val(CurrentInifile.GetKeyValue("1WIRE " & CStr(i), "FLAG( " & CStr(j) & ")"))

                For k As Int16 = 0 To 7
                    OneWireConf(i).ActHi(j, k) = Val(CurrentInifile.GetKeyValue("1WIRE " & CStr(i), "ACTHI( " & CStr(j) & " " & CStr(k) & ")"))
                    OneWireConf(i).ActLo(j, k) = Val(CurrentInifile.GetKeyValue("1WIRE " & CStr(i), "ACTLO( " & CStr(j) & " " & CStr(k) & ")"))
                    OneWireConf(i).ActNo(j, k) = Val(CurrentInifile.GetKeyValue("1WIRE " & CStr(i), "ACTNO( " & CStr(j) & " " & CStr(k) & ")"))
                Next
            Next
        Next

        ' LoadData shows the restored values in the controls, replacing what Clear displayed.
        ' SaveData is the same call FormLogicMan makes after reading the controls on each tick.
        LoadData()
        SaveData()

        ' This refreshes the navigation list so restored probe names appear there.
        UpdateNavigationIndexName()

    End Sub

#End Region

#Region "Programacion"

    ''' <summary>
    ''' The timer only runs between Activated and Deactivate, so FormLogicMan polls the form only
    ''' while it has focus.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        FormLogicMan()
    End Sub

    Private Sub E_OneWire_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        'Preservamos Idioma
        LoadText()

        ' Each activation starts again at alarm configuration 0. FormLogicMan's change checks then
        ' reload that configuration on the next tick.
        Config0.Checked = True
        ConfSelect = 0
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Stopping the timer means no SaveData or control rewrites happen while another form is
    ''' active.
    ''' </summary>
    Private Sub E_OneWire_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' The logic is driven by polling: every tick re-derives the enabled states from the current
    ''' checkbox values, saves the controls and redraws the icons, instead of reacting to individual
    ''' control events.
    ''' </summary>
    Private Sub FormLogicMan()

        ' Static locals keep their values between ticks. Starting LastIndex and LastConfSelect at
        ' -1 guarantees the first tick sees a change and loads data.
        Static LastIndex As Int32 = -1
        Static LastConfSelect As Int32 = -1
        Static Int As Int32 = -1
        Static LastUNum As Single = -1

        Dim bEnable As Boolean

        ' Switching to another probe forces alarm configuration 0 and reloads. If the previous
        ' ConfSelect was, say, 2, the check below sees 0 ≠ 2 and calls LoadData a second time.
        If LastIndex <> Index Then
            LastIndex = Index
            Config0.Checked = True
            ConfSelect = 0
            LoadData()
        End If

        ' These checks run in order, so if several radio buttons reported Checked, the
        ' highest-numbered one would win.
        If Config0.Checked = True Then ConfSelect = 0
        If Config1.Checked = True Then ConfSelect = 1
        If Config2.Checked = True Then ConfSelect = 2
        If Config3.Checked = True Then ConfSelect = 3

        If LastConfSelect <> ConfSelect Then
            LastConfSelect = ConfSelect
            LoadData()
        End If

        ' CheckState 1 is Checked. An Indeterminate box (2) is treated like unchecked, disabling
        ' every alarm control below.
        If AlarmaHabil.CheckState = 1 Then
            bEnable = True
        Else
            bEnable = False
        End If
        RestHabil.Enabled = bEnable
        ReenvHabil.Enabled = bEnable
        NotSMS.Enabled = bEnable
        NotVoz.Enabled = bEnable
        NotGPRS.Enabled = bEnable
        NotGPRSSMS.Enabled = bEnable
        NotGPRSVoz.Enabled = bEnable
        NotNone.Enabled = bEnable
        TextoAlarma.Enabled = bEnable
        Maximo.Enabled = bEnable
        Minimo.Enabled = bEnable
        Histeresis.Enabled = bEnable
        Persist.Enabled = bEnable
        BotonAlto.Enabled = bEnable
        BotonNormal.Enabled = bEnable
        BotonBajo.Enabled = bEnable
        LabelInicio.Enabled = bEnable
        LabelFinal.Enabled = bEnable
        LabelFlag.Enabled = bEnable
        FlagCombo.Enabled = bEnable

        'Horario/Siempre Activo
        HorarioHabil.Enabled = bEnable
        ' The time window and weekday controls are enabled only when the alarm is enabled and
        ' HorarioHabil is unchecked. For example, with the alarm on and HorarioHabil checked, the
        ' hour and day controls are disabled.
        If HorarioHabil.CheckState = 1 Or HorarioHabil.Enabled = False Then
            bEnable = False
        Else
            bEnable = True
        End If
        HoraInicio.Enabled = bEnable
        HoraFinal.Enabled = bEnable

        CheckLun.Enabled = bEnable
        CheckMar.Enabled = bEnable
        CheckMie.Enabled = bEnable
        CheckJue.Enabled = bEnable
        CheckVie.Enabled = bEnable
        CheckSab.Enabled = bEnable
        CheckDom.Enabled = bEnable

        'Modo Select
        If Int_NoHabil.Checked = True Then
            ' IntSelect gets a mode code: 0 none, 4 temperature, 5 humidity, 9 level. bEnable is
            ' reused here for the name, unit and ID frames.
            IntSelect = 0
            bEnable = False
            FrameAlturaSondaNivel.Visible = False
        End If

        If Int_1WTemp.Checked = True Then
            IntSelect = 4
            bEnable = True
            FrameAlturaSondaNivel.Visible = False
        End If

        If Int_1WHum.Checked = True Then
            IntSelect = 5
            bEnable = True
            FrameAlturaSondaNivel.Visible = False
        End If

        ' The probe height frame is shown only in level mode.
        If Int_1WLevel.Checked = True Then
            IntSelect = 9
            bEnable = True
            FrameAlturaSondaNivel.Visible = True
        End If

        FrameNombre.Enabled = bEnable
        FrameUnidad.Enabled = bEnable
        FrameID.Enabled = bEnable
        If OptionId.Checked Then
            ID.Enabled = True
            BotonLeerId.Enabled = True
        Else
            ' While OptionId is off, the ID box is overwritten on every tick, so anything typed
            ' there does not survive.
            ID.Enabled = False
            BotonLeerId.Enabled = False
            ID.Text = ""
            ID.Text = "000 000 000 000 000 000 000 000"
        End If

        'Texto
        Select Case ComboFiltrado.SelectedIndex
            ' The help text follows the filter index 0–2. Any other index, such as -1 when nothing
            ' is selected, leaves T1 unchanged.
            Case 0
                T1.Text = Globales.fLang.Translate("Filtrado para depósitos o canales sin turbulencia. Consumo energético bajo.", -1)
            Case 1
                T1.Text = Globales.fLang.Translate("Filtrado para canales con poca turbulencia. Consumo energético medio.", -1)
            Case 2
                T1.Text = Globales.fLang.Translate("Filtrado para canales con mucha turbulencia. Consumo energético alto.", -1)
        End Select


        ' Each numeric box is checked against a format name: signed float for the limits, unsigned
        ' float for hysteresis, and unsigned int for persistence and probe height.
        BoxError(Me.Minimo, "float")
        BoxError(Me.Maximo, "float")
        BoxError(Me.Histeresis, "ufloat")
        BoxError(Me.Persist, "uint")
        BoxError(Me.AlturaSondaNivel, "uint")

        ' SaveData runs before the icon checks, and those checks read OneWireConf rather than the
        ' controls.
        SaveData()

        'Cambios en el engranaje
        comprobar_icono_engranaje_acciones_configuradas()

        'Cambios en las campanas
        comprobar_icono_campana_alarmas_configuradas()

        'Cambiar el nombre seleccionado en las Lista de Elementos configurados del programador
        UpdateNavigationIndexName()

    End Sub

    ''' <summary>
    ''' One bell image per alarm configuration is shown when that alarm is enabled for the current
    ''' probe. Any exception, for example from an out-of-range Index, is swallowed and the images
    ''' are left as they were.
    ''' </summary>
    Private Sub comprobar_icono_campana_alarmas_configuradas()
        Try

            ImagenAlarmaConfigurada_0.Visible = OneWireConf(Index).HabilAlarma(0)
            ImagenAlarmaConfigurada_1.Visible = OneWireConf(Index).HabilAlarma(1)
            ImagenAlarmaConfigurada_2.Visible = OneWireConf(Index).HabilAlarma(2)
            ImagenAlarmaConfigurada_3.Visible = OneWireConf(Index).HabilAlarma(3)

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' A button gets the gear image, borrowed from the Principal form, when at least one of its
    ''' eight action slots for the current probe and ConfSelect is above 0. For example,
    ''' ActLo(ConfSelect, 5) = 3 puts the gear on BotonBajo. If all eight slots are 0 or below, the
    ''' image is cleared.
    ''' </summary>
    Private Sub comprobar_icono_engranaje_acciones_configuradas()

        Dim Existe_alguna_accion_configurada As Boolean

        'Boton "Alarma Alta"
        Existe_alguna_accion_configurada = False
        For i As Int16 = 0 To 7
            If OneWireConf(Index).ActHi(ConfSelect, i) > 0 Then
                Existe_alguna_accion_configurada = True
            End If
        Next
        If Existe_alguna_accion_configurada Then
            BotonAlto.Image = My.Forms.Principal.ImagenEngranaje.Image
        Else
            BotonAlto.Image = Nothing
        End If

        'Boton "Alarma Baja"
        Existe_alguna_accion_configurada = False
        For i As Int16 = 0 To 7
            If OneWireConf(Index).ActLo(ConfSelect, i) > 0 Then
                Existe_alguna_accion_configurada = True
            End If
        Next
        If Existe_alguna_accion_configurada Then
            BotonBajo.Image = My.Forms.Principal.ImagenEngranaje.Image
        Else
            BotonBajo.Image = Nothing
        End If

        'Boton "Fin de Alarma"
        Existe_alguna_accion_configurada = False
        For i As Int16 = 0 To 7
            If OneWireConf(Index).ActNo(ConfSelect, i) > 0 Then
                Existe_alguna_accion_configurada = True
            End If
        Next
        If Existe_alguna_accion_configurada Then
            BotonNormal.Image = My.Forms.Principal.ImagenEngranaje.Image
        Else
            BotonNormal.Image = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Hover handlers put a translated hint in the Help label.
    ''' </summary>
    Private Sub Nombre_Help(ByVal sender As Object, ByVal e As System.EventArgs) Handles Nombre.MouseHover
        Me.Help.Text = Globales.fLang.Translate("Nombre de la señal. Ejemplo: Temperatura.", -1)
    End Sub

    Private Sub Unidad_Help(ByVal sender As Object, ByVal e As System.EventArgs) Handles Unidad.MouseHover
        Me.Help.Text = Globales.fLang.Translate("Unidad en que se expresa la medida. Ejemplo: Grados C.", -1)
    End Sub

    ''' <summary>
    ''' One handler serves all four mode radio buttons.
    ''' </summary>
    Private Sub Modo_Help(ByVal sender As Object, ByVal e As System.EventArgs) Handles Int_1WTemp.MouseHover, Int_NoHabil.MouseHover, Int_1WHum.MouseHover, Int_1WLevel.MouseHover
        Me.Help.Text = Globales.fLang.Translate("Modo de operación del canal.", -1)
    End Sub

#End Region

    ''' <summary>
    ''' Puts every one of the 1-Wire probes back to its defaults (see ClearConf) and shows them.
    ''' </summary>
    Public Sub Clear()
        For Each c In OneWireConf
            ClearConf(c)
        Next
        ' LoadData runs once, after every probe has been reset.
        LoadData()
    End Sub

End Class
End Namespace
