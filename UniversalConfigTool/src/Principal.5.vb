Namespace UniversalConfigTool
Partial Public Class Principal
    Inherits System.Windows.Forms.Form

#Region " Variables de clase Principal"

#End Region

#Region " Funciones clase Principal"

    ' ===============================================================
    ' = Enseñar pantalla test                                        =
    ' ===============================================================
    Private Sub ShowDeviceTest()
        ' An ID with no Case here leaves formulario_actual unchanged and shows no test screen. IDs
        ' 3 and 12 share TestLC2Plus, 2 and 15 share TestTCR200Plus, and 6 and 7 share TestM100.
        Select Case CurrentDevice.ID
            Case Is = 1
                formulario_actual = Test
                Test.MdiParent = Me
                Test.Show()
                Test.BringToFront()
            Case Is = 16
                formulario_actual = TestLPPlus
                TestLPPlus.MdiParent = Me
                TestLPPlus.Show()
                TestLPPlus.BringToFront()
            Case Is = 5
                formulario_actual = TestLQ
                TestLQ.MdiParent = Me
                TestLQ.Show()
                TestLQ.BringToFront()
            Case Is = 13
                formulario_actual = TestN100
                TestN100.MdiParent = Me
                TestN100.Show()
                TestN100.BringToFront()
            Case Is = 18
                formulario_actual = TestN100Plus
                TestN100Plus.MdiParent = Me
                TestN100Plus.Show()
                TestN100Plus.BringToFront()
            Case Is = 10
                formulario_actual = TestN200
                TestN200.MdiParent = Me
                TestN200.Show()
                TestN200.BringToFront()
            Case Is = 14
                formulario_actual = TestN200Plus
                TestN200Plus.MdiParent = Me
                TestN200Plus.Show()
                TestN200Plus.BringToFront()
            Case Is = 4
                formulario_actual = TestLC1
                TestLC1.MdiParent = Me
                TestLC1.Show()
                TestLC1.BringToFront()
            Case Is = 3
                formulario_actual = TestLC2Plus
                TestLC2Plus.MdiParent = Me
                TestLC2Plus.Show()
                TestLC2Plus.BringToFront()
            Case Is = 12
                formulario_actual = TestLC2Plus
                TestLC2Plus.MdiParent = Me
                TestLC2Plus.Show()
                TestLC2Plus.BringToFront()
            Case Is = 6, 7
                formulario_actual = TestM100
                TestM100.MdiParent = Me
                TestM100.Show()
                TestM100.BringToFront()
            Case Is = 9
                formulario_actual = TestM102
                TestM102.MdiParent = Me
                TestM102.Show()
                TestM102.BringToFront()
            Case Is = 17
                formulario_actual = TestM103
                TestM103.MdiParent = Me
                TestM103.Show()
                TestM103.BringToFront()
            Case Is = 2
                formulario_actual = TestTCR200Plus
                TestTCR200Plus.MdiParent = Me
                TestTCR200Plus.Show()
                TestTCR200Plus.BringToFront()
            Case Is = 15
                formulario_actual = TestTCR200Plus
                TestTCR200Plus.MdiParent = Me
                TestTCR200Plus.Show()
                TestTCR200Plus.BringToFront()
            Case Is = 11
                formulario_actual = TestTCR210
                TestTCR210.MdiParent = Me
                TestTCR210.Show()
                TestTCR210.BringToFront()
        End Select
    End Sub


#End Region


