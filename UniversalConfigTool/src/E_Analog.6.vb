' Holds the analog-input part of the form: it shows status icons for the channel in Index and the
' alarm configuration in ConfSelect, sets navigation subtitles for every analog input, and fills
' the Help label with translated text on hover. The icon routines only read the shared AnalogConf
' array and write control images or visibility. For them to reflect the entry on screen, Index and
' ConfSelect must already point at it. All hover handlers share one Help label, so each hover
' replaces the text left by the previous one.
Namespace UniversalConfigTool
Partial Public Class E_Analog
    Inherits System.Windows.Forms.Form

    '#### Varaibles Locales ####

    Enum PressUnit
        ''' <summary>
        ''' No values are given, so they follow declaration order: Bar 0, mH2O 1, KPa 2, PSI 3.
        ''' Reordering the members changes these numbers.
        ''' </summary>
        Bar
        mH2O
        KPa
        PSI
    End Enum

    Enum PSensorType
        ''' <summary>
        ''' Also numbered by position: P10 is 0, P20 is 1 and P1 is 2. The numbers do not follow the
        ''' digits in the names.
        ''' </summary>
        P10
        P20
        P1
    End Enum

    ''' <summary>
    ''' Shows one bell image per alarm configuration of channel Index, driven by HabilAlarma slots 0
    ''' to 3, matching the four Config controls.
    ''' </summary>
    Private Sub comprobar_icono_campana_alarmas_configuradas()

        Try
            ImagenAlarmaConfigurada_0.Visible = AnalogConf(Index).HabilAlarma(0)
            ImagenAlarmaConfigurada_1.Visible = AnalogConf(Index).HabilAlarma(1)
            ImagenAlarmaConfigurada_2.Visible = AnalogConf(Index).HabilAlarma(2)
            ImagenAlarmaConfigurada_3.Visible = AnalogConf(Index).HabilAlarma(3)
        Catch ex As Exception
            ' Any exception ends the refresh quietly. Bells set before the failing line keep their
            ' new state, and later ones keep their old state.
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Puts the gear image on the high, low or normal action button when any of the eight action
    ''' slots for configuration ConfSelect holds a value above zero. Otherwise it clears the image.
    ''' Example: if only ActLo(ConfSelect, 3) is 5, only BotonBajo gets the gear.
    ''' </summary>
    Private Sub comprobar_icono_engranaje_acciones_configuradas()

        ' In VB.NET all three names are Boolean and start False, so a button gets the gear only if
        ' its loop finds a positive slot.
        Dim acciones_0, acciones_1, acciones_2 As Boolean

        ' The loop scans slots 0 to 7 without stopping early. Zero or negative entries do not
        ' count as configured actions.
        For H As Short = 0 To 7
            If (AnalogConf(Index).ActHi(ConfSelect, H) > 0) Then acciones_0 = True
        Next

        If (acciones_0) Then
            BotonAlto.Image = Principal.ImagenEngranaje.Image
        Else
            BotonAlto.Image = Nothing
        End If

        For B As Short = 0 To 7
            If (AnalogConf(Index).ActLo(ConfSelect, B) > 0) Then acciones_1 = True
        Next

        If (acciones_1) Then
            BotonBajo.Image = Principal.ImagenEngranaje.Image
        Else
            BotonBajo.Image = Nothing
        End If

        For N As Short = 0 To 7
            If (AnalogConf(Index).ActNo(ConfSelect, N) > 0) Then acciones_2 = True
        Next

        If (acciones_2) Then
            BotonNormal.Image = Principal.ImagenEngranaje.Image
        Else
            BotonNormal.Image = Nothing
        End If

    End Sub

    ''' <summary>
    ''' This local Index hides any member of the same name inside this method, so looping here does
    ''' not move the form's selected channel. If MaxAI is 0, the loop body never runs.
    ''' </summary>
    Public Sub UpdateNavigationIndexName()

        Dim Index As Short

        For Index = 0 To CurrentDevice.MaxAI - 1
            ' Each channel from 0 to MaxAI - 1 gets its subtitle refreshed, not only the one on
            ' screen.
            Call ActualizarSubtituloBotonSubnavegacion(Index)
        Next

    End Sub

    ''' <summary>
    ''' Index is ByRef, but this method never assigns it, so the caller's loop counter is not
    ''' disturbed.
    ''' </summary>
    Private Sub ActualizarSubtituloBotonSubnavegacion(ByRef Index As Short)

        Dim sText As String
        sText = ""

        ' VB string comparison treats Nothing as equal to "", so a Nothing name also takes the
        ' Else branch and yields an empty subtitle.
        If AnalogConf(Index).Nombre <> "" Then
            sText = AnalogConf(Index).Nombre
        Else
            sText = ""
        End If

        ' The key has no separator before "subtitulo": for Index 2 it is "E_Analog_2subtitulo".
        Call Principal.cambiar_subtitulo_boton_subnavegacion("E_Analog_" & Index & "subtitulo", sText)

    End Sub

    ''' <summary>
    ''' The same ZenrilinGU flag shows the name wizard button and makes the name box read-only, so the
    ''' two always change together.
    ''' </summary>
    Private Sub GUMan()
        ButtonNameWiz.Visible = ZenrilinGU
        Nombre.ReadOnly = ZenrilinGU
    End Sub

    ''' <summary>
    ''' Every _Help handler follows this pattern. The Spanish sentence is passed to fLang.Translate
    ''' with -1, and the result overwrites Help.Text, so rewording a sentence changes the argument
    ''' Translate receives.
    ''' </summary>
    Private Sub Nombre_Help(sender As Object, e As EventArgs) Handles Nombre.MouseHover
        Help.Text = fLang.Translate("Nombre de la señal. Ejemplo: Temperatura.", -1)
    End Sub

    Private Sub Unidad_Help(sender As Object, e As EventArgs) Handles Unidad.MouseHover
        Help.Text = fLang.Translate("Unidad en que se expresa la medida. Ejemplo: Grados C.", -1)
    End Sub

    ''' <summary>
    ''' One handler serves all six operating-mode controls, so they all show the same text.
    ''' </summary>
    Private Sub Modo_Help(sender As Object, e As EventArgs) Handles Int_NoHabil.MouseHover, Int_4_20.MouseHover, Int_0_1.MouseHover, Int_0_5.MouseHover, Int_0_10.MouseHover, Int_Press.MouseHover
        Help.Text = fLang.Translate("Modo de operación del canal.", -1)
    End Sub

    Private Sub Grupo_Help(sender As Object, e As EventArgs) Handles Grupo.MouseHover
        Help.Text = fLang.Translate("Grupo al que se asigna la entrada. Todas las entradas de un grupo se registran a la vez. Recuerde configurar un temporizador cíclico si desea registrar esta señal.", -1)
    End Sub

    ''' <summary>
    ''' The four scale-conversion fields share one explanation, which describes linear interpolation
    ''' between the start and full-scale points.
    ''' </summary>
    Private Sub IE_Help(sender As Object, e As EventArgs) Handles FE.MouseHover, EqFE.MouseHover, EqIE.MouseHover, IE.MouseHover
        Help.Text = fLang.Translate("Parámetros de conversión a unidad de ingeniería. Los parámetros 'Inicio escala' y 'Fondo escala' vinculan el valor de la entrada analógica en voltios o mA con el valor real de la magnitud física. Entre ambos puntos se interpola linealmente.", -1)
    End Sub

    Private Sub ComboLogOpt_Help(sender As Object, e As EventArgs) Handles ComboLogOpt.MouseHover
        Help.Text = fLang.Translate("Opciones de registro.", -1)
    End Sub

    Private Sub ComboSalidaGrupoSeleccionado_Help(sender As Object, e As EventArgs) Handles ComboSalidaGrupoSeleccionado.MouseHover
        Help.Text = fLang.Translate("Salida desde la que se alimentará la sonda o sondas asociadas al grupo.", -1)
    End Sub

    Private Sub ComboTensionGrupoSeleccionado_Help(sender As Object, e As EventArgs) Handles ComboTensionGrupoSeleccionado.MouseHover
        Help.Text = fLang.Translate("Tensión a la que se alimentarán las sondas.", -1)
    End Sub

    Private Sub ComboPeriodoGrupoSeleccionado_Help(sender As Object, e As EventArgs) Handles ComboPeriodoGrupoSeleccionado.MouseHover
        Help.Text = fLang.Translate("Tiempo durante el que se alimentarán las sondas antes de tomar la medida. El propósito de esta temporización es el de permitir que la electrónica de la sonda se inicialice adecuadamente para proporcionar una medida precisa.", -1)
    End Sub

    ''' <summary>
    ''' Four configuration selectors, matching the four HabilAlarma slots and four bell icons
    ''' checked above.
    ''' </summary>
    Private Sub Config_Help(sender As Object, e As EventArgs) Handles Config0.MouseHover, Config1.MouseHover, Config2.MouseHover, Config3.MouseHover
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

    Private Sub HorarioHabil_Help(sender As Object, e As EventArgs) Handles HorarioHabil.MouseHover
        Help.Text = fLang.Translate("Rango horario de habilitación de la alarma.", -1)
    End Sub

    ''' <summary>
    ''' This hover text tells the user that choosing TRUE removes the flag condition.
    ''' </summary>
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

    ''' <summary>
    ''' This hover text describes a choice that sends no notification, for cases where only the
    ''' configured actions are wanted.
    ''' </summary>
    Private Sub NotNone_Help(sender As Object, e As EventArgs) Handles NotNone.MouseHover
        Help.Text = fLang.Translate("La alarma no será notificada. Útil cuando sólo se desea ejecutar una acción tras el disparo de la alarma.", -1)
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
        Help.Text = fLang.Translate("Tiempo que debe estar la señal fuera de rango para que se dispare la alarma. Persistencia máxima: 65535 seg.", -1)
    End Sub

    ''' <summary>
    ''' One handler covers the three action buttons whose gear images
    ''' comprobar_icono_engranaje_acciones_configuradas sets.
    ''' </summary>
    Private Sub BotonAlto_Help(sender As Object, e As EventArgs) Handles BotonAlto.MouseHover, BotonBajo.MouseHover, BotonNormal.MouseHover
        Help.Text = fLang.Translate("Permite la ejecución automática de una serie de acciones cuando la señal toma el estado indicado.", -1)
    End Sub

End Class
End Namespace
