' Copies one module's settings, the entry of ModulosConf at position Index, between the form's
' controls and that record for three kinds of input and output: other analog alarm inputs (saving
' only), digital outputs and temperature. Each section pairs a load step that fills controls from
' the record with a save step that writes them back. Alarm settings are kept per configuration
' slot, chosen by A_ConfSelect or T_ConfSelect, and the temperature section has four slots.
' Switching slots saves the old slot before the selector changes, then loads the new one. Action
' lists go to the modal fActEdit dialog through the shared Actions array, which must be filled
' before the dialog opens and read back after it closes.
Namespace UniversalConfigTool
Partial Public Class E_Modular
    Inherits System.Windows.Forms.Form

#Region "Alarmas Otras Entradas"


    Private Sub A_SaveData()

        ' Any assignment that throws is skipped and the rest still run, so one bad control value
        ' does not stop the save. An example is A_FlagCombo with nothing selected.
        On Error Resume Next

        ' Name, unit, interface and the IE/FE pairs are stored once per module. The alarm fields
        ' further down go into the slot chosen by A_ConfSelect.
        ModulosConf(Index).A_Nombre = A_Nombre.Text
        ModulosConf(Index).A_Unidad = A_Unidad.Text

        ModulosConf(Index).A_Interface = A_IntSelect

		' Val reads only the leading numeric part of the text, and empty or non-numeric text
		' becomes 0.
		ModulosConf(Index).A_IE = Val(A_IE.Text)
		ModulosConf(Index).A_FE = Val(A_FE.Text)
		ModulosConf(Index).A_EqIE = Val(A_EqIE.Text)
		ModulosConf(Index).A_EqFE = Val(A_EqFE.Text)

        ' Maps the combo position to a stored code: 0 gives 1, 1 gives 2, and 2 gives 3 + 4 + 8 =
        ' 15. Any other index, including -1 when nothing is selected, falls back to 1.
        Select Case A_ComboLogOpt.SelectedIndex

            Case 0
                ModulosConf(Index).LogOpt = 1
            Case 1
                ModulosConf(Index).LogOpt = 2
            Case 2
                ModulosConf(Index).LogOpt = 3 + 4 + 8
            Case Else
                ModulosConf(Index).LogOpt = 1
        End Select

        ModulosConf(Index).A_Eq(A_ConfSelect) = A_FlagCombo.SelectedItem.Value

		' CheckState.Unchecked is 0, so both Checked and Indeterminate store True.
		ModulosConf(Index).A_HabilAlarma(A_ConfSelect) = (A_AlarmaHabil.CheckState <> 0)
		ModulosConf(Index).A_HabilRest(A_ConfSelect) = (A_RestHabil.CheckState <> 0)
		ModulosConf(Index).A_HabilRenv(A_ConfSelect) = (A_ReenvHabil.CheckState <> 0)

        ModulosConf(Index).A_HabilSMS(A_ConfSelect) = A_NotSMS.Checked
        ModulosConf(Index).A_HabilCall(A_ConfSelect) = A_NotVoz.Checked
        ModulosConf(Index).A_HabilGPRS(A_ConfSelect) = A_NotGPRS.Checked

        ' The combined options override the single flags set above. "Zenrilin y SMS" stores SMS and
        ' GPRS but clears the call flag. If both combined boxes are checked, the second block
        ' wins.
        If A_NotGPRSSMS.Checked = True Then
            ModulosConf(Index).A_HabilSMS(A_ConfSelect) = True
            ModulosConf(Index).A_HabilCall(A_ConfSelect) = False
            ModulosConf(Index).A_HabilGPRS(A_ConfSelect) = True
        End If

        ' "Zenrilin, SMS y llamada" stores call and GPRS and clears the SMS flag. T_LoadData rebuilds
        ' the combined options from these same pairs.
        If A_NotGPRSVoz.Checked = True Then
            ModulosConf(Index).A_HabilSMS(A_ConfSelect) = False
            ModulosConf(Index).A_HabilCall(A_ConfSelect) = True
            ModulosConf(Index).A_HabilGPRS(A_ConfSelect) = True
        End If


		ModulosConf(Index).A_TextoAlarma(A_ConfSelect) = A_TextoAlarma.Text

		ModulosConf(Index).A_Minimo(A_ConfSelect) = Val(A_Minimo.Text)
		ModulosConf(Index).A_Maximo(A_ConfSelect) = Val(A_Maximo.Text)
		ModulosConf(Index).A_Histeresis(A_ConfSelect) = Val(A_Histeresis.Text)
		ModulosConf(Index).A_Persistencia(A_ConfSelect) = Val(A_Persist.Text)

		' The "Siempre" box sets the always-on flag. The start and stop times and the day mask
		' below are saved anyway, whatever its state.
		ModulosConf(Index).A_Siempre(A_ConfSelect) = (A_HorarioHabil.CheckState <> 0)
		ModulosConf(Index).A_StartTime(A_ConfSelect) = A_HoraInicio.Value
		ModulosConf(Index).A_StopTime(A_ConfSelect) = A_HoraFinal.Value
		ModulosConf(Index).A_Week(A_ConfSelect) = A_GetWeek()

	End Sub

