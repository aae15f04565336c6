' Provides the per-mode editing logic of a module configuration form, covering the periodic tick,
' the digital-input section and part of the flow-meter section. Each section copies one module's
' settings from ModulosConf(Index) into its controls and writes them back. The digital and flow
' sections select one of several alarm configurations through D_ConfSelect or Q_ConfSelect. The
' high, low and normal action buttons share the Actions buffer with the fActEdit dialog: the
' buffer is filled, the dialog runs modally, then the buffer is copied back. The tick handler
' opens a pending total-edit dialog once, then validates the text boxes of the selected mode on
' every tick.
Namespace UniversalConfigTool
Partial Public Class E_Modular
  Inherits Form

  ' Gestion de timers y cambios de modo
  Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
    ' TotalEdit works as a one-shot request: it is cleared before the modal dialog opens, so later
    ' ticks do not open it again while it is showing.
    If TotalEdit = True Then
      TotalEdit = False
      Cursor.Current = Cursors.Default
      fExpSetTotal.SetIndex(Index)
      fExpSetTotal.Owner = Principal
      fExpSetTotal.ShowDialog()
    End If
    ' Only modes 1, 2, 3, 4, 6 and 7 have checks here; any other selected index skips validation
    ' and goes straight to the navigation update.
    Select Case ModeCombo.SelectedIndex
      Case 1 ' Digital 
        BoxError(D_Persist, "uint")
        BoxError(D_Rearm, "uint")
      Case 2 ' Caudal
        BoxError(Q_Ratio, "float")
        BoxError(Q_Minimo, "float")
        BoxError(Q_Maximo, "float")
        BoxError(Q_Histeresis, "ufloat")
        BoxError(Q_Persist, "uint")
        BoxError(Q_TextPulsos, "ufloat")
        ' The pulse ratio is recalculated on every tick after its inputs have been checked, so it
        ' follows whatever is being typed.
        Q_CalcRatio()
      Case 3 ' Contador
        BoxError(C_Ratio, "ufloat")
        ' The live counter total is copied only while communications are online and this form has
        ' focus.
        If fComms.OnLine And FocusOnMe Then
          ' The text is compared before it is assigned, so an unchanged value is not written again
          ' and does not raise TextChanged on every tick.
          If C_TotalText.Text <> RealTime.ModuleIn(Index) Then
            C_TotalText.Text = RealTime.ModuleIn(Index)
          End If
        End If
      Case 4 ' Analogico
        BoxError(A_IE, "float")
        BoxError(A_FE, "float")
        BoxError(A_EqIE, "float")
        BoxError(A_EqFE, "float")
        BoxError(A_Minimo, "float")
        BoxError(A_Maximo, "float")
        BoxError(A_Histeresis, "ufloat")
        BoxError(A_Persist, "uint")
      Case 6 ' Temperatura
        BoxError(T_Minimo, "float")
        BoxError(T_Maximo, "float")
        BoxError(T_Histeresis, "ufloat")
        BoxError(T_Persist, "uint")
      Case 7 ' Analogico
        BoxError(AO_IE, "float")
        BoxError(AO_FE, "float")
        BoxError(AO_EqIE, "float")
        BoxError(AO_EqFE, "float")
    End Select
    UpdateNavigationIndexName()
  End Sub

