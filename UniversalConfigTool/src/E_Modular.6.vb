' Edits the Q_ settings of the module at ModulosConf(Index): a shared part (name, unit, time base,
' ratio, pulse weight) and four alarm configurations picked by Q_ConfSelect. Q_LoadData copies
' stored values into the controls and Q_SaveData copies them back. Switching configuration saves
' the current slot, changes Q_ConfSelect, then loads the new slot, so both calls must see the same
' Index. The alarm and schedule click handlers enable or disable dependent controls and are also
' called directly after loading. The eight alarm actions of each configuration reach the fActEdit
' dialog through the shared Actions array.
Namespace UniversalConfigTool
Partial Public Class E_Modular
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Hands the eight action slots of the selected configuration to fActEdit through the shared
    ''' Actions array, shows the dialog modally and writes the array back when it closes.
    ''' </summary>
    Private Sub Q_BotonNormal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Q_BotonNormal.MouseClick
        Dim i As Short

        For i = 0 To 7
            Actions(i) = ModulosConf(Index).Q_ActNo(Q_ConfSelect, i)
        Next i
        fActEdit.Owner = Principal
        fActEdit.ShowDialog()
        ' The copy-back runs however the dialog was closed, so whatever Actions holds afterwards
        ' becomes the stored action list for this configuration.
        For i = 0 To 7
            ModulosConf(Index).Q_ActNo(Q_ConfSelect, i) = Actions(i)
        Next i
        ' Refreshes the gear icon so it reflects the actions just stored.
        Q_comprobar_icono_engranaje_acciones_configuradas()
    End Sub

    Private Sub Q_Form_Load()
        ' The flag combo is filled before any data load, because Q_LoadData selects an entry in it
        ' with SetFlagCombo.
        PopulateFlagCombo(Q_FlagCombo)
        Q_LoadText()
    End Sub

    Private Sub Q_Form_Activated()
        ' The configuration handlers are bound to MouseClick, so setting Checked here runs neither
        ' Q_SaveData nor Q_LoadData; only the radio and the index are reset.
        Q_Config0.Checked = True
        Q_ConfSelect = 0
    End Sub

    Sub Q_LoadText()
        ' Item order is significant: Q_CalcRatio and Q_LoadData both treat index 0 as "no
        ' selection" and indexes 1 to 4 as specific units.
        Q_ComboEq.Items.Clear()
        Q_ComboEq.Items.Add(fLang.Translate("Haga selección", -1))
        Q_ComboEq.Items.Add(fLang.Translate("Litros / segundo", -1))
        Q_ComboEq.Items.Add(fLang.Translate("Litros / minuto", -1))
        Q_ComboEq.Items.Add(fLang.Translate("m3 / hora", -1))
        Q_ComboEq.Items.Add(fLang.Translate("KW / hora", -1))
        Q_ComboEq.SelectedIndex = 0

        Q_AlarmaHabil.Text = fLang.Translate("Habilitar alarma", -1)
        Q_BotonAlto.Text = fLang.Translate("Nivel alto", -1)
        Q_BotonBajo.Text = fLang.Translate("Nivel bajo", -1)
        Q_BotonNormal.Text = fLang.Translate("Nivel nominal", -1)
        Q_CheckDom.Text = fLang.Translate("Dom", -1)
        Q_CheckLun.Text = fLang.Translate("Lun", -1)
        Q_CheckMar.Text = fLang.Translate("Mar", -1)
        Q_CheckMie.Text = fLang.Translate("Mié", -1)
        Q_CheckJue.Text = fLang.Translate("Jue", -1)
        Q_CheckVie.Text = fLang.Translate("Vie", -1)
        Q_CheckSab.Text = fLang.Translate("Sáb", -1)
        Q_Config0.Text = fLang.Translate("Configuración 0", -1)
        Q_Config1.Text = fLang.Translate("Configuración 1", -1)
        Q_Config2.Text = fLang.Translate("Configuración 2", -1)
        Q_Config3.Text = fLang.Translate("Configuración 3", -1)
        Q_FrameAcciones.Text = fLang.Translate("Acciones a ejecutar por alarma", -1)
        Q_FrameAlarma.Text = fLang.Translate("Alarmas", -1)
        Q_FrameConsigna.Text = fLang.Translate("Parámetros de consigna", -1)
        Q_FrameConversion.Text = fLang.Translate("Equivalencia pulsos - unidad de ingeniería", -1)
        Q_FrameFlag.Text = fLang.Translate("Flag", -1)
        Q_FrameHorario.Text = fLang.Translate("Rango horario de habilitación", -1)
        Q_FrameNombre.Text = fLang.Translate("Nombre", -1)
        Q_FrameNotificacion.Text = fLang.Translate("Notificación por", -1)
        Q_FrameTexto.Text = fLang.Translate("Texto de alarma", -1)
        Q_FrameTimeBase.Text = fLang.Translate("Base de tiempo", -1)
        Q_FrameUnidad.Text = fLang.Translate("Unidad", -1)
        Q_LabelRatio.Text = fLang.Translate("Coeficiente:", -1)
        Q_Label100.Text = fLang.Translate("Histéresis:", -1)
        Q_Label5.Text = fLang.Translate("Persisten:", -1)
        Q_Label101.Text = fLang.Translate("Bajo:", -1)
        Q_Label7.Text = fLang.Translate("Alto:", -1)
        Q_Label8.Text = fLang.Translate("Seg.", -1)
        Q_LabelFinal.Text = fLang.Translate("Final:", -1)
        Q_LabelFlag.Text = fLang.Translate("Habilitar si", -1)
        Q_LabelInicio.Text = fLang.Translate("Inicio:", -1)
        ' These captions are fixed strings; the other options go through fLang.Translate.
        Q_NotGPRS.Text = "Zenrilin"
        Q_NotNone.Text = fLang.Translate("No enviar aviso", -1)
        Q_NotSMS.Text = "SMS"
        Q_NotVoz.Text = fLang.Translate("SMS y llamada", -1)
        Q_NotGPRSSMS.Text = fLang.Translate("Zenrilin y SMS", -1)
        Q_NotGPRSVoz.Text = fLang.Translate("Zenrilin, SMS y llamada", -1)
        Q_ReenvHabil.Text = fLang.Translate("Reenviar", -1)
        Q_RestHabil.Text = fLang.Translate("Mensaje restauración", -1)
        Q_HorarioHabil.Text = fLang.Translate("Siempre", -1)
        Q_Notice.Text = fLang.Translate("* La persistencia se expresa en ciclos de la base de tiempo. T= Persistencia * Base de tiempos.", -1)
        Q_LabelCaudalEn.Text = fLang.Translate("El caudal se debe expresar en:", -1)
        Q_LabelPulsoPasan.Text = fLang.Translate("Por cada pulso pasan:", -1)
    End Sub

    ''' <summary>
    ''' Reads the checkbox's current state and enables or disables every alarm-related control to
    ''' match, then stores the flag in the selected configuration.
    ''' </summary>
    Private Sub Q_AlarmaHabil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Q_AlarmaHabil.MouseClick
        Dim Value As Boolean
        If Q_AlarmaHabil.CheckState = System.Windows.Forms.CheckState.Checked Then Value = True Else Value = False

        Q_RestHabil.Enabled = Value
        Q_ReenvHabil.Enabled = Value

        Q_NotSMS.Enabled = Value
        Q_NotVoz.Enabled = Value
        Q_NotGPRS.Enabled = Value
        Q_NotGPRSSMS.Enabled = Value
        Q_NotGPRSVoz.Enabled = Value
        Q_NotNone.Enabled = Value


        Q_HorarioHabil.Enabled = Value
        Q_HoraInicio.Enabled = Value
        Q_HoraFinal.Enabled = Value
        Q_CheckLun.Enabled = Value
        Q_CheckMar.Enabled = Value
        Q_CheckMie.Enabled = Value
        Q_CheckJue.Enabled = Value
        Q_CheckVie.Enabled = Value
        Q_CheckSab.Enabled = Value
        Q_CheckDom.Enabled = Value

        Q_TextoAlarma.Enabled = Value

        Q_Maximo.Enabled = Value
        Q_Minimo.Enabled = Value
        Q_Histeresis.Enabled = Value
        Q_Persist.Enabled = Value

        Q_BotonAlto.Enabled = Value
        Q_BotonNormal.Enabled = Value
        Q_BotonBajo.Enabled = Value

        Q_LabelInicio.Enabled = Value
        Q_LabelFinal.Enabled = Value
        Q_LabelFlag.Enabled = Value
        Q_FlagCombo.Enabled = Value

        ' Enabling also re-enabled the time and day controls, so the schedule rule is reapplied;
        ' with "always" checked they become disabled again.
        If Value Then
            Q_HorarioHabil_Click(Q_HorarioHabil, New System.EventArgs())
        End If

        ModulosConf(Index).Q_HabilAlarma(Q_ConfSelect) = Value
        ' Updates the bell icon from the flag just stored.
        Q_comprobar_icono_campana_alarmas_configuradas()
    End Sub

    ''' <summary>
    ''' Derives the ratio from the pulse weight, the chosen unit and the time base. With 0.5 in
    ''' Q_TextPulsos (Pulso 500), "Litros / minuto" (factors 60 and 1) and a time base of 300: 500 /
    ''' (300 / 60) = 100.
    ''' </summary>
    Private Sub Q_CalcRatio()
        Dim Ratio As Single
        Dim Pulso As Single
        Dim PulseFactor As Short
        Dim UnitFactor As Single
        Dim TimeBase As Single

        ' Val reads the leading number of the item text and gives 0 if there is none.
        TimeBase = Val(Q_ComboTimeBase.SelectedItem)

        ' Pulse weight is handled internally in thousandths of the displayed value, matching
        ' Q_SaveData and Q_LoadData.
        Pulso = Val(Q_TextPulsos.Text) * 1000

        ' Index 0, or no selection at all, leaves UnitFactor at 0, and the zero test below then
        ' leaves Q_Ratio unchanged.
        Select Case Q_ComboEq.SelectedIndex
            Case 0
                PulseFactor = 0
                UnitFactor = 0
            Case 1
                PulseFactor = 1
                UnitFactor = 1
            Case 2
                PulseFactor = 60
                UnitFactor = 1
            Case 3
                PulseFactor = 3600
                UnitFactor = 1000
            Case 4
                PulseFactor = 3600
                UnitFactor = 1000
        End Select

        ' The guard avoids dividing by a zero UnitFactor or TimeBase and keeps an existing ratio
        ' when the pulse weight is 0.
        If Not Pulso = 0 And Not UnitFactor = 0 And Not TimeBase = 0 Then
            Ratio = ((Pulso / UnitFactor) / (TimeBase / PulseFactor))
            Q_Ratio.Text = MyStr(Ratio)
        End If
    End Sub

    Private Sub Q_HorarioHabil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Q_HorarioHabil.MouseClick
        Dim Value As Boolean
        ' The logic is inverted: when "always" is checked, the start time, end time and day boxes
        ' are disabled.
        If Q_HorarioHabil.CheckState = System.Windows.Forms.CheckState.Checked Then Value = False Else Value = True

        Q_HoraInicio.Enabled = Value
        Q_HoraFinal.Enabled = Value
        Q_CheckLun.Enabled = Value
        Q_CheckMar.Enabled = Value
        Q_CheckMie.Enabled = Value
        Q_CheckJue.Enabled = Value
        Q_CheckVie.Enabled = Value
        Q_CheckSab.Enabled = Value
        Q_CheckDom.Enabled = Value
    End Sub

    Private Sub Q_Config0_MouseClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Q_Config0.MouseClick
        ' Saves into the old slot before Q_ConfSelect changes; reversing these steps would write
        ' the displayed values into the new slot.
        Q_SaveData()
        Q_ConfSelect = 0

        Q_LoadData()
        ' Reapplies the enable state from the freshly loaded alarm checkbox.
        Q_AlarmaHabil_Click(Q_AlarmaHabil, New System.EventArgs())
    End Sub

    Private Sub Q_Config1_MouseClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Q_Config1.MouseClick
        Q_SaveData()
        Q_ConfSelect = 1

        Q_LoadData()
        Q_AlarmaHabil_Click(Q_AlarmaHabil, New System.EventArgs())
    End Sub

    Private Sub Q_Config2_MouseClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Q_Config2.MouseClick
        Q_SaveData()
        Q_ConfSelect = 2

        Q_LoadData()
        Q_AlarmaHabil_Click(Q_AlarmaHabil, New System.EventArgs())
    End Sub

    Private Sub Q_Config3_MouseClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Q_Config3.MouseClick
        Q_SaveData()
        Q_ConfSelect = 3

        Q_LoadData()
        Q_AlarmaHabil_Click(Q_AlarmaHabil, New System.EventArgs())
    End Sub

    ''' <summary>
    ''' Packs the day boxes into a bit mask, Monday = 1 up to Sunday = 64. For example, Monday and
    ''' Friday give 1 + 16 = 17.
    ''' </summary>
    Private Function Q_GetWeek() As Byte
        Dim Week As Byte

        Week = 0
        If Q_CheckLun.CheckState = System.Windows.Forms.CheckState.Checked Then Week = Week Or 1
        If Q_CheckMar.CheckState = System.Windows.Forms.CheckState.Checked Then Week = Week Or 2
        If Q_CheckMie.CheckState = System.Windows.Forms.CheckState.Checked Then Week = Week Or 4
        If Q_CheckJue.CheckState = System.Windows.Forms.CheckState.Checked Then Week = Week Or 8
        If Q_CheckVie.CheckState = System.Windows.Forms.CheckState.Checked Then Week = Week Or 16
        If Q_CheckSab.CheckState = System.Windows.Forms.CheckState.Checked Then Week = Week Or 32
        If Q_CheckDom.CheckState = System.Windows.Forms.CheckState.Checked Then Week = Week Or 64

        Q_GetWeek = Week
    End Function

    ''' <summary>
    ''' Inverse of Q_GetWeek: each bit sets one day box, and bit value 128 is ignored.
    ''' </summary>
    Private Sub Q_SetWeek(ByRef Week As Byte)
        Q_CheckLun.CheckState = If((Week And 1) = 0, CheckState.Unchecked, CheckState.Checked)
        Q_CheckMar.CheckState = If((Week And 2) = 0, CheckState.Unchecked, CheckState.Checked)
        Q_CheckMie.CheckState = If((Week And 4) = 0, CheckState.Unchecked, CheckState.Checked)
        Q_CheckJue.CheckState = If((Week And 8) = 0, CheckState.Unchecked, CheckState.Checked)
        Q_CheckVie.CheckState = If((Week And 16) = 0, CheckState.Unchecked, CheckState.Checked)
        Q_CheckSab.CheckState = If((Week And 32) = 0, CheckState.Unchecked, CheckState.Checked)
        Q_CheckDom.CheckState = If((Week And 64) = 0, CheckState.Unchecked, CheckState.Checked)
    End Sub

    ''' <summary>
    ''' Fills the controls from ModulosConf(Index), using Q_ConfSelect for the per-configuration
    ''' arrays, then runs the enable logic and refreshes both icons.
    ''' </summary>
    Sub Q_LoadData()
        Q_Nombre.Text = ModulosConf(Index).Q_Nombre
        Q_Unidad.Text = ModulosConf(Index).Q_Unidad

        ' Maps the stored seconds back to a combo position by range; a stored 0 selects index 1,
        ' as 61 to 300 does.
        Select Case ModulosConf(Index).Q_TimeBase
            Case 0
                Q_ComboTimeBase.SelectedIndex = 1
            Case 1 To 60
                Q_ComboTimeBase.SelectedIndex = 0
            Case 61 To 300
                Q_ComboTimeBase.SelectedIndex = 1
            Case 301 To 600
                Q_ComboTimeBase.SelectedIndex = 2
            Case 601 To 900
                Q_ComboTimeBase.SelectedIndex = 3
            Case 901 To 1800
                Q_ComboTimeBase.SelectedIndex = 4
            Case Is > 1801
                Q_ComboTimeBase.SelectedIndex = 5
        End Select

        Q_Ratio.Text = MyStr(ModulosConf(Index).Q_Ratio)
        ' Displays the pulse weight in units, reversing the factor of 1000 used when saving.
        Q_TextPulsos.Text = MyStr(ModulosConf(Index).Q_PulseWeight / 1000)

        SetFlagCombo(Q_FlagCombo, ModulosConf(Index).Q_Eq(Q_ConfSelect))

        Dim Eq As Double

        ' Recovers the unit choice from the stored values: TimeBase * Ratio / PulseWeight equals
        ' PulseFactor / UnitFactor from Q_CalcRatio. With 300, 100 and 500 this is 60, so "Litros
        ' / minuto" is selected. A zero weight gives 0, which selects the placeholder.
        If ModulosConf(Index).Q_PulseWeight > 0 Then
            Eq = Math.Round(ModulosConf(Index).Q_TimeBase * ModulosConf(Index).Q_Ratio / ModulosConf(Index).Q_PulseWeight, 1)
        Else
            Eq = 0
        End If

        ' Both the m3 and kW entries give 3.6, so a stored kW setup is shown as index 3.
        Select Case Eq
            Case 1
                Q_ComboEq.SelectedIndex = 1
            Case 60
                Q_ComboEq.SelectedIndex = 2
            Case 3.6
                Q_ComboEq.SelectedIndex = 3
            Case Else
                Q_ComboEq.SelectedIndex = 0
        End Select

        Q_AlarmaHabil.CheckState = If(ModulosConf(Index).Q_HabilAlarma(Q_ConfSelect), System.Windows.Forms.CheckState.Checked, System.Windows.Forms.CheckState.Unchecked)

        Q_RestHabil.CheckState = If(ModulosConf(Index).Q_HabilRest(Q_ConfSelect), CheckState.Checked, CheckState.Unchecked)
        Q_ReenvHabil.CheckState = If(ModulosConf(Index).Q_HabilRenv(Q_ConfSelect), CheckState.Checked, CheckState.Unchecked)

        ' Q_NotNone is set first so that it stays checked when no stored flag is set; the later
        ' lines set the combined options when GPRS is on together with SMS or with a call.
        Q_NotNone.Checked = True
        Q_NotSMS.Checked = ModulosConf(Index).Q_HabilSMS(Q_ConfSelect)
        Q_NotVoz.Checked = ModulosConf(Index).Q_HabilCall(Q_ConfSelect)
        Q_NotGPRS.Checked = ModulosConf(Index).Q_HabilGPRS(Q_ConfSelect)
        Q_NotGPRSSMS.Checked = ModulosConf(Index).Q_HabilGPRS(Q_ConfSelect) And ModulosConf(Index).Q_HabilSMS(Q_ConfSelect)
        Q_NotGPRSVoz.Checked = ModulosConf(Index).Q_HabilGPRS(Q_ConfSelect) And ModulosConf(Index).Q_HabilCall(Q_ConfSelect)

        Q_TextoAlarma.Text = ModulosConf(Index).Q_TextoAlarma(Q_ConfSelect)

        Q_Minimo.Text = MyStr(ModulosConf(Index).Q_Minimo(Q_ConfSelect))
        Q_Maximo.Text = MyStr(ModulosConf(Index).Q_Maximo(Q_ConfSelect))

        Q_Histeresis.Text = MyStr(ModulosConf(Index).Q_Histeresis(Q_ConfSelect))
        Q_Persist.Text = MyStr(ModulosConf(Index).Q_Persistencia(Q_ConfSelect))

        Q_HorarioHabil.CheckState = If(ModulosConf(Index).Q_Siempre(Q_ConfSelect), System.Windows.Forms.CheckState.Checked, System.Windows.Forms.CheckState.Unchecked)

        ' The schedule rule runs first and the alarm rule second, which may disable everything
        ' again when the alarm is off.
        Q_HorarioHabil_Click(Q_HorarioHabil, New System.EventArgs())

        Q_AlarmaHabil_Click(Q_AlarmaHabil, New System.EventArgs())

        Try
            ' Only the time of day is kept from the stored value, placed on today's date; if
            ' building or assigning the date fails, midnight is used.
            Q_HoraInicio.Value = New Date(Now.Year, Now.Month, Now.Day, ModulosConf(Index).Q_StartTime(Q_ConfSelect).Hour, ModulosConf(Index).Q_StartTime(Q_ConfSelect).Minute, ModulosConf(Index).Q_StartTime(Q_ConfSelect).Second)
        Catch ex As Exception
            Q_HoraInicio.Value = New Date(Now.Year, Now.Month, Now.Day, 0, 0, 0)
        End Try

        Try
            Q_HoraFinal.Value = New Date(Now.Year, Now.Month, Now.Day, ModulosConf(Index).Q_StopTime(Q_ConfSelect).Hour, ModulosConf(Index).Q_StopTime(Q_ConfSelect).Minute, ModulosConf(Index).Q_StopTime(Q_ConfSelect).Second)
        Catch ex As Exception
            Q_HoraFinal.Value = New Date(Now.Year, Now.Month, Now.Day, 0, 0, 0)
        End Try


        Q_SetWeek(ModulosConf(Index).Q_Week(Q_ConfSelect))
        Q_comprobar_icono_engranaje_acciones_configuradas()
        Q_comprobar_icono_campana_alarmas_configuradas()
    End Sub

    Private Sub Q_SaveData()
        ' With On Error Resume Next, any failing statement, such as a SelectedItem that is
        ' Nothing, is skipped and the remaining fields are still saved.
        On Error Resume Next

        ModulosConf(Index).Q_Nombre = Q_Nombre.Text
        ModulosConf(Index).Q_Unidad = Q_Unidad.Text

        ' Stores the time base as the number read from the selected item text, in the same unit
        ' that Q_LoadData maps back by range.
        ModulosConf(Index).Q_TimeBase = Val(Q_ComboTimeBase.SelectedItem)
        ModulosConf(Index).Q_Ratio = Val(Q_Ratio.Text)

        ' For example, 0.25 entered becomes 250.
        ModulosConf(Index).Q_PulseWeight = Val(Q_TextPulsos.Text) * 1000

        ModulosConf(Index).Q_HabilAlarma(Q_ConfSelect) = Q_AlarmaHabil.Checked

        ModulosConf(Index).Q_HabilRest(Q_ConfSelect) = Q_RestHabil.Checked
        ModulosConf(Index).Q_HabilRenv(Q_ConfSelect) = Q_ReenvHabil.Checked

        ModulosConf(Index).Q_HabilSMS(Q_ConfSelect) = Q_NotSMS.Checked
        ModulosConf(Index).Q_HabilCall(Q_ConfSelect) = Q_NotVoz.Checked
        ModulosConf(Index).Q_HabilGPRS(Q_ConfSelect) = Q_NotGPRS.Checked


        ' The combined notification options override the three plain flags set just above: GPRS
        ' with SMS turns the call off.
        If Q_NotGPRSSMS.Checked Then
            ModulosConf(Index).Q_HabilSMS(Q_ConfSelect) = True
            ModulosConf(Index).Q_HabilCall(Q_ConfSelect) = False
            ModulosConf(Index).Q_HabilGPRS(Q_ConfSelect) = True
        End If


        ' GPRS with a call turns SMS off; this check runs last, so it wins if both combined
        ' options are checked.
        If Q_NotGPRSVoz.Checked Then
            ModulosConf(Index).Q_HabilSMS(Q_ConfSelect) = False
            ModulosConf(Index).Q_HabilCall(Q_ConfSelect) = True
            ModulosConf(Index).Q_HabilGPRS(Q_ConfSelect) = True
        End If


        ModulosConf(Index).Q_TextoAlarma(Q_ConfSelect) = Q_TextoAlarma.Text

        ModulosConf(Index).Q_Minimo(Q_ConfSelect) = Val(Q_Minimo.Text)
        ModulosConf(Index).Q_Maximo(Q_ConfSelect) = Val(Q_Maximo.Text)

        ModulosConf(Index).Q_Histeresis(Q_ConfSelect) = Val(Q_Histeresis.Text)
        ModulosConf(Index).Q_Persistencia(Q_ConfSelect) = Val(Q_Persist.Text)

        ModulosConf(Index).Q_Siempre(Q_ConfSelect) = Q_HorarioHabil.Checked

        ModulosConf(Index).Q_StartTime(Q_ConfSelect) = Q_HoraInicio.Value
        ModulosConf(Index).Q_StopTime(Q_ConfSelect) = Q_HoraFinal.Value
        ModulosConf(Index).Q_Week(Q_ConfSelect) = Q_GetWeek()

        ' The flag value is read late-bound from the selected item that SetFlagCombo chose on
        ' load.
        ModulosConf(Index).Q_Eq(Q_ConfSelect) = Q_FlagCombo.SelectedItem.Value

    End Sub

    Private Sub C_Form_Load()
        ' Only sets the C_ captions; no configuration data is loaded here.
        C_LoadText()
    End Sub

End Class
End Namespace
