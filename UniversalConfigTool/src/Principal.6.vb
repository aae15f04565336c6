' Runs the form's navigation overlay: SuperBoton toggles the category panel, and a lazily created
' MouseDetector closes open panels through a 200 ms timer after any mouse click. Subcategory,
' range and index buttons are built at run time by copying the look of hidden template buttons.
' Clicking a range button decodes its Name into a type and bounds, rebuilds PanelNavegacionIndice
' with one two-button group per index, then clicks the first group. Subcategory buttons show a
' gear image when any matching entry in the shared configuration arrays is named or enabled. The
' index groups can later have their subtitle text or image changed by key.
Imports System, System.IO.Ports
Imports System.Threading
Imports wclCommon, wclBluetooth, wclCommunication
Imports System.Web
Imports System.Web.HttpUtility

Namespace UniversalConfigTool
Partial Public Class Principal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Acts only while navegacion_activada is set, but it always stops TimerSuperBoton first, so a
    ''' pending auto-close tick cannot toggle the panel again after this press.
    ''' </summary>
    Private Sub SuperBoton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SuperBoton.Click
        ' The detector is created on first use. Because its events are bound with Handles,
        ' assigning the field is what connects the two mouse-click handlers below.
        If MouseDetector Is Nothing Then
            MouseDetector = New MouseDetector
        End If
        TimerSuperBoton.Enabled = False
        If navegacion_activada Then
            If PanelNavegacionCategoria.Visible = False Then
                Try
                    ' This late-bound call compiles whatever the type of formulario_actual, and is
                    ' made before the overlay opens so current edits are kept. If the form has no
                    ' SaveData or the save throws, the error is swallowed and the panel still
                    ' opens.
                    CObj(formulario_actual).SaveData()
                Catch ex As Exception
                End Try

                PanelNavegacionCategoria.Visible = True
                PanelSuperBoton.Visible = True

                ' The calls run in this order because each BringToFront places its control above
                ' the ones before it. PanelSuperBoton ends on top, then the category panel, then
                ' SuperBoton.
                SuperBoton.BringToFront()
                PanelNavegacionCategoria.BringToFront()
                PanelSuperBoton.BringToFront()

                ' After the main menu is set, the highlighted subcategory button is found by its
                ' BackColor matching its MouseOverBackColor. Only that one button gets its gear
                ' icon rechecked, and the loop stops at the first match.
                MenuMainButton("General")
                ' The loop variable is typed as Button, so any other kind of control in
                ' PanelNavegacionSubcategoria would raise an invalid cast here.
                For Each boton As System.Windows.Forms.Button In PanelNavegacionSubcategoria.Controls
                    If boton.BackColor = boton.FlatAppearance.MouseOverBackColor Then
                        comprobar_icono_engranaje_elementos_subcategoria(boton)
                        Exit For
                    End If
                Next
            Else
                PanelNavegacionCategoria.Visible = False
                PanelSuperBoton.Visible = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Left and right clicks do the same thing. They only arm the timer when one of the three
    ''' overlay panels is open, and the timer closes it 200 ms later.
    ''' </summary>
    Private Sub MouseDetector_MouseLeftButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MouseDetector.MouseLeftButtonClick
        If PanelNavegacionCategoria.Visible Or PanelModelo.Visible Or PanelIdioma.Visible Then
            TimerSuperBoton.Interval = 200
            TimerSuperBoton.Enabled = True
        End If
    End Sub

    Private Sub MouseDetector_MouseRightButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MouseDetector.MouseRightButtonClick
        If PanelNavegacionCategoria.Visible Or PanelModelo.Visible Or PanelIdioma.Visible Then
            TimerSuperBoton.Interval = 200
            TimerSuperBoton.Enabled = True
        End If
    End Sub


    ''' <summary>
    ''' Each open panel is closed by calling its own toggle handler, which hides a visible panel.
    ''' This handler never stops the timer itself; SuperBoton_Click does that when it runs.
    ''' </summary>
    Private Sub TimerSuperBoton_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerSuperBoton.Tick
        If PanelNavegacionCategoria.Visible Then SuperBoton_Click(Nothing, Nothing)
        If PanelModelo.Visible Then BtnSeleccionModelo_Click(Nothing, Nothing)
        If PanelIdioma.Visible Then BtnSeleccionIdioma_Click(Nothing, Nothing)
    End Sub
    ''' <summary>
    ''' Sets the button's image to the gear when the category named by boton.Name has at least one
    ''' configured entry, and otherwise sets it to Nothing. A name that matches no Case falls
    ''' through to the clear at the end.
    ''' </summary>
    Private Sub comprobar_icono_engranaje_elementos_subcategoria(ByRef boton As System.Windows.Forms.Button)
        Dim i As Integer
        Dim j As Integer
        Dim k As Integer
        Dim l As Integer
        Dim m As Integer
        Dim indice_modulo As Int16
        Dim texto_actual As String
        Dim indice_MB As Int16
        Dim indice_math As Integer
        Dim indice_flags As Integer
        Dim indice_ctimer As Int16
        Dim indice_wtimer As Int16
        Dim indice_mtimer As Int16
        Dim indice_ltimer As Int16
        Select Case boton.Name
            Case "E_Analog"
                ' Analog, OneWire, Digital and Math check indices 0 up to the device maximum minus
                ' one. Any non-empty Nombre is enough to show the gear.
                For i = 0 To CurrentDevice.MaxAI - 1
                    If AnalogConf(i).Nombre <> "" Then
                        boton.Image = ImagenEngranaje.Image
                        Exit Sub
                    End If
                Next
            Case "E_OneWire"
                For j = 0 To CurrentDevice.MaxOneW - 1
                    If OneWireConf(j).Nombre <> "" Then
                        boton.Image = ImagenEngranaje.Image
                        Exit Sub
                    End If
                Next
            Case "E_Digital"
                For k = 0 To CurrentDevice.MaxDI - 1
                    If DigitalConf(k).Nombre <> "" Then
                        boton.Image = ImagenEngranaje.Image
                        Exit Sub
                    End If
                Next
            Case "Total"
                ' This loop runs from 0 to MaxFlow inclusive, so it reads one more CaudalConf
                ' entry than the Caudal case below.
                For l = 0 To CurrentDevice.MaxFlow
                    If CaudalConf(l).TotalNombre <> "" Then
                        boton.Image = ImagenEngranaje.Image
                        Exit Sub
                    End If
                Next
            Case "Caudal"
                For m = 0 To CurrentDevice.MaxFlow - 1
                    ' A flow channel counts as configured if it has either a name or a total name.
                    If CaudalConf(m).Nombre <> "" Or CaudalConf(m).TotalNombre <> "" Then
                        boton.Image = ImagenEngranaje.Image
                        Exit Sub
                    End If
                Next
            Case "MODBUS"
                ' MODBUS and module channels are scanned over the device's inclusive Lo..Hi range.
                ' If Lo is greater than Hi, the loop body never runs and the gear is cleared.
                For indice_MB = CurrentDevice.MODBUSLoCh To CurrentDevice.MODBUSHiCh
                    If MODBUSConf(indice_MB).Nombre <> "" Then
                        boton.Image = ImagenEngranaje.Image
                        Exit Sub
                    End If
                Next
            Case "Modulo"
                For indice_modulo = CurrentDevice.EXPLoCh To CurrentDevice.EXPHiCh
                    'para conocer qué valor se va a extraer de los ajustes
                    'del módulo, primero miramos el modo de trabajo
                    texto_actual = ""
                    ' Mode picks which name field is read. For example, Mode 3 reads C_Nombre.
                    ' Mode 0, or any value outside 1–7, leaves the text empty, so that module
                    ' never shows the gear.
                    Select Case ModulosConf(indice_modulo).Mode
                        Case 0
                            texto_actual = ""
                        Case 1
                            texto_actual = ModulosConf(indice_modulo).D_Nombre
                        Case 2
                            texto_actual = ModulosConf(indice_modulo).Q_Nombre
                        Case 3
                            texto_actual = ModulosConf(indice_modulo).C_Nombre
                        Case 4
                            texto_actual = ModulosConf(indice_modulo).A_Nombre
                        Case 5
                            texto_actual = ModulosConf(indice_modulo).DO_Nombre
                        Case 6
                            texto_actual = ModulosConf(indice_modulo).T_Nombre
                        Case 7
                            texto_actual = ModulosConf(indice_modulo).AO_Nombre
                    End Select
                    If texto_actual <> "" Then
                        boton.Image = ImagenEngranaje.Image
                        Exit Sub
                    End If
                Next
            Case "E_Math"
                For indice_math = 0 To CurrentDevice.MaxMath - 1
                    If MathConf(indice_math).Nombre <> "" Then
                        boton.Image = ImagenEngranaje.Image
                        Exit Sub
                    End If
                Next
            Case "Flags"
                ' Flags and the four timer kinds always check exactly 16 entries, 0 to 15,
                ' whatever the device.
                For indice_flags = 0 To 15
                    ' Only the first element of HabilAlarma is checked. An enabled alarm shows the
                    ' gear even when the flag has no name.
                    If FlagConf(indice_flags).Nombre <> "" Or FlagConf(indice_flags).HabilAlarma(0) = True Then
                        boton.Image = ImagenEngranaje.Image
                        Exit Sub
                    End If
                Next
            Case "CTimer"
                For indice_ctimer = 0 To 15
                    If CTimerConf(indice_ctimer).HabilTimer Then
                        boton.Image = ImagenEngranaje.Image
                        Exit Sub
                    End If
                Next
            Case "WTimer"
                For indice_wtimer = 0 To 15
                    If WTimerConf(indice_wtimer).HabilTimer Then
                        boton.Image = ImagenEngranaje.Image
                        Exit Sub
                    End If
                Next
            Case "MTimer"
                For indice_mtimer = 0 To 15
                    If MTimerConf(indice_mtimer).HabilTimer Then
                        boton.Image = ImagenEngranaje.Image
                        Exit Sub
                    End If
                Next
            Case "LTimer"
                For indice_ltimer = 0 To 15
                    If LTimerConf(indice_ltimer).HabilTimer Then
                        boton.Image = ImagenEngranaje.Image
                        Exit Sub
                    End If
                Next
        End Select
        ' This line is reached only when no entry matched, so it removes a gear left over from an
        ' earlier check.
        boton.Image = Nothing
    End Sub
    ''' <summary>
    ''' The button copies its look from the hidden template BtnPatronNavegacionSubcategoria. Its
    ''' Name must be one of the keys used in comprobar_icono_engranaje_elementos_subcategoria, such
    ''' as "E_Analog", or its gear is always cleared. The button is returned so the caller can
    ''' adjust it further.
    ''' </summary>
    Private Function anadir_boton_subcategoria(ByRef id_boton As String, ByRef texto_boton As String) As System.Windows.Forms.Button
        Dim nuevo_boton As New System.Windows.Forms.Button
        nuevo_boton.Name = id_boton
        nuevo_boton.BackColor = BtnPatronNavegacionSubcategoria.BackColor
        nuevo_boton.BackgroundImage = BtnPatronNavegacionSubcategoria.BackgroundImage
        nuevo_boton.BackgroundImageLayout = BtnPatronNavegacionSubcategoria.BackgroundImageLayout
        nuevo_boton.ForeColor = BtnPatronNavegacionSubcategoria.ForeColor
        nuevo_boton.Font = BtnPatronNavegacionSubcategoria.Font
        nuevo_boton.Size = BtnPatronNavegacionSubcategoria.Size
        nuevo_boton.ImageAlign = BtnPatronNavegacionSubcategoria.ImageAlign
        nuevo_boton.TextAlign = BtnPatronNavegacionSubcategoria.TextAlign
        nuevo_boton.FlatStyle = BtnPatronNavegacionSubcategoria.FlatStyle
        nuevo_boton.FlatAppearance.BorderColor = BtnPatronNavegacionSubcategoria.FlatAppearance.BorderColor
        nuevo_boton.FlatAppearance.BorderSize = BtnPatronNavegacionSubcategoria.FlatAppearance.BorderSize
        nuevo_boton.FlatAppearance.MouseDownBackColor = BtnPatronNavegacionSubcategoria.FlatAppearance.MouseDownBackColor
        nuevo_boton.FlatAppearance.MouseOverBackColor = BtnPatronNavegacionSubcategoria.FlatAppearance.MouseOverBackColor
        nuevo_boton.TextImageRelation = BtnPatronNavegacionSubcategoria.TextImageRelation
        nuevo_boton.UseVisualStyleBackColor = BtnPatronNavegacionSubcategoria.UseVisualStyleBackColor
        nuevo_boton.Margin = BtnPatronNavegacionSubcategoria.Margin
        nuevo_boton.Padding = BtnPatronNavegacionSubcategoria.Padding
        nuevo_boton.Text = texto_boton
        AddHandler nuevo_boton.Click, AddressOf Click_en_boton_subcategoria
        PanelNavegacionSubcategoria.Controls.Add(nuevo_boton)
        Return nuevo_boton
    End Function
    ''' <summary>
    ''' The Name must have at least four parts separated by underscores. Part 0 is the type ("MATH",
    ''' "MB" or "EXP"), and parts 2 and 3 are the lower and upper index. For example, "MB_x_10_19"
    ''' selects MODBUS 10..19; part 1 is never read.
    ''' </summary>
    Private Sub anadir_boton_rango_indices(ByRef id_boton As String, ByRef texto_boton As String)
        Dim nuevo_boton As New System.Windows.Forms.Button

        nuevo_boton.Name = id_boton
        ' A Transparent background marks a range button as unselected.
        ' Click_en_boton_rango_indices relies on this, switching the chosen one to its
        ' MouseOverBackColor.
        nuevo_boton.BackColor = System.Drawing.Color.Transparent
        nuevo_boton.ForeColor = BtnPatronRangoIndices.ForeColor
        nuevo_boton.Font = BtnPatronRangoIndices.Font
        nuevo_boton.Size = BtnPatronRangoIndices.Size
        nuevo_boton.ImageAlign = BtnPatronRangoIndices.ImageAlign
        nuevo_boton.BackgroundImage = BtnPatronRangoIndices.BackgroundImage
        nuevo_boton.BackgroundImageLayout = BtnPatronRangoIndices.BackgroundImageLayout
        nuevo_boton.TextAlign = BtnPatronRangoIndices.TextAlign
        nuevo_boton.AutoSize = BtnPatronRangoIndices.AutoSize
        nuevo_boton.FlatStyle = BtnPatronRangoIndices.FlatStyle
        nuevo_boton.FlatAppearance.BorderColor = BtnPatronRangoIndices.FlatAppearance.BorderColor
        nuevo_boton.FlatAppearance.BorderSize = BtnPatronRangoIndices.FlatAppearance.BorderSize
        nuevo_boton.FlatAppearance.MouseDownBackColor = BtnPatronRangoIndices.FlatAppearance.MouseDownBackColor
        nuevo_boton.FlatAppearance.MouseOverBackColor = BtnPatronRangoIndices.FlatAppearance.MouseOverBackColor
        nuevo_boton.TextImageRelation = BtnPatronRangoIndices.TextImageRelation
        nuevo_boton.UseVisualStyleBackColor = BtnPatronRangoIndices.UseVisualStyleBackColor
        nuevo_boton.Margin = BtnPatronRangoIndices.Margin
        nuevo_boton.Text = texto_boton
        AddHandler nuevo_boton.Click, AddressOf Click_en_boton_rango_indices
        PanelSelectorRangoIndices.Controls.Add(nuevo_boton)
    End Sub
    Private Sub Click_en_boton_rango_indices(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim boton As System.Object
        ' All range buttons are reset first so only one stays highlighted. Every control in the
        ' panel is cast to Button.
        For Each boton In PanelSelectorRangoIndices.Controls
            CType(boton, System.Windows.Forms.Button).BackColor = System.Drawing.Color.Transparent
        Next
        CType(sender, System.Windows.Forms.Button).BackColor = CType(sender, System.Windows.Forms.Button).FlatAppearance.MouseOverBackColor
        ' The split parts are converted to Integer implicitly. A non-numeric part throws an
        ' invalid cast, and a name with fewer than four parts throws an index error.
        generar_indices_rango_seleccionado(CType(sender, System.Windows.Forms.Button).Name.Split("_")(2), CType(sender, System.Windows.Forms.Button).Name.Split("_")(3), CType(sender, System.Windows.Forms.Button).Name.Split("_")(0))
    End Sub
    ''' <summary>
    ''' Rebuilds the index panel for one range. MATH uses the bounds exactly as given. MB and EXP
    ''' clip them to the device's channel range. For example, MODBUSLoCh 5 and MODBUSHiCh 40 with a
    ''' range of 0..19 give buttons 5..19.
    ''' </summary>
    Private Sub generar_indices_rango_seleccionado(ByVal indice_inferior As Integer, ByVal indice_superior As Integer, ByVal tipo As String)
        Dim i As Integer
        Dim j As Int16
        Dim desde As Int16
        Dim hasta As Int16
        Dim desde_modulo As Int16
        Dim hasta_modulo As Int16
        Dim texto_modulo As String = ""
        PanelNavegacionIndice.Controls.Clear()
        Select Case tipo
            Case "MATH"
                ' MATH bounds are not checked against MaxMath, so MathConf must cover every index
                ' in the range.
                For i = indice_inferior To indice_superior
                    ' The Integer i goes into a ByRef String parameter, so its text is passed as a
                    ' temporary copy and becomes the button's label.
                    anadir_boton_indice("E_Math_" & i, i, MathConf(i).Nombre)
                Next
            Case "MB"
                desde = CurrentDevice.MODBUSLoCh
                hasta = CurrentDevice.MODBUSHiCh
                If desde < indice_inferior Then desde = indice_inferior
                If hasta > indice_superior Then hasta = indice_superior
                For j = desde To hasta
                    anadir_boton_indice("MODBUS_" & j, j, MODBUSConf(j).Nombre)
                Next
            Case "EXP"
                desde_modulo = CurrentDevice.EXPLoCh
                hasta_modulo = CurrentDevice.EXPHiCh
                If desde_modulo < indice_inferior Then desde_modulo = indice_inferior
                If hasta_modulo > indice_superior Then hasta_modulo = indice_superior
                ' The subtitle comes from the same Mode-to-field choice used for the gear icon.
                ' texto_modulo is not reset on each pass, so a Mode outside 0–7 repeats the
                ' previous module's text, or "" for the first module.
                For j = desde_modulo To hasta_modulo
                    Select Case ModulosConf(j).Mode
                        Case 0
                            texto_modulo = ""
                        Case 1
                            texto_modulo = ModulosConf(j).D_Nombre
                        Case 2
                            texto_modulo = ModulosConf(j).Q_Nombre
                        Case 3
                            texto_modulo = ModulosConf(j).C_Nombre
                        Case 4
                            texto_modulo = ModulosConf(j).A_Nombre
                        Case 5
                            texto_modulo = ModulosConf(j).DO_Nombre
                        Case 6
                            texto_modulo = ModulosConf(j).T_Nombre
                        Case 7
                            texto_modulo = ModulosConf(j).AO_Nombre
                    End Select
                    anadir_boton_indice("Modulo_" & j, j, texto_modulo)
                Next
        End Select
        'hacer click en el primer botón
        Click_en_boton_indice(PanelNavegacionIndice.Controls(0).Controls(0), Nothing)
    End Sub
    ''' <summary>
    ''' Each index becomes a Panel holding two buttons stacked vertically: the index number on top
    ''' and its subtitle below. The panel's height is the sum of the two template heights, and its
    ''' width is that of BtnPatronIndice.
    ''' </summary>
    Private Sub anadir_boton_indice(ByRef id_boton As String, ByRef texto_boton As String, ByRef texto_subtitulo As String)
        Dim group As New System.Windows.Forms.Panel
        group.Size = New System.Drawing.Size(BtnPatronIndice.Width, BtnPatronIndice.Height + BtnPatronSubtituloIndice.Height)
        group.Margin = New System.Windows.Forms.Padding(0)
        Dim boton_indice As New System.Windows.Forms.Button
        ' The top button uses id_boton as its Name and the lower one uses id_boton & "subtitulo".
        ' The two cambiar_* methods find each button by these keys.
        boton_indice.Name = id_boton
        boton_indice.BackColor = System.Drawing.Color.Transparent
        boton_indice.ForeColor = BtnPatronIndice.ForeColor
        boton_indice.Font = BtnPatronIndice.Font
        boton_indice.Size = BtnPatronIndice.Size
        boton_indice.ImageAlign = BtnPatronIndice.ImageAlign
        boton_indice.BackgroundImage = BtnPatronIndice.BackgroundImage
        boton_indice.BackgroundImageLayout = BtnPatronIndice.BackgroundImageLayout
        boton_indice.TextAlign = BtnPatronIndice.TextAlign
        boton_indice.FlatStyle = BtnPatronIndice.FlatStyle
        boton_indice.FlatAppearance.BorderColor = BtnPatronIndice.FlatAppearance.BorderColor
        boton_indice.FlatAppearance.BorderSize = BtnPatronIndice.FlatAppearance.BorderSize
        boton_indice.FlatAppearance.MouseDownBackColor = BtnPatronIndice.FlatAppearance.MouseDownBackColor
        boton_indice.FlatAppearance.MouseOverBackColor = BtnPatronIndice.FlatAppearance.MouseOverBackColor
        boton_indice.TextImageRelation = BtnPatronIndice.TextImageRelation
        boton_indice.UseVisualStyleBackColor = BtnPatronIndice.UseVisualStyleBackColor
        boton_indice.Margin = BtnPatronIndice.Margin
        boton_indice.Text = texto_boton
        ' Both buttons share the click and hover handlers, so hovering either one colors the whole
        ' group through its Parent.
        AddHandler boton_indice.Click, AddressOf Click_en_boton_indice
        AddHandler boton_indice.MouseEnter, AddressOf MouseEnter_en_boton_subnavegacion
        AddHandler boton_indice.MouseLeave, AddressOf MouseLeave_en_boton_subnavegacion
        group.Controls.Add(boton_indice)
        ' Position is set inside the group: the top button at 0, and the subtitle at
        ' BtnPatronIndice.Height. With heights of 30 and 20, for example, the subtitle starts at
        ' y=30 in a group 50 high.
        boton_indice.Location = New System.Drawing.Point(0, 0)
        ' The variable is reused for the subtitle button; the first button stays in the group's
        ' Controls.
        boton_indice = New System.Windows.Forms.Button
        boton_indice.Name = id_boton & "subtitulo"
        boton_indice.BackColor = System.Drawing.Color.Transparent
        boton_indice.ForeColor = BtnPatronSubtituloIndice.ForeColor
        boton_indice.Font = BtnPatronSubtituloIndice.Font
        boton_indice.Size = BtnPatronSubtituloIndice.Size
        boton_indice.ImageAlign = BtnPatronSubtituloIndice.ImageAlign
        boton_indice.BackgroundImage = BtnPatronSubtituloIndice.BackgroundImage
        boton_indice.BackgroundImageLayout = BtnPatronSubtituloIndice.BackgroundImageLayout
        boton_indice.TextAlign = BtnPatronSubtituloIndice.TextAlign
        boton_indice.FlatStyle = BtnPatronSubtituloIndice.FlatStyle
        boton_indice.FlatAppearance.BorderColor = BtnPatronSubtituloIndice.FlatAppearance.BorderColor
        boton_indice.FlatAppearance.BorderSize = BtnPatronSubtituloIndice.FlatAppearance.BorderSize
        boton_indice.FlatAppearance.MouseDownBackColor = BtnPatronSubtituloIndice.FlatAppearance.MouseDownBackColor
        boton_indice.FlatAppearance.MouseOverBackColor = BtnPatronSubtituloIndice.FlatAppearance.MouseOverBackColor
        boton_indice.TextImageRelation = BtnPatronSubtituloIndice.TextImageRelation
        boton_indice.UseVisualStyleBackColor = BtnPatronSubtituloIndice.UseVisualStyleBackColor
        boton_indice.Margin = BtnPatronSubtituloIndice.Margin
        boton_indice.Text = texto_subtitulo
        AddHandler boton_indice.Click, AddressOf Click_en_boton_indice
        AddHandler boton_indice.MouseEnter, AddressOf MouseEnter_en_boton_subnavegacion
        AddHandler boton_indice.MouseLeave, AddressOf MouseLeave_en_boton_subnavegacion
        group.Controls.Add(boton_indice)
        boton_indice.Location = New System.Drawing.Point(0, BtnPatronIndice.Height)
        PanelNavegacionIndice.Controls.Add(group)
    End Sub
    ''' <summary>
    ''' Colors the parent group, not the button, with the hover color. Any error, such as a sender
    ''' that is not a Button, is ignored.
    ''' </summary>
    Private Sub MouseEnter_en_boton_subnavegacion(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            CType(sender, System.Windows.Forms.Button).Parent.BackColor = CType(sender, System.Windows.Forms.Button).FlatAppearance.MouseOverBackColor
        Catch ex As Exception
        End Try
    End Sub
    Private Sub MouseLeave_en_boton_subnavegacion(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' A group whose Tag is "activado" keeps its highlight when the mouse leaves. A group
            ' with any other Tag, including none, goes back to the button's own BackColor, which
            ' is Transparent.
            If CType(sender.Parent, System.Windows.Forms.Panel).Tag <> "activado" Then
                CType(sender, System.Windows.Forms.Button).Parent.BackColor = CType(sender, System.Windows.Forms.Button).BackColor
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Each group is searched for a child with the key id_boton, which is usually the "subtitulo"
    ''' name. Text is written only when it differs. Nothing happens while the index panel is hidden,
    ''' and errors are swallowed.
    ''' </summary>
    Sub cambiar_subtitulo_boton_subnavegacion(ByRef id_boton As String, ByRef texto As String)
        Try
            If PanelNavegacionIndice.Visible Then
                For Each boton As Object In PanelNavegacionIndice.Controls
                    If boton.Controls.ContainsKey(id_boton) Then
                        If Not CType(boton.Controls(id_boton), System.Windows.Forms.Button).Text = texto Then CType(boton.Controls(id_boton), System.Windows.Forms.Button).Text = texto
                    End If
                Next
            End If
        Catch ex As Exception
        End Try
    End Sub
    Sub cambiar_imagen_fondo_subtitulo_subnavegacion(ByRef id_boton As String, ByRef imagen As Image)
        Try
            If PanelNavegacionIndice.Visible Then
                For Each boton As Object In PanelNavegacionIndice.Controls
                    If boton.Controls.ContainsKey(id_boton) Then
                        ' The image is compared by reference with Is, so a different Image object
                        ' is assigned even if it looks the same.
                        If Not CType(boton.Controls(id_boton), System.Windows.Forms.Button).Image Is imagen Then CType(boton.Controls(id_boton), System.Windows.Forms.Button).Image = imagen
                    End If
                Next
            End If
        Catch ex As Exception
        End Try
    End Sub
End Class
End Namespace