#Region "Digitales"

  Private Sub D_Form_Load()
    PopulateFlagCombo(D_FlagCombo)
    D_LoadText()
  End Sub
  ''' <summary>
  ''' Activation always shows configuration 0. The radio button and D_ConfSelect are set directly,
  ''' without saving or loading data.
  ''' </summary>
  Private Sub D_Form_Activated()
    D_Config0.Checked = True
    D_ConfSelect = 0
  End Sub
  Public Sub D_LoadText()
    D_AlarmaHabil.Text = fLang.Translate("Habilitar alarma", -1)
    D_BotonAlto.Text = fLang.Translate("Nivel alto", -1)
    D_BotonBajo.Text = fLang.Translate("Nivel bajo", -1)
    D_CheckDom.Text = fLang.Translate("Dom", -1)
    D_CheckLun.Text = fLang.Translate("Lun", -1)
    D_CheckMar.Text = fLang.Translate("Mar", -1)
    D_CheckMie.Text = fLang.Translate("Mié", -1)
    D_CheckJue.Text = fLang.Translate("Jue", -1)
    D_CheckVie.Text = fLang.Translate("Vie", -1)
    D_CheckSab.Text = fLang.Translate("Sáb", -1)
    D_Config0.Text = fLang.Translate("Configuración 0", -1)
    D_Config1.Text = fLang.Translate("Configuración 1", -1)
    D_Config2.Text = fLang.Translate("Configuración 2", -1)
    D_Config3.Text = fLang.Translate("Configuración 3", -1)
    D_FrameInterface.Text = fLang.Translate("Modo", -1)
    D_Int_NA.Text = fLang.Translate("N.A.", -1)
    D_Int_NC.Text = fLang.Translate("N.C.", -1)
    D_FrameAcciones.Text = fLang.Translate("Acciones a ejecutar por alarma", -1)
    D_FrameAlarma.Text = fLang.Translate("Alarmas", -1)
    D_FrameConsigna.Text = fLang.Translate("Parámetros de consigna", -1)
    D_FrameFlag.Text = fLang.Translate("Flag", -1)
    D_FrameHorario.Text = fLang.Translate("Rango horario de habilitación", -1)
    D_FrameNombre.Text = fLang.Translate("Nombre", -1)
    D_FrameNotificacion.Text = fLang.Translate("Notificación por", -1)
    D_FrameTexto.Text = fLang.Translate("Texto de alarma", -1)
    D_LabelFinal.Text = fLang.Translate("Final:", -1)
    D_LabelFlag.Text = fLang.Translate("Habilitar si", -1)
    D_LabelInicio.Text = fLang.Translate("Inicio:", -1)
    D_NotGPRS.Text = "Zenrilin"
    D_NotNone.Text = fLang.Translate("No enviar aviso", -1)
    D_NotSMS.Text = "SMS"
    D_NotVoz.Text = fLang.Translate("SMS y llamada", -1)
    D_NotGPRSSMS.Text = fLang.Translate("Zenrilin y SMS", -1)
    D_NotGPRSVoz.Text = fLang.Translate("Zenrilin, SMS y llamada", -1)
    D_ReenvHabil.Text = fLang.Translate("Reenviar", -1)
    D_RestHabil.Text = fLang.Translate("Mensaje restauración", -1)
    D_HorarioHabil.Text = fLang.Translate("Siempre", -1)
  End Sub
  ''' <summary>
  ''' Enables or disables every alarm-related control to match the alarm check box, then stores that
  ''' state in the current configuration slot straight away.
  ''' </summary>
  Private Sub D_AlarmaHabil_Click(sender As Object, e As EventArgs) Handles D_AlarmaHabil.MouseClick 'Este se ejecuta al cargar el control
    Dim Activar As Boolean
    If D_AlarmaHabil.CheckState = CheckState.Checked Then
      Activar = True
    Else
      Activar = False
    End If
    D_RestHabil.Enabled = Activar
    D_ReenvHabil.Enabled = Activar
    D_NotSMS.Enabled = Activar
    D_NotVoz.Enabled = Activar
    D_NotGPRS.Enabled = Activar
    D_NotGPRSSMS.Enabled = Activar
    D_NotGPRSVoz.Enabled = Activar
    D_NotNone.Enabled = Activar
    D_HorarioHabil.Enabled = Activar
    D_HoraInicio.Enabled = Activar
    D_HoraFinal.Enabled = Activar
    D_CheckLun.Enabled = Activar
    D_CheckMar.Enabled = Activar
    D_CheckMie.Enabled = Activar
    D_CheckJue.Enabled = Activar
    D_CheckVie.Enabled = Activar
    D_CheckSab.Enabled = Activar
    D_CheckDom.Enabled = Activar
    D_TextoAlarma.Enabled = Activar
    D_Persist.Enabled = Activar
    D_Rearm.Enabled = Activar
    D_BotonAlto.Enabled = Activar
    D_BotonBajo.Enabled = Activar
    D_LabelInicio.Enabled = Activar
    D_LabelFinal.Enabled = Activar
    D_LabelFlag.Enabled = Activar
    D_FlagCombo.Enabled = Activar
    D_Label7.Enabled = Activar
    D_Label100.Enabled = Activar
    ' The loop above has just enabled the schedule controls. Running the schedule handler again
    ' disables them if "always" is checked.
    If Activar Then D_HorarioHabil_Click(D_HorarioHabil, New EventArgs)
    ModulosConf(Index).D_HabilAlarma(D_ConfSelect) = Activar
    D_comprobar_icono_campana_alarmas_configuradas()
  End Sub
  ''' <summary>
  ''' The logic is inverted: when "always" is checked the time and day controls are disabled, and
  ''' when it is unchecked they are enabled.
  ''' </summary>
  Private Sub D_HorarioHabil_Click(sender As Object, e As EventArgs) Handles D_HorarioHabil.MouseClick
    Dim Activar As Boolean
    If D_HorarioHabil.CheckState = CheckState.Checked Then
      Activar = False
    Else
      Activar = True
    End If
    D_HoraInicio.Enabled = Activar
    D_HoraFinal.Enabled = Activar
    D_CheckLun.Enabled = Activar
    D_CheckMar.Enabled = Activar
    D_CheckMie.Enabled = Activar
    D_CheckJue.Enabled = Activar
    D_CheckVie.Enabled = Activar
    D_CheckSab.Enabled = Activar
    D_CheckDom.Enabled = Activar
  End Sub
  ''' <summary>
  ''' Order matters. The screen is saved into the old slot before D_ConfSelect changes; otherwise
  ''' the current values would overwrite the newly selected configuration.
  ''' </summary>
  Private Sub D_Config0_MouseClick(sender As Object, e As EventArgs) Handles D_Config0.MouseClick
    D_SaveData()
    D_ConfSelect = 0
    D_LoadData()
    D_AlarmaHabil_Click(D_AlarmaHabil, New EventArgs)
  End Sub
  Private Sub D_Config1_MouseClick(sender As Object, e As EventArgs) Handles D_Config1.MouseClick
    D_SaveData()
    D_ConfSelect = 1
    D_LoadData()
    D_AlarmaHabil_Click(D_AlarmaHabil, New EventArgs)
  End Sub
  Private Sub D_Config2_MouseClick(sender As Object, e As EventArgs) Handles D_Config2.MouseClick
    D_SaveData()
    D_ConfSelect = 2
    D_LoadData()
    D_AlarmaHabil_Click(D_AlarmaHabil, New EventArgs)
  End Sub
  Private Sub D_Config3_MouseClick(sender As Object, e As EventArgs) Handles D_Config3.MouseClick
    D_SaveData()
    D_ConfSelect = 3
    D_LoadData()
    D_AlarmaHabil_Click(D_AlarmaHabil, New EventArgs)
  End Sub
  ''' <summary>
  ''' Packs the day check boxes into a bit mask, with Monday in bit 0 through Sunday in bit 6.
  ''' Example: Monday, Wednesday and Sunday give 0x01 Or 0x04 Or 0x40 = 0x45 (69).
  ''' </summary>
  Private Function D_GetWeek() As Byte
    Dim Week As Byte = 0
    If D_CheckLun.CheckState = CheckState.Checked Then Week = (Week Or &H1)
    If D_CheckMar.CheckState = CheckState.Checked Then Week = (Week Or &H2)
    If D_CheckMie.CheckState = CheckState.Checked Then Week = (Week Or &H4)
    If D_CheckJue.CheckState = CheckState.Checked Then Week = (Week Or &H8)
    If D_CheckVie.CheckState = CheckState.Checked Then Week = (Week Or &H10)
    If D_CheckSab.CheckState = CheckState.Checked Then Week = (Week Or &H20)
    If D_CheckDom.CheckState = CheckState.Checked Then Week = (Week Or &H40)
    Return Week
  End Function
  ''' <summary>
  ''' Performs the reverse of D_GetWeek. Each of bits 0 to 6 sets its day box to Checked (1) or
  ''' Unchecked (0), and bit 7 is ignored. For example, 0x45 checks Monday, Wednesday and Sunday.
  ''' </summary>
  Private Sub D_SetWeek(ByRef Week As Byte)
    D_CheckLun.CheckState = If((Week And &H1) = 0, 0, 1)
    D_CheckMar.CheckState = If((Week And &H2) = 0, 0, 1)
    D_CheckMie.CheckState = If((Week And &H4) = 0, 0, 1)
    D_CheckJue.CheckState = If((Week And &H8) = 0, 0, 1)
    D_CheckVie.CheckState = If((Week And &H10) = 0, 0, 1)
    D_CheckSab.CheckState = If((Week And &H20) = 0, 0, 1)
    D_CheckDom.CheckState = If((Week And &H40) = 0, 0, 1)
  End Sub
  Private Sub D_comprobar_icono_campana_alarmas_configuradas() ' comprobamos si tenemos que poner el icono de campana a color en la seccion d_alarmas. Sólo cambia la imagen. No cambia la acción. Solo da un aviso visual.
    ' The bell visibility reads only slot 0 of the alarm flags, whichever configuration is
    ' selected, and the other three bells are always hidden.
    D_ImagenAlarmaConfigurada_0.Visible = ModulosConf(Index).D_HabilAlarma(0)
    D_ImagenAlarmaConfigurada_1.Visible = False
    D_ImagenAlarmaConfigurada_2.Visible = False
    D_ImagenAlarmaConfigurada_3.Visible = False
  End Sub
  ''' <summary>
  ''' A gear icon is shown on a button when any of its eight action entries in the current
  ''' configuration is greater than zero; otherwise the image is removed.
  ''' </summary>
  Private Sub D_comprobar_icono_engranaje_acciones_configuradas() ' comprobamos si tenemos que poner el icono de engranaje a color en la seccion d_restaurar y d_alarmas. Sólo cambia la imagen. No cambia la acción. Solo da un aviso visual.
    Dim indice_acciones As Short
    Dim Accion_Activada As Boolean
    Accion_Activada = False
    For indice_acciones = 0 To 7
      If ModulosConf(Index).D_ActHi(D_ConfSelect, indice_acciones) > 0 Then
        Accion_Activada = True
      End If
    Next indice_acciones
    If Accion_Activada = True Then
      D_BotonAlto.Image = Principal.ImagenEngranaje.Image
      Else
      D_BotonAlto.Image = Nothing
    End If

    Accion_Activada = False
    For indice_acciones = 0 To 7
      If ModulosConf(Index).D_ActLo(D_ConfSelect, indice_acciones) > 0 Then
        Accion_Activada = True
      End If
    Next indice_acciones
    If Accion_Activada = True Then
      D_BotonBajo.Image = Principal.ImagenEngranaje.Image
      Else
      D_BotonBajo.Image = Nothing
    End If

  End Sub

  ''' <summary>
  ''' Actions is a buffer shared with fActEdit. The eight high-level actions are loaded into it, the
  ''' dialog edits it modally, and the result is copied back and the gear icon refreshed.
  ''' </summary>
  Private Sub D_BotonAlto_Click(sender As Object, e As EventArgs) Handles D_BotonAlto.MouseClick
    Dim z As Short
    For z = 0 To 7
      Actions(z) = ModulosConf(Index).D_ActHi(D_ConfSelect, z)
    Next
    fActEdit.Owner = Principal
    fActEdit.ShowDialog()
    For z = 0 To 7
      ModulosConf(Index).D_ActHi(D_ConfSelect, z) = Actions(z)
    Next
    D_comprobar_icono_engranaje_acciones_configuradas()
  End Sub
  ''' <summary>
  ''' Does the same as the high-level button, but uses the low-level action row of the current
  ''' configuration.
  ''' </summary>
  Private Sub D_BotonBajo_Click(sender As Object, e As EventArgs) Handles D_BotonBajo.MouseClick
    Dim z As Short
    For z = 0 To 7
      Actions(z) = ModulosConf(Index).D_ActLo(D_ConfSelect, z)
    Next
    fActEdit.Owner = Principal
    fActEdit.ShowDialog()
    For z = 0 To 7
      ModulosConf(Index).D_ActLo(D_ConfSelect, z) = Actions(z)
    Next
    D_comprobar_icono_engranaje_acciones_configuradas()
  End Sub
  ''' <summary>
  ''' Fills the controls from the selected module and configuration slot, then reapplies enable
  ''' states and icons. D_ConfSelect must already point at the slot to show.
  ''' </summary>
  Public Sub D_LoadData()
    D_Nombre.Text = ModulosConf(Index).D_Nombre
    If ModulosConf(Index).D_NC = True Then
      D_Int_NC.Checked = True
    Else
      D_Int_NA.Checked = True
    End If
    ' D_NormalyClosed mirrors the radio choice, and D_SaveData stores this field rather than
    ' reading the radio buttons.
    D_NormalyClosed = ModulosConf(Index).D_NC
    SetFlagCombo(D_FlagCombo, ModulosConf(Index).D_Eq(D_ConfSelect))
    D_AlarmaHabil.CheckState = If(ModulosConf(Index).D_HabilAlarma(D_ConfSelect), 1, 0)
    D_RestHabil.CheckState = If(ModulosConf(Index).D_HabilRest(D_ConfSelect), 1, 0)
    D_ReenvHabil.CheckState = If(ModulosConf(Index).D_HabilRenv(D_ConfSelect), 1, 0)
    ' The none option is set first and the combined options last, so later assignments apply after
    ' earlier ones. For example, stored GPRS and SMS flags both true end by checking the
    ' GPRS-and-SMS option.
    D_NotNone.Checked = True
    D_NotSMS.Checked = ModulosConf(Index).D_HabilSMS(D_ConfSelect)
    D_NotVoz.Checked = ModulosConf(Index).D_HabilCall(D_ConfSelect)
    D_NotGPRS.Checked = ModulosConf(Index).D_HabilGPRS(D_ConfSelect)
    D_NotGPRSSMS.Checked = ModulosConf(Index).D_HabilGPRS(D_ConfSelect) And ModulosConf(Index).D_HabilSMS(D_ConfSelect) ' mod 9.3.2
    D_NotGPRSVoz.Checked = ModulosConf(Index).D_HabilGPRS(D_ConfSelect) And ModulosConf(Index).D_HabilCall(D_ConfSelect) ' mod 9.3.2
    D_TextoAlarma.Text = ModulosConf(Index).D_TextoAlarma(D_ConfSelect)
    ' Decimal commas from culture formatting become dots because D_SaveData reads the text back
    ' with Val, which only takes a dot. For example, "2,5" becomes "2.5" and is read back as 2.5.
    D_Persist.Text = CStr(ModulosConf(Index).D_Persist(D_ConfSelect)).Replace(",", ".")
    D_Rearm.Text = CStr(ModulosConf(Index).D_Rearm(D_ConfSelect)).Replace(",", ".")
    D_HorarioHabil.CheckState = If(ModulosConf(Index).D_Siempre(D_ConfSelect), 1, 0)
    ' The schedule handler runs before the alarm handler. The alarm handler then disables
    ' everything if the alarm is off, and it also writes the same alarm flag back and refreshes
    ' the bell.
    D_HorarioHabil_Click(D_HorarioHabil, New EventArgs)
    D_AlarmaHabil_Click(D_AlarmaHabil, New EventArgs)
    ' Only the time of day is kept and it is placed on today's date. If building or assigning that
    ' date throws, the picker falls back to midnight.
    Try
      D_HoraInicio.Value = New Date(Now.Year, Now.Month, Now.Day, ModulosConf(Index).D_StartTime(D_ConfSelect).Hour, ModulosConf(Index).D_StartTime(D_ConfSelect).Minute, ModulosConf(Index).D_StartTime(D_ConfSelect).Second)
    Catch ex As Exception
      D_HoraInicio.Value = New Date(Now.Year, Now.Month, Now.Day, 0, 0, 0)
    End Try
    Try
      D_HoraFinal.Value = New Date(Now.Year, Now.Month, Now.Day, ModulosConf(Index).D_StopTime(D_ConfSelect).Hour, ModulosConf(Index).D_StopTime(D_ConfSelect).Minute, ModulosConf(Index).D_StopTime(D_ConfSelect).Second)
    Catch ex As Exception
      D_HoraFinal.Value = New Date(Now.Year, Now.Month, Now.Day, 0, 0, 0)
    End Try
    D_SetWeek(ModulosConf(Index).D_Week(D_ConfSelect))
    D_comprobar_icono_engranaje_acciones_configuradas()
    D_comprobar_icono_campana_alarmas_configuradas()
  End Sub
  ''' <summary>
  ''' Copies the controls into the current slot. With On Error Resume Next, any assignment that
  ''' throws is skipped and the remaining fields are still saved.
  ''' </summary>
  Private Sub D_SaveData()
    On Error Resume Next
    ModulosConf(Index).D_Nombre = D_Nombre.Text
    ModulosConf(Index).D_NC = D_NormalyClosed
    ModulosConf(Index).D_HabilAlarma(D_ConfSelect) = D_AlarmaHabil.Checked
    ModulosConf(Index).D_HabilRest(D_ConfSelect) = D_RestHabil.Checked
    ModulosConf(Index).D_HabilRenv(D_ConfSelect) = D_ReenvHabil.Checked
    ModulosConf(Index).D_HabilSMS(D_ConfSelect) = D_NotSMS.Checked
    ModulosConf(Index).D_HabilCall(D_ConfSelect) = D_NotVoz.Checked
    ModulosConf(Index).D_HabilGPRS(D_ConfSelect) = D_NotGPRS.Checked
    ' Combined options override the single flags set just above. "Zenrilin y SMS" stores SMS and GPRS
    ' with the call flag off. "Zenrilin, SMS y llamada" stores call and GPRS with the SMS flag off.
    If D_NotGPRSSMS.Checked Then ' mod 9.3.2
      ModulosConf(Index).D_HabilSMS(D_ConfSelect) = True
      ModulosConf(Index).D_HabilCall(D_ConfSelect) = False
      ModulosConf(Index).D_HabilGPRS(D_ConfSelect) = True
    End If
    If D_NotGPRSVoz.Checked Then ' mod 9.3.2
      ModulosConf(Index).D_HabilSMS(D_ConfSelect) = False
      ModulosConf(Index).D_HabilCall(D_ConfSelect) = True
      ModulosConf(Index).D_HabilGPRS(D_ConfSelect) = True
    End If
    ModulosConf(Index).D_TextoAlarma(D_ConfSelect) = D_TextoAlarma.Text
    ' Val stops at the first character it cannot parse, so text such as "12abc" is stored as 12,
    ' and empty text as 0.
    ModulosConf(Index).D_Persist(D_ConfSelect) = Val(D_Persist.Text)
    ModulosConf(Index).D_Rearm(D_ConfSelect) = Val(D_Rearm.Text)
    ModulosConf(Index).D_Siempre(D_ConfSelect) = D_HorarioHabil.Checked
    ModulosConf(Index).D_StartTime(D_ConfSelect) = D_HoraInicio.Value
    ModulosConf(Index).D_StopTime(D_ConfSelect) = D_HoraFinal.Value
    ModulosConf(Index).D_Week(D_ConfSelect) = D_GetWeek()
    ModulosConf(Index).D_Eq(D_ConfSelect) = D_FlagCombo.SelectedItem.Value
  End Sub
  ''' <summary>
  ''' Only the field changes here; the module data is updated on the next D_SaveData.
  ''' </summary>
  Private Sub D_Int_NA_MouseClick(sender As Object, e As EventArgs) Handles D_Int_NA.MouseClick
    D_NormalyClosed = False
  End Sub
  Private Sub D_Int_NC_MouseClick(sender As Object, e As EventArgs) Handles D_Int_NC.MouseClick
    D_NormalyClosed = True
  End Sub
#End Region

#Region "Caudalimetros"
  Private Sub Q_comprobar_icono_campana_alarmas_configuradas() ' comprobamos si tenemos que poner el icono de campana a color en la seccion q_alarmas. Sólo cambia la imagen. No cambia la acción. Solo da un aviso visual.
    ' As in the digital section, the bell reads only alarm slot 0, and bells 1 to 3 stay hidden.
    Q_ImagenAlarmaConfigurada_0.Visible = ModulosConf(Index).Q_HabilAlarma(0)
    Q_ImagenAlarmaConfigurada_1.Visible = False
    Q_ImagenAlarmaConfigurada_2.Visible = False
    Q_ImagenAlarmaConfigurada_3.Visible = False
  End Sub
  ''' <summary>
  ''' Checks three action rows (high, low and normal). The flag is reset before each row, so each
  ''' button's gear reflects only its own eight entries.
  ''' </summary>
  Private Sub Q_comprobar_icono_engranaje_acciones_configuradas() ' comprobamos si tenemos que poner el icono de engranaje a color en la seccion q_restaurar y q_alarmas. Sólo cambia la imagen. No cambia la acción. Solo da un aviso visual.
    Dim indice_acciones As Short
    Dim Accion_Activada As Boolean
                Accion_Activada = False
    For indice_acciones = 0 To 7
      If ModulosConf(Index).Q_ActHi(Q_ConfSelect, indice_acciones) > 0 Then
        Accion_Activada = True
      End If
    Next indice_acciones
    If Accion_Activada = True Then
      Q_BotonAlto.Image = Principal.ImagenEngranaje.Image
      Else
      Q_BotonAlto.Image = Nothing
    End If
                Accion_Activada = False
    For indice_acciones = 0 To 7
      If ModulosConf(Index).Q_ActLo(Q_ConfSelect, indice_acciones) > 0 Then
        Accion_Activada = True
      End If
    Next indice_acciones
    If Accion_Activada = True Then
      Q_BotonBajo.Image = Principal.ImagenEngranaje.Image
      Else
      Q_BotonBajo.Image = Nothing
    End If
                Accion_Activada = False
    For indice_acciones = 0 To 7
      If ModulosConf(Index).Q_ActNo(Q_ConfSelect, indice_acciones) > 0 Then
        Accion_Activada = True
      End If
    Next indice_acciones
    If Accion_Activada = True Then
      Q_BotonNormal.Image = Principal.ImagenEngranaje.Image
      Else
      Q_BotonNormal.Image = Nothing
    End If

  End Sub
  ''' <summary>
  ''' Uses the same shared-buffer round trip through fActEdit as the digital buttons, applied to the
  ''' flow meter's high-level actions in Q_ConfSelect.
  ''' </summary>
  Private Sub Q_BotonAlto_Click(sender As Object, e As EventArgs) Handles Q_BotonAlto.MouseClick
    Dim z As Short
    For z = 0 To 7
      Actions(z) = ModulosConf(Index).Q_ActHi(Q_ConfSelect, z)
    Next
    fActEdit.Owner = Principal
    fActEdit.ShowDialog()
    For z = 0 To 7
      ModulosConf(Index).Q_ActHi(Q_ConfSelect, z) = Actions(z)
    Next
    Q_comprobar_icono_engranaje_acciones_configuradas()
  End Sub
  ''' <summary>
  ''' Does the same as the high-level button, but uses the flow meter's low-level action row of the
  ''' selected configuration.
  ''' </summary>
  Private Sub Q_BotonBajo_Click(sender As Object, e As EventArgs) Handles Q_BotonBajo.MouseClick
    Dim z As Short
    For z = 0 To 7
      Actions(z) = ModulosConf(Index).Q_ActLo(Q_ConfSelect, z)
    Next
    fActEdit.Owner = Principal
    fActEdit.ShowDialog()
    For z = 0 To 7
      ModulosConf(Index).Q_ActLo(Q_ConfSelect, z) = Actions(z)
    Next
    Q_comprobar_icono_engranaje_acciones_configuradas()
  End Sub

#End Region

End Class
End Namespace
