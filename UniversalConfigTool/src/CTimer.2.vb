' Edits one page of four timers held in the shared CTimerConf array, with the field Index as the
' first slot of the page, so column n (0 to 3) edits entry Index + n. Controls for a column share
' a base name plus a trailing digit, and the handlers read that digit from the sender's name to
' pick which column to act on. Load fills the four flag combos and then the translated captions,
' and ChangeIndex moves the page and relabels it. The edit buttons round-trip a timer's eight
' actions through the shared Actions array while fActEdit is shown modally.
' UpdateNavigationIndexName marks each group of four timers on the main form when any of them is
' enabled.
Namespace UniversalConfigTool
Partial Public Class CTimer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles all four edit buttons at once and works out from the clicked button which timer it
    ''' belongs to.
    ''' </summary>
    Private Sub BotonEditar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _BotonEditar_0.Click, _BotonEditar_1.Click, _BotonEditar_3.Click, _BotonEditar_2.Click
        Dim BotonAEditar As Button
        Dim i As Short
        Dim Numero As Short
        BotonAEditar = sender
        ' Takes the last character of the control name as the column, e.g. "_BotonEditar_2" has
        ' length 14, Mid(name, 14, 1) is "2" and Numero is 2, so the slot edited is Index + 2.
        ' This only works while the suffixes stay single digits; a non-digit ending makes Val
        ' return 0.
        Numero = Val(Mid(BotonAEditar.Name, BotonAEditar.Name.Length, 1))
        ' Each timer has exactly eight action slots, 0 to 7, copied into the shared Actions array
        ' so the action editor works on them.
        For i = 0 To 7
            Actions(i) = CTimerConf(Index + Numero).Act(i)
        Next i
        ' Sets the main form as owner so the editor opens over it.
        fActEdit.Owner = Principal
        ' ShowDialog blocks until the editor closes, so the copy back below only sees the final
        ' contents of Actions.
        fActEdit.ShowDialog()
        ' Writes Actions back into the timer however the dialog was closed, so anything left in
        ' Actions at that point replaces the timer's previous actions.
        For i = 0 To 7
            CTimerConf(Index + Numero).Act(i) = Actions(i)
        Next i

    End Sub

    ''' <summary>
    ''' The flag combos are filled before the captions are set; each of the four columns gets its
    ''' own call.
    ''' </summary>
    Private Sub CTimer_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        PopulateFlagCombo(_FlagCombo_0)
        PopulateFlagCombo(_FlagCombo_1)
        PopulateFlagCombo(_FlagCombo_2)
        PopulateFlagCombo(_FlagCombo_3)
        LoadText()
    End Sub

    ''' <summary>
    ''' Sets every caption through fLang.Translate with -1 as the second argument. Only the frame
    ''' titles depend on the page: they append the absolute timer number, e.g. with Index = 4 the
    ''' frames read "Temporizador 4" to "Temporizador 7" after translation. The other captions are
    ''' the same in all four columns.
    ''' </summary>
    Public Sub LoadText()
        _FrameTimer_0.Text = fLang.Translate("Temporizador ", -1) & CStr(Index + 0)
        _FrameTimer_1.Text = fLang.Translate("Temporizador ", -1) & CStr(Index + 1)
        _FrameTimer_2.Text = fLang.Translate("Temporizador ", -1) & CStr(Index + 2)
        _FrameTimer_3.Text = fLang.Translate("Temporizador ", -1) & CStr(Index + 3)

        _FrameAcciones_0.Text = fLang.Translate("Acciones a ejecutar", -1)
        _FrameAcciones_1.Text = fLang.Translate("Acciones a ejecutar", -1)
        _FrameAcciones_2.Text = fLang.Translate("Acciones a ejecutar", -1)
        _FrameAcciones_3.Text = fLang.Translate("Acciones a ejecutar", -1)

        _FrameHorario_0.Text = fLang.Translate("Rango horario de habilitación", -1)
        _FrameHorario_1.Text = fLang.Translate("Rango horario de habilitación", -1)
        _FrameHorario_2.Text = fLang.Translate("Rango horario de habilitación", -1)
        _FrameHorario_3.Text = fLang.Translate("Rango horario de habilitación", -1)

        _FramePeriodo_0.Text = fLang.Translate("Periodo", -1)
        _FramePeriodo_1.Text = fLang.Translate("Periodo", -1)
        _FramePeriodo_2.Text = fLang.Translate("Periodo", -1)
        _FramePeriodo_3.Text = fLang.Translate("Periodo", -1)

        _HorarioHabil_0.Text = fLang.Translate("Siempre", -1)
        _HorarioHabil_1.Text = fLang.Translate("Siempre", -1)
        _HorarioHabil_2.Text = fLang.Translate("Siempre", -1)
        _HorarioHabil_3.Text = fLang.Translate("Siempre", -1)

        _Label5_0.Text = fLang.Translate("Inicio:", -1)
        _Label5_1.Text = fLang.Translate("Inicio:", -1)
        _Label5_2.Text = fLang.Translate("Inicio:", -1)
        _Label5_3.Text = fLang.Translate("Inicio:", -1)

        _Label6_0.Text = fLang.Translate("Final:", -1)
        _Label6_1.Text = fLang.Translate("Final:", -1)
        _Label6_2.Text = fLang.Translate("Final:", -1)
        _Label6_3.Text = fLang.Translate("Final:", -1)

        _LabelFlag_0.Text = fLang.Translate("Habilitar si", -1)
        _LabelFlag_1.Text = fLang.Translate("Habilitar si", -1)
        _LabelFlag_2.Text = fLang.Translate("Habilitar si", -1)
        _LabelFlag_3.Text = fLang.Translate("Habilitar si", -1)

        _LabelSeg_0.Text = fLang.Translate("Seg.", -1)
        _LabelSeg_1.Text = fLang.Translate("Seg.", -1)
        _LabelSeg_2.Text = fLang.Translate("Seg.", -1)
        _LabelSeg_3.Text = fLang.Translate("Seg.", -1)

        _TimerHabil_0.Text = fLang.Translate("Habilitar temporiz.", -1)
        _TimerHabil_1.Text = fLang.Translate("Habilitar temporiz.", -1)
        _TimerHabil_2.Text = fLang.Translate("Habilitar temporiz.", -1)
        _TimerHabil_3.Text = fLang.Translate("Habilitar temporiz.", -1)

        _BotonEditar_0.Text = fLang.Translate("Editar", -1)
        _BotonEditar_1.Text = fLang.Translate("Editar", -1)
        _BotonEditar_2.Text = fLang.Translate("Editar", -1)
        _BotonEditar_3.Text = fLang.Translate("Editar", -1)

        ' Day captions are filled starting from Dom, but GetWeek gives Lun the lowest bit, so this
        ' order is unrelated to the bit order.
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

    ''' <summary>
    ''' Moves the page to a new first slot and refreshes the captions so the frame numbers match.
    ''' NewIndex is only read. The checkbox, time and period controls are not reloaded from
    ''' CTimerConf here.
    ''' </summary>
    Public Sub ChangeIndex(ByRef NewIndex As Short)
        Index = NewIndex
        LoadText()
    End Sub

    ''' <summary>
    ''' Steps i through 0, 4, 8 and 12, one call for each group of four timers, covering CTimerConf
    ''' entries 0 to 15.
    ''' </summary>
    Public Sub UpdateNavigationIndexName()
        Dim i As Short
        For i = 0 To 15 Step 4
            ActualizarSubtituloBotonSubnavegacion(i)
        Next i
    End Sub

    ''' <summary>
    ''' This Index parameter hides the form field Index. It is the first slot of a group, one of 0,
    ''' 4, 8 or 12, not the current page.
    ''' </summary>
    Private Sub ActualizarSubtituloBotonSubnavegacion(ByRef Index As Short)
        Dim ImagenCTimer As Boolean = False
        Dim i As Integer
        ' The group's image is shown if at least one of its four timers has HabilTimer set.
        For i = 0 To 3
            If CTimerConf(Index + i).HabilTimer = True Then
                ImagenCTimer = True
            End If
        Next
        Dim nombre_transicion As String = ""
        ' Maps the group's first slot to the name used on the main form, e.g. 4 gives "CTimer4_7".
        ' A value outside 0 to 15 leaves the name empty, so the key passed on is just "subtitulo".
        Select Case Index
            Case 0, 1, 2, 3
                nombre_transicion = "CTimer0_3"
            Case 4, 5, 6, 7
                nombre_transicion = "CTimer4_7"
            Case 8, 9, 10, 11
                nombre_transicion = "CTimer8_11"
            Case 12, 13, 14, 15
                nombre_transicion = "CTimer12_15"
        End Select
        If ImagenCTimer Then
            ' With any timer enabled the gear image from the main form is shown for the key, e.g.
            ' "CTimer4_7subtitulo". Otherwise Nothing is passed for that key.
            Principal.cambiar_imagen_fondo_subtitulo_subnavegacion(nombre_transicion & "subtitulo", Principal.ImagenEngranaje.Image)
        Else
            Principal.cambiar_imagen_fondo_subtitulo_subnavegacion(nombre_transicion & "subtitulo", Nothing)
        End If
    End Sub
    ''' <summary>
    ''' Turns all of a column's controls on or off together to match its enable checkbox. It only
    ''' runs on a mouse click, so setting Checked from code does not update the dependent controls.
    ''' </summary>
    Private Sub TimerHabil_MouseClick(ByVal sender As Object, ByVal e As EventArgs) Handles _TimerHabil_0.MouseClick, _TimerHabil_1.MouseClick, _TimerHabil_3.MouseClick, _TimerHabil_2.MouseClick
        Dim chkTimer As CheckBox
        Dim Numero As Short
        Dim Valor As Boolean
        chkTimer = sender
        Numero = Val(Mid(chkTimer.Name, chkTimer.Name.Length, 1))
        Select Case Numero
            Case 0
                Valor = _TimerHabil_0.Checked
                _HorarioHabil_0.Enabled = Valor
                _HoraInicio_0.Enabled = Valor
                _HoraFinal_0.Enabled = Valor
                _CheckLun_0.Enabled = Valor
                _CheckMar_0.Enabled = Valor
                _CheckMie_0.Enabled = Valor
                _CheckJue_0.Enabled = Valor
                _CheckVie_0.Enabled = Valor
                _CheckSab_0.Enabled = Valor
                _CheckDom_0.Enabled = Valor
                _Period_0.Enabled = Valor
                _BotonEditar_0.Enabled = Valor
                _LabelFlag_0.Enabled = Valor
                _FlagCombo_0.Enabled = Valor
                ' After enabling everything, the schedule handler is called again so the hour and
                ' day controls follow the "Siempre" box and are not simply left enabled. When
                ' disabling, it is skipped, so those controls stay disabled as well.
                If Valor = True Then _HorarioHabil_MouseClick(_HorarioHabil_0, New System.EventArgs())
            Case 1
                Valor = _TimerHabil_1.Checked
                _HorarioHabil_1.Enabled = Valor
                _HoraInicio_1.Enabled = Valor
                _HoraFinal_1.Enabled = Valor
                _CheckLun_1.Enabled = Valor
                _CheckMar_1.Enabled = Valor
                _CheckMie_1.Enabled = Valor
                _CheckJue_1.Enabled = Valor
                _CheckVie_1.Enabled = Valor
                _CheckSab_1.Enabled = Valor
                _CheckDom_1.Enabled = Valor
                _Period_1.Enabled = Valor
                _BotonEditar_1.Enabled = Valor
                _LabelFlag_1.Enabled = Valor
                _FlagCombo_1.Enabled = Valor
                If Valor = True Then _HorarioHabil_MouseClick(_HorarioHabil_1, New System.EventArgs())
            Case 2
                Valor = _TimerHabil_2.Checked
                _HorarioHabil_2.Enabled = Valor
                _HoraInicio_2.Enabled = Valor
                _HoraFinal_2.Enabled = Valor
                _CheckLun_2.Enabled = Valor
                _CheckMar_2.Enabled = Valor
                _CheckMie_2.Enabled = Valor
                _CheckJue_2.Enabled = Valor
                _CheckVie_2.Enabled = Valor
                _CheckSab_2.Enabled = Valor
                _CheckDom_2.Enabled = Valor
                _Period_2.Enabled = Valor
                _BotonEditar_2.Enabled = Valor
                _LabelFlag_2.Enabled = Valor
                _FlagCombo_2.Enabled = Valor
                If Valor = True Then _HorarioHabil_MouseClick(_HorarioHabil_2, New System.EventArgs())
            Case 3
                Valor = _TimerHabil_3.Checked
                _HorarioHabil_3.Enabled = Valor
                _HoraInicio_3.Enabled = Valor
                _HoraFinal_3.Enabled = Valor
                _CheckLun_3.Enabled = Valor
                _CheckMar_3.Enabled = Valor
                _CheckMie_3.Enabled = Valor
                _CheckJue_3.Enabled = Valor
                _CheckVie_3.Enabled = Valor
                _CheckSab_3.Enabled = Valor
                _CheckDom_3.Enabled = Valor
                _Period_3.Enabled = Valor
                _BotonEditar_3.Enabled = Valor
                _LabelFlag_3.Enabled = Valor
                _FlagCombo_3.Enabled = Valor
                If Valor = True Then _HorarioHabil_MouseClick(_HorarioHabil_3, New System.EventArgs())
        End Select
    End Sub
    ''' <summary>
    ''' The logic is inverted: a checked "Siempre" box disables the start and end times and the day
    ''' boxes, and clearing it enables them again. The time-range box is disabled whenever its timer
    ''' is disabled, so this handler can only be reached by a click while the timer is enabled.
    ''' </summary>
    Private Sub _HorarioHabil_MouseClick(ByVal sender As Object, ByVal e As EventArgs) Handles _HorarioHabil_0.MouseClick, _HorarioHabil_1.MouseClick, _HorarioHabil_3.MouseClick, _HorarioHabil_2.MouseClick
        Dim chkSleep As CheckBox
        Dim Numero As Short
        Dim Valor As Boolean
        chkSleep = sender
        Numero = Val(Mid(chkSleep.Name, chkSleep.Name.Length, 1))
        Select Case Numero
            Case 0
                ' Valor is the opposite of the box, e.g. checked gives Valor = False and all nine
                ' range controls are greyed out.
                Valor = Not _HorarioHabil_0.Checked
                _HoraInicio_0.Enabled = Valor
                _HoraFinal_0.Enabled = Valor
                _CheckLun_0.Enabled = Valor
                _CheckMar_0.Enabled = Valor
                _CheckMie_0.Enabled = Valor
                _CheckJue_0.Enabled = Valor
                _CheckVie_0.Enabled = Valor
                _CheckSab_0.Enabled = Valor
                _CheckDom_0.Enabled = Valor
            Case 1
                Valor = Not _HorarioHabil_1.Checked
                _HoraInicio_1.Enabled = Valor
                _HoraFinal_1.Enabled = Valor
                _CheckLun_1.Enabled = Valor
                _CheckMar_1.Enabled = Valor
                _CheckMie_1.Enabled = Valor
                _CheckJue_1.Enabled = Valor
                _CheckVie_1.Enabled = Valor
                _CheckSab_1.Enabled = Valor
                _CheckDom_1.Enabled = Valor
            Case 2
                Valor = Not _HorarioHabil_2.Checked
                _HoraInicio_2.Enabled = Valor
                _HoraFinal_2.Enabled = Valor
                _CheckLun_2.Enabled = Valor
                _CheckMar_2.Enabled = Valor
                _CheckMie_2.Enabled = Valor
                _CheckJue_2.Enabled = Valor
                _CheckVie_2.Enabled = Valor
                _CheckSab_2.Enabled = Valor
                _CheckDom_2.Enabled = Valor
            Case 3
                Valor = Not _HorarioHabil_3.Checked
                _HoraInicio_3.Enabled = Valor
                _HoraFinal_3.Enabled = Valor
                _CheckLun_3.Enabled = Valor
                _CheckMar_3.Enabled = Valor
                _CheckMie_3.Enabled = Valor
                _CheckJue_3.Enabled = Valor
                _CheckVie_3.Enabled = Valor
                _CheckSab_3.Enabled = Valor
                _CheckDom_3.Enabled = Valor
        End Select
    End Sub

    ''' <summary>
    ''' Here Index is the column, 0 to 3, not the page's first slot. Each checked day sets one bit,
    ''' Lun = &amp;H1 up to Dom = &amp;H40. For example Lun, Mié and Dom give 1 + 4 + 64 = &amp;H45
    ''' (69).
    ''' </summary>
    Private Function GetWeek(ByRef Index As Short) As Byte 'Obtengo la máscara de días a ejecutar. El bit menos significativo es lunes.
        ' Starts from 0, so no days checked, or a column outside 0 to 3, returns 0.
        Dim RetVal As Byte = 0
        Select Case Index
            Case 0
                ' Only CheckState.Checked counts; an Indeterminate box leaves its bit clear.
                If _CheckLun_0.CheckState = CheckState.Checked Then RetVal = RetVal Or &H1
                If _CheckMar_0.CheckState = CheckState.Checked Then RetVal = RetVal Or &H2
                If _CheckMie_0.CheckState = CheckState.Checked Then RetVal = RetVal Or &H4
                If _CheckJue_0.CheckState = CheckState.Checked Then RetVal = RetVal Or &H8
                If _CheckVie_0.CheckState = CheckState.Checked Then RetVal = RetVal Or &H10
                If _CheckSab_0.CheckState = CheckState.Checked Then RetVal = RetVal Or &H20
                If _CheckDom_0.CheckState = CheckState.Checked Then RetVal = RetVal Or &H40
            Case 1
                If _CheckLun_1.CheckState = CheckState.Checked Then RetVal = RetVal Or &H1
                If _CheckMar_1.CheckState = CheckState.Checked Then RetVal = RetVal Or &H2
                If _CheckMie_1.CheckState = CheckState.Checked Then RetVal = RetVal Or &H4
                If _CheckJue_1.CheckState = CheckState.Checked Then RetVal = RetVal Or &H8
                If _CheckVie_1.CheckState = CheckState.Checked Then RetVal = RetVal Or &H10
                If _CheckSab_1.CheckState = CheckState.Checked Then RetVal = RetVal Or &H20
                If _CheckDom_1.CheckState = CheckState.Checked Then RetVal = RetVal Or &H40
            Case 2
                If _CheckLun_2.CheckState = CheckState.Checked Then RetVal = RetVal Or &H1
                If _CheckMar_2.CheckState = CheckState.Checked Then RetVal = RetVal Or &H2
                If _CheckMie_2.CheckState = CheckState.Checked Then RetVal = RetVal Or &H4
                If _CheckJue_2.CheckState = CheckState.Checked Then RetVal = RetVal Or &H8
                If _CheckVie_2.CheckState = CheckState.Checked Then RetVal = RetVal Or &H10
                If _CheckSab_2.CheckState = CheckState.Checked Then RetVal = RetVal Or &H20
                If _CheckDom_2.CheckState = CheckState.Checked Then RetVal = RetVal Or &H40
            Case 3
                If _CheckLun_3.CheckState = CheckState.Checked Then RetVal = RetVal Or &H1
                If _CheckMar_3.CheckState = CheckState.Checked Then RetVal = RetVal Or &H2
                If _CheckMie_3.CheckState = CheckState.Checked Then RetVal = RetVal Or &H4
                If _CheckJue_3.CheckState = CheckState.Checked Then RetVal = RetVal Or &H8
                If _CheckVie_3.CheckState = CheckState.Checked Then RetVal = RetVal Or &H10
                If _CheckSab_3.CheckState = CheckState.Checked Then RetVal = RetVal Or &H20
                If _CheckDom_3.CheckState = CheckState.Checked Then RetVal = RetVal Or &H40
        End Select

        ' Bit 7 is never set, so the result is at most &H7F (127).
        Return RetVal
    End Function


End Class
End Namespace
