' Provides the editor for the digital input channels: it shows one channel's settings and one of
' its four alarm configurations at a time, keeps them in the shared DigitalConf table, and reads
' and writes that table to an INI file. A timer that runs only while the form is active calls
' FormLogicMan on every tick. That method detects a change of device, channel or configuration,
' reloads the controls through LoadData, updates which controls are enabled, and then writes the
' controls back through SaveData. Index and ConfSelect choose the record that LoadData, SaveData
' and the action buttons use, so they must be set before those run. RestoreConf and SaveConf cover
' every channel and configuration; the form methods cover only the selected one.
Namespace UniversalConfigTool
Public Class E_Digital
    '/*
    '* MÓDULO: E_Digital
    '*
    '* Descripción: Formulario para configuración de los canales digitales.
    '*
    '*/

    Private Index As Short
    ''' <summary>
    ''' Selected alarm configuration of the channel, 0 to 3. It picks the first dimension of the
    ''' per-configuration arrays and of ActHi and ActLo.
    ''' </summary>
    Private ConfSelect As Short
    ''' <summary>
    ''' Holds the normally-open or normally-closed choice as the radio buttons show it. FormLogicMan
    ''' updates it on each tick and SaveData copies it into the channel's NC field.
    ''' </summary>
    Private NormalyClosed As Boolean

    '/*
    '* Objeto de bloqueo
    '*
    '*/
    Private DataLock As New Object

    ''' <summary>
    ''' Edits the eight high-level actions of the current channel and configuration. They are copied
    ''' into the shared Actions buffer, the action editor is shown, and the buffer is copied back
    ''' afterwards.
    ''' </summary>
    Private Sub BotonAlto_Click(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) Handles BotonAlto.Click
        'Rellenamos con los datos de la configuración de la alarma
        For i As Short = 0 To 7
            Actions(i) = DigitalConf(Index).ActHi(ConfSelect, i)
        Next i

        'Activamos el formulario modal de acciones
        fActEdit.Owner = Principal
        ' ShowDialog blocks until the editor closes, so the copy-back loop below reads what the
        ' user left in Actions.
        fActEdit.ShowDialog()

        'Al retornar de la edición salvamos los datos de la configuración
        For i As Short = 0 To 7
            DigitalConf(Index).ActHi(ConfSelect, i) = Actions(i)
        Next
        ' Refreshes the gear icons so the button shows at once whether any action is now set.
        comprobar_icono_engranaje_acciones_configuradas()

    End Sub

    ''' <summary>
    ''' Same flow as BotonAlto_Click but on the ActLo row, so low-level actions are kept apart from
    ''' the high-level ones of the same configuration.
    ''' </summary>
    Private Sub BotonBajo_Click(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) Handles BotonBajo.Click
        'Rellenamos con los datos de la configuración de la alarma
        For i As Short = 0 To 7
            Actions(i) = DigitalConf(Index).ActLo(ConfSelect, i)
        Next i

        'Activamos el formulario modal de acciones
        fActEdit.Owner = Principal
        fActEdit.ShowDialog()

        'Al retornar de la edición salvamos los datos de la configuración
        For i As Short = 0 To 7
            DigitalConf(Index).ActLo(ConfSelect, i) = Actions(i)
        Next
        comprobar_icono_engranaje_acciones_configuradas()
    End Sub

    ''' <summary>
    ''' The flag combo is filled before any LoadData call, so SetFlagCombo has items to select from.
    ''' </summary>
    Private Sub E_Digital_Load(ByVal sender As System.Object, _
                                   ByVal e As System.EventArgs) Handles MyBase.Load
        'Actualizamos el combo de flag
        PopulateFlagCombo(Me.FlagCombo)

        'Actualizamos los textos
        LoadText()

    End Sub

    ''' <summary>
    ''' Sets every caption through the translator with the Spanish text as key. The Activated
    ''' handler also calls it, so a language change shows the next time the form is activated.
    ''' </summary>
    Public Sub LoadText()
        AlarmaHabil.Text = fLang.Translate("Habilitar alarma", -1)
        BotonAlto.Text = fLang.Translate("Nivel alto", -1)
        BotonBajo.Text = fLang.Translate("Nivel bajo", -1)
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
        Me.FrameInterface.Text = fLang.Translate("Modo", -1)
        Me.Int_NA.Text = fLang.Translate("N.A.", -1)
        Me.Int_NC.Text = fLang.Translate("N.C.", -1)
        Me.FrameAcciones.Text = fLang.Translate("Acciones a ejecutar por alarma", -1)
        Me.FrameAlarma.Text = fLang.Translate("Alarmas", -1)
        Me.FrameConsigna.Text = fLang.Translate("Parámetros de consigna", -1)
        Me.Label7.Text = fLang.Translate("Persist:", -1)
        Me.Label100.Text = fLang.Translate("Rearme:", -1)
        Me.FrameFlag.Text = fLang.Translate("Flag", -1)
        Me.FrameHorario.Text = fLang.Translate("Rango horario de habilitación", -1)
        Me.FrameNombre.Text = fLang.Translate("Nombre", -1)
        Me.FrameNotificacion.Text = fLang.Translate("Notificación por", -1)
        Me.FrameTexto.Text = fLang.Translate("Texto de alarma", -1)
        Me.LabelFinal.Text = fLang.Translate("Final:", -1)
        Me.LabelFlag.Text = fLang.Translate("Habilitar si", -1)
        Me.LabelInicio.Text = fLang.Translate("Inicio:", -1)
        ' This caption and the NotSMS caption are set as literals and are not passed through the
        ' translator.
        NotGPRS.Text = "Zenrilin"
        Me.NotNone.Text = fLang.Translate("No enviar aviso", -1)
        Me.NotSMS.Text = "SMS"
        Me.NotVoz.Text = fLang.Translate("SMS y llamada", -1)
        Me.NotGPRSSMS.Text = fLang.Translate("Zenrilin y SMS", -1)
        Me.NotGPRSVoz.Text = fLang.Translate("Zenrilin, SMS y llamada", -1)

        Me.ReenvHabil.Text = fLang.Translate("Reenviar", -1)
        Me.RestHabil.Text = fLang.Translate("Mensaje restauración", -1)
        HorarioHabil.Text = fLang.Translate("Siempre", -1)
        GroupBoxDIAF.Text = fLang.Translate("Funciones alternativas en entradas digitales", -1)
        CheckD3.Text = fLang.Translate("Habilitar comunicación digital en entrada digital 3", -1)
        CheckD2.Text = fLang.Translate("Habilitar salida 3v en entrada digital 2", -1)
        NoticeD3.Text = fLang.Translate("Permite la comunicación con sondas digitales modelo Y100, STDV01 y STDV02.", -1)
        NoticeD2.Text = fLang.Translate("Alimentación para sonda capacitiva F100.", -1)
        Ayuda.Text = fLang.Translate("Ayuda", -1)
        Help.Text = fLang.Translate("Sitúe el cursor sobre los controles para obtener ayuda.", -1)
    End Sub

    ''' <summary>
    ''' Only stores the channel number; the next timer tick sees that Index changed and reloads the
    ''' controls.
    ''' </summary>
    Public Sub ChangeIndex(ByRef NewIndex As Short)
        Index = NewIndex
    End Sub

    ''' <summary>
    ''' Builds the weekday mask from the day checkboxes, starting from 0: CheckLun is bit value 1
    ''' and CheckDom is 64. Example: Mon, Wed and Fri checked give 1 + 4 + 16 = 21.
    ''' </summary>
    Private Function GetWeek() As Byte
        GetWeek = 0
        If Me.CheckLun.CheckState = CheckState.Checked Then
            GetWeek = GetWeek Or 1
        End If
        If Me.CheckMar.CheckState = CheckState.Checked Then
            GetWeek = GetWeek Or 2
        End If
        If Me.CheckMie.CheckState = CheckState.Checked Then
            GetWeek = GetWeek Or 4
        End If
        If Me.CheckJue.CheckState = CheckState.Checked Then
            GetWeek = GetWeek Or 8
        End If
        If Me.CheckVie.CheckState = CheckState.Checked Then
            GetWeek = GetWeek Or 16
        End If
        If Me.CheckSab.CheckState = CheckState.Checked Then
            GetWeek = GetWeek Or 32
        End If
        If Me.CheckDom.CheckState = CheckState.Checked Then
            GetWeek = GetWeek Or 64
        End If
    End Function

    ''' <summary>
    ''' Inverse of GetWeek: each bit of the mask sets its checkbox. Example: 21 checks CheckLun,
    ''' CheckMie and CheckVie and clears the rest; bit value 128 is ignored.
    ''' </summary>
    Private Sub SetWeek(ByRef Week As Byte)
        Me.CheckLun.CheckState = IIf((Week And 1) = 0, CheckState.Unchecked, CheckState.Checked)
        Me.CheckMar.CheckState = IIf((Week And 2) = 0, CheckState.Unchecked, CheckState.Checked)
        Me.CheckMie.CheckState = IIf((Week And 4) = 0, CheckState.Unchecked, CheckState.Checked)
        Me.CheckJue.CheckState = IIf((Week And 8) = 0, CheckState.Unchecked, CheckState.Checked)
        Me.CheckVie.CheckState = IIf((Week And 16) = 0, CheckState.Unchecked, CheckState.Checked)
        Me.CheckSab.CheckState = IIf((Week And 32) = 0, CheckState.Unchecked, CheckState.Checked)
        Me.CheckDom.CheckState = IIf((Week And 64) = 0, CheckState.Unchecked, CheckState.Checked)
    End Sub

    ''' <summary>
    ''' Copies channel Index and configuration ConfSelect from DigitalConf into the controls. The
    ''' channel name and NC are the same for all four configurations; everything else is read per
    ''' configuration.
    ''' </summary>
    Public Sub LoadData()
        Me.Nombre.Text = DigitalConf(Index).Nombre
        Me.Int_NA.Checked = Not DigitalConf(Index).NC
        Me.Int_NC.Checked = DigitalConf(Index).NC
        ' The buffer is set together with the radio buttons, so the next SaveData does not write
        ' back a mode left over from another channel.
        NormalyClosed = DigitalConf(Index).NC
        Globales.SetFlagCombo(Me.FlagCombo, DigitalConf(Index).Eq(ConfSelect))
        AlarmaHabil.CheckState = IIf(DigitalConf(Index).HabilAlarma(ConfSelect), CheckState.Checked, CheckState.Unchecked)
        RestHabil.CheckState = IIf(DigitalConf(Index).HabilRest(ConfSelect), CheckState.Checked, CheckState.Unchecked)
        ReenvHabil.CheckState = IIf(DigitalConf(Index).HabilRenv(ConfSelect), CheckState.Checked, CheckState.Unchecked)

        ' Sets the no-notice option first so it stays selected when no flag below is set. The
        ' later assignments go from single channels to combined ones, so a combined option set
        ' later comes last when the options exclude one another.
        NotNone.Checked = True
        NotSMS.Checked = DigitalConf(Index).HabilSMS(ConfSelect)
        NotVoz.Checked = DigitalConf(Index).HabilCall(ConfSelect)
        NotGPRS.Checked = DigitalConf(Index).HabilGPRS(ConfSelect)
        NotGPRSSMS.Checked = DigitalConf(Index).HabilGPRS(ConfSelect) And DigitalConf(Index).HabilSMS(ConfSelect)
        NotGPRSVoz.Checked = DigitalConf(Index).HabilGPRS(ConfSelect) And DigitalConf(Index).HabilCall(ConfSelect)

        TextoAlarma.Text = DigitalConf(Index).TextoAlarma(ConfSelect)
        ' CStr follows the current culture and may use a comma as the decimal mark. Val only reads
        ' a dot, so the comma is swapped: 2.5 shows as "2.5", not "2,5", which Val would read back
        ' as 2.
        Persist.Text = CStr(DigitalConf(Index).Persist(ConfSelect)).Replace(",", ".")
        Rearm.Text = CStr(DigitalConf(Index).Rearm(ConfSelect)).Replace(",", ".")

        HorarioHabil.CheckState = IIf(DigitalConf(Index).Siempre(ConfSelect), CheckState.Checked, CheckState.Unchecked)

        Try
            ' Only the time of day matters. It is placed on today's date to feed the picker, and
            ' if reading the stored time throws, the picker falls back to midnight.
            HoraInicio.Value = New DateTime(Now.Year, Now.Month, Now.Day, DigitalConf(Index).StartTime(ConfSelect).Hour, DigitalConf(Index).StartTime(ConfSelect).Minute, DigitalConf(Index).StartTime(ConfSelect).Second)
        Catch ex As Exception
            HoraInicio.Value = New DateTime(Now.Year, Now.Month, Now.Day, 0, 0, 0)
        End Try
        Try
            HoraFinal.Value = New DateTime(Now.Year, Now.Month, Now.Day, DigitalConf(Index).StopTime(ConfSelect).Hour, DigitalConf(Index).StopTime(ConfSelect).Minute, DigitalConf(Index).StopTime(ConfSelect).Second)
        Catch ex As Exception
            HoraFinal.Value = New DateTime(Now.Year, Now.Month, Now.Day, 0, 0, 0)
        End Try
        SetWeek(DigitalConf(Index).Week(ConfSelect))
        comprobar_icono_engranaje_acciones_configuradas()
        comprobar_icono_campana_alarmas_configuradas()

        ' The two alternative-function checkboxes reflect bits &H4 and &H8 of the general DIAF
        ' value. These bits apply to the device as a whole, not to this channel.
        If (GeneralConf.DIAF And &H4) <> 0 Then CheckD2.Checked = True Else CheckD2.Checked = False
        If (GeneralConf.DIAF And &H8) <> 0 Then CheckD3.Checked = True Else CheckD3.Checked = False
    End Sub

    ''' <summary>
    ''' Writes the controls back into channel Index and configuration ConfSelect. On Error Resume
    ''' Next skips any line that throws and leaves its stored value as it was; for example, a combo
    ''' with no selected item leaves Eq as it was.
    ''' </summary>
    Public Sub SaveData()
        On Error Resume Next
        DigitalConf(Index).Nombre = Nombre.Text
        DigitalConf(Index).NC = NormalyClosed
        DigitalConf(Index).HabilAlarma(ConfSelect) = CBool(AlarmaHabil.CheckState)
        DigitalConf(Index).HabilRest(ConfSelect) = CBool(RestHabil.CheckState)
        DigitalConf(Index).HabilRenv(ConfSelect) = CBool(ReenvHabil.CheckState)

        ' The single options are copied first. A combined option checked below then replaces all
        ' three flags: GPRS plus SMS stores SMS=True, Call=False, GPRS=True.
        DigitalConf(Index).HabilSMS(ConfSelect) = NotSMS.Checked
        DigitalConf(Index).HabilCall(ConfSelect) = NotVoz.Checked
        DigitalConf(Index).HabilGPRS(ConfSelect) = NotGPRS.Checked
        If NotGPRSSMS.Checked Then
            DigitalConf(Index).HabilSMS(ConfSelect) = True
            DigitalConf(Index).HabilCall(ConfSelect) = False
            DigitalConf(Index).HabilGPRS(ConfSelect) = True
        End If
        If NotGPRSVoz.Checked Then
            DigitalConf(Index).HabilSMS(ConfSelect) = False
            DigitalConf(Index).HabilCall(ConfSelect) = True
            DigitalConf(Index).HabilGPRS(ConfSelect) = True
        End If
        DigitalConf(Index).TextoAlarma(ConfSelect) = TextoAlarma.Text
        ' Val parses up to the first character it cannot read, so "12abc" stores 12 and an empty
        ' box stores 0.
        DigitalConf(Index).Persist(ConfSelect) = Val(Persist.Text)
        DigitalConf(Index).Rearm(ConfSelect) = Val(Rearm.Text)
        DigitalConf(Index).Siempre(ConfSelect) = CBool(HorarioHabil.CheckState)
        ' The full DateTime from the picker is stored. Only hour, minute and second are used
        ' later, by SaveConf and LoadData.
        DigitalConf(Index).StartTime(ConfSelect) = HoraInicio.Value
        DigitalConf(Index).StopTime(ConfSelect) = HoraFinal.Value
        DigitalConf(Index).Week(ConfSelect) = GetWeek()
        DigitalConf(Index).Eq(ConfSelect) = CShort(FlagCombo.SelectedItem.Value)

        'Salvar F6T
        Dim DIAF As Integer = 0
        If CheckD2.Checked Then DIAF = DIAF Or &H4
        If CheckD3.Checked Then DIAF = DIAF Or &H8
        GeneralConf.DIAF = DIAF
    End Sub

    ''' <summary>
    ''' Writes all channels 0 to 8, configurations 0 to 3 and actions 0 to 7 to sections named
    ''' "DIGITAL n". Key names such as "HABIL( 0)" and "ACTHI( 2 5)" have a space after the
    ''' parenthesis, and RestoreConf must use exactly the same strings.
    ''' </summary>
    Public Sub SaveConf(ByRef ini As IniFile)
        For i As Short = 0 To 8
            ini.SetKeyValue(DigitalConf(i).Nombre, "DIGITAL " & CStr(i), "NOMBRE")
            ini.SetKeyValue(BoolToString(DigitalConf(i).NC), "DIGITAL " & CStr(i), "NC")
            For j As Short = 0 To 3
                ini.SetKeyValue(BoolToString(DigitalConf(i).HabilAlarma(j)), "DIGITAL " & CStr(i), "HABIL( " & CStr(j) & ")")
                ini.SetKeyValue(BoolToString(DigitalConf(i).HabilRest(j)), "DIGITAL " & CStr(i), "REST( " & CStr(j) & ")")
                ini.SetKeyValue(BoolToString(DigitalConf(i).HabilRenv(j)), "DIGITAL " & CStr(i), "RENV( " & CStr(j) & ")")
                ini.SetKeyValue(BoolToString(DigitalConf(i).HabilSMS(j)), "DIGITAL " & CStr(i), "SMS( " & CStr(j) & ")")
                ini.SetKeyValue(BoolToString(DigitalConf(i).HabilCall(j)), "DIGITAL " & CStr(i), "VOZ( " & CStr(j) & ")")
                ini.SetKeyValue(BoolToString(DigitalConf(i).HabilGPRS(j)), "DIGITAL " & CStr(i), "GPRS( " & CStr(j) & ")")
                ini.SetKeyValue(DigitalConf(i).TextoAlarma(j), "DIGITAL " & CStr(i), "TEXTO( " & CStr(j) & ")")
                ' The comma is swapped for a dot as in LoadData, so Val can read the value back
                ' whatever the saving machine's culture.
                ini.SetKeyValue(CStr(DigitalConf(i).Persist(j)).Replace(",", "."), "DIGITAL " & CStr(i), "PERSIST( " & CStr(j) & ")")
                ini.SetKeyValue(CStr(DigitalConf(i).Rearm(j)).Replace(",", "."), "DIGITAL " & CStr(i), "REARM( " & CStr(j) & ")")
                ini.SetKeyValue(BoolToString(DigitalConf(i).Siempre(j)), "DIGITAL " & CStr(i), "SIEMPRE( " & CStr(j) & ")")
                ' Times are written as 24-hour HH:mm:ss; the escaped colons stay literal whatever
                ' the culture's time separator.
                ini.SetKeyValue(DigitalConf(i).StartTime(j).ToString("HH\:mm\:ss"), "DIGITAL " & CStr(i), "INICIO( " & CStr(j) & ")")
                ini.SetKeyValue(DigitalConf(i).StopTime(j).ToString("HH\:mm\:ss"), "DIGITAL " & CStr(i), "FINAL( " & CStr(j) & ")")
                ini.SetKeyValue(CStr(DigitalConf(i).Week(j)), "DIGITAL " & CStr(i), "SEMANA( " & CStr(j) & ")")
                ini.SetKeyValue(CStr(DigitalConf(i).Eq(j)), "DIGITAL " & CStr(i), "FLAG( " & CStr(j) & ")")
                For k As Short = 0 To 7
                    ini.SetKeyValue(CStr(DigitalConf(i).ActHi(j, k)), "DIGITAL " & CStr(i), "ACTHI( " & CStr(j) & " " & CStr(k) & ")")
                    ini.SetKeyValue(CStr(DigitalConf(i).ActLo(j, k)), "DIGITAL " & CStr(i), "ACTLO( " & CStr(j) & " " & CStr(k) & ")")
                Next
            Next
        Next i

        'Salvar F6T
        ini.SetKeyValue(CStr(GeneralConf.DIAF), "GENERAL", "DIAF")
    End Sub

    ''' <summary>
    ''' Clear puts every channel at its defaults before reading. Together with On Error Resume Next,
    ''' a key that is missing or fails to convert leaves that field at its default and the load goes
    ''' on with the next line.
    ''' </summary>
    Public Sub RestoreConf()
        On Error Resume Next
        Me.Clear()
        For i As Short = 0 To 8
            DigitalConf(i).Nombre = CurrentInifile.GetKeyValue("DIGITAL " & CStr(i), "NOMBRE")
            DigitalConf(i).NC = StringToBool(CurrentInifile.GetKeyValue("DIGITAL " & CStr(i), "NC"))
            For j As Short = 0 To 3
                DigitalConf(i).HabilAlarma(j) = StringToBool(CurrentInifile.GetKeyValue("DIGITAL " & CStr(i), "HABIL( " & CStr(j) & ")"))
                DigitalConf(i).HabilRest(j) = StringToBool(CurrentInifile.GetKeyValue("DIGITAL " & CStr(i), "REST( " & CStr(j) & ")"))
                DigitalConf(i).HabilRenv(j) = StringToBool(CurrentInifile.GetKeyValue("DIGITAL " & CStr(i), "RENV( " & CStr(j) & ")"))
                DigitalConf(i).HabilSMS(j) = StringToBool(CurrentInifile.GetKeyValue("DIGITAL " & CStr(i), "SMS( " & CStr(j) & ")"))
                DigitalConf(i).HabilCall(j) = StringToBool(CurrentInifile.GetKeyValue("DIGITAL " & CStr(i), "VOZ( " & CStr(j) & ")"))
                DigitalConf(i).HabilGPRS(j) = StringToBool(CurrentInifile.GetKeyValue("DIGITAL " & CStr(i), "GPRS( " & CStr(j) & ")"))
                DigitalConf(i).TextoAlarma(j) = CurrentInifile.GetKeyValue("DIGITAL " & CStr(i), "TEXTO( " & CStr(j) & ")")
                DigitalConf(i).Persist(j) = Val(CurrentInifile.GetKeyValue("DIGITAL " & CStr(i), "PERSIST( " & CStr(j) & ")"))
                DigitalConf(i).Rearm(j) = Val(CurrentInifile.GetKeyValue("DIGITAL " & CStr(i), "REARM( " & CStr(j) & ")"))
                DigitalConf(i).Siempre(j) = StringToBool(CurrentInifile.GetKeyValue("DIGITAL " & CStr(i), "SIEMPRE( " & CStr(j) & ")"))
                ' ParseExact with "H:m:s" accepts both "07:05:00" as written by SaveConf and
                ' unpadded "7:5:0". If the key is absent or malformed the call throws and
                ' StartTime keeps its cleared value.
                DigitalConf(i).StartTime(j) = DateTime.ParseExact(CurrentInifile.GetKeyValue("DIGITAL " & CStr(i), "INICIO( " & CStr(j) & ")").Trim(), "H:m:s", Nothing)
                DigitalConf(i).StopTime(j) = DateTime.ParseExact(CurrentInifile.GetKeyValue("DIGITAL " & CStr(i), "FINAL( " & CStr(j) & ")").Trim(), "H:m:s", Nothing)
                ' Val returns Double, which is narrowed on assignment. A stored "21" comes back as
                ' the weekday mask 21.
                DigitalConf(i).Week(j) = Val(CurrentInifile.GetKeyValue("DIGITAL " & CStr(i), "SEMANA( " & CStr(j) & ")"))
                DigitalConf(i).Eq(j) = Val(CurrentInifile.GetKeyValue("DIGITAL " & CStr(i), "FLAG( " & CStr(j) & ")"))
                For k As Short = 0 To 7
                    DigitalConf(i).ActHi(j, k) = Val(CurrentInifile.GetKeyValue("DIGITAL " & CStr(i), "ACTHI( " & CStr(j) & " " & CStr(k) & ")"))
                    DigitalConf(i).ActLo(j, k) = Val(CurrentInifile.GetKeyValue("DIGITAL " & CStr(i), "ACTLO( " & CStr(j) & " " & CStr(k) & ")"))
                Next
            Next
        Next i

        'Restauramos F6T
        GeneralConf.DIAF = Val(CurrentInifile.GetKeyValue("GENERAL", "DIAF"))

        'Actualizamos controles
        LoadData()
        ' LoadData moves the restored values into the controls and SaveData writes them straight
        ' back, so the table matches what the form shows. The navigation subtitles are then
        ' rebuilt from the restored names.
        SaveData()
        UpdateNavigationIndexName()
    End Sub


    Private Sub Timer1_Tick(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) Handles Timer1.Tick
        ' All form logic runs from this timer and not from control change events, so edits reach
        ' DigitalConf within one tick.
        FormLogicMan()
    End Sub

    Private Sub E_Digital_Activated(ByVal sender As System.Object, _
                                    ByVal e As System.EventArgs) Handles MyBase.Activated
        ' Each activation reapplies captions, goes back to configuration 0 and starts the timer
        ' that drives FormLogicMan.
        LoadText()
        Me.Config0.Checked = True
        ConfSelect = 0
        Me.Timer1.Enabled = True
    End Sub

    Private Sub E_Digital_Deactivate(ByVal sender As System.Object, _
                                     ByVal e As System.EventArgs) Handles MyBase.Deactivate
        ' Stopping the timer stops the per-tick SaveData while another form is active.
        Me.Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' Polling routine run on every tick. Its static locals keep the last device, channel and
    ''' configuration between calls; they start at -1, so the first tick loads everything. LoadData
    ''' must run before SaveData whenever the channel or configuration changes, or the controls of
    ''' the previous selection would be written into the new one.
    ''' </summary>
    Private Sub FormLogicMan()
        Dim State As Boolean

        Static LastDevice As Short = -1
        Static LastIndex As Short = -1
        Static LastSelect As Short = -1
        Static LastCanal As Short = -1

        'Si ha cambiado el modelo
        If LastDevice <> CurrentDevice.ID Then
            LastDevice = CurrentDevice.ID
            ' Resetting LastIndex forces the channel block below to reload as well whenever the
            ' device changes.
            LastIndex = -1

            'Si es F6T mostrar DIAF, si no, no.
            If CurrentDevice.ID = 10 Or CurrentDevice.ID = 14 Then
                GroupBoxDIAF.Visible = True
            Else
                GroupBoxDIAF.Visible = False
            End If
        End If

        'Actualizamos cambios en el canal
        If LastIndex <> Index Then
            LastIndex = Index
            Me.Config0.Checked = True
            ConfSelect = 0
            ' Channel 8 is forced to normally open and its mode buttons are disabled. LoadData,
            ' called right after, then shows NA checked.
            If Index = 8 Then
                DigitalConf(Index).NC = False
                Int_NA.Enabled = False
                Int_NC.Enabled = False
            Else
                Int_NA.Enabled = True
                Int_NC.Enabled = True
            End If
            LoadData()
        End If

        'Actualizamos cambio de configuración
        If Me.Config0.Checked Then ConfSelect = 0
        If Me.Config1.Checked Then ConfSelect = 1
        If Me.Config2.Checked Then ConfSelect = 2
        If Me.Config3.Checked Then ConfSelect = 3

        'Actualizamos cambios en la configuración
        If LastSelect <> ConfSelect Then
            LastSelect = ConfSelect
            LoadData()
        End If

        'Definir estados de controles do condiciones iniciales
        If AlarmaHabil.CheckState = CheckState.Checked Then
            State = True
        Else
            State = False
        End If
        RestHabil.Enabled = State
        ReenvHabil.Enabled = State
        NotSMS.Enabled = State
        NotVoz.Enabled = State
        NotGPRS.Enabled = State
        NotGPRSSMS.Enabled = State
        NotGPRSVoz.Enabled = State
        NotNone.Enabled = State
        TextoAlarma.Enabled = State
        Persist.Enabled = State
        Rearm.Enabled = State
        Persist.Enabled = State
        BotonAlto.Enabled = State
        BotonBajo.Enabled = State
        LabelInicio.Enabled = State
        LabelFinal.Enabled = State
        LabelFlag.Enabled = State
        FlagCombo.Enabled = State
        HorarioHabil.Enabled = State

        ' The time-window controls are enabled only when the alarm is on and "always" is
        ' unchecked. A disabled HorarioHabil counts as alarm off.
        If HorarioHabil.CheckState = CheckState.Checked Or HorarioHabil.Enabled = False Then
            State = False
        Else
            State = True
        End If
        HoraInicio.Enabled = State
        HoraFinal.Enabled = State
        CheckLun.Enabled = State
        CheckMar.Enabled = State
        CheckMie.Enabled = State
        CheckJue.Enabled = State
        CheckVie.Enabled = State
        CheckSab.Enabled = State
        CheckDom.Enabled = State


        'Actualizar estado normalmente abierto /cerrado
        If Int_NA.Checked Then NormalyClosed = False
        If Int_NC.Checked Then NormalyClosed = True

        'Verificación errores de formato
        BoxError(Me.Persist, "uint")
        BoxError(Me.Rearm, "uint")

        'Salvar estado para todas las configuraciones
        SaveData()

        comprobar_icono_engranaje_acciones_configuradas()
        comprobar_icono_campana_alarmas_configuradas()
        UpdateNavigationIndexName()

        ' Runs last, so a change to the global setting reaches the name box within one tick.
        GUMan()
    End Sub

    ''' <summary>
    ''' Shows the bell next to each configuration button whose alarm is enabled. All four are
    ''' updated whatever ConfSelect is, and any exception leaves the icons as they were.
    ''' </summary>
    Private Sub comprobar_icono_campana_alarmas_configuradas()
        'imagen de campana al lado de "Configuración 0" ... si esta configurada por algo
        Try
            ImagenAlarmaConfigurada_0.Visible = DigitalConf(Index).HabilAlarma(0)
            ImagenAlarmaConfigurada_1.Visible = DigitalConf(Index).HabilAlarma(1)
            ImagenAlarmaConfigurada_2.Visible = DigitalConf(Index).HabilAlarma(2)
            ImagenAlarmaConfigurada_3.Visible = DigitalConf(Index).HabilAlarma(3)

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' The gear shows on a level button when any of the eight actions for the current configuration
    ''' is above zero. Example: all zero gives no image, and one action set to 3 shows the gear.
    ''' </summary>
    Private Sub comprobar_icono_engranaje_acciones_configuradas()
        'si acciones hay, pongo imagen engranaje en boton correspondiente
        Dim acciones_configuradas_bool As Boolean = False
        For i As Short = 0 To 7
            If Globales.DigitalConf(Index).ActHi(ConfSelect, i) > 0 Then
                acciones_configuradas_bool = True
            End If
        Next i

        If acciones_configuradas_bool Then
            'ponemos imagen en el boton
            BotonAlto.Image = Principal.ImagenEngranaje.Image
        Else
            BotonAlto.Image = Nothing
        End If

        'si acciones hay, pongo imagen engranaje en boton correspondiente
        acciones_configuradas_bool = False
        For i As Short = 0 To 7
            If Globales.DigitalConf(Index).ActLo(ConfSelect, i) > 0 Then
                acciones_configuradas_bool = True
            End If
        Next i

        If acciones_configuradas_bool Then
            'ponemos imagen en el boton
            BotonBajo.Image = Principal.ImagenEngranaje.Image
        Else
            BotonBajo.Image = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Refreshes the subtitle of every channel button the current device has. When MaxDI is 0 the
    ''' loop does not run.
    ''' </summary>
    Public Sub UpdateNavigationIndexName()
        For i As Short = 0 To Globales.CurrentDevice.MaxDI - 1
            ActualizarSubtituloBotonSubnavegacion(i)
        Next
    End Sub

    ''' <summary>
    ''' The parameter hides the Index field, so this uses the channel passed in, not the one being
    ''' edited. Channel 3 updates the key "E_Digital_3subtitulo", and an empty name clears the
    ''' subtitle.
    ''' </summary>
    Private Sub ActualizarSubtituloBotonSubnavegacion(ByRef Index As Short)

        Dim ValorSubtitulo As String = ""
        If DigitalConf(Index).Nombre <> "" Then
            ValorSubtitulo = DigitalConf(Index).Nombre
        Else
            ValorSubtitulo = ""
        End If

        Principal.cambiar_subtitulo_boton_subnavegacion(("E_Digital_" & Index) & "subtitulo", ValorSubtitulo)

    End Sub
    ''' <summary>
    ''' The wizard starts with the current name. A blank result leaves the name box unchanged, so
    ''' cancelling or clearing the wizard never blanks the name.
    ''' </summary>
    Private Sub ButtonNameWiz_Click(sender As Object, e As EventArgs) Handles ButtonNameWiz.Click
        fNameWizard.Owner = Principal
        fNameWizard.chName = Nombre.Text
        fNameWizard.ShowDialog()
        If fNameWizard.chName <> "" Then
            Nombre.Text = fNameWizard.chName
        End If
    End Sub

    ''' <summary>
    ''' When ZenrilinGU is set, the name can only be changed through the wizard button.
    ''' </summary>
    Private Sub GUMan()
        If Globales.ZenrilinGU = True Then
            Me.ButtonNameWiz.Visible = True
            Me.Nombre.ReadOnly = True
        Else
            Me.ButtonNameWiz.Visible = False
            Me.Nombre.ReadOnly = False
        End If
    End Sub

    ''' <summary>
    ''' Each hover handler below puts a translated hint into the Help label. The text stays until
    ''' another control is hovered or LoadText resets it.
    ''' </summary>
    Private Sub Nombre_Help(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nombre.MouseHover
        Help.Text = fLang.Translate("Nombre de la señal. Ejemplo: Boya nivel alto.", -1)
    End Sub

    Private Sub Modo_Help(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Int_NA.MouseHover, Int_NC.MouseHover
        Help.Text = fLang.Translate("Modo de operación del canal. Normalmente abierto / Normalmente cerrado.", -1)
    End Sub

    ''' <summary>
    ''' One handler serves all four configuration buttons, because they share the same hint.
    ''' </summary>
    Private Sub Config_Help(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Config0.MouseHover, Config1.MouseHover, Config2.MouseHover, Config3.MouseHover
        Help.Text = fLang.Translate("Se dispone de hasta cuatro configuraciones de alarma en cada canal. Esto permite, entre otras cosas, la transmisión de distintos mensajes de alarma en función de distintos rangos superados, o la posibilidad de tener distintos rangos de alarma en distintas franjas horarias.", -1)
    End Sub

    Private Sub AlarmaHabil_Help(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AlarmaHabil.MouseHover
        Help.Text = fLang.Translate("Habilita la alarma para la configuración seleccionada.", -1)
    End Sub

    Private Sub RestHabil_Help(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RestHabil.MouseHover
        Help.Text = fLang.Translate("Habilita el mensaje de restauración. El mensaje de restauración de alarma se envía cuando la señal retorna a la normalidad. Se compone de el texto configurado para la alarma precedido del texto de restauración configurado en la pantalla 'Avanzado'.", -1)
    End Sub

    Private Sub ReenvHabil_Help(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReenvHabil.MouseHover
        Help.Text = fLang.Translate("Habilita el reenvío de la alarma. La alarma se retransmitirá cíclicamente mientras la condición de alarma persista. El tiempo entre retransmisiones y el número máximo de retransmisiones se definen en la pantalla 'Avanzado'.", -1)
    End Sub

    Private Sub HorarioHabil_Help(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HorarioHabil.MouseHover
        Help.Text = fLang.Translate("Rango horario de habilitación de la alarma.", -1)
    End Sub

    Private Sub FlagCombo_Help(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FlagCombo.MouseHover
        Help.Text = fLang.Translate("Vincula la habilitación de la alarma a un flag. La alarma sólo estará habilitada si el flag seleccionado toma el valor VERDADERO (TRUE). Para omitir esta opción, seleccione TRUE.", -1)
    End Sub

    Private Sub NotSMS_Help(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotSMS.MouseHover
        Help.Text = fLang.Translate("La alarma será notificada por SMS a todos los números prioritarios.", -1)
    End Sub

    Private Sub NotVoz_Help(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotVoz.MouseHover
        Help.Text = fLang.Translate("La alarma será notificada por SMS y voz. Esta opción es de particular interés para las alarmas más críticas pues garantiza su entrega al usuario.", -1)
    End Sub

    Private Sub NotGPRS_Help(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotGPRS.MouseHover
        Help.Text = fLang.Translate("La alarma será enviada mediante GPRS a un servidor Zenrilin.", -1)
    End Sub

    Private Sub NotGPRSSMS_Help(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotGPRSSMS.MouseHover
        Help.Text = fLang.Translate("Combinación de las opciones de envío por SMS y GPRS.", -1)
    End Sub

    Private Sub NotGPRSVoz_Help(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotGPRSVoz.MouseHover
        Help.Text = fLang.Translate("Combinación de las opciones de envío por SMS, GPRS y voz.", -1)
    End Sub

    Private Sub NotNone_Help(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotNone.MouseHover
        Help.Text = fLang.Translate("La alarma no será notificada. Útil cuando sólo se desea ejecutar una acción tras el disparo de la alarma.", -1)

    End Sub

    Private Sub TextoAlarma_Help(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextoAlarma.MouseHover
        Help.Text = fLang.Translate("Texto que será enviado al dispararse la alarma.", -1)
    End Sub

    Private Sub Persist_Help(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Persist.MouseHover
        ' The hint gives 65535 seconds as the maximum; the code itself only checks the format
        ' through BoxError.
        Help.Text = fLang.Translate("Tiempo en segundos que tiene que estar la señal digital en el estado activo para que se dispare la alarma. Persistencia máxima: 65535 seg.", -1)
    End Sub

    Private Sub Rearm_Help(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rearm.MouseHover
        Help.Text = fLang.Translate("Tiempo en segundos para que se rearme la alarma tras el disparo. Tiempo máximo rearme: 65535 seg.", -1)
    End Sub

    ''' <summary>
    ''' Both level buttons share this hint, since they open the same action editor on different
    ''' rows.
    ''' </summary>
    Private Sub BotonAlto_Help(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BotonAlto.MouseHover, BotonBajo.MouseHover
        Help.Text = fLang.Translate("Permite la ejecución automática de una serie de acciones cuando la señal toma el estado indicado.", -1)
    End Sub


    ''' <summary>
    ''' Puts every one of the digital inputs back to its defaults (see ClearConf) and shows them.
    ''' </summary>
    Public Sub Clear()
        For Each c In DigitalConf
            ClearConf(c)
        Next
        ' Refreshes the controls for the current Index and ConfSelect, so the form shows the
        ' defaults straight away.
        LoadData()
    End Sub

End Class
End Namespace
