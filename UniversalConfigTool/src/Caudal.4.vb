' Keeps the flow-channel form's controls in step with the current device, the channel Index and
' the selected alarm configuration, and writes edits back. FormLogicMan is the central refresh
' pass. It uses static "previous" values to spot device, channel and configuration changes and
' reloads data when one occurs. It then enables or disables the alarm, schedule, interface and
' bidirectional controls, checks the numeric boxes, and saves. Last, it refreshes the action and
' alarm icons, the navigation subtitles and the name-editing mode. The remaining handlers put
' translated help text into the Help label when the mouse hovers over a control.
Namespace UniversalConfigTool
Partial Public Class Caudal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The Static locals keep their values between calls, and all of them start at -1, so the first
    ''' pass always treats the device, channel and configuration as changed and loads data. The
    ''' order matters: the reload happens before the radio buttons are read, and SaveData runs only
    ''' after every enable state has been settled.
    ''' </summary>
    Private Sub FormLogicMan()
        Static PrevID As Integer = (-1)
        Static Prevsub As Integer = (-1)
        Static PrevIndex As Integer = (-1)
        Static PrevConfig As Integer = (-1)
        Static PrevInt As Integer = (-1)
        Dim TempB As Boolean

        ' A new device ID or subModel resets PrevIndex to -1, which forces the channel block below
        ' to reload even when Index itself is unchanged. The bidirectional groups need a
        ' battery-powered device. For example, SuppFlow = 3 shows GroupBidir0 but hides
        ' GroupBidir2, which needs SuppFlow >= 4.
        If PrevID <> CurrentDevice.ID Or Prevsub <> CurrentDevice.subModel Then
            PrevID = CurrentDevice.ID
            Prevsub = CurrentDevice.subModel
            PrevIndex = -1
            GroupBidir0.Visible = CurrentDevice.BatteryPowered And CurrentDevice.SuppFlow >= 2
            GroupBidir2.Visible = CurrentDevice.BatteryPowered And CurrentDevice.SuppFlow >= 4
        End If

        ' Switching channel always returns to configuration 0. If PrevConfig was not 0, the block
        ' at 42 also fires, so LoadData runs twice on that pass.
        If PrevIndex <> Index Then
            PrevIndex = Index
            Config0.Checked = True
            ConfSelect = 0
            LoadData()
        End If

        ' ConfSelect follows whichever Config radio button is checked. If none is checked, it
        ' keeps the value it already had.
        If Config0.Checked = True Then
            ConfSelect = 0
        End If
        If Config1.Checked = True Then
            ConfSelect = 1
        End If
        If Config2.Checked = True Then
            ConfSelect = 2
        End If
        If Config3.Checked = True Then
            ConfSelect = 3
        End If

        ' Changing the selected alarm configuration reloads the fields for that configuration.
        If PrevConfig <> ConfSelect Then
            PrevConfig = ConfSelect
            LoadData()
        End If

        ' TempB mirrors the alarm-enable checkbox, and every alarm detail control below follows
        ' it.
        If AlarmaHabil.CheckState = CheckState.Checked Then
            TempB = True
        Else
            TempB = False
        End If

        RestHabil.Enabled = TempB
        ReenvHabil.Enabled = TempB

        NotSMS.Enabled = TempB
        NotVoz.Enabled = TempB
        NotGPRS.Enabled = TempB
        NotGPRSSMS.Enabled = TempB
        NotGPRSVoz.Enabled = TempB
        NotNone.Enabled = TempB

        TextoAlarma.Enabled = TempB

        Maximo.Enabled = TempB
        Minimo.Enabled = TempB
        Histeresis.Enabled = TempB
        Persist.Enabled = TempB
        Persist.Enabled = TempB

        BotonAlto.Enabled = TempB
        BotonNormal.Enabled = TempB
        BotonBajo.Enabled = TempB

        LabelInicio.Enabled = TempB
        LabelFinal.Enabled = TempB
        LabelFlag.Enabled = TempB
        FlagCombo.Enabled = TempB

        HorarioHabil.Enabled = TempB

        ' HorarioHabil.Enabled was just set from the alarm state. The hour and day fields are
        ' therefore enabled only when the alarm is on and HorarioHabil is unchecked. For example,
        ' alarm on and HorarioHabil checked gives TempB = False, so the days are greyed out.
        If HorarioHabil.CheckState = CheckState.Checked Or HorarioHabil.Enabled = False Then
            TempB = False
        Else
            TempB = True
        End If

        HoraInicio.Enabled = TempB
        HoraFinal.Enabled = TempB

        CheckLun.Enabled = TempB
        CheckMar.Enabled = TempB
        CheckMie.Enabled = TempB
        CheckJue.Enabled = TempB
        CheckVie.Enabled = TempB
        CheckSab.Enabled = TempB
        CheckDom.Enabled = TempB

        ' IntSelect becomes 0 for the disabled mode and 6 for the enabled mode. If neither radio
        ' button is checked, TempB keeps its value from the schedule step and that value drives
        ' the frames.
        If Int_NoHabil.Checked = True Then
            IntSelect = 0
            TempB = False
        End If

        If Int_Habil.Checked = True Then
            IntSelect = 6
            TempB = True
        End If

        FrameNombre.Enabled = TempB
        FrameUnidad.Enabled = TempB
        FrameTimeBase.Enabled = TempB
        FrameConversion.Enabled = TempB

        If fComms.OnLine <> PreOnLine Then
            PreOnLine = fComms.OnLine
        End If

        ' TotalEdit is cleared before the modal dialog opens, so the totaliser dialog is shown
        ' once per request rather than on every pass. The cursor is reset first so the dialog does
        ' not appear with the wait cursor.
        If TotalEdit = True Then
            TotalEdit = False
            Cursor.Current = Cursors.Default
            fSetTotal.SetIndex(Index)
            fSetTotal.Owner = Principal
            fSetTotal.ShowDialog()
        End If

        ' The bidirectional labels appear only when their group is visible and its checkbox is
        ' ticked.
        LabelBidir0A.Visible = (CheckBidir0.Checked And GroupBidir0.Visible)
        LabelBidir0B.Visible = (CheckBidir0.Checked And GroupBidir0.Visible)
        LabelBidir2A.Visible = (CheckBidir2.Checked And GroupBidir2.Visible)
        LabelBidir2B.Visible = (CheckBidir2.Checked And GroupBidir2.Visible)
        ' Channel 1 with bidirectional mode 0 active, or channel 3 with mode 2 active, has its
        ' interface, totaliser and alarm frames disabled. Its interface is also forced to the
        ' disabled mode. In every other case these frames are re-enabled.
        If (Index = 1 And GroupBidir0.Visible And CheckBidir0.Checked) Or (Index = 3 And GroupBidir2.Visible And CheckBidir2.Checked) Then
            FrameInterface.Enabled = False
            Int_NoHabil.Checked = True
            _FrameTotal.Enabled = False
            FrameAlarma.Enabled = False
        Else
            FrameInterface.Enabled = True
            _FrameTotal.Enabled = True
            FrameAlarma.Enabled = True
        End If

        ' Each input box goes to BoxError with the kind of number it should hold. CalcRatio runs
        ' after all of these calls.
        BoxError(Ratio, "float")
        BoxError(Minimo, "float")
        BoxError(Maximo, "float")
        BoxError(Histeresis, "ufloat")
        BoxError(Persist, "uint")
        BoxError(TextPulsos, "ufloat")
        BoxError(TotalRatio, "ufloat")
        CalcRatio()

        ' The icon checks read CaudalConf(Index) and ConfSelect, so they run after SaveData on
        ' every pass.
        SaveData()
        comprobar_icono_engranaje_acciones_configuradas()
        comprobar_icono_campana_alarmas_configuradas()
        UpdateNavigationIndexName()
        GUMan()
    End Sub

    ''' <summary>
    ''' Each of the four configurations shows its bell icon when its HabilAlarma flag is set. Any
    ''' exception is swallowed, so icons already set before the failure keep their new state and the
    ''' rest stay as they were.
    ''' </summary>
    Private Sub comprobar_icono_campana_alarmas_configuradas()
        Try
            ImagenAlarmaConfigurada_0.Visible = CaudalConf(Index).HabilAlarma(0)
            ImagenAlarmaConfigurada_1.Visible = CaudalConf(Index).HabilAlarma(1)
            ImagenAlarmaConfigurada_2.Visible = CaudalConf(Index).HabilAlarma(2)
            ImagenAlarmaConfigurada_3.Visible = CaudalConf(Index).HabilAlarma(3)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' For the selected configuration, a button gets the gear image from Principal when any of its
    ''' eight action slots holds a value above 0. For example, ActHi(ConfSelect, 3) = 5 puts the
    ''' gear on BotonAlto. Unlike the bell check, this method has no Try, so an invalid Index raises
    ''' an exception to the caller.
    ''' </summary>
    Private Sub comprobar_icono_engranaje_acciones_configuradas()
        Dim b As Boolean = False
        'Engranajes en acciones alto, bajo, normal
        For j As Short = 0 To 7
            If CaudalConf(Index).ActHi(ConfSelect, j) > 0 Then
                b = True
            End If
        Next
        If b Then   'El botón Alto tiene configuradas acciones
            BotonAlto.Image = Principal.ImagenEngranaje.Image
        Else
            BotonAlto.Image = Nothing
        End If
        ' b is reset so that each button is judged only by its own actions.
        b = False

        For j As Short = 0 To 7
            If CaudalConf(Index).ActLo(ConfSelect, j) > 0 Then
                b = True
            End If
        Next
        If b Then   'El botón Bajo tiene configuradas acciones
            BotonBajo.Image = Principal.ImagenEngranaje.Image
        Else
            BotonBajo.Image = Nothing
        End If
        ' Reset again so the normal-state button is judged only by ActNo.
        b = False

        For j As Short = 0 To 7
            If CaudalConf(Index).ActNo(ConfSelect, j) > 0 Then
                b = True
            End If
        Next
        If b Then   'El botón Norm tiene configuradas acciones
            BotonNormal.Image = Principal.ImagenEngranaje.Image
        Else
            BotonNormal.Image = Nothing
        End If
    End Sub

    ''' <summary>
    ''' The loop variable Index shadows the form's Index within the loop, so refreshing every
    ''' subtitle does not change the current channel. When MaxFlow is 0, nothing is refreshed.
    ''' </summary>
    Public Sub UpdateNavigationIndexName()
        For Index As Short = 0 To CurrentDevice.MaxFlow - 1
            ActualizarSubtituloBotonSubnavegacion(Index)
        Next Index
    End Sub

    ''' <summary>
    ''' The subtitle is the channel's Nombre, or empty when the name is empty. The button key is
    ''' built from the index; for example, channel 2 gives "Caudal_2subtitulo".
    ''' </summary>
    Private Sub ActualizarSubtituloBotonSubnavegacion(ByRef Index As Short)
        Dim subtitulo As String = ""

        If CaudalConf(Index).Nombre <> "" Then
            subtitulo = CaudalConf(Index).Nombre
        Else
            subtitulo = ""
        End If

        Principal.cambiar_subtitulo_boton_subnavegacion("Caudal_" & Index & "subtitulo", subtitulo)
    End Sub

    ''' <summary>
    ''' The wizard opens as a modal dialog seeded with the current name. Its result replaces the
    ''' name only when it is not empty, so clearing the name in the wizard keeps the old one.
    ''' </summary>
    Private Sub ButtonNameWiz_Click(sender As System.Object, e As System.EventArgs) Handles ButtonNameWiz.Click
        fNameWizard.Owner = Principal
        fNameWizard.chName = Nombre.Text
        fNameWizard.ShowDialog()
        If fNameWizard.chName <> "" Then
            Nombre.Text = fNameWizard.chName
        End If
    End Sub

    ''' <summary>
    ''' When ZenrilinGU is set, the name can only be changed through the wizard.
    ''' </summary>
    Private Sub GUMan()
        ' GUMan is called at the end of every FormLogicMan pass, so these two controls always
        ' follow the current ZenrilinGU value.
        ButtonNameWiz.Visible = ZenrilinGU
        Nombre.ReadOnly = ZenrilinGU
    End Sub

    ''' <summary>
    ''' Every hover handler in this part of the form passes a Spanish source string and -1 to
    ''' fLang.Translate and shows the result in the shared Help label.
    ''' </summary>
    Private Sub Nombre_Help(sender As Object, e As EventArgs) Handles Nombre.MouseHover
        Help.Text = fLang.Translate("Nombre de la señal. Ejemplo: Salida depósito.", -1)
    End Sub

    Private Sub Unidad_Help(sender As Object, e As EventArgs) Handles Unidad.MouseHover
        Help.Text = fLang.Translate("Unidad en que se expresa la medida. Ejemplo: L/s.", -1)
    End Sub

    ''' <summary>
    ''' One handler covers both mode radio buttons.
    ''' </summary>
    Private Sub Modo_Help(sender As Object, e As EventArgs) Handles Int_Habil.MouseHover, Int_NoHabil.MouseHover
        Help.Text = fLang.Translate("Modo de operación del canal.", -1)
    End Sub

    Private Sub ComboTimeBase_Help(sender As Object, e As EventArgs) Handles ComboTimeBase.MouseHover
        Help.Text = fLang.Translate("Periodo en segundos durante el que se integran pulsos para el cálculo de caudal. Los valores típicos de la base de tiempos van entre los 300 y 900 segundos. Recuerde configurar un temporizador cíclico con este periodo si desea registrar el canal.", -1)
    End Sub

    Private Sub TextPulsos_Help(sender As Object, e As EventArgs) Handles TextPulsos.MouseHover
        Help.Text = fLang.Translate("Volumen por pulso.", -1)
    End Sub

    Private Sub ComboEq_Help(sender As Object, e As EventArgs) Handles ComboEq.MouseHover
        Help.Text = fLang.Translate("Unidad en que debe expresarse el caudal.", -1)
    End Sub

    Private Sub Ratio_Help(sender As Object, e As EventArgs) Handles Ratio.MouseHover
        Help.Text = fLang.Translate("Este campo se calculará automáticamente tras seleccionar la base de tiempos, volumen por pulso y unidad en que debe expresarse el caudal.", -1)
    End Sub

    ''' <summary>
    ''' The four configuration radio buttons share one help text.
    ''' </summary>
    Private Sub Config_Help(sender As Object, e As EventArgs) Handles Config3.MouseHover, Config2.MouseHover, Config1.MouseHover, Config0.MouseHover
        Help.Text = fLang.Translate("Se dispone de hasta cuatro configuraciones de alarma en cada canal. Esto permite, entre otras cosas, la transmisión de distintos mensajes de alarma en función de distintos rangos superados, o la posibilidad de tener distintos rangos de alarma en distintas franjas horarias.", -1)
    End Sub

    Private Sub AlarmaHabil_Help(sender As Object, e As EventArgs) Handles AlarmaHabil.MouseHover
        Help.Text = fLang.Translate("Habilita la alarma para la configuración seleccionada.", -1)
    End Sub

    Private Sub RestHabil_Help(sender As Object, e As EventArgs) Handles RestHabil.MouseHover
        Help.Text = fLang.Translate("Habilita el mensaje de restauración. El mensaje de restauración de alarma se envía cuando la señal retorna a la normalidad. Se compone de el texto configurado para la alarma precedido del texto de restauración configurado en la pantalla 'Avanzado'.", -1)
    End Sub

    Private Sub ReenvHabil_Help(sender As Object, e As EventArgs) Handles ReenvHabil.MouseHover
        Help.Text = fLang.Translate("Habilita el reenvío de la alarma. La alarma se retransmitirá cíclicamente mientras la condición de alarma persista. El tiempo entre retransmisiones y el número máximo de retransmisiones se definen en la pantalla 'Avanzado'.", -1)
    End Sub

    ''' <summary>
    ''' Unlike its neighbours, this handler has no Handles clause.
    ''' </summary>
    Private Sub HorarioHabil_Help(sender As Object, e As EventArgs)
        Help.Text = fLang.Translate("Rango horario de habilitación de la alarma.", -1)
    End Sub

    Private Sub FlagCombo_Help(sender As Object, e As EventArgs) Handles FlagCombo.MouseHover
        Help.Text = fLang.Translate("Vincula la habilitación de la alarma a un flag. La alarma sólo estará habilitada si el flag seleccionado toma el valor VERDADERO (TRUE). Para omitir esta opción, seleccione TRUE.", -1)
    End Sub

    Private Sub NotSMS_Help(sender As Object, e As EventArgs) Handles NotSMS.MouseHover
        Help.Text = fLang.Translate("La alarma será notificada por SMS a todos los números prioritarios.", -1)
    End Sub

    Private Sub NotVoz_Help(sender As Object, e As EventArgs) Handles NotVoz.MouseHover
        Help.Text = fLang.Translate("La alarma será notificada por SMS y voz. Esta opción es de particular interés para las alarmas más críticas pues garantiza su entrega al usuario.", -1)
    End Sub

    Private Sub NotGPRS_Help(sender As Object, e As EventArgs) Handles NotGPRS.MouseHover
        Help.Text = fLang.Translate("La alarma será enviada mediante GPRS a un servidor Zenrilin.", -1)
    End Sub

    Private Sub NotGPRSSMS_Help(sender As Object, e As EventArgs) Handles NotGPRSSMS.MouseHover
        Help.Text = fLang.Translate("Combinación de las opciones de envío por SMS y GPRS.", -1)
    End Sub

    Private Sub NotGPRSVoz_Help(sender As Object, e As EventArgs) Handles NotGPRSVoz.MouseHover
        Help.Text = fLang.Translate("Combinación de las opciones de envío por SMS, GPRS y voz.", -1)
    End Sub

    Private Sub NotNone_Help(sender As Object, e As EventArgs) Handles NotNone.MouseHover
        Help.Text = fLang.Translate("La alarma no será notificada, útil cuando únicamente se desea ejecutar una acción tras el disparo de la alarma.", -1)
    End Sub

    Private Sub TextoAlarma_Help(sender As Object, e As EventArgs) Handles TextoAlarma.MouseHover
        Help.Text = fLang.Translate("Texto que será enviado al dispararse la alarma.", -1)
    End Sub

    Private Sub Maximo_Help(sender As Object, e As EventArgs) Handles Maximo.MouseHover
        Help.Text = fLang.Translate("Valor por encima del cual se disparará la alarma.", -1)
    End Sub

    Private Sub Minimo_Help(sender As Object, e As EventArgs) Handles Minimo.MouseHover
        Help.Text = fLang.Translate("Valor por debajo del cual se disparará la alarma.", -1)
    End Sub

    Private Sub Histeresis_Help(sender As Object, e As EventArgs) Handles Histeresis.MouseHover
        Help.Text = fLang.Translate("Valor de histéresis a aplicar. También llamado 'banda muerta'.", -1)
    End Sub

    Private Sub Persist_Help(sender As Object, e As EventArgs) Handles Persist.MouseHover
        Help.Text = fLang.Translate("Tiempo que debe estar la señal fuera de rango para que se dispare la alarma. Se expresa en ciclos de la base de tiempos.", -1)
    End Sub

    ''' <summary>
    ''' A single handler serves the high, normal and low action buttons.
    ''' </summary>
    Private Sub BotonAlto_Help(sender As Object, e As EventArgs) Handles BotonBajo.MouseHover, BotonNormal.MouseHover, BotonAlto.MouseHover
        Help.Text = fLang.Translate("Permite la ejecución automática de una serie de acciones cuando la señal toma el estado indicado.", -1)
    End Sub

    Private Sub _TextNombre_Help(sender As Object, e As EventArgs) Handles TotalNombre.MouseHover
        Help.Text = fLang.Translate("Nombre del totalizador asociado al caudalímetro. Ejemplo: totalizador salida depósito.", -1)
    End Sub

    ''' <summary>
    ''' Hovering over the totaliser ratio box shows help about the volume per pulse used for the
    ''' conversion to m3.
    ''' </summary>
    Private Sub _ComboT_SelectedIndex_Help(sender As Object, e As EventArgs) Handles TotalRatio.MouseHover
        Help.Text = fLang.Translate("Volumen por pulso para conversión a m3 del totalizador.", -1)
    End Sub

End Class
End Namespace