#End Region

#Region "Salidas Digitales"

    Private Sub DO_Form_Load()

        ' The digital output section needs only its translated captions and help text when the
        ' form loads.
        DO_LoadText()

    End Sub

    Public Sub DO_LoadText()

        DO_FrameNombre.Text = fLang.Translate("Nombre")
        DO_LoadHelpText()
    End Sub

    Public Sub DO_LoadHelpText()

        ' The command examples embed the module number. With Index = 3 the user sees "EXP3=1",
        ' "EXP3=0" and "EXP3=1,T=5".
        HelpText.Text = fLang.Translate("Comandos disponibles para esta salida:") + vbCrLf + vbCrLf + _
                        fLang.Translate("Activar salida: ") + "EXP" + CStr(Index) + "=1" + vbCrLf + vbCrLf + _
                        fLang.Translate("Desactivar salida: ") + "EXP" + CStr(Index) + "=0" + vbCrLf + vbCrLf + _
                        fLang.Translate("Activar salida 5 segundos: ") + "EXP" + CStr(Index) + "=1,T=5"

    End Sub

    Public Sub DO_Clear()
        ' Blanks the output name of all 128 module entries, not just the current one, then reloads
        ' so the text box shows the empty name.
        For idx As Int16 = 0 To 127
            ModulosConf(idx).DO_Nombre = ""
        Next
        DO_LoadData()
    End Sub

    Public Sub DO_LoadData()

        DO_Nombre.Text = ModulosConf(Index).DO_Nombre
        ' The help text is rebuilt on each load because it depends on Index, which can differ from
        ' the last load.
        DO_LoadHelpText()

    End Sub

    Private Sub DO_SaveData()
        ModulosConf(Index).DO_Nombre = DO_Nombre.Text
    End Sub

#End Region