#Region " Click en subcategoria"
    '''<summary>Programar que pasa cuando se pulsa un boton de indice, navegando al formulario_actual correspondiente en cada caso</summary>
    Public Sub Click_en_boton_indice(ByVal sender As Object, ByVal e As System.EventArgs)
        ' navegacion_activada starts False, so until habilitar_deshabilitar_navegacion(True) is
        ' called, a click does nothing at all: no save, no highlight and no screen change.
        If Not navegacion_activada Then Exit Sub
        Dim boton_indice_pulsado As Button
        ' The index is Int16; the largest value parsed, three digits or 999, fits.
        Dim indice As Int16
        Dim panel_indice As Object
        ' Every control in PanelNavegacionIndice must be a Panel, or the cast throws. All
        ' highlights and "activado" tags are cleared first so that only the clicked panel stays
        ' marked.
        For Each panel_indice In PanelNavegacionIndice.Controls
            CType(panel_indice, Panel).BackColor = System.Drawing.Color.Transparent
            CType(panel_indice, Panel).Tag = ""
        Next
        ' The clicked control may be any child of an index panel; the button is always taken as
        ' the first control of that panel, so each index panel must hold its button at
        ' Controls(0), or this cast throws.
        boton_indice_pulsado = CType(CType(sender, Button).Parent.Controls(0), Button)
        ' The highlight colour is taken from BtnPatronIndice, so changing that button's
        ' MouseOverBackColor changes how the selected index looks.
        CType(boton_indice_pulsado.Parent, Panel).BackColor = BtnPatronIndice.FlatAppearance.MouseOverBackColor
        CType(boton_indice_pulsado.Parent, Panel).Tag = "activado"

        Try
            ' The save runs before formulario_actual is reassigned below, so it writes the screen
            ' being left, not the one being opened. It is late-bound, and any exception is
            ' swallowed, so a form without SaveData, a failed save or a Nothing formulario_actual
            ' on the first click never blocks navigation.
            Call CObj(formulario_actual).SaveData() 'grabamos todos los datos del formulario_actual en cuyo boton indice se acaba de pulsar automaticamente al cambiar de formulario_actual
        Catch ex As Exception

        End Try


        ' These are independent If blocks using Contains, not a prefix test, so a button name must
        ' contain exactly one of these markers. A name holding two would open both forms, and the
        ' later one would end up as formulario_actual.
        If boton_indice_pulsado.Name.Contains("E_Digital_") Then
            ' Mid is 1-based and "E_Digital_" is 10 characters, so the index starts at character
            ' 11 and has at most two digits. For example, "E_Digital_12" gives 12, and a name with
            ' no digits gives 0 because Val returns 0.
            indice = CShort(Val(Mid(boton_indice_pulsado.Name, 11, 2)))
            formulario_actual = formulario_E_Digital
            formulario_E_Digital.MdiParent = Me
            formulario_E_Digital.ChangeIndex(indice) 'cargamos los valores particulares del índice y canal para su configuración
            formulario_E_Digital.Show() 'abrimos la pestaña
            formulario_E_Digital.BringToFront()
            formulario_E_Digital.LoadData()
        End If
        If boton_indice_pulsado.Name.Contains("Caudal_") Then
            ' "Caudal_" is 7 characters, so the index starts at character 8 and has at most two
            ' digits. For example, "Caudal_3" gives 3.
            indice = CShort(Val(Mid(boton_indice_pulsado.Name, 8, 2)))
            formulario_actual = formulario_Caudal
            formulario_Caudal.MdiParent = Me
            formulario_Caudal.ChangeIndex(indice) 'cargamos los valores particulares del índice y canal para su configuración
            formulario_Caudal.Show() 'abrimos la pestaña
            formulario_Caudal.BringToFront()
            formulario_Caudal.LoadData()
        End If
        If boton_indice_pulsado.Name.Contains("E_Analog_") Then
            ' "E_Analog_" is 9 characters, so the index starts at character 10 and has at most two
            ' digits.
            indice = CShort(Val(Mid(boton_indice_pulsado.Name, 10, 2)))
            formulario_actual = formulario_E_Analog
            formulario_E_Analog.MdiParent = Me
            formulario_E_Analog.ChangeIndex(indice) 'cargamos los valores particulares del índice y canal para su configuración
            formulario_E_Analog.Show() 'abrimos la pestaña
            formulario_E_Analog.BringToFront()
            formulario_E_Analog.LoadData()
        End If
        If boton_indice_pulsado.Name.Contains("E_OneWire_") Then
            ' "E_OneWire_" is 10 characters, so the index starts at character 11 and has at most
            ' two digits.
            indice = CShort(Val(Mid(boton_indice_pulsado.Name, 11, 2)))
            formulario_actual = formulario_E_OneWire
            formulario_E_OneWire.MdiParent = Me
            formulario_E_OneWire.ChangeIndex(indice) 'cargamos los valores particulares del índice y canal para su configuración
            formulario_E_OneWire.Show() 'abrimos la pestaña
            formulario_E_OneWire.BringToFront()
            formulario_E_OneWire.LoadData()
        End If
        If boton_indice_pulsado.Name.Contains("MODBUS_") Then
            ' Here three digits are read from character 8, after "MODBUS_". For example,
            ' "MODBUS_120" gives 120; the largest value, 999, still fits in Int16.
            indice = CShort(Val(Mid(boton_indice_pulsado.Name, 8, 3)))
            formulario_actual = formulario_E_MODBUS
            formulario_E_MODBUS.MdiParent = Me
            formulario_E_MODBUS.ChangeIndex(indice) 'cargamos los valores particulares del índice y canal para su configuración
            formulario_E_MODBUS.Show() 'abrimos la pestaña
            formulario_E_MODBUS.BringToFront()
            formulario_E_MODBUS.LoadData()
        End If
        If boton_indice_pulsado.Name.Contains("Modulo_") Then
            ' Three digits are read from character 8, after "Modulo_". Contains is case-sensitive,
            ' so "Modulo_" and "MODBUS_" never both match.
            indice = CShort(Val(Mid(boton_indice_pulsado.Name, 8, 3)))
            formulario_actual = formulario_E_Modular
            formulario_E_Modular.MdiParent = Me
            formulario_E_Modular.ChangeIndex(indice) 'cargamos los valores particulares del índice y canal para su configuración
            formulario_E_Modular.Show() 'abrimos la pestaña
            formulario_E_Modular.BringToFront()
            formulario_E_Modular.LoadData()
        End If
        If boton_indice_pulsado.Name.Contains("E_Math_") Then
            ' "E_Math_" is 7 characters, so the index starts at character 8 and has at most two
            ' digits.
            indice = CShort(Val(Mid(boton_indice_pulsado.Name, 8, 2)))
            formulario_actual = formulario_E_Math
            formulario_E_Math.MdiParent = Me
            formulario_E_Math.ChangeIndex(indice) 'cargamos los valores particulares del índice y canal para su configuración
            formulario_E_Math.Show() 'abrimos la pestaña
            formulario_E_Math.BringToFront()
            formulario_E_Math.LoadData()
        End If
        If boton_indice_pulsado.Name.Contains("Flag_") Then
            ' "Flag_" is 5 characters, so the index starts at character 6. For example, "Flag_07"
            ' gives 7.
            indice = CShort(Val(Mid(boton_indice_pulsado.Name, 6, 2)))
            formulario_actual = formulario_Flags
            formulario_Flags.MdiParent = Me
            formulario_Flags.ChangeIndex(indice) 'cargamos los valores particulares del índice y canal para su configuración
            formulario_Flags.Show() 'abrimos la pestaña
            formulario_Flags.BringToFront()
            formulario_Flags.LoadData()
        End If
        If boton_indice_pulsado.Name.Contains("MicroPLC_") Then
            ' "MicroPLC_" is 9 characters, so the index starts at character 10 and has at most two
            ' digits.
            indice = CShort(Val(Mid(boton_indice_pulsado.Name, 10, 2)))
            formulario_actual = fMicroPLC
            fMicroPLC.MdiParent = Me
            fMicroPLC.ChangeIndex(indice) 'cargamos los valores particulares del índice y canal para su configuración
            fMicroPLC.Show() 'abrimos la pestaña
            fMicroPLC.BringToFront()
            fMicroPLC.LoadData()
        End If

        ' These names must match exactly. A name that matches neither this list nor the markers
        ' above still saves and moves the highlight, but it leaves formulario_actual and the
        ' visible screen unchanged.
        Select Case boton_indice_pulsado.Name
            Case "CTimer0_3"
                formulario_actual = formulario_CTimer
                formulario_CTimer.MdiParent = Me
                ' Timers are shown in groups of four, and the index passed is the first of the
                ' group. For example, "CTimer4_7" opens timers 4 to 7 with index 4.
                formulario_CTimer.ChangeIndex(0) 'cargamos los valores particulares del índice y canal para su configuración
                formulario_CTimer.Show() 'abrimos la pestaña
                formulario_CTimer.BringToFront()
                formulario_CTimer.LoadData()
            Case "CTimer4_7"
                formulario_actual = formulario_CTimer
                formulario_CTimer.MdiParent = Me
                formulario_CTimer.ChangeIndex(4) 'cargamos los valores particulares del índice y canal para su configuración
                formulario_CTimer.Show() 'abrimos la pestaña
                formulario_CTimer.BringToFront()
                formulario_CTimer.LoadData()
            Case "CTimer8_11"
                formulario_actual = formulario_CTimer
                formulario_CTimer.MdiParent = Me
                formulario_CTimer.ChangeIndex(8) 'cargamos los valores particulares del índice y canal para su configuración
                formulario_CTimer.Show() 'abrimos la pestaña
                formulario_CTimer.BringToFront()
                formulario_CTimer.LoadData()
            Case "CTimer12_15"
                formulario_actual = formulario_CTimer
                formulario_CTimer.MdiParent = Me
                formulario_CTimer.ChangeIndex(12) 'cargamos los valores particulares del índice y canal para su configuración
                formulario_CTimer.Show() 'abrimos la pestaña
                formulario_CTimer.BringToFront()
                formulario_CTimer.LoadData()
            Case "WTimer0_3"
                formulario_actual = formulario_WTimer
                formulario_WTimer.MdiParent = Me
                formulario_WTimer.ChangeIndex(0) 'cargamos los valores particulares del índice y canal para su configuración
                formulario_WTimer.Show() 'abrimos la pestaña
                formulario_WTimer.BringToFront()
                formulario_WTimer.LoadData()
            Case "WTimer4_7"
                formulario_actual = formulario_WTimer
                formulario_WTimer.MdiParent = Me
                formulario_WTimer.ChangeIndex(4) 'cargamos los valores particulares del índice y canal para su configuración
                formulario_WTimer.Show() 'abrimos la pestaña
                formulario_WTimer.BringToFront()
                formulario_WTimer.LoadData()
            Case "WTimer8_11"
                formulario_actual = formulario_WTimer
                formulario_WTimer.MdiParent = Me
                formulario_WTimer.ChangeIndex(8) 'cargamos los valores particulares del índice y canal para su configuración
                formulario_WTimer.Show() 'abrimos la pestaña
                formulario_WTimer.BringToFront()
                formulario_WTimer.LoadData()
            Case "WTimer12_15"
                formulario_actual = formulario_WTimer
                formulario_WTimer.MdiParent = Me
                formulario_WTimer.ChangeIndex(12) 'cargamos los valores particulares del índice y canal para su configuración
                formulario_WTimer.Show() 'abrimos la pestaña
                formulario_WTimer.BringToFront()
                formulario_WTimer.LoadData()
            Case "MTimer0_3"
                formulario_actual = formulario_MTimer
                formulario_MTimer.MdiParent = Me
                formulario_MTimer.ChangeIndex(0) 'cargamos los valores particulares del índice y canal para su configuración
                formulario_MTimer.Show() 'abrimos la pestaña
                formulario_MTimer.BringToFront()
                formulario_MTimer.LoadData()
            Case "MTimer4_7"
                formulario_actual = formulario_MTimer
                formulario_MTimer.MdiParent = Me
                formulario_MTimer.ChangeIndex(4) 'cargamos los valores particulares del índice y canal para su configuración
                formulario_MTimer.Show() 'abrimos la pestaña
                formulario_MTimer.BringToFront()
                formulario_MTimer.LoadData()
            Case "MTimer8_11"
                formulario_actual = formulario_MTimer
                formulario_MTimer.MdiParent = Me
                formulario_MTimer.ChangeIndex(8) 'cargamos los valores particulares del índice y canal para su configuración
                formulario_MTimer.Show() 'abrimos la pestaña
                formulario_MTimer.BringToFront()
                formulario_MTimer.LoadData()
            Case "MTimer12_15"
                formulario_actual = formulario_MTimer
                formulario_MTimer.MdiParent = Me
                formulario_MTimer.ChangeIndex(12) 'cargamos los valores particulares del índice y canal para su configuración
                formulario_MTimer.Show() 'abrimos la pestaña
                formulario_MTimer.BringToFront()
                formulario_MTimer.LoadData()
            Case "LTimer0_3"
                formulario_actual = formulario_LTimer
                formulario_LTimer.MdiParent = Me
                formulario_LTimer.ChangeIndex(0) 'cargamos los valores particulares del índice y canal para su configuración
                formulario_LTimer.Show() 'abrimos la pestaña
                formulario_LTimer.BringToFront()
                formulario_LTimer.LoadData()
            Case "LTimer4_7"
                formulario_actual = formulario_LTimer
                formulario_LTimer.MdiParent = Me
                formulario_LTimer.ChangeIndex(4) 'cargamos los valores particulares del índice y canal para su configuración
                formulario_LTimer.Show() 'abrimos la pestaña
                formulario_LTimer.BringToFront()
                formulario_LTimer.LoadData()
            Case "LTimer8_11"
                formulario_actual = formulario_LTimer
                formulario_LTimer.MdiParent = Me
                formulario_LTimer.ChangeIndex(8) 'cargamos los valores particulares del índice y canal para su configuración
                formulario_LTimer.Show() 'abrimos la pestaña
                formulario_LTimer.BringToFront()
                formulario_LTimer.LoadData()
            Case "LTimer12_15"
                formulario_actual = formulario_LTimer
                formulario_LTimer.MdiParent = Me
                formulario_LTimer.ChangeIndex(12) 'cargamos los valores particulares del índice y canal para su configuración
                formulario_LTimer.Show() 'abrimos la pestaña
                formulario_LTimer.BringToFront()
                formulario_LTimer.LoadData()
            Case "Avanzado"
                formulario_actual = formulario_Avanzada
                formulario_Avanzada.MdiParent = Me
                formulario_Avanzada.Show() 'abrimos la pestaña
                formulario_Avanzada.BringToFront()
                formulario_Avanzada.LoadData()
            Case "Aut_Voz"
                formulario_actual = formulario_Aut_Voz
                formulario_Aut_Voz.MdiParent = Me
                formulario_Aut_Voz.Show() 'abrimos la pestaña
                formulario_Aut_Voz.BringToFront()
                formulario_Aut_Voz.LoadData()
            Case "Macros"
                formulario_actual = fMacros
                fMacros.MdiParent = Me
                fMacros.Show() 'abrimos la pestaña
                fMacros.BringToFront()
                fMacros.LoadData()
            ' No LoadData call is made for T_Real, Firmware or Terminal; those forms are only
            ' shown.
            Case "T_Real"
                formulario_actual = fT_Real
                fT_Real.MdiParent = Me
                fT_Real.Show() 'abrimos la pestaña
                fT_Real.BringToFront()
            Case "Firmware"
                formulario_actual = fFirm
                fFirm.MdiParent = Me
                fFirm.Show() 'abrimos la pestaña
                fFirm.BringToFront()
            Case "Terminal"
                formulario_actual = fTerminal
                fTerminal.MdiParent = Me
                fTerminal.Show() 'abrimos la pestaña
                fTerminal.BringToFront()
            Case "TEST"
                ShowDeviceTest()
        End Select

    End Sub
#End Region

#Region " Pulsación de botones de idioma"
    ''' <summary>Cambio de idioma al pulsar botón ESPAÑOL</summary>
    Private Sub BtnEspanol_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnEspanol.Click
        cambiar_de_idioma(1)
    End Sub

    ''' <summary>Cambio de idioma al pulsar botón ENGLISH</summary>
    Private Sub BtnEnglish_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnEnglish.Click
        cambiar_de_idioma(2)
    End Sub

    ''' <summary>Cambio de idioma al pulsar botón PORTUGUES</summary>
    Private Sub BtnPortugues_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPortugues.Click
        cambiar_de_idioma(3)
    End Sub

    ''' <summary>Cambio de idioma al pulsar botón ITALIANO</summary>
    Private Sub BtnItaliano_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnItaliano.Click
        cambiar_de_idioma(4)
    End Sub

    ''' <summary>Habilitar o deshabilitar la navegación de pestañas</summary>
    Public Sub habilitar_deshabilitar_navegacion(ByVal habilitar As Boolean)
        navegacion_activada = habilitar
    End Sub

    ''' <summary>Habilitar o deshabilitar el cambio de modelo</summary>
    Public Sub habilitar_deshabilitar_cambio_de_modelo(ByVal habilitar As Boolean)
        permitir_cambio_modelo = habilitar
    End Sub

    Private Sub cambiar_de_modelo(ByRef modelo As String)
        ' The sub-model is reset before the target changes, so the new device starts from
        ' sub-model 0.
        CurrentDevice.subModel = 0
        TargetDeviceChange(DeviceNameToDeviceId(modelo))
        ' The jump to the general screen runs after the device change so that the screen it loads
        ' belongs to the new model. All drop-down panels are closed afterwards.
        GoToGeneral()
        PanelNavegacionCategoria.Visible = False
        PanelSuperBoton.Visible = False
        PanelModelo.Visible = False
        PanelIdioma.Visible = False
    End Sub

    Private Sub cambiar_de_idioma(ByVal nuevo_idioma As Short)
        ' Language codes are 1 Spanish, 2 English, 3 Portuguese and 4 Italian, and they must match
        ' the Select Case below. Any other value is still stored and saved, but it leaves the
        ' selector button unchanged.
        fLang.LangSel = nuevo_idioma
        ' The choice is saved to the user settings at once, so it is kept across restarts even if
        ' later steps fail.
        My.Settings.Idioma = fLang.LangSel
        My.Settings.Save()


        Select Case nuevo_idioma
            Case 1
                BtnSeleccionIdioma.Image = BtnEspanol.Image
                BtnSeleccionIdioma.Text = BtnEspanol.Text
            Case 2
                BtnSeleccionIdioma.Image = BtnEnglish.Image
                BtnSeleccionIdioma.Text = BtnEnglish.Text
            Case 3
                BtnSeleccionIdioma.Image = BtnPortugues.Image
                BtnSeleccionIdioma.Text = BtnPortugues.Text
            Case 4
                BtnSeleccionIdioma.Image = BtnItaliano.Image
                BtnSeleccionIdioma.Text = BtnItaliano.Text
        End Select
        ' The general screen is opened before the texts are reloaded, and its own text and data
        ' are then refreshed, so it shows the new language straight away.
        GoToGeneral()
        LoadText() 'cargamos el nuevo devicename
        fGeneral.LoadText()
        fGeneral.LoadData()
        PanelNavegacionCategoria.Visible = False
        PanelSuperBoton.Visible = False
        PanelModelo.Visible = False
        PanelIdioma.Visible = False
    End Sub
    ''' <summary>
    ''' Both handlers are called directly with Nothing as sender and arguments, so BtnGeneral_Click
    ''' must not use them. It must also leave at least one control in PanelNavegacionSubcategoria,
    ''' or Controls(0) throws.
    ''' </summary>
    Private Sub GoToGeneral()
        Me.BtnGeneral_Click(Nothing, Nothing)
        Me.Click_en_boton_subcategoria(PanelNavegacionSubcategoria.Controls(0), Nothing)
    End Sub
