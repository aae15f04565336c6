' Shows four timers at a time as four panels and lets the user edit their actions, enable them and
' set their schedule controls. Controls ending in _0 to _3 belong to the timer at MTimerConf(Index
' + suffix), so one page covers four consecutive timers out of the sixteen that
' UpdateNavigationIndexName walks. The click handlers get the panel number from the last character
' of the sender's name, so one handler serves all four panels. When the page changes, ChangeIndex
' must be called so the captions show the new numbers. Action editing goes through the shared
' Actions array: it is filled from the timer, fActEdit is shown, and the array is then copied
' back.
Namespace UniversalConfigTool
Partial Public Class MTimer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Time pickers for panels 3 and 2; TimerHabil_MouseClick enables or disables them along with
    ''' the rest of their panel.
    ''' </summary>
    Public WithEvents _HoraInicio_3 As UniversalConfigTool.CustomDateTimePicker
    Public WithEvents _HoraInicio_2 As UniversalConfigTool.CustomDateTimePicker

    ''' <summary>
    ''' One handler serves all four Edit buttons; the sender tells which timer on the current page
    ''' is edited.
    ''' </summary>
    Private Sub BotonEditar_Click(sender As Object, e As EventArgs) Handles _BotonEditar_0.Click, _BotonEditar_1.Click, _BotonEditar_2.Click, _BotonEditar_3.Click
        Dim Boton As Button = CType(sender, Button)
        ' Only the last character is read, so the suffix must be one digit. For example
        ' "_BotonEditar_2" gives 2, which selects timer Index + 2.
        Dim IndiceBoton As Short = CShort(Val(Mid(Boton.Name, Boton.Name.Length, 1)))  'Devuelve el ultimo caracter del nombre del objeto

        Dim i As Short

        ' Each timer has eight actions (0 to 7), copied into the shared Actions buffer before the
        ' dialog opens.
        For i = 0 To 7
            Actions(i) = MTimerConf(Index + IndiceBoton).Act(i)
        Next i

        ' ShowDialog blocks until fActEdit closes, so the copy-back below only runs after editing
        ' ends.
        fActEdit.Owner = Principal
        fActEdit.ShowDialog()

        ' The buffer is copied back whatever way the dialog was closed; no DialogResult is
        ' checked.
        For i = 0 To 7
            MTimerConf(Index + IndiceBoton).Act(i) = Actions(i)   'Tras editar el MTimerConf se actualiza
        Next i

    End Sub


    ''' <summary>
    ''' The captions depend on Index, so they are built on load rather than fixed in the designer.
    ''' </summary>
    Private Sub MTimer_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        LoadText()

    End Sub

    ''' <summary>
    ''' Sets every translated caption on the four panels; only the frame titles differ per panel,
    ''' because they carry the timer number.
    ''' </summary>
    Public Sub LoadText()
        ' In VB, + binds tighter than &, so the number is worked out first. With Index = 4 the
        ' four titles end in 4, 5, 6 and 7.
        _FrameTimer_0.Text = fLang.Translate("Temporizador ", -1) & Index + 0
        _FrameTimer_1.Text = fLang.Translate("Temporizador ", -1) & Index + 1
        _FrameTimer_2.Text = fLang.Translate("Temporizador ", -1) & Index + 2
        _FrameTimer_3.Text = fLang.Translate("Temporizador ", -1) & Index + 3

        _FrameAcciones_0.Text = fLang.Translate("Acciones a ejecutar", -1)
        _FrameAcciones_1.Text = fLang.Translate("Acciones a ejecutar", -1)
        _FrameAcciones_2.Text = fLang.Translate("Acciones a ejecutar", -1)
        _FrameAcciones_3.Text = fLang.Translate("Acciones a ejecutar", -1)

        _FrameHorario_0.Text = fLang.Translate("Días / Hora de ejecución", -1)
        _FrameHorario_1.Text = fLang.Translate("Días / Hora de ejecución", -1)
        _FrameHorario_2.Text = fLang.Translate("Días / Hora de ejecución", -1)
        _FrameHorario_3.Text = fLang.Translate("Días / Hora de ejecución", -1)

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

        _Check32_0.Text = fLang.Translate("Último del mes", -1)
        _Check32_1.Text = fLang.Translate("Último del mes", -1)
        _Check32_2.Text = fLang.Translate("Último del mes", -1)
        _Check32_3.Text = fLang.Translate("Último del mes", -1)

    End Sub

    'Al realizar el cambio de pantalla se debe de refrescar el texto con el nuevo indice
    Public Sub ChangeIndex(ByRef NewIndex As Short)
        ' Index must be set before LoadText, because LoadText reads it to number the frames.
        Index = NewIndex
        LoadText()
    End Sub


    'Actualiza el estado del icono de engranaje que indica si el timer de la subnavegacion esta habilitado
    Public Sub UpdateNavigationIndexName()
        ' Refreshes the gear icon for all four groups at once, not just the visible page.
        Dim i As Short

        ' i takes the values 0, 4, 8 and 12, the first timer of each group of four.
        For i = 0 To 15 Step 4
            ActualizarSubtituloBotonSubnavegacion(i)
        Next i
    End Sub

    'Actualiza el icono de engranje de las subnavegaciones que indica si hay algun timer habilitado
    Private Sub ActualizarSubtituloBotonSubnavegacion(ByRef Index As Short)
        ' The Index parameter here hides the form's Index field, so inside this method it means
        ' the first timer of the group passed in, not the current page.
        Dim i As Integer
        Dim HabilTimer As Boolean = False
        Dim PantallaVisible As String


        ' The flag becomes True if any of the four timers in the group is enabled; it is never
        ' reset to False inside the loop.
        For i = 0 To 3 Step 1
                If MTimerConf(Index + i).HabilTimer = True Then
                    HabilTimer = True
                End If
           Next i

        PantallaVisible = ""
        ' Turns the group start into the screen name, e.g. Index 8 gives "MTimer8_11", and the
        ' target is then "MTimer8_11subtitulo". A value outside 0 to 15 leaves the name empty,
        ' which gives just "subtitulo".
        Select Case Index
            Case 0 To 3
                PantallaVisible = "MTimer0_3"
            Case 4 To 7
                PantallaVisible = "MTimer4_7"
            Case 8 To 11
                PantallaVisible = "MTimer8_11"
            Case 12 To 15
                PantallaVisible = "MTimer12_15"
        End Select


        ' Shows the gear image when any timer in the group is enabled; otherwise Nothing is passed
        ' to clear the icon.
        If HabilTimer = True Then
            With Principal
                .cambiar_imagen_fondo_subtitulo_subnavegacion(PantallaVisible + "subtitulo", Principal.ImagenEngranaje.Image)
            End With
        Else
            Principal.cambiar_imagen_fondo_subtitulo_subnavegacion(PantallaVisible + "subtitulo", Nothing)

        End If

    End Sub

    'Al pulsar el boton de activar timer
    Private Sub TimerHabil_MouseClick(sender As Object, e As EventArgs) Handles _TimerHabil_0.MouseClick, _TimerHabil_1.MouseClick, _TimerHabil_2.MouseClick, _TimerHabil_3.MouseClick
        ' Runs on MouseClick, after the checkbox has toggled, so Checked already holds the new
        ' state.
        Dim Casilla As CheckBox = CType(sender, CheckBox)
        ' Same one-digit-suffix rule as in BotonEditar_Click: "_TimerHabil_3" gives panel 3.
        Dim IndiceTimer As Short = CShort(Val(Mid(Casilla.Name, Casilla.Name.Length, 1))) 'Devuelve el ultimo caracter del nombre del objeto
        Dim Value As Boolean

        ' For the chosen panel, the time picker, the 32 schedule checkboxes and the Edit button
        ' all follow the enable box. This handler only changes whether controls are enabled; it
        ' neither writes MTimerConf nor refreshes the navigation icon.
        Select Case IndiceTimer
            Case 0
                Value = _TimerHabil_0.Checked
                _HoraInicio_0.Enabled = Value
                _Check1_0.Enabled = Value
                _Check2_0.Enabled = Value
                _Check3_0.Enabled = Value
                _Check4_0.Enabled = Value
                _Check5_0.Enabled = Value
                _Check6_0.Enabled = Value
                _Check7_0.Enabled = Value
                _Check8_0.Enabled = Value
                _Check9_0.Enabled = Value
                _Check10_0.Enabled = Value
                _Check11_0.Enabled = Value
                _Check12_0.Enabled = Value
                _Check13_0.Enabled = Value
                _Check14_0.Enabled = Value
                _Check15_0.Enabled = Value
                _Check16_0.Enabled = Value
                _Check17_0.Enabled = Value
                _Check18_0.Enabled = Value
                _Check19_0.Enabled = Value
                _Check20_0.Enabled = Value
                _Check21_0.Enabled = Value
                _Check22_0.Enabled = Value
                _Check23_0.Enabled = Value
                _Check24_0.Enabled = Value
                _Check25_0.Enabled = Value
                _Check26_0.Enabled = Value
                _Check27_0.Enabled = Value
                _Check28_0.Enabled = Value
                _Check29_0.Enabled = Value
                _Check30_0.Enabled = Value
                _Check31_0.Enabled = Value
                ' _Check32 is the box that LoadText labels "last of the month"; it is enabled and
                ' disabled together with the other 31.
                _Check32_0.Enabled = Value
                _BotonEditar_0.Enabled = Value
            Case 1
                Value = _TimerHabil_1.Checked
                _HoraInicio_1.Enabled = Value
                _Check1_1.Enabled = Value
                _Check2_1.Enabled = Value
                _Check3_1.Enabled = Value
                _Check4_1.Enabled = Value
                _Check5_1.Enabled = Value
                _Check6_1.Enabled = Value
                _Check7_1.Enabled = Value
                _Check8_1.Enabled = Value
                _Check9_1.Enabled = Value
                _Check10_1.Enabled = Value
                _Check11_1.Enabled = Value
                _Check12_1.Enabled = Value
                _Check13_1.Enabled = Value
                _Check14_1.Enabled = Value
                _Check15_1.Enabled = Value
                _Check16_1.Enabled = Value
                _Check17_1.Enabled = Value
                _Check18_1.Enabled = Value
                _Check19_1.Enabled = Value
                _Check20_1.Enabled = Value
                _Check21_1.Enabled = Value
                _Check22_1.Enabled = Value
                _Check23_1.Enabled = Value
                _Check24_1.Enabled = Value
                _Check25_1.Enabled = Value
                _Check26_1.Enabled = Value
                _Check27_1.Enabled = Value
                _Check28_1.Enabled = Value
                _Check29_1.Enabled = Value
                _Check30_1.Enabled = Value
                _Check31_1.Enabled = Value
                _Check32_1.Enabled = Value
                ' Panels 1 to 3 repeat the panel 0 block, with only the suffix changed.
                _BotonEditar_1.Enabled = Value
            Case 2
                Value = _TimerHabil_2.Checked
                _HoraInicio_2.Enabled = Value
                _Check1_2.Enabled = Value
                _Check2_2.Enabled = Value
                _Check3_2.Enabled = Value
                _Check4_2.Enabled = Value
                _Check5_2.Enabled = Value
                _Check6_2.Enabled = Value
                _Check7_2.Enabled = Value
                _Check8_2.Enabled = Value
                _Check9_2.Enabled = Value
                _Check10_2.Enabled = Value
                _Check11_2.Enabled = Value
                _Check12_2.Enabled = Value
                _Check13_2.Enabled = Value
                _Check14_2.Enabled = Value
                _Check15_2.Enabled = Value
                _Check16_2.Enabled = Value
                _Check17_2.Enabled = Value
                _Check18_2.Enabled = Value
                _Check19_2.Enabled = Value
                _Check20_2.Enabled = Value
                _Check21_2.Enabled = Value
                _Check22_2.Enabled = Value
                _Check23_2.Enabled = Value
                _Check24_2.Enabled = Value
                _Check25_2.Enabled = Value
                _Check26_2.Enabled = Value
                _Check27_2.Enabled = Value
                _Check28_2.Enabled = Value
                _Check29_2.Enabled = Value
                _Check30_2.Enabled = Value
                _Check31_2.Enabled = Value
                _Check32_2.Enabled = Value
                _BotonEditar_2.Enabled = Value
            Case 3
                Value = _TimerHabil_3.Checked
                _HoraInicio_3.Enabled = Value
                _Check1_3.Enabled = Value
                _Check2_3.Enabled = Value
                _Check3_3.Enabled = Value
                _Check4_3.Enabled = Value
                _Check5_3.Enabled = Value
                _Check6_3.Enabled = Value
                _Check7_3.Enabled = Value
                _Check8_3.Enabled = Value
                _Check9_3.Enabled = Value
                _Check10_3.Enabled = Value
                _Check11_3.Enabled = Value
                _Check12_3.Enabled = Value
                _Check13_3.Enabled = Value
                _Check14_3.Enabled = Value
                _Check15_3.Enabled = Value
                _Check16_3.Enabled = Value
                _Check17_3.Enabled = Value
                _Check18_3.Enabled = Value
                _Check19_3.Enabled = Value
                _Check20_3.Enabled = Value
                _Check21_3.Enabled = Value
                _Check22_3.Enabled = Value
                _Check23_3.Enabled = Value
                _Check24_3.Enabled = Value
                _Check25_3.Enabled = Value
                _Check26_3.Enabled = Value
                _Check27_3.Enabled = Value
                _Check28_3.Enabled = Value
                _Check29_3.Enabled = Value
                _Check30_3.Enabled = Value
                _Check31_3.Enabled = Value
                _Check32_3.Enabled = Value
                _BotonEditar_3.Enabled = Value
        End Select
    End Sub


End Class
End Namespace