#Region "TEMPERATURA"

    Private Sub T_comprobar_icono_campana_alarmas_configuradas()
        ' Only configuration 0 controls a bell icon. The icons for slots 1 to 3 are always hidden.
        T_ImagenAlarmaConfigurada_0.Visible = ModulosConf(Index).T_HabilAlarma(0)
        T_ImagenAlarmaConfigurada_1.Visible = False
        T_ImagenAlarmaConfigurada_2.Visible = False
        T_ImagenAlarmaConfigurada_3.Visible = False
    End Sub

    Private Sub T_comprobar_icono_engranaje_acciones_configuradas()
        ' A list counts as configured when any of its eight action slots holds a value above 0.
        ' The gear image is then shown on that list's button, and the button's image is cleared
        ' otherwise.
        Dim actions_in_list As Boolean = False
        For action_idx As Int16 = 0 To 7
            If ModulosConf(Index).T_ActHi(T_ConfSelect, action_idx) > 0 Then
                actions_in_list = True
            End If
        Next
        If actions_in_list = True Then
            T_BotonAlto.Image = Principal.ImagenEngranaje.Image     'engranaje
        Else
            T_BotonAlto.Image = Nothing
        End If

        actions_in_list = False
        For action_idx As Int16 = 0 To 7
            If ModulosConf(Index).T_ActLo(T_ConfSelect, action_idx) > 0 Then
                actions_in_list = True
            End If
        Next
        If actions_in_list = True Then
            T_BotonBajo.Image = Principal.ImagenEngranaje.Image     'engranaje
        Else
            T_BotonBajo.Image = Nothing
        End If

        actions_in_list = False
        For action_idx As Int16 = 0 To 7
            If ModulosConf(Index).T_ActNo(T_ConfSelect, action_idx) > 0 Then
                actions_in_list = True
            End If
        Next
        If actions_in_list = True Then
            T_BotonNormal.Image = Principal.ImagenEngranaje.Image     'engranaje
        Else
            T_BotonNormal.Image = Nothing
        End If
    End Sub

    Private Sub T_BotonAlto_Click(sender As System.Object, e As System.EventArgs) Handles T_BotonAlto.MouseClick

        ' The action editor works on the shared Actions array, so the high-level list of the
        ' current slot is copied in first.
        For i As Int16 = 0 To 7
            Actions(i) = ModulosConf(Index).T_ActHi(T_ConfSelect, i)
        Next i

        fActEdit.Owner = Principal
        fActEdit.ShowDialog()

        ' The edited values are copied back for whichever way the dialog closed. The gear icons
        ' are then refreshed from the stored lists.
        For i As Int16 = 0 To 7
            ModulosConf(Index).T_ActHi(T_ConfSelect, i) = Actions(i)
        Next i

        T_comprobar_icono_engranaje_acciones_configuradas()

    End Sub

    Private Sub T_BotonBajo_Click(sender As System.Object, e As System.EventArgs) Handles T_BotonBajo.MouseClick

        For i As Int16 = 0 To 7
            ' Same round trip as the high-level button, but for the low-level list of the current
            ' slot.
            Actions(i) = ModulosConf(Index).T_ActLo(T_ConfSelect, i)
        Next i

        fActEdit.Owner = Principal
        fActEdit.ShowDialog()

        For i As Int16 = 0 To 7
            ModulosConf(Index).T_ActLo(T_ConfSelect, i) = Actions(i)
        Next i

        T_comprobar_icono_engranaje_acciones_configuradas()
    End Sub

    Private Sub T_BotonNormal_Click(sender As System.Object, e As System.EventArgs) Handles T_BotonNormal.MouseClick

        For i As Int16 = 0 To 7
            ' Same round trip again, for the nominal-level list.
            Actions(i) = ModulosConf(Index).T_ActNo(T_ConfSelect, i)
        Next i

        fActEdit.Owner = Principal
        fActEdit.ShowDialog()

        For i As Int16 = 0 To 7
            ModulosConf(Index).T_ActNo(T_ConfSelect, i) = Actions(i)
        Next i

        T_comprobar_icono_engranaje_acciones_configuradas()
    End Sub

    Private Sub T_Form_Load()

        ' PopulateFlagCombo is called here, at load time, before any later SetFlagCombo call in
        ' T_LoadData works on T_FlagCombo.
        PopulateFlagCombo(T_FlagCombo)
        T_LoadText()

    End Sub

    Private Sub T_Form_Activated()
        ' Each activation selects slot 0 again, but it does not save or reload data. The controls
        ' therefore keep whatever slot was last loaded until the next load.
        T_Config0.Checked = True
        T_ConfSelect = 0
    End Sub
    Public Sub T_LoadText()
        T_AlarmaHabil.Text = fLang.Translate("Habilitar alarma")
        T_BotonAlto.Text = fLang.Translate("Nivel alto")
        T_BotonBajo.Text = fLang.Translate("Nivel bajo")
        T_BotonNormal.Text = fLang.Translate("Nivel nominal")
        T_CheckDom.Text = fLang.Translate("Dom")
        T_CheckLun.Text = fLang.Translate("Lun")
        T_CheckMar.Text = fLang.Translate("Mar")
        T_CheckMie.Text = fLang.Translate("Mié")
        T_CheckJue.Text = fLang.Translate("Jue")
        T_CheckVie.Text = fLang.Translate("Vie")
        T_CheckSab.Text = fLang.Translate("Sáb")
        T_Config0.Text = fLang.Translate("Configuración 0")
        T_Config1.Text = fLang.Translate("Configuración 1")
        T_Config2.Text = fLang.Translate("Configuración 2")
        T_Config3.Text = fLang.Translate("Configuración 3")
        T_FrameAcciones.Text = fLang.Translate("Acciones a ejecutar por alarma")
        T_FrameAlarma.Text = fLang.Translate("Alarmas")
        T_FrameConsigna.Text = fLang.Translate("Parámetros de consigna")
        T_FrameFlag.Text = fLang.Translate("Flag")
        T_FrameHorario.Text = fLang.Translate("Rango horario de habilitación")
        T_FrameNombre.Text = fLang.Translate("Nombre")
        T_FrameNotificacion.Text = fLang.Translate("Notificación por")
        T_FrameTexto.Text = fLang.Translate("Texto de alarma")
        T_FrameUnidad.Text = fLang.Translate("Unidad")
        T_Label100.Text = fLang.Translate("Histéresis:")
        T_Label6.Text = fLang.Translate("Persisten:")
        T_Label101.Text = fLang.Translate("Bajo:")
        T_Label7.Text = fLang.Translate("Alto:")
        T_LabelFinal.Text = fLang.Translate("Final:")
        T_LabelFlag.Text = fLang.Translate("Habilitar si")
        T_LabelInicio.Text = fLang.Translate("Inicio:")
        T_NotGPRS.Text = "Zenrilin"
        T_NotNone.Text = fLang.Translate("No enviar aviso")
        T_NotSMS.Text = "SMS"
        T_NotVoz.Text = fLang.Translate("SMS y llamada")
        T_NotGPRSSMS.Text = fLang.Translate("Zenrilin y SMS")
        T_NotGPRSVoz.Text = fLang.Translate("Zenrilin, SMS y llamada")
        T_ReenvHabil.Text = fLang.Translate("Reenviar")
        T_RestHabil.Text = fLang.Translate("Mensaje restauración")
        T_HorarioHabil.Text = fLang.Translate("Siempre")

    End Sub
    Private Sub T_AlarmaHabil_Click(sender As System.Object, e As System.EventArgs) Handles T_AlarmaHabil.MouseClick
        Dim EnableControls As Boolean
        ' Only a fully checked box enables the dependent controls. Indeterminate counts as off
        ' here.
        If (T_AlarmaHabil.CheckState = CheckState.Checked) Then
            EnableControls = True
        Else
            EnableControls = False
        End If

        T_RestHabil.Enabled = EnableControls
        T_ReenvHabil.Enabled = EnableControls


        T_NotSMS.Enabled = EnableControls
        T_NotVoz.Enabled = EnableControls
        T_NotGPRS.Enabled = EnableControls
        T_NotGPRSSMS.Enabled = EnableControls
        T_NotGPRSVoz.Enabled = EnableControls
        T_NotNone.Enabled = EnableControls

        T_HorarioHabil.Enabled = EnableControls
        T_HoraInicio.Enabled = EnableControls
        T_HoraFinal.Enabled = EnableControls
        T_CheckLun.Enabled = EnableControls
        T_CheckMar.Enabled = EnableControls
        T_CheckMie.Enabled = EnableControls
        T_CheckJue.Enabled = EnableControls
        T_CheckVie.Enabled = EnableControls
        T_CheckSab.Enabled = EnableControls
        T_CheckDom.Enabled = EnableControls
        T_TextoAlarma.Enabled = EnableControls
        T_Maximo.Enabled = EnableControls
        T_Minimo.Enabled = EnableControls
        T_Histeresis.Enabled = EnableControls
        T_Persist.Enabled = EnableControls
        T_BotonAlto.Enabled = EnableControls
        T_BotonNormal.Enabled = EnableControls
        T_BotonBajo.Enabled = EnableControls
        T_LabelInicio.Enabled = EnableControls
        T_LabelFinal.Enabled = EnableControls
        T_LabelFlag.Enabled = EnableControls
        T_FlagCombo.Enabled = EnableControls

        ' The line above enables the time pickers and day boxes. Running the schedule rule again
        ' disables them again when "Siempre" is checked.
        If (EnableControls = True) Then
            T_HorarioHabil_Click(T_HorarioHabil, New EventArgs)
        End If

        ' The enable flag is written straight into the current slot, not left for a save step. The
        ' bell icon can therefore update at once.
        ModulosConf(Index).T_HabilAlarma(T_ConfSelect) = EnableControls
        T_comprobar_icono_campana_alarmas_configuradas()
    End Sub

    Private Sub T_HorarioHabil_Click(sender As System.Object, e As System.EventArgs) Handles T_HorarioHabil.MouseClick
        Dim EnableControls As Boolean
        ' The logic is reversed: a checked "Siempre" means no time window, so the pickers and day
        ' boxes are disabled.
        If (T_HorarioHabil.CheckState = CheckState.Checked) Then
            EnableControls = False
        Else
            EnableControls = True
        End If
        T_HoraInicio.Enabled = EnableControls
        T_HoraFinal.Enabled = EnableControls
        T_CheckLun.Enabled = EnableControls
        T_CheckMar.Enabled = EnableControls
        T_CheckMie.Enabled = EnableControls
        T_CheckJue.Enabled = EnableControls
        T_CheckVie.Enabled = EnableControls
        T_CheckSab.Enabled = EnableControls
        T_CheckDom.Enabled = EnableControls
    End Sub

    Private Sub T_Config0_MouseClick(sender As System.Object, e As System.EventArgs) Handles T_Config0.MouseClick
        ' The save must run while T_ConfSelect still points at the old slot. Otherwise the edits
        ' on screen would be written into the slot being opened.
        T_SaveData()
        T_ConfSelect = 0
        T_LoadData()
        ' T_LoadData already ends by applying the alarm enable rule, so this call applies the same
        ' control states a second time.
        T_AlarmaHabil_Click(T_AlarmaHabil, New EventArgs)
    End Sub

    Private Sub T_Config1_MouseClick(sender As System.Object, e As System.EventArgs) Handles T_Config1.MouseClick
        T_SaveData()
        T_ConfSelect = 1
        T_LoadData()
        T_AlarmaHabil_Click(T_AlarmaHabil, New EventArgs)
    End Sub

    Private Sub T_Config2_MouseClick(sender As System.Object, e As System.EventArgs) Handles T_Config2.MouseClick
        T_SaveData()
        T_ConfSelect = 2
        T_LoadData()
        T_AlarmaHabil_Click(T_AlarmaHabil, New EventArgs)
    End Sub

    Private Sub T_Config3_MouseClick(sender As System.Object, e As System.EventArgs) Handles T_Config3.MouseClick
        T_SaveData()
        T_ConfSelect = 3
        T_LoadData()
        T_AlarmaHabil_Click(T_AlarmaHabil, New EventArgs)
    End Sub

    ''' <summary>
    ''' Builds a day mask with Monday as bit 1 up to Sunday as bit 64, and only fully checked boxes
    ''' count. For example, Monday plus Friday gives 1 Or 16 = 17. Bit 128 is never set.
    ''' </summary>
    Private Function T_GetWeek() As Byte
        Dim Week As Byte = 0

        If T_CheckLun.CheckState = CheckState.Checked Then
            Week = Week Or 1
        End If

        If T_CheckMar.CheckState = CheckState.Checked Then
            Week = Week Or 2
        End If

        If T_CheckMie.CheckState = CheckState.Checked Then
            Week = Week Or 4
        End If

        If T_CheckJue.CheckState = CheckState.Checked Then
            Week = Week Or 8
        End If

        If T_CheckVie.CheckState = CheckState.Checked Then
            Week = Week Or 16
        End If

        If T_CheckSab.CheckState = CheckState.Checked Then
            Week = Week Or 32
        End If

        If T_CheckDom.CheckState = CheckState.Checked Then
            Week = Week Or 64
        End If

        Return Week

    End Function

    ''' <summary>
    ''' Reverses T_GetWeek: each bit from 1 to 64 checks its day box, and bits outside that range
    ''' are ignored. Week is only read, never changed.
    ''' </summary>
    Private Sub T_SetWeek(ByRef Week As Byte)
        T_CheckLun.CheckState = If((Week And 1) <> 0, CheckState.Checked, CheckState.Unchecked)
        T_CheckMar.CheckState = If((Week And 2) <> 0, CheckState.Checked, CheckState.Unchecked)
        T_CheckMie.CheckState = If((Week And 4) <> 0, CheckState.Checked, CheckState.Unchecked)
        T_CheckJue.CheckState = If((Week And 8) <> 0, CheckState.Checked, CheckState.Unchecked)
        T_CheckVie.CheckState = If((Week And 16) <> 0, CheckState.Checked, CheckState.Unchecked)
        T_CheckSab.CheckState = If((Week And 32) <> 0, CheckState.Checked, CheckState.Unchecked)
        T_CheckDom.CheckState = If((Week And 64) <> 0, CheckState.Checked, CheckState.Unchecked)
    End Sub

    Public Sub T_LoadData()

        T_Nombre.Text = ModulosConf(Index).T_Nombre
        T_Unidad.Text = ModulosConf(Index).T_Unidad

        'Carga el texto del flag
        SetFlagCombo(T_FlagCombo, ModulosConf(Index).T_Eq(T_ConfSelect))

        T_AlarmaHabil.CheckState = If(ModulosConf(Index).T_HabilAlarma(T_ConfSelect) = True, CheckState.Checked, CheckState.Unchecked)
        T_RestHabil.CheckState = If(ModulosConf(Index).T_HabilRest(T_ConfSelect) = True, CheckState.Checked, CheckState.Unchecked)
        T_ReenvHabil.CheckState = If(ModulosConf(Index).T_HabilRenv(T_ConfSelect) = True, CheckState.Checked, CheckState.Unchecked)
        ' The no-notice option is set first so the stored flags below can override it.
        T_NotNone.Checked = True

        T_NotSMS.Checked = ModulosConf(Index).T_HabilSMS(T_ConfSelect)
        T_NotVoz.Checked = ModulosConf(Index).T_HabilCall(T_ConfSelect)
        T_NotGPRS.Checked = ModulosConf(Index).T_HabilGPRS(T_ConfSelect)

        ' The combined options are derived from pairs of stored flags. For example, GPRS True with
        ' Call True and SMS False checks only the "Zenrilin, SMS y llamada" box. They are set
        ' after the single options so they are applied last.
        T_NotGPRSSMS.Checked = ModulosConf(Index).T_HabilGPRS(T_ConfSelect) = True And ModulosConf(Index).T_HabilSMS(T_ConfSelect) = True
        T_NotGPRSVoz.Checked = ModulosConf(Index).T_HabilGPRS(T_ConfSelect) = True And ModulosConf(Index).T_HabilCall(T_ConfSelect) = True

        T_TextoAlarma.Text = ModulosConf(Index).T_TextoAlarma(T_ConfSelect)

        T_Minimo.Text = MyStr(ModulosConf(Index).T_Minimo(T_ConfSelect))
        T_Maximo.Text = MyStr(ModulosConf(Index).T_Maximo(T_ConfSelect))
        T_Histeresis.Text = MyStr(ModulosConf(Index).T_Histeresis(T_ConfSelect))
        T_Persist.Text = MyStr(ModulosConf(Index).T_Persistencia(T_ConfSelect))

        T_HorarioHabil.CheckState = If(ModulosConf(Index).T_Siempre(T_ConfSelect) = True, CheckState.Checked, CheckState.Unchecked)
        ' The schedule rule runs first and the alarm rule runs after it. A disabled alarm then
        ' disables every dependent control, and an enabled one re-applies the schedule rule.
        T_HorarioHabil_Click(T_HorarioHabil, New EventArgs)
        T_AlarmaHabil_Click(T_AlarmaHabil, New EventArgs)

        Try
            ' Only the hour, minute and second are kept from the stored start time, placed on
            ' today's date. If building or assigning the value throws, the picker falls back to
            ' midnight.
            T_HoraInicio.Value = New DateTime(Now.Year, Now.Month, Now.Day, _
                               ModulosConf(Index).T_StartTime(T_ConfSelect).Hour, ModulosConf(Index).T_StartTime(T_ConfSelect).Minute, ModulosConf(Index).T_StartTime(T_ConfSelect).Second)
        Catch ex As Exception
            T_HoraInicio.Value = New DateTime(Now.Year, Now.Month, Now.Day, 0, 0, 0)
        End Try

        Try
            ' Same handling as the start time, applied to the stored stop time.
            T_HoraFinal.Value = New DateTime(Now.Year, Now.Month, Now.Day, _
                               ModulosConf(Index).T_StopTime(T_ConfSelect).Hour, ModulosConf(Index).T_StopTime(T_ConfSelect).Minute, ModulosConf(Index).T_StopTime(T_ConfSelect).Second)
        Catch ex As Exception
            T_HoraFinal.Value = New DateTime(Now.Year, Now.Month, Now.Day, 0, 0, 0)
        End Try

        T_SetWeek(ModulosConf(Index).T_Week(T_ConfSelect))

        ' The icons are refreshed last so they match the slot that was just loaded.
        T_comprobar_icono_engranaje_acciones_configuradas()
        T_comprobar_icono_campana_alarmas_configuradas()

    End Sub

#End Region

End Class
End Namespace
