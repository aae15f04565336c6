' Fills an analog-input configuration form from shared data and sets its captions in the current
' language. LoadText translates every caption through fLang.Translate and rebuilds the fixed combo
' lists. LoadData copies the AnalogConf record at position Index into the controls while holding
' DataLock; ConfSelect chooses which of the per-record alarm settings is shown. ChangeIndex sets
' Index, so switching channel means calling ChangeIndex and then LoadData. SetInterface and
' SetWeek turn stored codes into control states, GetWeek reads the day checkboxes back into a
' bitmask, and LoadGroup fills the group frame from GruposConf for the group picked in Grupo.
Namespace UniversalConfigTool
Partial Public Class E_Analog
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every caption goes through fLang.Translate with -1 as the second argument, so calling this
    ''' again after a language change relabels the whole form.
    ''' </summary>
    Public Sub LoadText()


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
        Text = fLang.Translate("Configuración entrada analógica", -1)
        FrameAcciones.Text = fLang.Translate("Acciones a ejecutar por alarma", -1)
        FrameAlarma.Text = fLang.Translate("Alarmas", -1)
        FrameConsigna.Text = fLang.Translate("Parámetros de consigna", -1)
        FrameConversion.Text = fLang.Translate("Parámetros conversión a unidad de ingeniería", -1)
        FrameConversionP.Text = fLang.Translate("Parámetros conversión a unidad de ingeniería", -1)
        FrameFlag.Text = fLang.Translate("Flag", -1)
        FrameGrupo.Text = fLang.Translate("Grupo", -1)
        FrameHorario.Text = fLang.Translate("Rango horario de habilitación", -1)
        FrameInterface.Text = fLang.Translate("Modo", -1)
        FrameNombre.Text = fLang.Translate("Nombre", -1)
        FrameNotificacion.Text = fLang.Translate("Notificación por", -1)
        FrameTexto.Text = fLang.Translate("Texto de alarma", -1)
        FrameUnidad.Text = fLang.Translate("Unidad", -1)
        Int_Press.Text = fLang.Translate("Presión", -1)
        Int_0_10.Text = fLang.Translate("0-10V", -1)
        Int_0_5.Text = fLang.Translate("0-5V", -1)
        Int_4_20.Text = fLang.Translate("4/20mA", -1)
        Int_NoHabil.Text = fLang.Translate("No habil.", -1)
        LabelIE.Text = fLang.Translate("Inicio escala:", -1)
        Label100.Text = fLang.Translate("Histéresis:", -1)
        Label6.Text = fLang.Translate("Persisten:", -1)
        Label101.Text = fLang.Translate("Bajo:", -1)
        LabelJump.Text = fLang.Translate("Jumpers:", -1)
        LabelFE.Text = fLang.Translate("Fondo escala:", -1)
        LabelEqIE.Text = fLang.Translate("--> Equivalencia en unidad ingeniería:", -1)
        LabelEqFE.Text = fLang.Translate("--> Equivalencia en unidad ingeniería:", -1)
        LabelFE_Press.Text = fLang.Translate("Rango sonda:", -1)
        LabelUnitPress.Text = fLang.Translate("Expresar presión en:", -1)
        Label7.Text = fLang.Translate("Alto:", -1)
        LabelFinal.Text = fLang.Translate("Final:", -1)
        LabelFlag.Text = fLang.Translate("Habilitar si", -1)
        LabelInicio.Text = fLang.Translate("Inicio:", -1)
        NotGPRS.Text = fLang.Translate("Zenrilin", -1)
        NotNone.Text = fLang.Translate("No enviar aviso", -1)
        ' This caption is a fixed literal that is not translated, so it reads the same in every
        ' language.
        NotSMS.Text = ("SMS")
        NotVoz.Text = fLang.Translate("SMS y llamada", -1)
        NotGPRSSMS.Text = fLang.Translate("Zenrilin y SMS", -1)
        NotGPRSVoz.Text = fLang.Translate("Zenrilin, SMS y llamada", -1)
        ReenvHabil.Text = fLang.Translate("Reenviar", -1)
        RestHabil.Text = fLang.Translate("Mensaje restauración", -1)
        HorarioHabil.Text = fLang.Translate("Siempre", -1)
        Notice.Text = fLang.Translate("* La persistencia se expresa en número de " & _
        "lecturas del canal. La frecuencia de lectura depende del temporizador configurado.", -1)
        ' Group 0 is only a starting caption; LoadGroup rewrites this text with the index of the
        ' group actually selected.
        FrameConfigGrupoSeleccionado.Text = fLang.Translate("Configuración del grupo", -1) & _
           " " & 0
        LabelPeriodGrupoSeleccionado.Text = fLang.Translate("Tiempo de calentamiento:", -1)
        LabelSalidaGrupoSeleccionado.Text = fLang.Translate("Alimentación desde salida:", -1)
        LabelSecGrupoSeleccionado.Text = fLang.Translate("Segundos", -1)
        LabelTensionGrupoSeleccionado.Text = fLang.Translate("Tensión de alimentación:", -1)
        LabelVoltiosGrupoSeleccionado.Text = fLang.Translate("Voltios", -1)
        LabelLog.Text = fLang.Translate("Al registrar este canal:", -1)
        ' Clearing before adding keeps repeated LoadText calls from duplicating entries. The item
        ' order matters because LoadData maps LogOpt codes 1, 2 and 15 to positions 0, 1 and 2.
        ComboLogOpt.Items.Clear()
        ComboLogOpt.Items.Add(fLang.Translate("Salvar valor inmediato", -1))
        ComboLogOpt.Items.Add(fLang.Translate("Salvar promedio", -1))
        ComboLogOpt.Items.Add(fLang.Translate("Salvar promedio, mín., máx.", -1))
        FrameTransient.Text = fLang.Translate("Registro de transitorios", -1)
        LabelSensitivity.Text = fLang.Translate("Modo:", -1)
        ' The stored TransientSensitivity value is used directly as the position in this list, so
        ' these four entries must stay in this order.
        ComboSensitivity.Items.Clear()
        ComboSensitivity.Items.Add(fLang.Translate("Desactivado", -1))
        ComboSensitivity.Items.Add(fLang.Translate("Lento", -1))
        ComboSensitivity.Items.Add(fLang.Translate("Medio", -1))
        ComboSensitivity.Items.Add(fLang.Translate("Rápido", -1))
        Ayuda.Text = fLang.Translate("Ayuda", -1)
        Help.Text = fLang.Translate("Sitúe el cursor sobre los controles para obtener ayuda.", -1)


        ButtonWiz.Text = fLang.Translate("Asistente sonda nivel", -1)
        FrameConvAux.Text = fLang.Translate("Asistentes", -1)
        ButtonCal.Text = fLang.Translate("Asistente calibración", -1)


    End Sub

    ''' <summary>
    ''' The argument is declared ByRef but is only read here. The new Index takes effect on the next
    ''' LoadData or LoadGroup call.
    ''' </summary>
    Public Sub ChangeIndex(ByRef NewIndex As Short)

        Index = NewIndex

    End Sub

    ''' <summary>
    ''' The raw code is stored in IntSelect before the matching radio button is checked. Codes with
    ''' no Case here, for example 4, still reach IntSelect but leave the radio buttons as they were.
    ''' Code 8 selects Int_0_1.
    ''' </summary>
    Private Sub SetInterface(ByRef Interfaz As Short)
        IntSelect = Interfaz
        Select Case Interfaz
            Case 0
                Int_NoHabil.Checked = True
            Case 1
                Int_4_20.Checked = True
            Case 8
                Int_0_1.Checked = True
            Case 2
                Int_0_5.Checked = True
            Case 3
                Int_0_10.Checked = True
            Case 7
                Int_Press.Checked = True
        End Select
    End Sub

    ''' <summary>
    ''' Builds a bitmask with Monday in bit 0 through Sunday in bit 6, and bit 7 is never set. For
    ''' example, Monday and Friday checked gives 1 Or 16 = 17.
    ''' </summary>
    Private Function GetWeek() As Byte
        Dim Week As Byte = 0

        If CheckLun.CheckState = CheckState.Checked Then Week = Week Or 1
        If CheckMar.CheckState = CheckState.Checked Then Week = Week Or 2
        If CheckMie.CheckState = CheckState.Checked Then Week = Week Or 4
        If CheckJue.CheckState = CheckState.Checked Then Week = Week Or 8
        If CheckVie.CheckState = CheckState.Checked Then Week = Week Or 16
        If CheckSab.CheckState = CheckState.Checked Then Week = Week Or 32
        If CheckDom.CheckState = CheckState.Checked Then Week = Week Or 64

        GetWeek = Week

    End Function

    ''' <summary>
    ''' Does the reverse of GetWeek, turning each bit into 0 (Unchecked) or 1 (Checked). For
    ''' example, 65 = 1 + 64 checks Monday and Sunday, and bit 7 is ignored.
    ''' </summary>
    Private Sub SetWeek(ByRef Week As Byte)
        CheckLun.CheckState = If((Week And 1) = 0, 0, 1)
        CheckMar.CheckState = If((Week And 2) = 0, 0, 1)
        CheckMie.CheckState = If((Week And 4) = 0, 0, 1)
        CheckJue.CheckState = If((Week And 8) = 0, 0, 1)
        CheckVie.CheckState = If((Week And 16) = 0, 0, 1)
        CheckSab.CheckState = If((Week And 32) = 0, 0, 1)
        CheckDom.CheckState = If((Week And 64) = 0, 0, 1)
    End Sub

    Public Sub LoadData()

        ' The whole copy runs under DataLock, so code that takes the same lock cannot change
        ' AnalogConf partway through and leave a mix of old and new values on screen.
        SyncLock DataLock
            'Datos generales
            Nombre.Text = AnalogConf(Index).Nombre
            Unidad.Text = AnalogConf(Index).Unidad
            SetInterface(AnalogConf(Index).Interfaz)
            IE.Text = MyStr(AnalogConf(Index).IE)
            FE.Text = MyStr(AnalogConf(Index).FE)
            EqIE.Text = MyStr(AnalogConf(Index).EqIE)
            EqFE.Text = MyStr(AnalogConf(Index).EqFE)

            ' The pressure range and pressure unit combos are set from the same EqFE value that
            ' was just shown as the full-scale equivalence.
            GetPressSettings(AnalogConf(Index).EqFE, ComboBoxFE_Press.SelectedIndex, ComboBoxUnitPress.SelectedIndex)

            ' The stored value goes through MyStr and is then assigned as a list position. That
            ' works only while it matches the order of the four entries added in LoadText.
            ComboSensitivity.SelectedIndex = MyStr(AnalogConf(Index).TransientSensitivity)
            ' The stored log codes are not consecutive. For example, 15 selects position 2
            ' (average, min, max), and any unknown code falls back to position 0 (immediate
            ' value).
            Select Case AnalogConf(Index).LogOpt
                Case 1
                    ComboLogOpt.SelectedIndex = 0
                Case 2
                    ComboLogOpt.SelectedIndex = 1
                Case 15
                    ComboLogOpt.SelectedIndex = 2
                Case Else
                    ComboLogOpt.SelectedIndex = 0
            End Select

            ' For device IDs 10 and 14, channels above index 1 get no group. Setting -1 makes
            ' LoadGroup skip all the group controls.
            If ((CurrentDevice.ID = 10) Or (CurrentDevice.ID = 14)) And (Index > 1) Then
                Grupo.SelectedIndex = -1
            Else
                ' If the stored group number is outside the combo's range, the assignment throws
                ' and group 0 is shown instead.
                Try
                    Grupo.SelectedIndex = AnalogConf(Index).Grupo
                Catch ex As Exception
                    Grupo.SelectedIndex = 0
                End Try
            End If

            ' This must come after Grupo.SelectedIndex is set, because LoadGroup reads it to
            ' decide whether to fill the group frame and which GruposConf entry to use.
            LoadGroup()

            'Asignación del flag
            SetFlagCombo(FlagCombo, AnalogConf(Index).Eq(ConfSelect))

            'Acciones
            AlarmaHabil.CheckState = If(AnalogConf(Index).HabilAlarma(ConfSelect), 1, 0)
            RestHabil.CheckState = If(AnalogConf(Index).HabilRest(ConfSelect), 1, 0)
            ReenvHabil.CheckState = If(AnalogConf(Index).HabilRenv(ConfSelect), 1, 0)

            ' NotNone is checked first as the default. The combined GPRS options are assigned
            ' last, so when both flags are true the combined option is the last one checked.
            NotNone.Checked = True
            NotSMS.Checked = AnalogConf(Index).HabilSMS(ConfSelect)
            NotVoz.Checked = AnalogConf(Index).HabilCall(ConfSelect)
            NotGPRS.Checked = AnalogConf(Index).HabilGPRS(ConfSelect)
            NotGPRSSMS.Checked = (AnalogConf(Index).HabilGPRS(ConfSelect) And AnalogConf(Index).HabilSMS(ConfSelect))
            NotGPRSVoz.Checked = (AnalogConf(Index).HabilGPRS(ConfSelect) And AnalogConf(Index).HabilCall(ConfSelect))

            TextoAlarma.Text = AnalogConf(Index).TextoAlarma(ConfSelect)

            'Límites
            Minimo.Text = MyStr(AnalogConf(Index).Minimo(ConfSelect))
            Maximo.Text = MyStr(AnalogConf(Index).Maximo(ConfSelect))
            Histeresis.Text = MyStr(AnalogConf(Index).Histeresis(ConfSelect))
            Persist.Text = MyStr(AnalogConf(Index).Persistencia(ConfSelect))

            'Horario habilitado
            HorarioHabil.CheckState = If(AnalogConf(Index).Siempre(ConfSelect), 1, 0)
            ' Only the hour, minute and second are taken from the stored value and are placed on
            ' today's date. If anything in building the value throws, the picker falls back to
            ' 00:00:00.
            Try
                HoraInicio.Value = New DateTime(Now.Year, Now.Month, Now.Day, AnalogConf(Index).StartTime(ConfSelect).Hour, AnalogConf(Index).StartTime(ConfSelect).Minute, AnalogConf(Index).StartTime(ConfSelect).Second)
            Catch ex As Exception
                HoraInicio.Value = New DateTime(Now.Year, Now.Month, Now.Day, 0, 0, 0)
            End Try
            ' The stop time follows the same rule as the start time, with the same midnight
            ' fallback.
            Try
                HoraFinal.Value = New DateTime(Now.Year, Now.Month, Now.Day, AnalogConf(Index).StopTime(ConfSelect).Hour, AnalogConf(Index).StopTime(ConfSelect).Minute, AnalogConf(Index).StopTime(ConfSelect).Second)
            Catch ex As Exception
                HoraFinal.Value = New DateTime(Now.Year, Now.Month, Now.Day, 0, 0, 0)
            End Try

            ' The weekday mask for the selected configuration is unpacked into the seven day
            ' checkboxes.
            SetWeek(AnalogConf(Index).Week(ConfSelect))

        End SyncLock

    End Sub

    ''' <summary>
    ''' Does nothing when no group is selected (-1), which LoadData sets for later channels on
    ''' devices 10 and 14.
    ''' </summary>
    Public Sub LoadGroup()
        Dim Pos As Integer

        If Grupo.SelectedIndex >= 0 Then

            ' GroupPopulate runs before any of the group combos below are given a position.
            GroupPopulate()

            FrameConfigGrupoSeleccionado.Text = fLang.Translate("Configuración del grupo", -1) _
                                                & " " & Grupo.SelectedIndex

            ComboSalidaGrupoSeleccionado.SelectedIndex = GruposConf(Grupo.SelectedIndex).Salida

            ' Voltage is mapped to a list position in a different way for each device ID, and
            ' other IDs leave the voltage combo unchanged. On device 1, 0, 12 and 24 map to 0, 1
            ' and 2, and any other value maps to 1. On devices 10, 14 and 16, 5 to 24 map to
            ' Voltaje - 4, so 12 gives position 8. Device 10 maps unknown values to 0, and devices
            ' 14 and 16 map 100 to 21 but leave other values unchanged. On device 18, 15 and 20
            ' map to 1 and 2, and other nonzero values map to 1.
            Select Case (CurrentDevice.ID)

                Case 1
                    Select Case GruposConf(Grupo.SelectedIndex).Voltaje
                        Case 0
                            ComboTensionGrupoSeleccionado.SelectedIndex = 0
                        Case 12
                            ComboTensionGrupoSeleccionado.SelectedIndex = 1
                        Case 24
                            ComboTensionGrupoSeleccionado.SelectedIndex = 2
                        Case Else
                            ComboTensionGrupoSeleccionado.SelectedIndex = 1
                    End Select
                Case 10
                    Select Case GruposConf(Grupo.SelectedIndex).Voltaje
                        Case 0
                            ComboTensionGrupoSeleccionado.SelectedIndex = 0
                        Case 5 To 24
                            ComboTensionGrupoSeleccionado.SelectedIndex = GruposConf(Grupo.SelectedIndex).Voltaje - 4
                        Case Else
                            ComboTensionGrupoSeleccionado.SelectedIndex = 0
                    End Select
                Case 14, 16
                    Select Case GruposConf(Grupo.SelectedIndex).Voltaje
                        Case 0
                            ComboTensionGrupoSeleccionado.SelectedIndex = 0
                        Case 5 To 24
                            ComboTensionGrupoSeleccionado.SelectedIndex = GruposConf(Grupo.SelectedIndex).Voltaje - 4
                        Case 100
                            ComboTensionGrupoSeleccionado.SelectedIndex = 21
                    End Select
                Case 18
                    Select Case GruposConf(Grupo.SelectedIndex).Voltaje
                        Case 0
                            ComboTensionGrupoSeleccionado.SelectedIndex = 0
                        Case 15
                            ComboTensionGrupoSeleccionado.SelectedIndex = 1
                        Case 20
                            ComboTensionGrupoSeleccionado.SelectedIndex = 2
                        Case Else
                            ComboTensionGrupoSeleccionado.SelectedIndex = 1
                    End Select
            End Select

            ' Selects each entry in turn and stops at the first one where Val of its text times
            ' 100 is at least Tiempo. With entries "1", "5", "10" and Tiempo 500, it stops at "5"
            ' because 500 <= 500. If no entry is large enough, the last entry stays selected, and
            ' an empty list selects nothing.
            For Pos = 0 To ComboPeriodoGrupoSeleccionado.Items.Count - 1
                ComboPeriodoGrupoSeleccionado.SelectedIndex = Pos
                If GruposConf(Grupo.SelectedIndex).Tiempo <= Val(ComboPeriodoGrupoSeleccionado.SelectedItem) * 100 Then Exit For
            Next

        End If

    End Sub

End Class
End Namespace