#End Region


    Private Sub BtnSeleccionModelo_Click(sender As Object, e As EventArgs) Handles BtnSeleccionModelo.Click
        ' One MouseDetector is created lazily on the first opening of either drop-down and is then
        ' shared by both buttons.
        If Me.MouseDetector Is Nothing Then
            Me.MouseDetector = New MouseDetector()
        End If
        ' When a model change is not allowed, the click does nothing, and TimerSuperBoton is left
        ' as it was.
        If permitir_cambio_modelo = True Then 'solo permitimos el cambió de modelo si no se está descargando el paquete completo
            ' The timer is stopped on every toggle, whether the panel is being opened or closed.
            TimerSuperBoton.Enabled = False
            If PanelModelo.Visible = False Then
                PanelModelo.Visible = True
                PanelModelo.BringToFront()
            Else
                PanelModelo.Visible = False
            End If
        End If
    End Sub
    Private Sub BtnSeleccionIdioma_Click(sender As Object, e As EventArgs) Handles BtnSeleccionIdioma.Click
        If Me.MouseDetector Is Nothing Then
            Me.MouseDetector = New MouseDetector()
        End If
        ' The language panel has no lock like the model panel, so it can be toggled at any time.
        TimerSuperBoton.Enabled = False
        If PanelIdioma.Visible = False Then
            PanelIdioma.Visible = True
            PanelIdioma.BringToFront()
        Else
            PanelIdioma.Visible = False
        End If
    End Sub


    Private Sub BtnModeloHermesLC1_Click(sender As Object, e As EventArgs) Handles BtnModeloHermesLC1.Click
        cambiar_de_modelo(HERMES_LC1_ALIAS)
    End Sub
    Private Sub BtnModeloHermesLC2_Click(sender As Object, e As EventArgs) Handles BtnModeloHermesLC2.Click
        cambiar_de_modelo(HERMES_LC2_ALIAS)
    End Sub
    Private Sub BtnModeloHermesLC2Plus_Click(sender As Object, e As EventArgs) Handles BtnModeloHermesLC2Plus.Click
        cambiar_de_modelo(HERMES_LC2_PLUS_ALIAS)
    End Sub
    Private Sub BtnModeloHermesTCR200_Click(sender As Object, e As EventArgs) Handles BtnModeloHermesTCR200.Click
        cambiar_de_modelo(HERMES_TCR200_ALIAS)
    End Sub
    Private Sub BtnModeloHermesTCR200Plus_Click(sender As Object, e As EventArgs) Handles BtnModeloHermesTCR200Plus.Click
        cambiar_de_modelo(HERMES_TCR200_PLUS_ALIAS)
    End Sub
    Private Sub BtnModeloHermesTCR210_Click(sender As Object, e As EventArgs) Handles BtnModeloHermesTCR210.Click
        cambiar_de_modelo(HERMES_TCR210_ALIAS)
    End Sub
    Private Sub BtnModeloHermesM100_Click(sender As Object, e As EventArgs) Handles BtnModeloHermesM100.Click
        cambiar_de_modelo(HERMES_M100_ALIAS)
    End Sub
    Private Sub BtnModeloHermesM100Modbus_Click(sender As Object, e As EventArgs) Handles BtnModeloHermesM100Modbus.Click
        cambiar_de_modelo(HERMES_M100MB_ALIAS)
    End Sub
    Private Sub BtnModeloHermesM102_Click(sender As Object, e As EventArgs) Handles BtnModeloHermesM102.Click
        cambiar_de_modelo(HERMES_M102_ALIAS)
    End Sub
    Private Sub BtnModeloHermesM103_Click(sender As Object, e As EventArgs) Handles BtnModeloHermesM103.Click
        cambiar_de_modelo(HERMES_M103_ALIAS)
    End Sub
    Private Sub BtnModeloNemosN100_Click(sender As Object, e As EventArgs) Handles BtnModeloNemosN100.Click
        cambiar_de_modelo(NEMOS_N100_ALIAS)
    End Sub
    Private Sub BtnModeloNemosN100Plus_Click(sender As Object, e As EventArgs) Handles BtnModeloNemosN100Plus.Click
        cambiar_de_modelo(NEMOS_N100_PLUS_ALIAS)
    End Sub
    Private Sub BtnModeloNemosN200_Click(sender As Object, e As EventArgs) Handles BtnModeloNemosN200.Click
        cambiar_de_modelo(NEMOS_N200_ALIAS)
    End Sub
    Private Sub BtnModeloNemosN200Plus_Click(sender As Object, e As EventArgs) Handles BtnModeloNemosN200Plus.Click
        cambiar_de_modelo(NEMOS_N200_PLUS_ALIAS)
    End Sub
    Private Sub BtnModeloNemosLPPLus_Click(sender As Object, e As EventArgs) Handles BtnModeloNemosLPPlus.Click
        cambiar_de_modelo(NEMOS_LP_PLUS_ALIAS)
    End Sub
    Private Sub BtnModeloNemosLP_Click(sender As Object, e As EventArgs) Handles BtnModeloNemosLP.Click
        cambiar_de_modelo(NEMOS_LP_ALIAS)
    End Sub
    Private Sub BtnModeloNemosLQ_Click(sender As Object, e As EventArgs)
        cambiar_de_modelo(NEMOS_LQ_ALIAS)
    End Sub
End Class
End Namespace
