' Edits a page of four weekly timers held in the shared WTimerConf array, with the field Index
' giving the first entry shown, so the columns 0 to 3 map to entries Index to Index+3. LoadData
' copies those four entries into the controls and SaveData copies the controls back into the
' array. ChangeIndex only moves Index and relabels the frames; it neither saves nor loads, so the
' controls keep their old values until LoadData runs. SaveConf writes all sixteen entries to an
' IniFile and RestoreConf reads them back from CurrentInifile before reloading the page. While the
' form is active, Timer1 keeps refreshing the four navigation subtitles from the array.
Namespace UniversalConfigTool
Public Class WTimer

    'VARIABLES
    Dim Index As Int16

    'EVENTO AL ABRIR EL FORMULARIO
    Private Sub WTimer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Index is still zero on the first load unless ChangeIndex ran before, so the frames are
        ' numbered 0 to 3.
        Me.LoadText()
    End Sub

    'CARGAR IDIOMA
    Sub LoadText()
        ' Addition binds tighter than concatenation, so the number is computed first: with Index 8
        ' the frames read the translated word followed by 8, 9, 10 and 11.
        _FrameTimer_0.Text = fLang.Translate("Temporizador ", -1) & Index + 0
        _FrameTimer_1.Text = fLang.Translate("Temporizador ", -1) & Index + 1
        _FrameTimer_2.Text = fLang.Translate("Temporizador ", -1) & Index + 2
        _FrameTimer_3.Text = fLang.Translate("Temporizador ", -1) & Index + 3
        ' From here on the captions are the same in all four columns; only the frame titles above
        ' depend on Index.
        _FrameAcciones_0.Text = fLang.Translate("Acciones a ejecutar", -1)
        _FrameAcciones_1.Text = fLang.Translate("Acciones a ejecutar", -1)
        _FrameAcciones_2.Text = fLang.Translate("Acciones a ejecutar", -1)
        _FrameAcciones_3.Text = fLang.Translate("Acciones a ejecutar", -1)
        _FrameHorario_0.Text = fLang.Translate("Rango horario de habilitación", -1)
        _FrameHorario_1.Text = fLang.Translate("Rango horario de habilitación", -1)
        _FrameHorario_2.Text = fLang.Translate("Rango horario de habilitación", -1)
        _FrameHorario_3.Text = fLang.Translate("Rango horario de habilitación", -1)
        _Label5_0.Text = fLang.Translate("Ejecutar a las:", -1)
        _Label5_1.Text = fLang.Translate("Ejecutar a las:", -1)
        _Label5_2.Text = fLang.Translate("Ejecutar a las:", -1)
        _Label5_3.Text = fLang.Translate("Ejecutar a las:", -1)
        _TimerHabil_0.Text = fLang.Translate("Habilitar temporiz.", -1)
        _TimerHabil_1.Text = fLang.Translate("Habilitar temporiz.", -1)
        _TimerHabil_2.Text = fLang.Translate("Habilitar temporiz.", -1)
        _TimerHabil_3.Text = fLang.Translate("Habilitar temporiz.", -1)
        _BotonEditar_0.Text = fLang.Translate("Editar", -1)
        _BotonEditar_1.Text = fLang.Translate("Editar", -1)
        _BotonEditar_2.Text = fLang.Translate("Editar", -1)
        _BotonEditar_3.Text = fLang.Translate("Editar", -1)
        _CheckDom_0.Text = fLang.Translate("Dom", -1)
        _CheckDom_1.Text = fLang.Translate("Dom", -1)
        _CheckDom_2.Text = fLang.Translate("Dom", -1)
        _CheckDom_3.Text = fLang.Translate("Dom", -1)
        _CheckLun_0.Text = fLang.Translate("Lun", -1)
        _CheckLun_1.Text = fLang.Translate("Lun", -1)
        _CheckLun_2.Text = fLang.Translate("Lun", -1)
        _CheckLun_3.Text = fLang.Translate("Lun", -1)
        _CheckMar_0.Text = fLang.Translate("Mar", -1)
        _CheckMar_1.Text = fLang.Translate("Mar", -1)
        _CheckMar_2.Text = fLang.Translate("Mar", -1)
        _CheckMar_3.Text = fLang.Translate("Mar", -1)
        _CheckMie_0.Text = fLang.Translate("Mié", -1)
        _CheckMie_1.Text = fLang.Translate("Mié", -1)
        _CheckMie_2.Text = fLang.Translate("Mié", -1)
        _CheckMie_3.Text = fLang.Translate("Mié", -1)
        _CheckJue_0.Text = fLang.Translate("Jue", -1)
        _CheckJue_1.Text = fLang.Translate("Jue", -1)
        _CheckJue_2.Text = fLang.Translate("Jue", -1)
        _CheckJue_3.Text = fLang.Translate("Jue", -1)
        _CheckVie_0.Text = fLang.Translate("Vie", -1)
        _CheckVie_1.Text = fLang.Translate("Vie", -1)
        _CheckVie_2.Text = fLang.Translate("Vie", -1)
        _CheckVie_3.Text = fLang.Translate("Vie", -1)
        _CheckSab_0.Text = fLang.Translate("Sáb", -1)
        _CheckSab_1.Text = fLang.Translate("Sáb", -1)
        _CheckSab_2.Text = fLang.Translate("Sáb", -1)
        _CheckSab_3.Text = fLang.Translate("Sáb", -1)
    End Sub

    'CAMBIAR EL INDICE DONDE COMIENZA LA PAGINA
    Sub ChangeIndex(ByRef NewIndex As Int16)

        'COPIAR LOS DATOS
        Index = NewIndex
        ' Relabels the frames for the new start, but the timer data shown is not reloaded here.
        Me.LoadText()

    End Sub

    'ACTUALIZAR LA INFORMACION DEL SUBTITULO PARA EDITAR LA CONEXION
    Sub UpdateNavigationIndexName()

        ' This local shadows the Index field, so walking the blocks does not move the page being
        ' edited.
        Dim Index As Int16

        ' Step 4 yields 0, 4, 8 and 12, the first entry of each block of four, so all sixteen
        ' entries are covered whichever page is shown.
        For Index = 0 To 15 Step 4
            ActualizarSubtituloBotonSubnavegacion(Index)
        Next

    End Sub

    'ACTUALIZAR SUBTITULO DE UN SOLO ELEMENTO (BOTON) DE LA SUBNAVEGACION
    Private Sub ActualizarSubtituloBotonSubnavegacion(ByRef Index As Int16)

        ' Reads WTimerConf, not the check boxes, so ticking an enable box changes the subtitle
        ' only after SaveData has stored it; a block counts as configured as soon as any one of
        ' its four timers is enabled.
        Dim ModificationsMade As Boolean = False

        'COMPROBAR SI SE HA MODIFICADO ALGO EN ESTA PAGINA
        Dim I As Integer
        ' Reads entries Index to Index+3, so WTimerConf must hold at least Index+4 entries.
        For I = 0 To 3
            If WTimerConf(Index + I).HabilTimer Then
                ModificationsMade = True
            End If
        Next

        'GENERAR EL SUBTITULO
        Dim NameBoton As String = ""
        ' Maps the block start to the subtitle's base name; a value above 15 matches no case and
        ' leaves the name empty, so only "subtitulo" is passed on.
        Select Case Index
            Case 0, 1, 2, 3 : NameBoton = "WTimer0_3"
            Case 4, 5, 6, 7 : NameBoton = "WTimer4_7"
            Case 8, 9, 10, 11 : NameBoton = "WTimer8_11"
            Case 12, 13, 14, 15 : NameBoton = "WTimer12_15"
        End Select

        'CAMBIAR EL ESTADO DEL BOTON DE LA SUBNAVEGACION
        If ModificationsMade Then
            ' An enabled block gets the gear image as its subtitle background; otherwise Nothing
            ' is passed so the background is cleared.
            Principal.cambiar_imagen_fondo_subtitulo_subnavegacion(NameBoton & "subtitulo", Principal.ImagenEngranaje.Image)
        Else
            Principal.cambiar_imagen_fondo_subtitulo_subnavegacion(NameBoton & "subtitulo", Nothing)
        End If

    End Sub

    'EVENTO AL MODIFICAR EL CHECK DE HABILITACION DEL TEMPORIZADOR
    Private Sub TimerHabil_MouseClick(sender As Object, e As EventArgs) Handles _TimerHabil_0.MouseClick, _TimerHabil_1.MouseClick, _TimerHabil_2.MouseClick, _TimerHabil_3.MouseClick

        'OBTENER DATOS DEL OBJETO QUE GENERA EL EVENTO
        Dim chk As CheckBox = CType(sender, CheckBox)
        ' The column is the last character of the control name: "_TimerHabil_2" gives "2" and so
        ' column 2; Val yields 0 for a non-digit, which would fall into Case 0.
        Select Case CShort(Val(Mid(chk.Name, chk.Name.Length, 1)))

            Case 0

                'HABILITACION DE LOS CONTROLES
                Dim Habil As Boolean = _TimerHabil_0.Checked
                ' The enable box itself stays usable; only the time picker, the seven day boxes
                ' and the edit button follow its state.
                _HoraInicio_0.Enabled = Habil
                _CheckLun_0.Enabled = Habil
                _CheckMar_0.Enabled = Habil
                _CheckMie_0.Enabled = Habil
                _CheckJue_0.Enabled = Habil
                _CheckVie_0.Enabled = Habil
                _CheckSab_0.Enabled = Habil
                _CheckDom_0.Enabled = Habil
                _BotonEditar_0.Enabled = Habil

            Case 1

                'HABILITACION DE LOS CONTROLES
                Dim Habil As Boolean = _TimerHabil_1.Checked
                _HoraInicio_1.Enabled = Habil
                _CheckLun_1.Enabled = Habil
                _CheckMar_1.Enabled = Habil
                _CheckMie_1.Enabled = Habil
                _CheckJue_1.Enabled = Habil
                _CheckVie_1.Enabled = Habil
                _CheckSab_1.Enabled = Habil
                _CheckDom_1.Enabled = Habil
                _BotonEditar_1.Enabled = Habil

            Case 2

                'HABILITACION DE LOS CONTROLES
                Dim Habil As Boolean = _TimerHabil_2.Checked
                _HoraInicio_2.Enabled = Habil
                _CheckLun_2.Enabled = Habil
                _CheckMar_2.Enabled = Habil
                _CheckMie_2.Enabled = Habil
                _CheckJue_2.Enabled = Habil
                _CheckVie_2.Enabled = Habil
                _CheckSab_2.Enabled = Habil
                _CheckDom_2.Enabled = Habil
                _BotonEditar_2.Enabled = Habil

            Case 3

                'HABILITACION DE LOS CONTROLES
                Dim Habil As Boolean = _TimerHabil_3.Checked
                _HoraInicio_3.Enabled = Habil
                _CheckLun_3.Enabled = Habil
                _CheckMar_3.Enabled = Habil
                _CheckMie_3.Enabled = Habil
                _CheckJue_3.Enabled = Habil
                _CheckVie_3.Enabled = Habil
                _CheckSab_3.Enabled = Habil
                _CheckDom_3.Enabled = Habil
                _BotonEditar_3.Enabled = Habil

        End Select

    End Sub

    'EVENTO AL PULSAR EN EDITAR UNA ACCION EN EL TEMPORIZADOR
    Private Sub BotonEditar_Click(sender As System.Object, e As System.EventArgs) Handles _BotonEditar_0.Click, _BotonEditar_1.Click, _BotonEditar_2.Click, _BotonEditar_3.Click

        'OBTENER DATOS DEL OBJETO QUE GENERA EL EVENTO
        Dim boton As Button = CType(sender, Button)
        ' Same last-digit rule as the enable boxes: with Index 8 and _BotonEditar_1 the entry
        ' edited is 9.
        Dim iTimer As Int16 = Val(Mid(boton.Name, boton.Name.Length, 1))

        'COPIAR DATOS EN EL EDITOR
        Dim I As Int16
        ' The eight action slots go into the shared Actions array before the dialog opens and are
        ' read back after it closes, so whatever Actions holds then replaces the entry's actions.
        For I = 0 To 7
            Actions(I) = WTimerConf(Index + iTimer).Act(I)
        Next

        'EDITOR DE ACCIONES
        fActEdit.Owner = Principal
        ' ShowDialog blocks until the editor closes, which is why the copy-back loop runs only
        ' after editing; it runs whatever the dialog result is.
        fActEdit.ShowDialog()

        'COPIAR DATOS DEL EDITOR
        For I = 0 To 7
            WTimerConf(Index + iTimer).Act(I) = Actions(I)
        Next

    End Sub

    'FUNCION PARA  OBTENER LA SEMANA
    Private Function GetWeek(ByRef Index As Int16) As Byte

        ' Builds a weekday bit mask from a column's boxes, Monday in bit 0 up to Sunday in bit 6;
        ' for example Monday, Wednesday and Sunday give 1+4+64 = 69, and the largest value, 127,
        ' fits in a Byte. The parameter is the column 0 to 3, not the page start; any other value
        ' returns 0.
        GetWeek = 0
        Select Case Index

            Case 0

                If _CheckLun_0.CheckState = CheckState.Checked Then GetWeek = GetWeek Or 1
                If _CheckMar_0.CheckState = CheckState.Checked Then GetWeek = GetWeek Or 2
                If _CheckMie_0.CheckState = CheckState.Checked Then GetWeek = GetWeek Or 4
                If _CheckJue_0.CheckState = CheckState.Checked Then GetWeek = GetWeek Or 8
                If _CheckVie_0.CheckState = CheckState.Checked Then GetWeek = GetWeek Or 16
                If _CheckSab_0.CheckState = CheckState.Checked Then GetWeek = GetWeek Or 32
                If _CheckDom_0.CheckState = CheckState.Checked Then GetWeek = GetWeek Or 64

            Case 1

                If _CheckLun_1.CheckState = CheckState.Checked Then GetWeek = GetWeek Or 1
                If _CheckMar_1.CheckState = CheckState.Checked Then GetWeek = GetWeek Or 2
                If _CheckMie_1.CheckState = CheckState.Checked Then GetWeek = GetWeek Or 4
                If _CheckJue_1.CheckState = CheckState.Checked Then GetWeek = GetWeek Or 8
                If _CheckVie_1.CheckState = CheckState.Checked Then GetWeek = GetWeek Or 16
                If _CheckSab_1.CheckState = CheckState.Checked Then GetWeek = GetWeek Or 32
                If _CheckDom_1.CheckState = CheckState.Checked Then GetWeek = GetWeek Or 64

            Case 2

                If _CheckLun_2.CheckState = CheckState.Checked Then GetWeek = GetWeek Or 1
                If _CheckMar_2.CheckState = CheckState.Checked Then GetWeek = GetWeek Or 2
                If _CheckMie_2.CheckState = CheckState.Checked Then GetWeek = GetWeek Or 4
                If _CheckJue_2.CheckState = CheckState.Checked Then GetWeek = GetWeek Or 8
                If _CheckVie_2.CheckState = CheckState.Checked Then GetWeek = GetWeek Or 16
                If _CheckSab_2.CheckState = CheckState.Checked Then GetWeek = GetWeek Or 32
                If _CheckDom_2.CheckState = CheckState.Checked Then GetWeek = GetWeek Or 64

            Case 3

                If _CheckLun_3.CheckState = CheckState.Checked Then GetWeek = GetWeek Or 1
                If _CheckMar_3.CheckState = CheckState.Checked Then GetWeek = GetWeek Or 2
                If _CheckMie_3.CheckState = CheckState.Checked Then GetWeek = GetWeek Or 4
                If _CheckJue_3.CheckState = CheckState.Checked Then GetWeek = GetWeek Or 8
                If _CheckVie_3.CheckState = CheckState.Checked Then GetWeek = GetWeek Or 16
                If _CheckSab_3.CheckState = CheckState.Checked Then GetWeek = GetWeek Or 32
                If _CheckDom_3.CheckState = CheckState.Checked Then GetWeek = GetWeek Or 64

        End Select

    End Function

    'FUNCION PARA ESTABLECER LA SEMANA
    Private Sub SetWeek(ByRef Week As Byte, ByRef Index As Int16)

        ' Inverse of GetWeek: a nonzero bit turns into True, so 69 checks Monday, Wednesday and
        ' Sunday and clears the rest. Bit 7 (128) has no box and is ignored, and a column outside
        ' 0 to 3 changes nothing.
        Select Case Index

            Case 0

                _CheckLun_0.CheckState = If(Week And 1, CheckState.Checked, CheckState.Unchecked)
                _CheckMar_0.CheckState = If(Week And 2, CheckState.Checked, CheckState.Unchecked)
                _CheckMie_0.CheckState = If(Week And 4, CheckState.Checked, CheckState.Unchecked)
                _CheckJue_0.CheckState = If(Week And 8, CheckState.Checked, CheckState.Unchecked)
                _CheckVie_0.CheckState = If(Week And 16, CheckState.Checked, CheckState.Unchecked)
                _CheckSab_0.CheckState = If(Week And 32, CheckState.Checked, CheckState.Unchecked)
                _CheckDom_0.CheckState = If(Week And 64, CheckState.Checked, CheckState.Unchecked)

            Case 1

                _CheckLun_1.CheckState = If(Week And 1, CheckState.Checked, CheckState.Unchecked)
                _CheckMar_1.CheckState = If(Week And 2, CheckState.Checked, CheckState.Unchecked)
                _CheckMie_1.CheckState = If(Week And 4, CheckState.Checked, CheckState.Unchecked)
                _CheckJue_1.CheckState = If(Week And 8, CheckState.Checked, CheckState.Unchecked)
                _CheckVie_1.CheckState = If(Week And 16, CheckState.Checked, CheckState.Unchecked)
                _CheckSab_1.CheckState = If(Week And 32, CheckState.Checked, CheckState.Unchecked)
                _CheckDom_1.CheckState = If(Week And 64, CheckState.Checked, CheckState.Unchecked)

            Case 2

                _CheckLun_2.CheckState = If(Week And 1, CheckState.Checked, CheckState.Unchecked)
                _CheckMar_2.CheckState = If(Week And 2, CheckState.Checked, CheckState.Unchecked)
                _CheckMie_2.CheckState = If(Week And 4, CheckState.Checked, CheckState.Unchecked)
                _CheckJue_2.CheckState = If(Week And 8, CheckState.Checked, CheckState.Unchecked)
                _CheckVie_2.CheckState = If(Week And 16, CheckState.Checked, CheckState.Unchecked)
                _CheckSab_2.CheckState = If(Week And 32, CheckState.Checked, CheckState.Unchecked)
                _CheckDom_2.CheckState = If(Week And 64, CheckState.Checked, CheckState.Unchecked)

            Case 3

                _CheckLun_3.CheckState = If(Week And 1, CheckState.Checked, CheckState.Unchecked)
                _CheckMar_3.CheckState = If(Week And 2, CheckState.Checked, CheckState.Unchecked)
                _CheckMie_3.CheckState = If(Week And 4, CheckState.Checked, CheckState.Unchecked)
                _CheckJue_3.CheckState = If(Week And 8, CheckState.Checked, CheckState.Unchecked)
                _CheckVie_3.CheckState = If(Week And 16, CheckState.Checked, CheckState.Unchecked)
                _CheckSab_3.CheckState = If(Week And 32, CheckState.Checked, CheckState.Unchecked)
                _CheckDom_3.CheckState = If(Week And 64, CheckState.Checked, CheckState.Unchecked)

        End Select

    End Sub

    'CARGAR DATOS
    Sub LoadData()

        'CARGAR EL PRIMER TEMPORIZADOR DE LA PAGINA
        _TimerHabil_0.CheckState = If(WTimerConf(Index + 0).HabilTimer, CheckState.Checked, CheckState.Unchecked)
        ' Setting CheckState from code raises no MouseClick, so the handler is called directly to
        ' enable or disable the column's controls to match the loaded state.
        TimerHabil_MouseClick(_TimerHabil_0, New System.EventArgs)
        Try
            ' Only the hour, minute and second of StartTime are kept, placed on today's date; if
            ' building or assigning the value throws, the picker falls back to midnight today.
            _HoraInicio_0.Value = New Date(Now.Year, Now.Month, Now.Day, WTimerConf(Index + 0).StartTime.Hour, WTimerConf(Index + 0).StartTime.Minute, WTimerConf(Index + 0).StartTime.Second)
        Catch ex As Exception
            _HoraInicio_0.Value = New Date(Now.Year, Now.Month, Now.Day, 0, 0, 0)
        End Try
        ' The literal is the column number, not Index+0; VB passes a temporary copy for a ByRef
        ' literal, so SetWeek cannot change it.
        SetWeek(WTimerConf(Index + 0).Week, 0)


        'CARGAR EL SEGUNDO TEMPORIZADOR DE LA PAGINA
        _TimerHabil_1.CheckState = If(WTimerConf(Index + 1).HabilTimer, CheckState.Checked, CheckState.Unchecked)
        TimerHabil_MouseClick(_TimerHabil_1, New System.EventArgs)
        Try
            _HoraInicio_1.Value = New Date(Now.Year, Now.Month, Now.Day, WTimerConf(Index + 1).StartTime.Hour, WTimerConf(Index + 1).StartTime.Minute, WTimerConf(Index + 1).StartTime.Second)
        Catch ex As Exception
            _HoraInicio_1.Value = New Date(Now.Year, Now.Month, Now.Day, 0, 0, 0)
        End Try
        SetWeek(WTimerConf(Index + 1).Week, 1)


        'CARGAR EL TERCER TEMPORIZADOR DE LA PAGINA
        _TimerHabil_2.CheckState = If(WTimerConf(Index + 2).HabilTimer, CheckState.Checked, CheckState.Unchecked)
        TimerHabil_MouseClick(_TimerHabil_2, New System.EventArgs)
        Try
            _HoraInicio_2.Value = New Date(Now.Year, Now.Month, Now.Day, WTimerConf(Index + 2).StartTime.Hour, WTimerConf(Index + 2).StartTime.Minute, WTimerConf(Index + 2).StartTime.Second)
        Catch ex As Exception
            _HoraInicio_2.Value = New Date(Now.Year, Now.Month, Now.Day, 0, 0, 0)
        End Try
        SetWeek(WTimerConf(Index + 2).Week, 2)


        'CARGAR EL CUARTO TEMPORIZADOR DE LA PAGINA
        _TimerHabil_3.CheckState = If(WTimerConf(Index + 3).HabilTimer, CheckState.Checked, CheckState.Unchecked)
        TimerHabil_MouseClick(_TimerHabil_3, New System.EventArgs)
        Try
            _HoraInicio_3.Value = New Date(Now.Year, Now.Month, Now.Day, WTimerConf(Index + 3).StartTime.Hour, WTimerConf(Index + 3).StartTime.Minute, WTimerConf(Index + 3).StartTime.Second)
        Catch ex As Exception
            _HoraInicio_3.Value = New Date(Now.Year, Now.Month, Now.Day, 0, 0, 0)
        End Try
        SetWeek(WTimerConf(Index + 3).Week, 3)

    End Sub

    'GUARDAR DATOS
    Sub SaveData()

        ' With On Error Resume Next a failing assignment is skipped and the following ones still
        ' run, so one bad control does not stop the rest of the page from being stored.
        On Error Resume Next

        'GUARDAR EL PRIMER TEMPORIZADOR DE LA PAGINA
        WTimerConf(Index + 0).HabilTimer = _TimerHabil_0.Checked
        ' StartTime receives the picker's full value, date included; LoadData reads back only its
        ' time, and SaveConf writes only the time.
        WTimerConf(Index + 0).StartTime = _HoraInicio_0.Value
        ' GetWeek gets the column, so column 0 stores into entry Index+0.
        WTimerConf(Index + 0).Week = GetWeek(0)

        'GUARDAR EL SEGUNDO TEMPORIZADOR DE LA PAGINA
        WTimerConf(Index + 1).HabilTimer = _TimerHabil_1.Checked
        WTimerConf(Index + 1).StartTime = _HoraInicio_1.Value
        WTimerConf(Index + 1).Week = GetWeek(1)

        'GUARDAR EL TERCER TEMPORIZADOR DE LA PAGINA
        WTimerConf(Index + 2).HabilTimer = _TimerHabil_2.Checked
        WTimerConf(Index + 2).StartTime = _HoraInicio_2.Value
        WTimerConf(Index + 2).Week = GetWeek(2)

        'GUARDAR EL CUARTO TEMPORIZADOR DE LA PAGINA
        WTimerConf(Index + 3).HabilTimer = _TimerHabil_3.Checked
        WTimerConf(Index + 3).StartTime = _HoraInicio_3.Value
        WTimerConf(Index + 3).Week = GetWeek(3)

    End Sub

    'GUARDAR CONFIGURACION
    Sub SaveConf(ByRef ini As IniFile)

        ' This local shadows the field, so all sixteen entries are written whatever page is shown;
        ' the controls are not read here, so the entries hold what the last SaveData stored.
        Dim Index As Int16
        For Index = 0 To 15

            'ESCRIBIR SI ESTA ACTIVADO EL TEMPORIZADOR
            ini.SetKeyValue(BoolToString(WTimerConf(Index).HabilTimer), "WTIMER " & Index, "HABIL")
            ' Writes the time as two-digit hours, minutes and seconds, for example "07:05:00"; the
            ' escaped colons keep the culture's time separator out, and RestoreConf's "H:m:s"
            ' reads this form back.
            ini.SetKeyValue(WTimerConf(Index).StartTime.ToString("HH\:mm\:ss"), "WTIMER " & Index, "INICIO")
            ' The weekday mask is stored as its number, for example 69.
            ini.SetKeyValue(WTimerConf(Index).Week, "WTIMER " & Index, "SEMANA")

            Dim indice As Int16
            For indice = 0 To 7
                ' Key names are "ACT( 0)" to "ACT( 7)", including the space after the parenthesis;
                ' RestoreConf reads the same names, so both must change together.
                ini.SetKeyValue(WTimerConf(Index).Act(indice), "WTIMER " & Index, "ACT( " & indice & ")")
            Next

        Next

    End Sub

    'RESTAURAR CONFIGURACION
    Sub RestoreConf()

        ' On Error Resume Next makes each failing read skip only its own assignment; for example,
        ' an INICIO that ParseExact rejects leaves StartTime as Clear left it.
        On Error Resume Next

        ' Resetting first means keys missing from the file leave the values ClearConf gives rather
        ' than the previous configuration's.
        Me.Clear()

        Dim Index As Int16
        For Index = 0 To 15

            'MIRAR SI ESTA HABILITADO EL TEMPORIZADOR
            WTimerConf(Index).HabilTimer = StringToBool(CurrentInifile.GetKeyValue("WTIMER " & Index, "HABIL"))
            ' "H:m:s" accepts both "7:5:0" and "07:05:00"; the result carries today's date, and
            ' Nothing as provider means the current culture.
            WTimerConf(Index).StartTime = DateTime.ParseExact(CurrentInifile.GetKeyValue("WTIMER " & Index, "INICIO").Trim, "H:m:s", Nothing)
            ' Val takes the leading number and gives 0 for text that is not numeric; a value above
            ' 255 does not fit a Byte, and that error is skipped, keeping the earlier Week.
            WTimerConf(Index).Week = Val(CurrentInifile.GetKeyValue("WTIMER " & Index, "SEMANA"))

            Dim indice As Int16
            For indice = 0 To 7
                ' Action values are read back through Val, so a missing key gives 0.
                WTimerConf(Index).Act(indice) = Val(CurrentInifile.GetKeyValue("WTIMER " & Index, "ACT( " & indice & ")"))
            Next

        Next

        ' Loading and then saving at once round-trips the current page through the controls, so
        ' its four entries hold only what the controls can show: a Week of 200 (128+64+8) comes
        ' back as 72 because bit 7 has no box. Entries on other pages are not touched by this
        ' pair.
        Me.LoadData()
        Me.SaveData()
        ' Refreshes the subtitles right away rather than waiting for the next Timer1 tick.
        Me.UpdateNavigationIndexName()

    End Sub

    'ACTUALIZAMOS EL SUBTITULO PARA SABER SI ESTA EL TEMPORIZADOR CONFIGURADO O NO
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        'PARAR EL TEMPORIZADOR
        Timer1.Enabled = False

        'ACTUALIZAR EL SUBTITULO
        Me.UpdateNavigationIndexName()

        'ACTIVAR EL TEMPORIZADOR
        Timer1.Enabled = True

    End Sub

    'EVENTOS PARA ACTIVAR/DESACTIVAR EL TEMPORIZADOR
    Private Sub WTimer_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Subtitle polling runs only while this form is the active one.
        Timer1.Enabled = True
    End Sub
    Private Sub WTimer_Deactivate(sender As Object, e As EventArgs) Handles Me.Deactivate
        ' Polling stops when the form loses focus, and one last refresh brings the subtitles up to
        ' date with the array.
        Timer1.Enabled = False
        Me.UpdateNavigationIndexName()
    End Sub

    Private Sub TimerHabil_MouseClick(sender As Object, e As MouseEventArgs) Handles _TimerHabil_0.MouseClick, _TimerHabil_1.MouseClick, _TimerHabil_2.MouseClick, _TimerHabil_3.MouseClick

    End Sub
    ''' <summary>
    ''' Puts every one of the weekly timers back to its defaults (see ClearConf) and shows them.
    ''' </summary>
    Public Sub Clear()
        ' Every entry of WTimerConf is passed to ClearConf, not just the four on the current page.
        For Each c In WTimerConf
            ClearConf(c)
        Next
        ' LoadData shows only the four entries starting at Index, and it also re-syncs each
        ' column's enabled controls.
        LoadData()
    End Sub

End Class
End Namespace
