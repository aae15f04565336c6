' Edits, saves and restores the settings of a set of math channels kept in the shared MathConf
' array. Index picks the channel shown, and ConfSelect (0 to 3, from the Config radio buttons)
' picks which entry of the per-configuration alarm fields is used. A timer runs only while the
' form is active and calls FormLogicMan on each tick: it reloads the controls with LoadData when
' the device, channel or configuration changes, sets which controls are enabled, then writes the
' controls back with SaveData. SaveConf and RestoreConf map MathConf to INI sections named "MATH
' n" for each channel up to CurrentDevice.MaxMath - 1. The three level buttons pass action lists
' to the fActEdit dialog through the shared Actions array.
Namespace UniversalConfigTool
Public Class E_Math

    ''' <summary>
    ''' Slot in MathConf being edited. It is set by ChangeIndex, and FormLogicMan compares it with
    ''' its static LastIndex to decide when to reload.
    ''' </summary>
    Dim Index As Int16
    ''' <summary>
    ''' Configuration entry (0 to 3) addressed by the alarm fields. Each tick reads it from the
    ''' Config radio buttons, and it is reset to 0 on activation and on a channel change.
    ''' </summary>
    Dim ConfSelect As Int16
    ''' <summary>
    ''' Mode code that SaveData writes to Interfaz. FormLogicMan sets it to 0 or 6 from whichever
    ''' mode radio button is checked.
    ''' </summary>
    Dim IntSelect As Int16
    Dim DataLock As New Object

    ''' <summary>
    ''' Copies the eight high-level action slots of the current channel and configuration into
    ''' Actions, then shows fActEdit modally. After the dialog closes, it copies all eight slots
    ''' back. The copy-back does not look at the dialog result, so whatever Actions holds at that
    ''' point is stored. The gear icon is then refreshed.
    ''' </summary>
    Private Sub BotonAlto_Click(sender As Object, e As EventArgs) Handles BotonAlto.MouseClick
        Dim Loop_Action As Int16

        For Loop_Action = 0 To 7
            Actions(Loop_Action) = MathConf(Index).ActHi(ConfSelect, Loop_Action)
        Next

        fActEdit.Owner = Principal
        fActEdit.ShowDialog()
        For Loop_Action = 0 To 7
            MathConf(Index).ActHi(ConfSelect, Loop_Action) = Actions(Loop_Action)
        Next Loop_Action
        comprobar_icono_engranaje_acciones_configuradas()
    End Sub

    ''' <summary>
    ''' Same flow as BotonAlto_Click, but on the low-level ActLo slots.
    ''' </summary>
    Private Sub BotonBajo_Click(sender As Object, e As EventArgs) Handles BotonBajo.MouseClick
        Dim Loop_Action As Int16
        For Loop_Action = 0 To 7
            Actions(Loop_Action) = MathConf(Index).ActLo(ConfSelect, Loop_Action)
        Next

        fActEdit.Owner = Principal
        fActEdit.ShowDialog()
        For Loop_Action = 0 To 7
            MathConf(Index).ActLo(ConfSelect, Loop_Action) = Actions(Loop_Action)
        Next Loop_Action
        comprobar_icono_engranaje_acciones_configuradas()
    End Sub

    ''' <summary>
    ''' Same flow as BotonAlto_Click, but on the nominal-level ActNo slots.
    ''' </summary>
    Private Sub BotonNormal_Click(sender As Object, e As EventArgs) Handles BotonNormal.MouseClick
        Dim Loop_Action As Int16
        For Loop_Action = 0 To 7
            Actions(Loop_Action) = MathConf(Index).ActNo(ConfSelect, Loop_Action)
        Next

        fActEdit.Owner = Principal
        fActEdit.ShowDialog()
        For Loop_Action = 0 To 7
            MathConf(Index).ActNo(ConfSelect, Loop_Action) = Actions(Loop_Action)
        Next Loop_Action
        comprobar_icono_engranaje_acciones_configuradas()
    End Sub


    Private Sub E_Math_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Fills FlagCombo's items. SetFlagCombo in LoadData and FlagCombo.SelectedItem in SaveData
        ' both depend on these items.
        PopulateFlagCombo(FlagCombo)
        LoadText()
    End Sub

    ''' <summary>
    ''' Sets every caption through fLang.Translate, with the Spanish text as the lookup key. It runs
    ''' on Load and again on each activation, so the captions show whatever fLang returns at that
    ''' time.
    ''' </summary>
    Sub LoadText()

        LabelLog.Text = fLang.Translate("Al registrar este canal:", -1)

        ' Clearing Items drops the selection, so the current SelectedIndex is kept and set back
        ' after the items are added. Item order must match the LogOpt mapping in LoadData and
        ' SaveData: 0 -> 1, 1 -> 2, 2 -> 15.
        Dim LogSel As Integer = ComboLogOpt.SelectedIndex
        ComboLogOpt.Items.Clear()
        ComboLogOpt.Items.Add(fLang.Translate("Salvar valor inmediato", -1))
        ComboLogOpt.Items.Add(fLang.Translate("Salvar promedio", -1))
        ComboLogOpt.Items.Add(fLang.Translate("Salvar promedio, mín., máx.", -1))
        ComboLogOpt.SelectedIndex = LogSel

        AlarmaHabil.Text = fLang.Translate("Habilitar alarma", -1)
        BotonAlto.Text = fLang.Translate("Nivel alto", -1)
        BotonBajo.Text = fLang.Translate("Nivel bajo", -1)
        BotonNormal.Text = fLang.Translate("Nivel nominal", -1)
        CheckDom.Text = fLang.Translate("Dom", -1)
        CheckLun.Text = fLang.Translate("Lun", -1)
        CheckMar.Text = fLang.Translate("Mar", -1)
        CheckMie.Text = fLang.Translate("Mié", -1)
        CheckJue.Text = fLang.Translate("Jue", -1)
        CheckVie.Text = fLang.Translate("Vie", -1)
        CheckSab.Text = fLang.Translate("Sáb", -1)
        Config0.Text = fLang.Translate("Configuración 0", -1)
        Config1.Text = fLang.Translate("Configuración 1", -1)
        Config2.Text = fLang.Translate("Configuración 2", -1)
        Config3.Text = fLang.Translate("Configuración 3", -1)

        FrameAcciones.Text = fLang.Translate("Acciones a ejecutar por alarma", -1)
        FrameAlarma.Text = fLang.Translate("Alarmas", -1)
        FrameConsigna.Text = fLang.Translate("Parámetros de consigna", -1)
        FrameConversion.Text = fLang.Translate("Ecuación de conversión", -1)
        FrameFlag.Text = fLang.Translate("Flag", -1)
        FrameGrupo.Text = fLang.Translate("Grupo", -1)
        FrameHorario.Text = fLang.Translate("Rango horario de habilitación", -1)
        FrameInterface.Text = fLang.Translate("Modo", -1)
        FrameNombre.Text = fLang.Translate("Nombre", -1)
        FrameNotificacion.Text = fLang.Translate("Notificación por", -1)
        FrameTexto.Text = fLang.Translate("Texto de alarma", -1)
        FrameUnidad.Text = fLang.Translate("Unidad", -1)

        Int_Habil.Text = fLang.Translate("Habil.", -1)
        Int_NoHabil.Text = fLang.Translate("No habil.", -1)

        Label100.Text = fLang.Translate("Histéresis:", -1)
        Label6.Text = fLang.Translate("Persisten:", -1)
        Label101.Text = fLang.Translate("Bajo:", -1)
        Label7.Text = fLang.Translate("Alto:", -1)

        LabelFinal.Text = fLang.Translate("Final:", -1)
        LabelFlag.Text = fLang.Translate("Habilitar si", -1)
        LabelInicio.Text = fLang.Translate("Inicio:", -1)

        ' NotGPRS and NotSMS get fixed captions that are not passed through translation, unlike
        ' the combined options below.
        NotGPRS.Text = "Zenrilin"
        NotNone.Text = fLang.Translate("No enviar aviso", -1)
        NotSMS.Text = "SMS"
        NotVoz.Text = fLang.Translate("SMS y llamada", -1)

        NotGPRSSMS.Text = fLang.Translate("Zenrilin y SMS", -1)
        NotGPRSVoz.Text = fLang.Translate("Zenrilin, SMS y llamada", -1)

        ReenvHabil.Text = fLang.Translate("Reenviar", -1)
        RestHabil.Text = fLang.Translate("Mensaje restauración", -1)

        HorarioHabil.Text = fLang.Translate("Siempre", -1)
    End Sub

    ''' <summary>
    ''' Only stores the index and reloads nothing. On the next tick, FormLogicMan sees that Index
    ''' differs from LastIndex, selects configuration 0 and calls LoadData.
    ''' </summary>
    Sub ChangeIndex(ByRef NewIndex As Int16)
        Index = NewIndex
    End Sub

    ''' <summary>
    ''' Records the stored mode and checks the matching radio button. For a value other than 0 or 6,
    ''' neither button changes, and the next tick overwrites IntSelect from whichever button is
    ''' already checked.
    ''' </summary>
    Private Sub SetInterface(ByRef Interfaz As Int16)
        IntSelect = Interfaz

        Select Case Interfaz
            Case 0 ' deshabilitada
                Int_NoHabil.Checked = True
            Case 6
                Int_Habil.Checked = True
        End Select
    End Sub

    ''' <summary>
    ''' Packs the day checkboxes into a bitmask, with Monday as bit 0 (1) through Sunday as bit 6
    ''' (64). Example: Lun, Mie and Dom checked gives 1 Or 4 Or 64 = 69. An Indeterminate box counts
    ''' as unchecked.
    ''' </summary>
    Private Function GetWeek() As Byte
        Dim Week As Byte = 0

        If CheckLun.CheckState = CheckState.Checked Then
            Week = Week Or 1
        End If

        If CheckMar.CheckState = CheckState.Checked Then
            Week = Week Or 2
        End If

        If CheckMie.CheckState = CheckState.Checked Then
            Week = Week Or 4
        End If

        If CheckJue.CheckState = CheckState.Checked Then
            Week = Week Or 8
        End If

        If CheckVie.CheckState = CheckState.Checked Then
            Week = Week Or 16
        End If

        If CheckSab.CheckState = CheckState.Checked Then
            Week = Week Or 32
        End If

        If CheckDom.CheckState = CheckState.Checked Then
            Week = Week Or 64
        End If

        Return Week
    End Function

    ''' <summary>
    ''' Reverse of GetWeek. Each And isolates one bit, a nonzero result converts to True, and the If
    ''' then gives 1 (Checked) or 0 (Unchecked). Example: 69 checks Lun, Mie and Dom. Bit 7 (128) is
    ''' ignored.
    ''' </summary>
    Private Sub SetWeek(ByRef Week As Byte)
        CheckLun.CheckState = If(Week And 1, 1, 0)
        CheckMar.CheckState = If(Week And 2, 1, 0)
        CheckMie.CheckState = If(Week And 4, 1, 0)
        CheckJue.CheckState = If(Week And 8, 1, 0)
        CheckVie.CheckState = If(Week And 16, 1, 0)
        CheckSab.CheckState = If(Week And 32, 1, 0)
        CheckDom.CheckState = If(Week And 64, 1, 0)
    End Sub

    ''' <summary>
    ''' Copies the selected channel and configuration from MathConf into the controls. It must run
    ''' before SaveData whenever Index or ConfSelect changes; otherwise the controls still hold the
    ''' previous slot's values, and SaveData would write them into the new slot.
    ''' </summary>
    Sub LoadData()
        Nombre.Text = MathConf(Index).Nombre
        Unidad.Text = MathConf(Index).Unidad

        SetInterface(MathConf(Index).Interfaz)
        Ecuacion.Text = MathConf(Index).Ecuacion
        ' Stored LogOpt values 1, 2 and 15 map to combo positions 0, 1 and 2. Any other value
        ' shows as position 0, so the next SaveData writes it back as 1.
        Select Case MathConf(Index).LogOpt
            Case 1
                ComboLogOpt.SelectedIndex = 0
            Case 2
                ComboLogOpt.SelectedIndex = 1
            Case 15
                ComboLogOpt.SelectedIndex = 2
            Case Else
                ComboLogOpt.SelectedIndex = 0
        End Select
        ' Setting SelectedIndex outside the item range throws, for example for a stored group
        ' number larger than the list. The handler then falls back to the first group.
        Try
            Grupo.SelectedIndex = MathConf(Index).Grupo
        Catch ex As Exception
            Grupo.SelectedIndex = 0
        End Try
        SetFlagCombo(FlagCombo, MathConf(Index).Eq(ConfSelect))


        AlarmaHabil.CheckState = If(MathConf(Index).HabilAlarma(ConfSelect), 1, 0)
        RestHabil.CheckState = If(MathConf(Index).HabilRest(ConfSelect), 1, 0)
        ReenvHabil.CheckState = If(MathConf(Index).HabilRenv(ConfSelect), 1, 0)

        ' NotNone is set first as the fallback. The single and combined options follow, with the
        ' combined ones last, which matches SaveData, where a checked combined option overrides
        ' the single flags.
        NotNone.Checked = True
        NotSMS.Checked = MathConf(Index).HabilSMS(ConfSelect)
        NotVoz.Checked = MathConf(Index).HabilCall(ConfSelect)
        NotGPRS.Checked = MathConf(Index).HabilGPRS(ConfSelect)
        NotGPRSSMS.Checked = MathConf(Index).HabilGPRS(ConfSelect) And MathConf(Index).HabilSMS(ConfSelect)
        NotGPRSVoz.Checked = MathConf(Index).HabilGPRS(ConfSelect) And MathConf(Index).HabilCall(ConfSelect)

        TextoAlarma.Text = MathConf(Index).TextoAlarma(ConfSelect)

        ' The comma is turned into a dot because SaveData reads these boxes with Val, which only
        ' takes '.' as the decimal point. For example, "1,5" would come back as 1.
        Minimo.Text = MyStr(MathConf(Index).Minimo(ConfSelect)).Replace(",", ".")
        Maximo.Text = MyStr(MathConf(Index).Maximo(ConfSelect)).Replace(",", ".")
        Histeresis.Text = MyStr(MathConf(Index).Histeresis(ConfSelect)).Replace(",", ".")
        Persist.Text = MyStr(MathConf(Index).Persistencia(ConfSelect)).Replace(",", ".")

        HorarioHabil.CheckState = If(MathConf(Index).Siempre(ConfSelect), 1, 0)
        ' Only the time of day of StartTime is kept, placed on today's date for the picker. If
        ' building that date throws, the picker shows midnight.
        Try
            HoraInicio.Value = New Date(
                Now().Year,
                Now().Month,
                Now().Day,
                MathConf(Index).StartTime(ConfSelect).Hour,
                MathConf(Index).StartTime(ConfSelect).Minute,
                MathConf(Index).StartTime(ConfSelect).Second)
        Catch ex As Exception
            HoraInicio.Value = New Date(Now().Year, Now().Month, Now().Day, 0, 0, 0)
        End Try
        ' Same as the start time, applied to StopTime.
        Try
            HoraFinal.Value = New Date(
                Now().Year,
                Now().Month,
                Now().Day,
                MathConf(Index).StopTime(ConfSelect).Hour,
                MathConf(Index).StopTime(ConfSelect).Minute,
                MathConf(Index).StopTime(ConfSelect).Second)
        Catch ex As Exception
            HoraFinal.Value = New Date(Now().Year, Now().Month, Now().Day, 0, 0, 0)
        End Try

        ' The day boxes are set last, then the gear and bell icons are refreshed for the slot just
        ' loaded.
        SetWeek(MathConf(Index).Week(ConfSelect))
        comprobar_icono_engranaje_acciones_configuradas()
        comprobar_icono_campana_alarmas_configuradas()
    End Sub

    ''' <summary>
    ''' Writes the controls back into the selected channel and configuration. It is called on every
    ''' tick, so edits reach MathConf without any explicit save. On Error Resume Next makes a
    ''' failing line skip only its own assignment; the field keeps its old value and the rest still
    ''' run.
    ''' </summary>
    Sub SaveData()
        On Error Resume Next
        MathConf(Index).Nombre = Nombre.Text
        MathConf(Index).Unidad = Unidad.Text
        MathConf(Index).Interfaz = IntSelect
        MathConf(Index).Ecuacion = Ecuacion.Text
        Select Case ComboLogOpt.SelectedIndex
            Case 0
                MathConf(Index).LogOpt = 1
            Case 1
                MathConf(Index).LogOpt = 2
            Case 2
                MathConf(Index).LogOpt = 15
            Case Else
                ' Also covers SelectedIndex -1, which is what ComboLogOpt has when nothing is
                ' selected.
                MathConf(Index).LogOpt = 1
        End Select
        MathConf(Index).Grupo = Grupo.SelectedIndex
        ' Reads Value from the selected item with late binding. When no item is selected this
        ' access fails, and under On Error Resume Next the previous Eq stays.
        MathConf(Index).Eq(ConfSelect) = FlagCombo.SelectedItem.Value

        ' Comparing with Unchecked and negating gives True for both Checked and Indeterminate.
        MathConf(Index).HabilAlarma(ConfSelect) = Not CBool((AlarmaHabil.CheckState = CheckState.Unchecked))
        MathConf(Index).HabilRest(ConfSelect) = Not CBool(RestHabil.CheckState = CheckState.Unchecked)
        MathConf(Index).HabilRenv(ConfSelect) = Not CBool(ReenvHabil.CheckState = CheckState.Unchecked)

        MathConf(Index).HabilSMS(ConfSelect) = NotSMS.Checked
        MathConf(Index).HabilCall(ConfSelect) = NotVoz.Checked
        MathConf(Index).HabilGPRS(ConfSelect) = NotGPRS.Checked
        ' A checked combined option replaces the three single flags set just above. GPRS plus SMS
        ' gives SMS True, Call False and GPRS True.
        If NotGPRSSMS.Checked Then
            MathConf(Index).HabilSMS(ConfSelect) = True
            MathConf(Index).HabilCall(ConfSelect) = False
            MathConf(Index).HabilGPRS(ConfSelect) = True
        End If
        If NotGPRSVoz.Checked Then
            MathConf(Index).HabilSMS(ConfSelect) = False
            MathConf(Index).HabilCall(ConfSelect) = True
            MathConf(Index).HabilGPRS(ConfSelect) = True
        End If

        MathConf(Index).TextoAlarma(ConfSelect) = TextoAlarma.Text

        ' Val reads the leading number and stops at the first character it cannot use. "12.5abc"
        ' gives 12.5, and empty or non-numeric text gives 0.
        MathConf(Index).Minimo(ConfSelect) = Val(Minimo.Text)
        MathConf(Index).Maximo(ConfSelect) = Val(Maximo.Text)
        MathConf(Index).Histeresis(ConfSelect) = Val(Histeresis.Text)
        MathConf(Index).Persistencia(ConfSelect) = Val(Persist.Text)

        MathConf(Index).Siempre(ConfSelect) = Not CBool((HorarioHabil.CheckState = CheckState.Unchecked))
        ' The full Date, including today's date, is stored, but SaveConf writes only its HH:mm:ss
        ' part.
        MathConf(Index).StartTime(ConfSelect) = HoraInicio.Value
        MathConf(Index).StopTime(ConfSelect) = HoraFinal.Value
        MathConf(Index).Week(ConfSelect) = GetWeek()
    End Sub

    ''' <summary>
    ''' Writes every channel from MathConf, not from the controls. It relies on the timer's SaveData
    ''' having already stored the channel on screen. The configuration loop covers only entry 0, so
    ''' the keys look like "MINIMO( 0)", and action keys look like "ACTHI( 0 3)" (configuration,
    ''' then slot). SetKeyValue takes the value first, then the section, then the key.
    ''' </summary>
    Sub SaveConf(ByRef ini As IniFile)
        Dim Loop_Math As Int16
        Dim Loop_Conf As Int16
        Dim Loop_Act As Int16

        For Loop_Math = 0 To CurrentDevice.MaxMath - 1
            ini.SetKeyValue(MathConf(Loop_Math).Nombre, "MATH " & Loop_Math, "NOMBRE")
            ini.SetKeyValue(MathConf(Loop_Math).Unidad, "MATH " & Loop_Math, "UNIDAD")
            ini.SetKeyValue(MathConf(Loop_Math).Interfaz, "MATH " & Loop_Math, "INTERFAZ")
            ini.SetKeyValue(MathConf(Loop_Math).Ecuacion, "MATH " & Loop_Math, "ECUACION")
            ini.SetKeyValue(MathConf(Loop_Math).Grupo, "MATH " & Loop_Math, "GRUPO")
            ini.SetKeyValue(MathConf(Loop_Math).LogOpt, "MATH " & Loop_Math, "LOG_OPT")
            For Loop_Conf = 0 To 0
                ini.SetKeyValue(BoolToString(MathConf(Loop_Math).HabilAlarma(Loop_Conf)), "MATH " & Loop_Math, "HABIL(" & " " & Loop_Conf & ")")
                ini.SetKeyValue(BoolToString(MathConf(Loop_Math).HabilRest(Loop_Conf)), "MATH " & Loop_Math, "REST(" & " " & Loop_Conf & ")")
                ini.SetKeyValue(BoolToString(MathConf(Loop_Math).HabilRenv(Loop_Conf)), "MATH " & Loop_Math, "RENV(" & " " & Loop_Conf & ")")

                ini.SetKeyValue(BoolToString(MathConf(Loop_Math).HabilSMS(Loop_Conf)), "MATH " & Loop_Math, "SMS(" & " " & Loop_Conf & ")")
                ini.SetKeyValue(BoolToString(MathConf(Loop_Math).HabilCall(Loop_Conf)), "MATH " & Loop_Math, "VOZ(" & " " & Loop_Conf & ")")
                ini.SetKeyValue(BoolToString(MathConf(Loop_Math).HabilGPRS(Loop_Conf)), "MATH " & Loop_Math, "GPRS(" & " " & Loop_Conf & ")")
                ini.SetKeyValue(MathConf(Loop_Math).TextoAlarma(Loop_Conf), "MATH " & Loop_Math, "TEXTO(" & " " & Loop_Conf & ")")

                ' CStr follows the current culture, so a comma decimal separator is replaced with
                ' a dot. Val can then read the whole number back in RestoreConf; for example, 2,75
                ' is written as "2.75".
                ini.SetKeyValue(CStr(MathConf(Loop_Math).Minimo(Loop_Conf)).Replace(",", "."), "MATH " & Loop_Math, "MINIMO(" & " " & Loop_Conf & ")")
                ini.SetKeyValue(CStr(MathConf(Loop_Math).Maximo(Loop_Conf)).Replace(",", "."), "MATH " & Loop_Math, "MAXIMO(" & " " & Loop_Conf & ")")
                ini.SetKeyValue(CStr(MathConf(Loop_Math).Histeresis(Loop_Conf)).Replace(",", "."), "MATH " & Loop_Math, "HISTERESIS(" & " " & Loop_Conf & ")")
                ini.SetKeyValue(CStr(MathConf(Loop_Math).Persistencia(Loop_Conf)).Replace(",", "."), "MATH " & Loop_Math, "PERSISTENCIA(" & " " & Loop_Conf & ")")

                ini.SetKeyValue(BoolToString(MathConf(Loop_Math).Siempre(Loop_Conf)), "MATH " & Loop_Math, "SIEMPRE(" & " " & Loop_Conf & ")")
                ' The backslashes make the colons literal, so the time is written as, for example,
                ' "07:05:00". The "H:m:s" pattern in RestoreConf also accepts these two-digit
                ' fields.
                ini.SetKeyValue(MathConf(Loop_Math).StartTime(Loop_Conf).ToString("HH\:mm\:ss"), "MATH " & Loop_Math, "INICIO(" & " " & Loop_Conf & ")")
                ini.SetKeyValue(MathConf(Loop_Math).StopTime(Loop_Conf).ToString("HH\:mm\:ss"), "MATH " & Loop_Math, "FINAL(" & " " & Loop_Conf & ")")
                ini.SetKeyValue(MathConf(Loop_Math).Week(Loop_Conf), "MATH " & Loop_Math, "SEMANA(" & " " & Loop_Conf & ")")

                ini.SetKeyValue(MathConf(Loop_Math).Eq(Loop_Conf), "MATH " & Loop_Math, "FLAG(" & " " & Loop_Conf & ")")

                ' Eight action slots are written for each of the three levels, matching the 0 To 7
                ' loops of the level buttons.
                For Loop_Act = 0 To 7
                    ini.SetKeyValue(MathConf(Loop_Math).ActHi(Loop_Conf, Loop_Act), "MATH " & Loop_Math, "ACTHI( " & Loop_Conf & " " & Loop_Act & ")")
                    ini.SetKeyValue(MathConf(Loop_Math).ActLo(Loop_Conf, Loop_Act), "MATH " & Loop_Math, "ACTLO( " & Loop_Conf & " " & Loop_Act & ")")
                    ini.SetKeyValue(MathConf(Loop_Math).ActNo(Loop_Conf, Loop_Act), "MATH " & Loop_Math, "ACTNO( " & Loop_Conf & " " & Loop_Act & ")")
                Next Loop_Act
            Next Loop_Conf
        Next Loop_Math
    End Sub

    ''' <summary>
    ''' Rebuilds MathConf from CurrentInifile. Clear runs first, so any field whose read fails keeps
    ''' its default. Under On Error Resume Next, for example, a missing time key makes ParseExact
    ''' throw and only that assignment is skipped. Missing numeric keys become 0 through Val.
    ''' </summary>
    Sub RestoreConf()
        On Error Resume Next
        Dim Loop_Math As Int16
        Dim Loop_Conf As Int16
        Dim Loop_Act As Int16

        Clear()
        For Loop_Math = 0 To CurrentDevice.MaxMath - 1
            MathConf(Loop_Math).Nombre = CurrentInifile.GetKeyValue("MATH " & Loop_Math, "NOMBRE")
            MathConf(Loop_Math).Unidad = CurrentInifile.GetKeyValue("MATH " & Loop_Math, "UNIDAD")
            MathConf(Loop_Math).Interfaz = Val(CurrentInifile.GetKeyValue("MATH " & Loop_Math, "INTERFAZ"))
            MathConf(Loop_Math).Ecuacion = CurrentInifile.GetKeyValue("MATH " & Loop_Math, "ECUACION")
            MathConf(Loop_Math).Grupo = Val(CurrentInifile.GetKeyValue("MATH " & Loop_Math, "GRUPO"))
            ' Keeps LogOpt at 1 or more. A missing key gives Val("") = 0, which is raised to 1.
            MathConf(Loop_Math).LogOpt = Math.Max(Val(CurrentInifile.GetKeyValue("MATH " & Loop_Math, "LOG_OPT")), 1)

            For Loop_Conf = 0 To 0
                MathConf(Loop_Math).HabilAlarma(Loop_Conf) = StringToBool(CurrentInifile.GetKeyValue("MATH " & Loop_Math, "HABIL(" & " " & Loop_Conf & ")"))
                MathConf(Loop_Math).HabilRest(Loop_Conf) = StringToBool(CurrentInifile.GetKeyValue("MATH " & Loop_Math, "REST(" & " " & Loop_Conf & ")"))
                MathConf(Loop_Math).HabilRenv(Loop_Conf) = StringToBool(CurrentInifile.GetKeyValue("MATH " & Loop_Math, "RENV(" & " " & Loop_Conf & ")"))

                MathConf(Loop_Math).HabilSMS(Loop_Conf) = StringToBool(CurrentInifile.GetKeyValue("MATH " & Loop_Math, "SMS(" & " " & Loop_Conf & ")"))
                MathConf(Loop_Math).HabilGPRS(Loop_Conf) = StringToBool(CurrentInifile.GetKeyValue("MATH " & Loop_Math, "GPRS(" & " " & Loop_Conf & ")"))
                MathConf(Loop_Math).HabilCall(Loop_Conf) = StringToBool(CurrentInifile.GetKeyValue("MATH " & Loop_Math, "VOZ(" & " " & Loop_Conf & ")"))
                MathConf(Loop_Math).TextoAlarma(Loop_Conf) = CurrentInifile.GetKeyValue("MATH " & Loop_Math, "TEXTO(" & " " & Loop_Conf & ")")

                MathConf(Loop_Math).Minimo(Loop_Conf) = Val(CurrentInifile.GetKeyValue("MATH " & Loop_Math, "MINIMO(" & " " & Loop_Conf & ")"))
                MathConf(Loop_Math).Maximo(Loop_Conf) = Val(CurrentInifile.GetKeyValue("MATH " & Loop_Math, "MAXIMO(" & " " & Loop_Conf & ")"))
                MathConf(Loop_Math).Histeresis(Loop_Conf) = Val(CurrentInifile.GetKeyValue("MATH " & Loop_Math, "HISTERESIS(" & " " & Loop_Conf & ")"))
                MathConf(Loop_Math).Persistencia(Loop_Conf) = Val(CurrentInifile.GetKeyValue("MATH " & Loop_Math, "PERSISTENCIA(" & " " & Loop_Conf & ")"))

                MathConf(Loop_Math).Siempre(Loop_Conf) = StringToBool(CurrentInifile.GetKeyValue("MATH " & Loop_Math, "SIEMPRE(" & " " & Loop_Conf & ")"))
                ' The text is trimmed before parsing. Parsing uses the current culture because the
                ' provider is Nothing.
                MathConf(Loop_Math).StartTime(Loop_Conf) = Date.ParseExact(CurrentInifile.GetKeyValue("MATH " & Loop_Math, "INICIO(" & " " & Loop_Conf & ")").Trim, "H:m:s", Nothing)
                MathConf(Loop_Math).StopTime(Loop_Conf) = Date.ParseExact(CurrentInifile.GetKeyValue("MATH " & Loop_Math, "FINAL(" & " " & Loop_Conf & ")").Trim, "H:m:s", Nothing)
                MathConf(Loop_Math).Week(Loop_Conf) = Val(CurrentInifile.GetKeyValue("MATH " & Loop_Math, "SEMANA(" & " " & Loop_Conf & ")"))

                MathConf(Loop_Math).Eq(Loop_Conf) = Val(CurrentInifile.GetKeyValue("MATH " & Loop_Math, "FLAG(" & " " & Loop_Conf & ")"))

                For Loop_Act = 0 To 7
                    MathConf(Loop_Math).ActHi(Loop_Conf, Loop_Act) = Val(CurrentInifile.GetKeyValue("MATH " & Loop_Math, "ACTHI( " & Loop_Conf & " " & Loop_Act & ")"))
                    MathConf(Loop_Math).ActLo(Loop_Conf, Loop_Act) = Val(CurrentInifile.GetKeyValue("MATH " & Loop_Math, "ACTLO( " & Loop_Conf & " " & Loop_Act & ")"))
                    MathConf(Loop_Math).ActNo(Loop_Conf, Loop_Act) = Val(CurrentInifile.GetKeyValue("MATH " & Loop_Math, "ACTNO( " & Loop_Conf & " " & Loop_Act & ")"))
                Next Loop_Act
            Next Loop_Conf
        Next Loop_Math

        ' Round-trips the selected channel and configuration through the controls, so the stored
        ' values become what the controls can represent. For example, LogOpt 7 shows as position 0
        ' and is saved as 1. After that, the subtitles are rebuilt for all channels.
        LoadData()
        SaveData()
        UpdateNavigationIndexName()
    End Sub

    ''' <summary>
    ''' All polling of the form's state happens here, and only while the timer is enabled.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        FormLogicMan()
    End Sub

    ''' <summary>
    ''' Refreshes the captions, selects configuration 0 and starts the polling timer. The first tick
    ''' then reloads if ConfSelect differs from the last one seen.
    ''' </summary>
    Private Sub E_Math_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        LoadText()
        Config0.Checked = True
        ConfSelect = 0
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Stopping the timer means no SaveData runs while another form is active. The subtitles are
    ''' refreshed on the way out.
    ''' </summary>
    Private Sub E_Math_Deactivate(sender As Object, e As EventArgs) Handles MyBase.Deactivate
        Timer1.Enabled = False
        UpdateNavigationIndexName()
    End Sub

    ''' <summary>
    ''' The statics keep their values between ticks and start at -1, so the first tick always
    ''' reloads. A device change resets LastIndex, which forces a reload even when Index is
    ''' unchanged.
    ''' </summary>
    Private Sub FormLogicMan()
        Static LastDeviceId As Integer = -1
        Static LastIndex As Integer = -1
        Static LastConfSelect As Integer = -1
        Static LastConf As Integer = -1

        Dim state As Boolean


        If LastDeviceId <> CurrentDevice.ID Then
            LastDeviceId = CurrentDevice.ID
            LastIndex = -1
            If CurrentDevice.BatteryPowered = True Then
            End If
        End If
        ' A new channel always opens on configuration 0.
        If LastIndex <> Index Then
            LastIndex = Index
            Config0.Checked = True
            ConfSelect = 0
            LoadData()
        End If
        '***************************************************************************
        ' Para controlar qué configuración está:
        '***************************************************************************

        If Config0.Checked = True Then ConfSelect = 0
        If Config1.Checked = True Then ConfSelect = 1
        If Config2.Checked = True Then ConfSelect = 2
        If Config3.Checked = True Then ConfSelect = 3

        ' Switching configuration reloads the controls before the SaveData below can write the old
        ' configuration's values into the new one.
        If LastConfSelect <> ConfSelect Then
            LastConfSelect = ConfSelect
            LoadData()
        End If

        ' With the alarm off, its controls are disabled but their values stay, and they are still
        ' saved each tick.
        If AlarmaHabil.CheckState = CheckState.Checked Then
            state = True
        Else
            state = False
        End If

        RestHabil.Enabled = state
        ReenvHabil.Enabled = state
        NotSMS.Enabled = state
        NotVoz.Enabled = state
        NotGPRS.Enabled = state
        NotGPRSSMS.Enabled = state
        NotGPRSVoz.Enabled = state
        NotNone.Enabled = state
        TextoAlarma.Enabled = state
        Maximo.Enabled = state
        Minimo.Enabled = state
        Histeresis.Enabled = state
        Persist.Enabled = state
        Persist.Enabled = state

        BotonAlto.Enabled = state
        BotonNormal.Enabled = state
        BotonBajo.Enabled = state


        LabelInicio.Enabled = state
        LabelFinal.Enabled = state
        LabelFlag.Enabled = state
        FlagCombo.Enabled = state
        HorarioHabil.Enabled = state

        ' The time-window controls are enabled only when the alarm is on (HorarioHabil.Enabled
        ' follows it just above) and "Siempre" is unchecked.
        If (HorarioHabil.CheckState = CheckState.Checked Or Not HorarioHabil.Enabled) Then
            state = False
        Else
            state = True
        End If
        HoraInicio.Enabled = state
        HoraFinal.Enabled = state
        CheckLun.Enabled = state
        CheckMar.Enabled = state
        CheckMie.Enabled = state
        CheckJue.Enabled = state
        CheckVie.Enabled = state
        CheckSab.Enabled = state
        CheckDom.Enabled = state

        ' The mode buttons set IntSelect for SaveData and decide whether the name, unit, equation,
        ' log and group controls are enabled.
        If Int_NoHabil.Checked Then
            IntSelect = 0
            state = False
        End If

        If Int_Habil.Checked Then
            IntSelect = 6
            state = True
        End If

        FrameNombre.Enabled = state
        FrameUnidad.Enabled = state
        FrameConversion.Enabled = state
        LabelLog.Enabled = state
        ComboLogOpt.Enabled = state
        FrameGrupo.Enabled = state

        ' Each numeric box is passed to BoxError with the kind of value it should hold. Persist is
        ' the only one checked as an unsigned integer.
        BoxError(Minimo, "float")
        BoxError(Maximo, "float")
        BoxError(Histeresis, "float")
        BoxError(Persist, "uint")

        ' Runs after any reload above in the same tick, so MathConf always matches the controls of
        ' the slot on screen.
        SaveData()
        comprobar_icono_engranaje_acciones_configuradas()
        comprobar_icono_campana_alarmas_configuradas()

        UpdateNavigationIndexName()
    End Sub

    ''' <summary>
    ''' Only the configuration-0 bell follows the data, from HabilAlarma(0) whatever ConfSelect is;
    ''' the other three bells are always hidden.
    ''' </summary>
    Private Sub comprobar_icono_campana_alarmas_configuradas()
        'Activar alarma
        ImagenAlarmaConfigurada_0.Visible = MathConf(Index).HabilAlarma(0)
        ImagenAlarmaConfigurada_1.Visible = False
        ImagenAlarmaConfigurada_2.Visible = False
        ImagenAlarmaConfigurada_3.Visible = False
    End Sub

    ''' <summary>
    ''' Shows the gear image on a level button when any of that level's eight slots for the current
    ''' configuration is above 0. For example, ActHi slots 0,0,3,0,0,0,0,0 show the gear on
    ''' BotonAlto.
    ''' </summary>
    Private Sub comprobar_icono_engranaje_acciones_configuradas()
        Dim is_any_action As Boolean = False
        For Looping As Int16 = 0 To 7 Step 1
            If MathConf(Index).ActHi(ConfSelect, Looping) > 0 Then
                is_any_action = True
            End If
        Next
        If is_any_action Then
            BotonAlto.Image = Principal.ImagenEngranaje.Image
        Else
            BotonAlto.Image = Nothing
        End If

        is_any_action = False
        For Looping As Int16 = 0 To 7 Step 1
            If MathConf(Index).ActLo(ConfSelect, Looping) > 0 Then
                is_any_action = True
            End If
        Next
        If is_any_action Then
            BotonBajo.Image = Principal.ImagenEngranaje.Image
        Else
            BotonBajo.Image = Nothing
        End If

        is_any_action = False
        For Looping As Int16 = 0 To 7 Step 1
            If MathConf(Index).ActNo(ConfSelect, Looping) > 0 Then
                is_any_action = True
            End If
        Next
        If is_any_action Then
            BotonNormal.Image = Principal.ImagenEngranaje.Image
        Else
            BotonNormal.Image = Nothing
        End If
    End Sub

