' Mirrors one module's configuration record, ModulosConf(Index), into this form's controls and
' writes edits back into it. The C_ members handle a pulse channel's name, unit and pulse ratio.
' The A_ members handle an analog channel with four alarm configurations, and A_ConfSelect picks
' which slot every per-configuration array read or written here refers to. Switching configuration
' always saves the slot being left before A_ConfSelect changes and the new slot loads. Action
' lists are passed to and from the fActEdit dialog through the shared Actions buffer.
Namespace UniversalConfigTool
Partial Public Class E_Modular
    Inherits System.Windows.Forms.Form

    Public Sub C_LoadText()
        C_FrameConversion.Text = fLang.Translate("Equivalencia pulsos - unidad de ingeniería")
        C_FrameNombre.Text = fLang.Translate("Nombre")
        C_FrameUnidad.Text = fLang.Translate("Unidad")
        C_FrameTotal.Text = fLang.Translate("Totalizador")
        C_BotonModificar.Text = fLang.Translate("Modificar")
        C_Label1.Text = fLang.Translate("Un pulso equivale a:")
    End Sub

    ''' <summary>
    ''' Resets all 128 records from 0 to 127, not only the one shown. The ratio goes back to 1
    ''' rather than 0, so one pulse equals one unit. C_LoadData then runs so the controls show the
    ''' cleared record at Index.
    ''' </summary>
    Public Sub C_Clear()
        Dim i As Int16
        For i = 0 To 127
            ModulosConf(i).C_Nombre = ""
            ModulosConf(i).C_Unidad = ""
            ModulosConf(i).C_Ratio = 1
        Next
        C_LoadData()
    End Sub

    ''' <summary>
    ''' MyStr formats the stored ratio as text for the edit box, and C_SaveData parses it back with
    ''' Val.
    ''' </summary>
    Public Sub C_LoadData()
        C_Nombre.Text = ModulosConf(Index).C_Nombre
        C_Unidad.Text = ModulosConf(Index).C_Unidad
        C_Ratio.Text = MyStr(ModulosConf(Index).C_Ratio)
    End Sub

    Private Sub C_SaveData()
        ' If any assignment raises an error, execution continues with the next line, so a partial
        ' save is possible.
        On Error Resume Next
        ModulosConf(Index).C_Nombre = C_Nombre.Text
        ModulosConf(Index).C_Unidad = C_Unidad.Text
        ' Val reads only the leading numeric part and always uses a period as decimal separator.
        ' For example, "2.5 l" gives 2.5, and "abc" or an empty box gives 0.
        ModulosConf(Index).C_Ratio = Val(C_Ratio.Text)
    End Sub

    Private Sub C_BotonModificar_Click(sender As Object, e As EventArgs) Handles C_BotonModificar.Click
        ' When fComms.OnLine is false, the click does nothing. Otherwise it shows the wait cursor
        ' and sets TotalEdit.
        If fComms.OnLine Then
            Cursor.Current = Cursors.WaitCursor
            TotalEdit = True
        End If
    End Sub

    Private Sub A_comprobar_icono_campana_alarmas_configuradas()
        ' Only the first bell icon follows a stored flag, the one for configuration 0. Icons 1 to
        ' 3 are hidden every time this runs.
        A_ImagenAlarmaConfigurada_0.Visible = ModulosConf(Index).A_HabilAlarma(0)
        A_ImagenAlarmaConfigurada_1.Visible = False
        A_ImagenAlarmaConfigurada_2.Visible = False
        A_ImagenAlarmaConfigurada_3.Visible = False
    End Sub

    ''' <summary>
    ''' For the selected configuration, each of the three action buttons (high, low, nominal) gets
    ''' the gear image when at least one of its 8 action entries is above 0. If all 8 are 0 or less,
    ''' the image is cleared.
    ''' </summary>
    Private Sub A_comprobar_icono_engranaje_acciones_configuradas()
        Dim alguna_accion_configurada As Boolean
        Dim i As Int16

        alguna_accion_configurada = False
        For i = 0 To 7
            If ModulosConf(Index).A_ActHi(A_ConfSelect, i) > 0 Then alguna_accion_configurada = True
        Next
        If alguna_accion_configurada Then
            A_BotonAlto.Image = Principal.ImagenEngranaje.Image
        Else
            A_BotonAlto.Image = Nothing
        End If

        alguna_accion_configurada = False
        For i = 0 To 7
            If ModulosConf(Index).A_ActLo(A_ConfSelect, i) > 0 Then alguna_accion_configurada = True
        Next
        If alguna_accion_configurada Then
            A_BotonBajo.Image = Principal.ImagenEngranaje.Image
        Else
            A_BotonBajo.Image = Nothing
        End If

        alguna_accion_configurada = False
        For i = 0 To 7
            If ModulosConf(Index).A_ActNo(A_ConfSelect, i) > 0 Then alguna_accion_configurada = True
        Next
        If alguna_accion_configurada Then
            A_BotonNormal.Image = Principal.ImagenEngranaje.Image
        Else
            A_BotonNormal.Image = Nothing
        End If
    End Sub

    Private Sub A_BotonAlto_Click(sender As Object, e As EventArgs) Handles A_BotonAlto.MouseClick
        Dim i As Int16

        ' Actions is the buffer shared with fActEdit. It must hold the current high-level list
        ' before the modal dialog opens. After the dialog closes, all 8 entries are copied back
        ' whatever the dialog's result was, and then the gear icons are recomputed.
        For i = 0 To 7
            Actions(i) = ModulosConf(Index).A_ActHi(A_ConfSelect, i)
        Next
        fActEdit.Owner = Principal
        fActEdit.ShowDialog()
        For i = 0 To 7
            ModulosConf(Index).A_ActHi(A_ConfSelect, i) = Actions(i)
        Next

        A_comprobar_icono_engranaje_acciones_configuradas()
    End Sub

    Private Sub A_BotonBajo_Click(sender As Object, e As EventArgs) Handles A_BotonBajo.MouseClick
        Dim i As Int16

        ' Same exchange as the high-level button, but on the low-level action list of the selected
        ' configuration.
        For i = 0 To 7
            Actions(i) = ModulosConf(Index).A_ActLo(A_ConfSelect, i)
        Next
        fActEdit.Owner = Principal
        fActEdit.ShowDialog()
        For i = 0 To 7
            ModulosConf(Index).A_ActLo(A_ConfSelect, i) = Actions(i)
        Next

        A_comprobar_icono_engranaje_acciones_configuradas()
    End Sub

    Private Sub A_BotonNormal_Click(sender As Object, e As EventArgs) Handles A_BotonNormal.MouseClick
        Dim i As Int16

        ' Same exchange as the high-level button, but on the nominal-level action list of the
        ' selected configuration.
        For i = 0 To 7
            Actions(i) = ModulosConf(Index).A_ActNo(A_ConfSelect, i)
        Next
        fActEdit.Owner = Principal
        fActEdit.ShowDialog()
        For i = 0 To 7
            ModulosConf(Index).A_ActNo(A_ConfSelect, i) = Actions(i)
        Next

        A_comprobar_icono_engranaje_acciones_configuradas()
    End Sub

    Private Sub A_Form_Load()
        PopulateFlagCombo(A_FlagCombo)
        A_LoadText()
    End Sub
    Private Sub A_Form_Activated()
        ' Each activation goes back to configuration 0, both the radio button and the A_ConfSelect
        ' index used by every per-configuration read and write.
        A_Config0.Checked = True
        A_ConfSelect = 0
    End Sub

    Sub A_LoadText()
        A_AlarmaHabil.Text = fLang.Translate("Habilitar alarma")
        A_BotonAlto.Text = fLang.Translate("Nivel alto")
        A_BotonBajo.Text = fLang.Translate("Nivel bajo")
        A_BotonNormal.Text = fLang.Translate("Nivel nominal")
        A_CheckDom.Text = fLang.Translate("Dom")
        A_CheckLun.Text = fLang.Translate("Lun")
        A_CheckMar.Text = fLang.Translate("Mar")
        A_CheckMie.Text = fLang.Translate("Mié")
        A_CheckJue.Text = fLang.Translate("Jue")
        A_CheckVie.Text = fLang.Translate("Vie")
        A_CheckSab.Text = fLang.Translate("Sáb")
        A_Config0.Text = fLang.Translate("Configuración 0")
        A_Config1.Text = fLang.Translate("Configuración 1")
        A_Config2.Text = fLang.Translate("Configuración 2")
        A_Config3.Text = fLang.Translate("Configuración 3")
        A_FrameAcciones.Text = fLang.Translate("Acciones a ejecutar por alarma")
        A_FrameAlarma.Text = fLang.Translate("Alarmas")
        A_FrameConsigna.Text = fLang.Translate("Parámetros de consigna")
        A_FrameConversion.Text = fLang.Translate("Parámetros conversión a unidad de ingeniería")
        A_FrameFlag.Text = fLang.Translate("Flag")
        A_FrameHorario.Text = fLang.Translate("Rango horario de habilitación")
        A_FrameInterface.Text = fLang.Translate("Modo")
        A_FrameNombre.Text = fLang.Translate("Nombre")
        A_FrameNotificacion.Text = fLang.Translate("Notificación por")
        A_FrameTexto.Text = fLang.Translate("Texto de alarma")
        A_FrameUnidad.Text = fLang.Translate("Unidad")
        A_Int_0_10.Text = fLang.Translate("0-10V")
        A_Int_4_20.Text = fLang.Translate("4/20mA")
        A_Label1.Text = fLang.Translate("Inicio escala:")
        A_Label100.Text = fLang.Translate("Histéresis:")
        A_Label6.Text = fLang.Translate("Persisten:")
        A_Label101.Text = fLang.Translate("Bajo:")
        A_Label2.Text = fLang.Translate("Fondo escala:")
        A_Label3.Text = fLang.Translate("--> Equivalencia en unidad ingeniería:")
        A_Label4.Text = fLang.Translate("--> Equivalencia en unidad ingeniería:")
        A_Label7.Text = fLang.Translate("Alto:")
        A_LabelFinal.Text = fLang.Translate("Final:")
        A_LabelFlag.Text = fLang.Translate("Habilitar si")
        A_LabelInicio.Text = fLang.Translate("Inicio:")
        ' The same untranslated notification caption also appears inside the translated combined
        ' captions below.
        A_NotGPRS.Text = "Zenrilin"
        A_NotNone.Text = fLang.Translate("No enviar aviso")
        A_NotSMS.Text = "SMS"
        A_NotVoz.Text = fLang.Translate("SMS y llamada")
        A_NotGPRSSMS.Text = fLang.Translate("Zenrilin y SMS")
        A_NotGPRSVoz.Text = fLang.Translate("Zenrilin, SMS y llamada")
        A_ReenvHabil.Text = fLang.Translate("Reenviar")
        A_RestHabil.Text = fLang.Translate("Mensaje restauración")
        A_HorarioHabil.Text = fLang.Translate("Siempre")
        A_LabelLog.Text = fLang.Translate("Al registrar este canal:")
        ' Clearing first keeps repeated calls from duplicating entries. Item order matters because
        ' A_LoadData maps LogOpt to these positions: 0 for 1, 1 for 2, and 2 for 15.
        A_ComboLogOpt.Items.Clear()
        A_ComboLogOpt.Items.Add(fLang.Translate("Salvar valor inmediato"))
        A_ComboLogOpt.Items.Add(fLang.Translate("Salvar promedio"))
        A_ComboLogOpt.Items.Add(fLang.Translate("Salvar promedio, mín., máx."))
    End Sub

    Private Sub A_AlarmaHabil_Click(sender As Object, e As EventArgs) Handles A_AlarmaHabil.MouseClick
        Dim status As Boolean

        ' A checked alarm box enables every notification, schedule, threshold and action control,
        ' and an unchecked one disables them all. The handler is also called directly from
        ' A_LoadData and the configuration switches to reapply this state.
        If A_AlarmaHabil.CheckState = CheckState.Checked Then
            status = True
        Else
            status = False
        End If
        A_RestHabil.Enabled = status
        A_ReenvHabil.Enabled = status
        A_NotSMS.Enabled = status
        A_NotVoz.Enabled = status
        A_NotGPRS.Enabled = status
        A_NotGPRSSMS.Enabled = status
        A_NotGPRSVoz.Enabled = status
        A_NotNone.Enabled = status
        A_HorarioHabil.Enabled = status
        A_HoraInicio.Enabled = status
        A_HoraFinal.Enabled = status
        A_CheckLun.Enabled = status
        A_CheckMar.Enabled = status
        A_CheckMie.Enabled = status
        A_CheckJue.Enabled = status
        A_CheckVie.Enabled = status
        A_CheckSab.Enabled = status
        A_CheckDom.Enabled = status
        A_TextoAlarma.Enabled = status
        A_Maximo.Enabled = status
        A_Minimo.Enabled = status
        A_Histeresis.Enabled = status
        A_Persist.Enabled = status
        A_BotonAlto.Enabled = status
        A_BotonNormal.Enabled = status
        A_BotonBajo.Enabled = status
        A_LabelInicio.Enabled = status
        A_LabelFinal.Enabled = status
        A_LabelFlag.Enabled = status
        A_FlagCombo.Enabled = status

        ' This must run after the bulk enable above. When the "always" box is checked, the handler
        ' disables again the time and weekday controls that were just enabled.
        If status Then A_HorarioHabil_Click(A_HorarioHabil, New System.EventArgs())

        ' Writes the checkbox state into the selected slot. When called from A_LoadData, this
        ' writes back the value that was just loaded.
        ModulosConf(Index).A_HabilAlarma(A_ConfSelect) = status

        A_comprobar_icono_campana_alarmas_configuradas()
    End Sub

    Private Sub A_HorarioHabil_Click(sender As Object, e As EventArgs) Handles A_HorarioHabil.MouseClick
        Dim status As Boolean

        ' The logic is inverted: the checked "always" box disables the time range and weekday
        ' boxes, and an unchecked box enables them.
        If A_HorarioHabil.CheckState = CheckState.Checked Then
            status = False
        Else
            status = True
        End If

        A_HoraInicio.Enabled = status
        A_HoraFinal.Enabled = status
        A_CheckLun.Enabled = status
        A_CheckMar.Enabled = status
        A_CheckMie.Enabled = status
        A_CheckJue.Enabled = status
        A_CheckVie.Enabled = status
        A_CheckSab.Enabled = status
        A_CheckDom.Enabled = status
    End Sub

    Private Sub A_Int_0_10_MouseClick(sender As Object, e As EventArgs) Handles A_Int_0_10.MouseClick
        ' Interface codes are 3 for 0-10 V and 1 for 4/20 mA, matching A_SetInterface.
        A_IntSelect = 3
    End Sub
    Private Sub A_Int_4_20_MouseClick(sender As Object, e As EventArgs) Handles A_Int_4_20.MouseClick
        A_IntSelect = 1
    End Sub

    ''' <summary>
    ''' Any stored code other than 1 or 3 falls back to 4/20 mA. For example, 0 or 2 sets
    ''' A_IntSelect to 1 and checks A_Int_4_20. The ByRef argument itself is never changed.
    ''' </summary>
    Private Sub A_SetInterface(ByRef Interfaz As Int16)
        A_IntSelect = Interfaz
        Select Case Interfaz
            Case 1 ' 4/20 mA
                A_Int_4_20.Checked = True
            Case 3 ' 0/10 V
                A_Int_0_10.Checked = True
            Case Else
                A_IntSelect = 1
                A_Int_4_20.Checked = True
        End Select
    End Sub

    Private Sub A_Config0_MouseClick(sender As Object, e As EventArgs) Handles A_Config0.MouseClick
        ' A_SaveData must run while A_ConfSelect still names the configuration being left.
        ' Changing the index first would write the current controls into the newly chosen slot.
        ' After the load, the alarm handler reapplies the enable states for the new slot.
        A_SaveData()
        A_ConfSelect = 0
        A_LoadData()
        A_AlarmaHabil_Click(A_AlarmaHabil, New EventArgs)
    End Sub
    Private Sub A_Config1_MouseClick(sender As Object, e As EventArgs) Handles A_Config1.MouseClick
        A_SaveData()
        A_ConfSelect = 1
        A_LoadData()
        A_AlarmaHabil_Click(A_AlarmaHabil, New EventArgs)
    End Sub
    Private Sub A_Config2_MouseClick(sender As Object, e As EventArgs) Handles A_Config2.MouseClick
        A_SaveData()
        A_ConfSelect = 2
        A_LoadData()
        A_AlarmaHabil_Click(A_AlarmaHabil, New EventArgs)
    End Sub
    Private Sub A_Config3_MouseClick(sender As Object, e As EventArgs) Handles A_Config3.MouseClick
        A_SaveData()
        A_ConfSelect = 3
        A_LoadData()
        A_AlarmaHabil_Click(A_AlarmaHabil, New EventArgs)
    End Sub

    ''' <summary>
    ''' Packs the weekday boxes into one byte, starting at bit 0 for Monday and ending at bit 6
    ''' (0x40) for Sunday. For example, Monday and Friday checked give 0x01 Or 0x10 = 0x11 = 17. Bit
    ''' 7 is never set.
    ''' </summary>
    Private Function A_GetWeek() As Byte
        Dim Result As Byte

        Result = 0
        If A_CheckLun.CheckState = CheckState.Checked Then Result = Result Or &H1
        If A_CheckMar.CheckState = CheckState.Checked Then Result = Result Or &H2
        If A_CheckMie.CheckState = CheckState.Checked Then Result = Result Or &H4
        If A_CheckJue.CheckState = CheckState.Checked Then Result = Result Or &H8
        If A_CheckVie.CheckState = CheckState.Checked Then Result = Result Or &H10
        If A_CheckSab.CheckState = CheckState.Checked Then Result = Result Or &H20
        If A_CheckDom.CheckState = CheckState.Checked Then Result = Result Or &H40
        A_GetWeek = Result
    End Function

    ''' <summary>
    ''' Inverse of A_GetWeek. Each bit selects 1 (Checked) or 0 (Unchecked), and bit 7 is ignored.
    ''' For example, 0x41 checks Monday and Sunday only.
    ''' </summary>
    Private Sub A_SetWeek(ByRef Week As Byte)
        A_CheckLun.CheckState = IIf((Week And &H1) = 0, 0, 1)
        A_CheckMar.CheckState = IIf((Week And &H2) = 0, 0, 1)
        A_CheckMie.CheckState = IIf((Week And &H4) = 0, 0, 1)
        A_CheckJue.CheckState = IIf((Week And &H8) = 0, 0, 1)
        A_CheckVie.CheckState = IIf((Week And &H10) = 0, 0, 1)
        A_CheckSab.CheckState = IIf((Week And &H20) = 0, 0, 1)
        A_CheckDom.CheckState = IIf((Week And &H40) = 0, 0, 1)
    End Sub

    Sub A_LoadData()
        A_Nombre.Text = ModulosConf(Index).A_Nombre
        A_Unidad.Text = ModulosConf(Index).A_Unidad
        A_SetInterface(ModulosConf(Index).A_Interface)
        A_IE.Text = MyStr(ModulosConf(Index).A_IE)
        A_FE.Text = MyStr(ModulosConf(Index).A_FE)
        A_EqIE.Text = MyStr(ModulosConf(Index).A_EqIE)
        A_EqFE.Text = MyStr(ModulosConf(Index).A_EqFE)

        ' LogOpt 15 (4+8+2+1) selects the third item. Any value other than 1, 2 or 15 shows the
        ' first item.
        Select Case ModulosConf(Index).LogOpt
            Case Is = 1
                A_ComboLogOpt.SelectedIndex = 0
            Case Is = 2
                A_ComboLogOpt.SelectedIndex = 1
            Case Is = 4 + 8 + 2 + 1
                A_ComboLogOpt.SelectedIndex = 2
            Case Else
                A_ComboLogOpt.SelectedIndex = 0
        End Select

        SetFlagCombo(A_FlagCombo, ModulosConf(Index).A_Eq(A_ConfSelect))
        A_AlarmaHabil.CheckState = If(ModulosConf(Index).A_HabilAlarma(A_ConfSelect), CheckState.Checked, CheckState.Unchecked)
        A_RestHabil.CheckState = If(ModulosConf(Index).A_HabilRest(A_ConfSelect), CheckState.Checked, CheckState.Unchecked)
        A_ReenvHabil.CheckState = If(ModulosConf(Index).A_HabilRenv(A_ConfSelect), CheckState.Checked, CheckState.Unchecked)
        ' "No notice" is checked only when SMS, call and GPRS are all false. A combined option is
        ' checked only when both of its flags are true. For example, GPRS and call true checks
        ' A_NotGPRS, A_NotVoz and A_NotGPRSVoz.
        A_NotNone.Checked = Not (ModulosConf(Index).A_HabilSMS(A_ConfSelect) Or _
                                 ModulosConf(Index).A_HabilCall(A_ConfSelect) Or _
                                 ModulosConf(Index).A_HabilGPRS(A_ConfSelect))
        A_NotSMS.Checked = ModulosConf(Index).A_HabilSMS(A_ConfSelect)
        A_NotVoz.Checked = ModulosConf(Index).A_HabilCall(A_ConfSelect)
        A_NotGPRS.Checked = ModulosConf(Index).A_HabilGPRS(A_ConfSelect)
        A_NotGPRSSMS.Checked = ModulosConf(Index).A_HabilGPRS(A_ConfSelect) And ModulosConf(Index).A_HabilSMS(A_ConfSelect)
        A_NotGPRSVoz.Checked = ModulosConf(Index).A_HabilGPRS(A_ConfSelect) And ModulosConf(Index).A_HabilCall(A_ConfSelect)

        A_TextoAlarma.Text = ModulosConf(Index).A_TextoAlarma(A_ConfSelect)
        A_Minimo.Text = MyStr(ModulosConf(Index).A_Minimo(A_ConfSelect))
        A_Maximo.Text = MyStr(ModulosConf(Index).A_Maximo(A_ConfSelect))
        A_Histeresis.Text = MyStr(ModulosConf(Index).A_Histeresis(A_ConfSelect))
        A_Persist.Text = MyStr(ModulosConf(Index).A_Persistencia(A_ConfSelect))

        ' Setting the check state does not apply the enable rules, so the handler is called next
        ' to match the time and weekday controls to it.
        A_HorarioHabil.CheckState = If(ModulosConf(Index).A_Siempre(A_ConfSelect), CheckState.Checked, CheckState.Unchecked)
        A_HorarioHabil_Click(A_HorarioHabil, New EventArgs)

        ' Called after the schedule handler so that a disabled alarm overrides it and disables
        ' every alarm control. The handler also stores the loaded alarm flag back into the same
        ' slot.
        A_AlarmaHabil_Click(A_AlarmaHabil, New EventArgs)
        Try
            ' Only the stored hour, minute and second are kept, placed on today's date. If reading
            ' the stored time or building the date throws, the control is set to 00:00:00 today.
            A_HoraInicio.Value = New Date(Now.Year, Now.Month, Now.Day, ModulosConf(Index).A_StartTime(A_ConfSelect).Hour, ModulosConf(Index).A_StartTime(A_ConfSelect).Minute, ModulosConf(Index).A_StartTime(A_ConfSelect).Second)
        Catch e As Exception
            A_HoraInicio.Value = New Date(Now.Year, Now.Month, Now.Day, 0, 0, 0)
        End Try
        Try
            A_HoraFinal.Value = New Date(Now.Year, Now.Month, Now.Day, ModulosConf(Index).A_StopTime(A_ConfSelect).Hour, ModulosConf(Index).A_StopTime(A_ConfSelect).Minute, ModulosConf(Index).A_StopTime(A_ConfSelect).Second)
        Catch e As Exception
            A_HoraFinal.Value = New Date(Now.Year, Now.Month, Now.Day, 0, 0, 0)
        End Try
        A_SetWeek(ModulosConf(Index).A_Week(A_ConfSelect))
        ' The icons are refreshed last so they reflect the selected configuration's action lists.
        ' The bell icon still reflects only configuration 0.
        A_comprobar_icono_engranaje_acciones_configuradas()
        A_comprobar_icono_campana_alarmas_configuradas()
    End Sub

End Class
End Namespace
