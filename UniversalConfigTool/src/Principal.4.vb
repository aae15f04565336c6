' Builds the main window's three-level navigation: a category button, then subcategory buttons,
' then index or range buttons. MenuMainButton highlights one category and rebuilds
' PanelNavegacionSubcategoria, using CurrentDevice limits and feature flags to decide which
' subcategories appear. Click_en_boton_subcategoria handles a subcategory click and dispatches on
' the button's Name, so the keys passed to anadir_boton_subcategoria are the strings its Select
' Case matches. For each click it first saves formulario_actual. It then either fills
' PanelNavegacionIndice or PanelSelectorRangoIndices and auto-clicks the first entry, or shows an
' MDI child form and records it in formulario_actual.
Imports UniversalConfigTool.Globales
Imports UniversalConfigTool.Globales.Protocolo_comunicaciones
Imports System.Web

Namespace UniversalConfigTool
Partial Public Class Principal
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Selects one of the four top categories. An unrecognised Button string leaves all four
    ''' unhighlighted and the subcategory panel as it was.
    ''' </summary>
    Private Sub MenuMainButton(Button As String)
        ' Layout is suspended while the four buttons are restyled and the subcategory panel is
        ' rebuilt, so the panel lays out once at ResumeLayout instead of after every change.
        PanelNavegacionCategoria.SuspendLayout()

        ' Every category is reset first so that only the chosen one keeps the selected look. The
        ' button's MouseOverBackColor serves as the selected colour, and the connector image marks
        ' the active line.
        BtnGeneral.BackColor = Color.Transparent
        BtnEntradasSalidas.BackColor = Color.Transparent
        BtnTemporizadores.BackColor = Color.Transparent
        BtnDiagnostico.BackColor = Color.Transparent

        LineaGeneral.BackgroundImage = Nothing
        LineaEntradasSalidas.BackgroundImage = Nothing
        LineaTemporizadores.BackgroundImage = Nothing
        LineaDiagnostico.BackgroundImage = Nothing

        ' These strings must match what the callers pass; the comparison is exact and
        ' case-sensitive.
        Select Case Button
            Case "General"
                BtnGeneral.BackColor = BtnGeneral.FlatAppearance.MouseOverBackColor
                LineaGeneral.BackgroundImage = ImagenLineaCategoriaAsubcategoria.Image
                generar_navegacion_general()

            Case "E/S"
                BtnEntradasSalidas.BackColor = BtnEntradasSalidas.FlatAppearance.MouseOverBackColor
                LineaEntradasSalidas.BackgroundImage = ImagenLineaCategoriaAsubcategoria.Image
                generar_navegacion_entradas_salidas()

            Case "Temporizadores"
                BtnTemporizadores.BackColor = BtnTemporizadores.FlatAppearance.MouseOverBackColor
                LineaTemporizadores.BackgroundImage = ImagenLineaCategoriaAsubcategoria.Image
                generar_navegacion_temporizadores()

            Case "Diagnostico"
                BtnDiagnostico.BackColor = BtnDiagnostico.FlatAppearance.MouseOverBackColor
                LineaDiagnostico.BackgroundImage = ImagenLineaCategoriaAsubcategoria.Image
                generar_navegacion_diagnostico()
        End Select

        PanelNavegacionCategoria.ResumeLayout()
    End Sub
    '########################################################################################################################################
    '########################################################										 ########################################################
    '########################################################  Generación de la navegación  ########################################################
    '########################################################										 ########################################################
    '########################################################################################################################################

    Private Sub generar_navegacion_general()
        PanelNavegacionSubcategoria.SuspendLayout()
        ' Clearing removes the previous category's subcategory buttons before the new set is
        ' added.
        PanelNavegacionSubcategoria.Controls.Clear()
        '-> Añadimos las subcategorias del apartado general del equipo

        anadir_boton_subcategoria("General", fLang.Translate("General"))
        anadir_boton_subcategoria("Avanzada", fLang.Translate("Avanzado"))
        anadir_boton_subcategoria("Macros", fLang.Translate("Macros"))
        ' MicroPLC and voice authorisations are offered only when the device reports those
        ' features enabled; the other entries are added for every device.
        If CurrentDevice.MicroPLCEn Then
            anadir_boton_subcategoria("MicroPLC", fLang.Translate("MicroPLC"))
        End If
        If CurrentDevice.MissedCallEn Then
            anadir_boton_subcategoria("Aut_Voz", fLang.Translate("Autorizados Voz"))
        End If
        anadir_boton_subcategoria("Historico", fLang.Translate("Histórico"))
        anadir_boton_subcategoria("Pub_Sub", fLang.Translate("Pub/Sub"))
        ' The label "Firmware" is not passed through the translator, unlike its neighbours.
        anadir_boton_subcategoria("Firmware", "Firmware")
        PanelNavegacionSubcategoria.ResumeLayout()
    End Sub
    Private Sub generar_navegacion_entradas_salidas()
        ' This runs before the MODBUS and expansion channel bounds of CurrentDevice are read
        ' below.
        formulario_Avanzada.UpdateMD_EXP_HiLoCh()
        PanelNavegacionSubcategoria.SuspendLayout()
        PanelNavegacionSubcategoria.Controls.Clear()
        '-> Añadimos las subcategorias del apartado entradas/salidas del equipo

        Dim boton As Button
        ' Analog inputs and probes appear only when the device has at least one, which also
        ' guarantees the index list built on click is not empty.
        If CurrentDevice.MaxAI > 0 Then
            boton = anadir_boton_subcategoria("E_Analog", fLang.Translate("E.Analógicas"))
            ' Each E/S and timer subcategory button is passed through
            ' comprobar_icono_engranaje_elementos_subcategoria right after it is created.
            comprobar_icono_engranaje_elementos_subcategoria(boton)
        End If
        If CurrentDevice.MaxOneW > 0 Then
            boton = anadir_boton_subcategoria("E_OneWire", fLang.Translate("Sondas"))
            comprobar_icono_engranaje_elementos_subcategoria(boton)
        End If
        '########################################################################################################################################################################################
        boton = anadir_boton_subcategoria("E_Digital", fLang.Translate("E.Digitales"))
        comprobar_icono_engranaje_elementos_subcategoria(boton)
        '########################################################################################################################################################################################
        boton = anadir_boton_subcategoria("Caudal", fLang.Translate("Caudalímetros"))
        comprobar_icono_engranaje_elementos_subcategoria(boton)
        '########################################################################################################################################################################################
        If (CurrentDevice.MaxMB > 0) And (CurrentDevice.MODBUSHiCh - CurrentDevice.MODBUSLoCh >= 0) Then
            boton = anadir_boton_subcategoria("MODBUS", fLang.Translate("MODBUS"))
            comprobar_icono_engranaje_elementos_subcategoria(boton)
        End If
        '########################################################################################################################################################################################
        If (((CurrentDevice.EXPHiCh = CurrentDevice.MaxExp - 1) And (CurrentDevice.EXPLoCh = CurrentDevice.MaxExp - 1))) Or (CurrentDevice.EXPHiCh - CurrentDevice.EXPLoCh > 0) Then
            boton = anadir_boton_subcategoria("Modulo", fLang.Translate("Expansiones"))
            comprobar_icono_engranaje_elementos_subcategoria(boton)
        End If

        '########################################################################################################################################################################################
        boton = anadir_boton_subcategoria("E_Math", fLang.Translate("C.Matemáticos"))
        comprobar_icono_engranaje_elementos_subcategoria(boton)
        '########################################################################################################################################################################################
        boton = anadir_boton_subcategoria("Flags", fLang.Translate("Flags"))
        comprobar_icono_engranaje_elementos_subcategoria(boton)
        '########################################################################################################################################################################################
        PanelNavegacionSubcategoria.ResumeLayout()
    End Sub
    Private Sub generar_navegacion_temporizadores()
        PanelNavegacionSubcategoria.SuspendLayout()
        PanelNavegacionSubcategoria.Controls.Clear()
        '-> Añadimos las subcategorias del apartado temporizadores del equipo

        Dim boton As Button
        ' Each timer subcategory leads, on click, to four fixed groups of four timers.
        boton = anadir_boton_subcategoria("CTimer", fLang.Translate("Cíclicos"))
        comprobar_icono_engranaje_elementos_subcategoria(boton)

        boton = anadir_boton_subcategoria("WTimer", fLang.Translate("Semanales"))
        comprobar_icono_engranaje_elementos_subcategoria(boton)

        boton = anadir_boton_subcategoria("MTimer", fLang.Translate("Mensuales"))
        comprobar_icono_engranaje_elementos_subcategoria(boton)


        PanelNavegacionSubcategoria.ResumeLayout()
    End Sub
    Private Sub generar_navegacion_diagnostico()
        PanelNavegacionSubcategoria.SuspendLayout()
        PanelNavegacionSubcategoria.Controls.Clear()
        '-> Añadimos las subcategorias del apartado Diagnóstico del equipo
        anadir_boton_subcategoria("T_Real", fLang.Translate("T.Real"))
        anadir_boton_subcategoria("Terminal", "Terminal")
        ' The test entry exists only when OP_TEST is set.
        If OP_TEST Then anadir_boton_subcategoria("TEST", "TEST")
        PanelNavegacionSubcategoria.ResumeLayout()
    End Sub

    Private Sub Click_en_boton_subcategoria(sender As Object, e As EventArgs)
        ' While navigation is disabled, clicks are ignored entirely: no highlight change and no
        ' save.
        If navegacion_activada = False Then Exit Sub

        '->Deshabilitamos el resto de botones
        For Each boton As Object In PanelNavegacionSubcategoria.Controls
            ' Every control in the subcategory panel is cast to Button, so any other control type
            ' placed there would raise InvalidCastException.
            DirectCast(boton, Button).BackColor = Color.Transparent
        Next
        '->Habilitamos el boton
        DirectCast(sender, Button).BackColor = DirectCast(sender, Button).FlatAppearance.MouseOverBackColor

        ' Defaults for list-based subcategories. The form-based cases hide PanelIndices again, and
        ' the range-based cases decide the selector's visibility themselves.
        PanelIndices.Visible = True
        PanelSelectorRangoIndices.Visible = False


        PanelNavegacionIndice.SuspendLayout()
        ' The old index buttons are removed before the new subcategory's entries are added.
        PanelNavegacionIndice.Controls.Clear()

        ' Late binding through CObj lets any form type be saved. Any exception, for instance when
        ' formulario_actual is Nothing or has no SaveData, is swallowed so that switching still
        ' proceeds.
        Try
            CObj(formulario_actual).SaveData()
        Catch ex As Exception

        End Try

        Select Case DirectCast(sender, Button).Name
            Case "E_Analog"
                For i As Integer = 0 To CurrentDevice.MaxAI - 1
                    ' On device IDs 10 and 14, inputs 2 and 3 get a pressure label numbered from
                    ' zero: i=2 gives "2-<Presión> 0" and i=3 gives "3-<Presión> 1". The
                    ' configured name is still shown.
                    If (CurrentDevice.ID = 10 Or CurrentDevice.ID = 14) AndAlso (i = 2 Or i = 3) Then
                        anadir_boton_indice("E_Analog_" & i, i & "-" & fLang.Translate("Presión") & " " & i - 2, AnalogConf(i).Nombre)
                    Else
                        anadir_boton_indice("E_Analog_" & i, i, AnalogConf(i).Nombre)
                    End If
                Next
                ' This auto-selects the first index, assuming the panel's first control holds the
                ' clickable control as its first child. With no index entries, Controls(0) would
                ' throw.
                Click_en_boton_indice(PanelNavegacionIndice.Controls(0).Controls(0), Nothing)
                LabelTituloSeccionActual.Text = fLang.Translate("Entradas Analógicas")
            Case "E_OneWire"
                For i As Integer = 0 To CurrentDevice.MaxOneW - 1
                    anadir_boton_indice("E_OneWire_" & i, i, OneWireConf(i).Nombre)
                Next
                Click_en_boton_indice(PanelNavegacionIndice.Controls(0).Controls(0), Nothing)
                LabelTituloSeccionActual.Text = fLang.Translate("Sondas")
            Case "E_Digital"
                For i As Integer = 0 To CurrentDevice.MaxDI - 1
                    ' On device IDs 3, 11 and 12, input 8 gets a fixed translated label and an
                    ' empty name instead of DigitalConf(8).Nombre.
                    If (i = 8) And ((CurrentDevice.ID = 3) Or (CurrentDevice.ID = 12) Or (CurrentDevice.ID = 11)) Then
                        anadir_boton_indice("E_Digital_" & i, fLang.Translate("8-Fallo red"), "")
                    Else
                        anadir_boton_indice("E_Digital_" & i, i, DigitalConf(i).Nombre)
                    End If
                Next
                ' E_Digital is always offered, so this auto-selection requires MaxDI to be at
                ' least 1.
                Click_en_boton_indice(PanelNavegacionIndice.Controls(0).Controls(0), Nothing)
                LabelTituloSeccionActual.Text = fLang.Translate("Entradas Digitales")
            Case "Caudal"
                For i As Integer = 0 To CurrentDevice.MaxFlow - 1
                    anadir_boton_indice("Caudal_" & i, i, CaudalConf(i).Nombre)
                Next
                Click_en_boton_indice(PanelNavegacionIndice.Controls(0).Controls(0), Nothing)
                LabelTituloSeccionActual.Text = fLang.Translate("Caudalímetros")
            Case "MODBUS"
                PanelSelectorRangoIndices.Controls.Clear()
                ' The range selector is only worth showing when there is more than one block of
                ' 16. For example, Lo=0 and Hi=15 gives one range with the selector hidden, while
                ' Lo=0 and Hi=40 yields 0-15, 16-31 and 32-40 with it visible.
                PanelSelectorRangoIndices.Visible = CurrentDevice.MODBUSHiCh - CurrentDevice.MODBUSLoCh >= 16
                For i As Integer = CurrentDevice.MODBUSLoCh To CurrentDevice.MODBUSHiCh Step 16
                    ' The last block is clipped to the high channel rather than running to i+15.
                    Dim max As Integer = If(CurrentDevice.MODBUSHiCh >= i + 15, i + 15, CurrentDevice.MODBUSHiCh)
                    anadir_boton_rango_indices("MB_RANGE_" & i & "_" & max, i & "-" & max)
                Next
                ' The first range is auto-selected, which requires at least one range button. The
                ' visibility condition for the MODBUS subcategory ensures Lo <= Hi.
                Click_en_boton_rango_indices(PanelSelectorRangoIndices.Controls(0), Nothing)
                LabelTituloSeccionActual.Text = "MODBUS"
            Case "Modulo"
                PanelSelectorRangoIndices.Controls.Clear()
                ' Same 16-channel blocking as MODBUS, over the expansion channel bounds.
                PanelSelectorRangoIndices.Visible = CurrentDevice.EXPHiCh - CurrentDevice.EXPLoCh >= 16
                For i As Integer = CurrentDevice.EXPLoCh To CurrentDevice.EXPHiCh Step 16
                    Dim max As Integer = If(CurrentDevice.EXPHiCh >= i + 15, i + 15, CurrentDevice.EXPHiCh)
                    anadir_boton_rango_indices("EXP_RANGE_" & i & "_" & max, i & "-" & max)
                Next
                Click_en_boton_rango_indices(PanelSelectorRangoIndices.Controls(0), Nothing)
                LabelTituloSeccionActual.Text = fLang.Translate("Expansiones")
            Case "E_Math"
                PanelSelectorRangoIndices.Controls.Clear()
                ' This uses a count rather than bounds, so the selector appears only above 16
                ' channels. For example, MaxMath=20 gives 0-15 and 16-19, and MaxMath=16 gives a
                ' single 0-15 with the selector hidden.
                PanelSelectorRangoIndices.Visible = CurrentDevice.MaxMath > 16
                For i As Integer = 0 To CurrentDevice.MaxMath - 1 Step 16
                    Dim max As Integer = If(CurrentDevice.MaxMath - 1 >= i + 15, i + 15, CurrentDevice.MaxMath - 1)
                    anadir_boton_rango_indices("MATH_RANGE_" & i & "_" & max, i & "-" & max)
                Next
                Click_en_boton_rango_indices(PanelSelectorRangoIndices.Controls(0), Nothing)
                LabelTituloSeccionActual.Text = fLang.Translate("Canales Matemáticos")
            Case "Flags"
                ' The flag list is fixed at 16 entries, independent of CurrentDevice.
                For i As Integer = 0 To 15
                    anadir_boton_indice("Flag_" & i, i, "")
                Next
                Click_en_boton_indice(PanelNavegacionIndice.Controls(0).Controls(0), Nothing)
                LabelTituloSeccionActual.Text = "Flags"
            Case "T_Real"
                PanelIndices.Visible = False
                ' Recording the shown form here makes it the one saved by SaveData on the next
                ' subcategory click.
                formulario_actual = fT_Real
                fT_Real.MdiParent = Me
                fT_Real.Show()
                fT_Real.BringToFront()
                ' After showing the real-time form, its general view is opened by invoking its
                ' button handler directly.
                fT_Real.BtnGeneral_Click(Nothing, Nothing)
            Case "Firmware"
                PanelIndices.Visible = False
                formulario_actual = fFirm
                fFirm.MdiParent = Me
                fFirm.Show()
                fFirm.BringToFront()
            Case "Historico"
                PanelIndices.Visible = False
                formulario_actual = fLog
                fLog.MdiParent = Me
                fLog.Show()
                fLog.BringToFront()
            Case "Pub_Sub"
                PanelIndices.Visible = False
                formulario_actual = fPub_Sub
                fPub_Sub.MdiParent = Me
                fPub_Sub.Show()
                fPub_Sub.BringToFront()
                ' LoadData is called after Show for this form. Firmware, Histórico and Terminal
                ' are shown without a LoadData call here.
                fPub_Sub.LoadData()
            Case "JunoMP"
                PanelIndices.Visible = False
                formulario_actual = fJunoMP
                fJunoMP.MdiParent = Me
                fJunoMP.Show()
                fJunoMP.BringToFront()
            Case "HidroLine"
                PanelIndices.Visible = False
                formulario_actual = fHidroLine
                fHidroLine.MdiParent = Me
                fHidroLine.Show()
                fHidroLine.BringToFront()
            Case "Avanzada"
                PanelIndices.Visible = False
                formulario_actual = formulario_Avanzada
                formulario_Avanzada.MdiParent = Me
                formulario_Avanzada.Show()
                formulario_Avanzada.BringToFront()
                ' The advanced form is reloaded each time it is opened. It is also the object
                ' whose UpdateMD_EXP_HiLoCh runs when the E/S category is built.
                formulario_Avanzada.LoadData()
            Case "General"
                PanelIndices.Visible = False
                formulario_actual = fGeneral
                fGeneral.MdiParent = Me
                fGeneral.Show()
                fGeneral.BringToFront()
                fGeneral.LoadData()
            Case "Aut_Voz"
                PanelIndices.Visible = False
                formulario_actual = formulario_Aut_Voz
                formulario_Aut_Voz.MdiParent = Me
                formulario_Aut_Voz.Show()
                formulario_Aut_Voz.BringToFront()
                formulario_Aut_Voz.LoadData()
            Case "Macros"
                PanelIndices.Visible = False
                formulario_actual = fMacros
                fMacros.MdiParent = Me
                fMacros.Show()
                fMacros.BringToFront()
                fMacros.LoadData()
            Case "MicroPLC"
                ' One index per MicroPLC page. This subcategory is offered only when MicroPLCEn is
                ' set, and the auto-click that follows requires MaxPlcPage to be at least 1.
                For i As Integer = 0 To CurrentDevice.MaxPlcPage - 1
                    anadir_boton_indice("MicroPLC_" & i, i, "")
                Next
                Click_en_boton_indice(PanelNavegacionIndice.Controls(0).Controls(0), Nothing)
                LabelTituloSeccionActual.Text = fLang.Translate("Página")
            Case "Terminal"
                PanelIndices.Visible = False
                formulario_actual = fTerminal
                fTerminal.MdiParent = Me
                fTerminal.Show()
                fTerminal.BringToFront()
            Case "CTimer"
                ' Timers are grouped four per index button, covering 16 timers per kind. The index
                ' button names encode the group bounds.
                anadir_boton_indice("CTimer0_3", "0-3", "")
                anadir_boton_indice("CTimer4_7", "4-7", "")
                anadir_boton_indice("CTimer8_11", "8-11", "")
                anadir_boton_indice("CTimer12_15", "12-15", "")
                Click_en_boton_indice(PanelNavegacionIndice.Controls(0).Controls(0), Nothing)
                LabelTituloSeccionActual.Text = fLang.Translate("Temporizadores Cíclicos")
            Case "WTimer"
                anadir_boton_indice("WTimer0_3", "0-3", "")
                anadir_boton_indice("WTimer4_7", "4-7", "")
                anadir_boton_indice("WTimer8_11", "8-11", "")
                anadir_boton_indice("WTimer12_15", "12-15", "")
                Click_en_boton_indice(PanelNavegacionIndice.Controls(0).Controls(0), Nothing)
                LabelTituloSeccionActual.Text = fLang.Translate("Temporizadores Semanales")
            Case "MTimer"
                anadir_boton_indice("MTimer0_3", "0-3", "")
                anadir_boton_indice("MTimer4_7", "4-7", "")
                anadir_boton_indice("MTimer8_11", "8-11", "")
                anadir_boton_indice("MTimer12_15", "12-15", "")
                Click_en_boton_indice(PanelNavegacionIndice.Controls(0).Controls(0), Nothing)
                LabelTituloSeccionActual.Text = fLang.Translate("Temporizadores Mensuales")
            Case "LTimer"
                anadir_boton_indice("LTimer0_3", "0-3", "")
                anadir_boton_indice("LTimer4_7", "4-7", "")
                anadir_boton_indice("LTimer8_11", "8-11", "")
                anadir_boton_indice("LTimer12_15", "12-15", "")
                Click_en_boton_indice(PanelNavegacionIndice.Controls(0).Controls(0), Nothing)
                LabelTituloSeccionActual.Text = fLang.Translate("Temporizadores Largos")
            Case "TEST"
                PanelIndices.Visible = False
                ' The test view is opened through ShowDeviceTest rather than by assigning
                ' formulario_actual, so it does not become the form saved on the next click.
                ShowDeviceTest()
        End Select

        ' This pairs with the SuspendLayout above, so the index panel lays out once after all of
        ' its buttons exist.
        PanelNavegacionIndice.ResumeLayout()
        ' Mono shows a panel again without restacking it, which leaves it under the MDI client.
        PanelSelectorRangoIndices.BringToFront()
        ' PanelIndices is brought forward last, so it ends up above the range selector. Both are
        ' restacked on every click, including the cases that just hid them.
        PanelIndices.BringToFront()
    End Sub



End Class
End Namespace