#Region "navigation_index_name"
    ''' <summary>
    ''' Updates the subtitle of every channel's navigation button, not only the one being edited.
    ''' </summary>
    Sub UpdateNavigationIndexName()
        Dim Loop_Index As Int16
        For Loop_Index = 0 To CurrentDevice.MaxMath - 1 Step 1
            ActualizarSubtituloBotonSubnavegacion(Loop_Index)
        Next
    End Sub
    ''' <summary>
    ''' The parameter Index hides the field Index inside this method. The button key is built as,
    ''' for example, "E_Math_2subtitulo", and an empty channel name sets an empty subtitle.
    ''' </summary>
    Private Sub ActualizarSubtituloBotonSubnavegacion(ByRef Index As Int16)
        Dim new_sub_name As String = ""
        If MathConf(Index).Nombre <> "" Then
            new_sub_name = MathConf(Index).Nombre
        Else
            new_sub_name = ""
        End If
        Principal.cambiar_subtitulo_boton_subnavegacion("E_Math_" & Index & "subtitulo", new_sub_name)
    End Sub
#End Region
    ''' <summary>
    ''' Puts every one of the math channels back to its defaults (see ClearConf) and shows them.
    ''' </summary>
    Public Sub Clear()
        ' ClearConf runs before the null check, and LogOpt is then set to 1, the lowest value
        ' RestoreConf accepts. LoadData finally shows the cleared current channel.
        For Each c In MathConf
            ClearConf(c)
            If c IsNot Nothing Then c.LogOpt = 1
        Next
        LoadData()
    End Sub

End Class
End Namespace
