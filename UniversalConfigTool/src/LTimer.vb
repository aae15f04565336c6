Namespace UniversalConfigTool
''' <summary>
''' Shows four of the sixteen LTimerConf entries, starting at Index. ChangeIndex selects which four.
''' </summary>
Public Class LTimer

    ''' <summary>
    ''' Index is the number of the first timer shown. LoadData and SaveData use Index + 3, so Index
    ''' must stay between 0 and 12 to keep within the sixteen entries.
    ''' </summary>
    Dim Index As Short
    Dim DataLock As New Object

    ' **************************************************************************************************************
    ' Nombre:           BotonEditar
    ' Descripción:      Evento activado al hacer clic sobre el botón de edición de acciones a ejecutar por un LTimer
    '
    ' Entradas:         sender : objeto llamante a la función (el botón que se ha pulsado)
    '                   e : parámetros del evento (no se utiliza)
    ' Salidas:          Ninguna
    ' **************************************************************************************************************
    Private Sub BotonEditar_Click(sender As Object, e As EventArgs) Handles _BotonEditar_0.Click, _BotonEditar_1.Click, _BotonEditar_2.Click, _BotonEditar_3.Click
        
        ' The timer slot is taken from the last character of the control name, so "_BotonEditar_2"
        ' gives 2. This only works while the suffixes stay single digits from 0 to 3.
        Dim Button = CType(sender, Button)

        ' Se obtiene el índice del LTimer a partir del nombre del botón
        Dim LTimerIndex As Short = Val(Mid$(Button.Name, Button.Name.Length, 1))

        Dim x As Short
        ' Se cargan las acciones definidas en el LTimer seleccionado al fichero Actions para su selección / modificación
        For x = 0 To 7 Step 1
            ' Actions is the buffer that fActEdit works on. The slot is Index plus the button
            ' number, so with Index 4 the third button edits LTimerConf(6). Each timer holds eight
            ' actions, 0 to 7.
            Actions(x) = LTimerConf(Index + LTimerIndex).Act(x)
        Next

        ' Se lanza el cuadro de diálogo para editar las acciones a ejecutar
        fActEdit.Owner = Principal
        ' ShowDialog is modal, so the copy back below runs only after the dialog closes. It runs
        ' however the dialog was closed, because no dialog result is checked.
        fActEdit.ShowDialog()

        ' Se toman las acciones configuradas para su almacenamiento en el LTimer seleccionado
        For x = 0 To 7 Step 1
            ' Actions are written straight into LTimerConf here, unlike the enable flag and
            ' period, which reach LTimerConf only through SaveData.
            LTimerConf(Index + LTimerIndex).Act(x) = Actions(x)
        Next
    End Sub

    ' **************************************************************************************************************
    ' Nombre:           LTimer_Load
    ' Descripción:      Evento lanzado al cargar el formulario. Actualiza los textos del mismo
    '                   al lenguaje actual
    '
    ' Entradas:         sender : provoca el envío del evento (dependiente del sistema). No se utiliza
    '                   e : lista de argumentos asociados al evento. No se utiliza
    ' Salidas:          Ninguna
    ' **************************************************************************************************************
    Private Sub LTimer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Activated also calls LoadText, so the texts follow the current language whenever the
        ' form comes to the front.
        LoadText()
    End Sub

    ' **************************************************************************************************************
    ' Nombre:           LoadText
    ' Descripción:      Actualiza los textos del formulario al lenguaje actual
    '
    ' Entradas:         Ninguna
    ' Salidas:          Ninguna
    ' **************************************************************************************************************
    Public Sub LoadText()
        Dim Data As String
        ' Titles carry the absolute timer number, so with Index 8 the frames read "Temporizador 8"
        ' to "Temporizador 11".
        _FrameTimer_0.Text = fLang.Translate("Temporizador ", -1) & CStr(Index + 0)
        _FrameTimer_1.Text = fLang.Translate("Temporizador ", -1) & CStr(Index + 1)
        _FrameTimer_2.Text = fLang.Translate("Temporizador ", -1) & CStr(Index + 2)
        _FrameTimer_3.Text = fLang.Translate("Temporizador ", -1) & CStr(Index + 3)

        Data = "Acciones a ejecutar" : _FrameAcciones_0.Text = fLang.Translate(Data, -1)
        Data = "Acciones a ejecutar" : _FrameAcciones_1.Text = fLang.Translate(Data, -1)
        Data = "Acciones a ejecutar" : _FrameAcciones_2.Text = fLang.Translate(Data, -1)
        Data = "Acciones a ejecutar" : _FrameAcciones_3.Text = fLang.Translate(Data, -1)

        ' These texts replace the ones set in the designer each time the form loads or is
        ' activated.
        Data = "Rango horario de habilitación" : _FrameHorario_0.Text = fLang.Translate(Data, -1)
        Data = "Rango horario de habilitación" : _FrameHorario_1.Text = fLang.Translate(Data, -1)
        Data = "Rango horario de habilitación" : _FrameHorario_2.Text = fLang.Translate(Data, -1)
        Data = "Rango horario de habilitación" : _FrameHorario_3.Text = fLang.Translate(Data, -1)

        Data = "Habilitar temporiz." : _TimerHabil_0.Text = fLang.Translate(Data, -1)
        Data = "Habilitar temporiz." : _TimerHabil_1.Text = fLang.Translate(Data, -1)
        Data = "Habilitar temporiz." : _TimerHabil_2.Text = fLang.Translate(Data, -1)
        Data = "Habilitar temporiz." : _TimerHabil_3.Text = fLang.Translate(Data, -1)

        Data = "Editar" : _BotonEditar_0.Text = fLang.Translate(Data, -1)
        Data = "Editar" : _BotonEditar_1.Text = fLang.Translate(Data, -1)
        Data = "Editar" : _BotonEditar_2.Text = fLang.Translate(Data, -1)
        Data = "Editar" : _BotonEditar_3.Text = fLang.Translate(Data, -1)

        Data = "Ejecutar cada:" : _LabelCada_0.Text = fLang.Translate(Data, -1)
        Data = "Ejecutar cada:" : _LabelCada_1.Text = fLang.Translate(Data, -1)
        Data = "Ejecutar cada:" : _LabelCada_2.Text = fLang.Translate(Data, -1)
        Data = "Ejecutar cada:" : _LabelCada_3.Text = fLang.Translate(Data, -1)

        Data = "Días" : _LabelDias_0.Text = fLang.Translate(Data, -1)
        Data = "Días" : _LabelDias_1.Text = fLang.Translate(Data, -1)
        Data = "Días" : _LabelDias_2.Text = fLang.Translate(Data, -1)
        Data = "Días" : _LabelDias_3.Text = fLang.Translate(Data, -1)
    End Sub

    ' **************************************************************************************************************
    ' Nombre:           ChangeIndex
    ' Descripción:      Función llamada cuando se cambia de LTimer en el menú de selección de los mismos
    '
    ' Entradas:         NewIndex    : Nuevo índice del LTimer a mostrar
    ' Salidas:          Ninguna
    ' **************************************************************************************************************
    Public Sub ChangeIndex(ByRef NewIndex As Short)

        ' Se actualiza el LTimer a mostrar en el formulario
        Index = NewIndex

        ' Se actualizan los textos del formulario para mostrar la numeración del LTimer a cargar
        LoadText()

    End Sub

    ' **************************************************************************************************************
    ' Nombre:           UpdateNavigationIndexName
    ' Descripción:      Actualiza el subtítulo en el menú de navegación de la pantalla principal
    '                   con los LTimers habilitados
    '
    ' Entradas:         Ninguna
    ' Salidas:          Ninguna
    ' **************************************************************************************************************
    Public Sub UpdateNavigationIndexName()

        Dim x As Short
        ' Step 4 gives x = 0, 4, 8 and 12, one call per group of four timers.
        For x = 0 To 15 Step 4
            ' Se actualiza el subtítulo en el menú de navegación de la pantalla principal
            ActualizarSubtituloBotonSubnavegacion(x)
        Next
    End Sub

    ' **************************************************************************************************************
    ' Nombre:           ActualizarSubtituloBotonSubnavegacion
    ' Descripción:      Actualiza el subtítulo en el menú de navegación de la pantalla principal con los LTimers 
    '                   habilitados
    '
    ' Entradas:         Index : índice del primer LTimer a mostrar
    ' Salidas:          Ninguna
    ' **************************************************************************************************************
    Private Sub ActualizarSubtituloBotonSubnavegacion(ByRef Index As Short)
        ' The Index parameter hides the form's Index field, so this method works on the group
        ' passed in, not the group on screen.
        Dim Habil As Boolean = False
        Dim y As Integer
        For y = 0 To 3
            ' The group counts as active if any one of its four timers is enabled.
            If LTimerConf(Index + y).HabilTimer = True Then Habil = True
        Next

        ' Se obtienen los nombres asociados al botón común de los LTimerAcciones a mostrar
        Dim CodeIndex As String = ""

        ' The callers pass only 0, 4, 8 or 12, one value per range. Any value outside 0 to 15
        ' would leave CodeIndex empty.
        Select Case Index
            Case 0 To 3
                CodeIndex = "LTimer0_3"
            Case 4 To 7
                CodeIndex = "LTimer4_7"
            Case 8 To 11
                CodeIndex = "LTimer8_11"
            Case 12 To 15
                CodeIndex = "LTimer12_15"
        End Select

        ' Se actualiza la pantalla principal con el subtítulo asociado a los LTimers habilitados
        If Habil = True Then
            ' LTimer activado, se muestra la imagen asociada al botón
            Principal.cambiar_imagen_fondo_subtitulo_subnavegacion(CodeIndex & "subtitulo", Principal.ImagenEngranaje.Image)
        Else
            ' LTimer desactivado, se oculta la imagen asociada al botón
            Principal.cambiar_imagen_fondo_subtitulo_subnavegacion(CodeIndex & "subtitulo", Nothing)
        End If
    End Sub

    ' **************************************************************************************************************
    ' Nombre:           Clear
    ' Descripción:      Inicializa la configuración del temporizador a valores por defecto
    '
    ' Entradas:         Ninguna
    ' Salidas:          Ninguna
    ' **************************************************************************************************************
    Public Sub Clear()
        Dim x As Short
        For x = 0 To 15
            ' Clear resets only the enable flag and period. The eight actions of each timer are
            ' left as they were.
            LTimerConf(x).HabilTimer = False
            LTimerConf(x).Period = 0
        Next
        ' This refreshes the four boxes on screen so they show the cleared values.
        LoadData()
    End Sub

    ' **************************************************************************************************************
    ' Nombre:           TimerHabil_MouseClick
    ' Descripción:      Evento activado al hacer clic sobre los botones de habilitación de los temporizadores
    '
    ' Entradas:         sender : objeto llamante a la función (el botón que se ha pulsado)
    '                   e : parámetros del evento (no se utiliza)
    ' Salidas:          Ninguna
    ' **************************************************************************************************************
    Private Sub TimerHabil_MouseClick(sender As Object, e As EventArgs) Handles _TimerHabil_0.MouseClick, _TimerHabil_1.MouseClick, _TimerHabil_2.MouseClick, _TimerHabil_3.MouseClick
        Dim CheckBox = CType(sender, CheckBox)
        Dim LTimerIndex As Short = Val(Mid$(CheckBox.Name, CheckBox.Name.Length, 1))

        Dim NewStatus As Boolean

        Select Case LTimerIndex
            Case 0
                ' Se obtiene el estado del LTimer seleccionado
                NewStatus = _TimerHabil_0.Checked

                ' Se habilita / deshabilita el resto de elementos asociados al LTimer
                _Period_0.Enabled = NewStatus
                ' Disabling the Edit button with the checkbox means actions cannot be edited for a
                ' disabled timer.
                _BotonEditar_0.Enabled = NewStatus

            Case 1
                ' Se obtiene el estado del LTimer seleccionado
                NewStatus = _TimerHabil_1.Checked

                ' Se habilita / deshabilita el resto de elementos asociados al LTimer
                _Period_1.Enabled = NewStatus
                _BotonEditar_1.Enabled = NewStatus

            Case 2
                ' Se obtiene el estado del LTimer seleccionado
                NewStatus = _TimerHabil_2.Checked

                ' Se habilita / deshabilita el resto de elementos asociados al LTimer
                _Period_2.Enabled = NewStatus
                _BotonEditar_2.Enabled = NewStatus

            Case 3
                ' Se obtiene el estado del LTimer seleccionado
                NewStatus = _TimerHabil_3.Checked

                ' Se habilita / deshabilita el resto de elementos asociados al LTimer
                _Period_3.Enabled = NewStatus
                _BotonEditar_3.Enabled = NewStatus

        End Select
    End Sub

    ' **************************************************************************************************************
    ' Nombre:           LoadData
    ' Descripción:      Carga los datos del LTimer actual en la pantalla
    '
    ' Entradas:         Ninguna
    ' Salidas:          Ninguna
    ' **************************************************************************************************************
    Public Sub LoadData()
        ' Se cargan los valores del LTimer 0 y se actualizan los elementos visuales asociados a él
        _TimerHabil_0.CheckState = If(LTimerConf(Index + 0).HabilTimer = True, System.Windows.Forms.CheckState.Checked, System.Windows.Forms.CheckState.Unchecked)
        ' Setting CheckState from code does not raise MouseClick. The handler is called directly
        ' so the period box and Edit button follow the loaded enable flag.
        TimerHabil_MouseClick(_TimerHabil_0, New EventArgs)

        ' Period is shown as text here and parsed back by Val in SaveData.
        _Period_0.Text = LTimerConf(Index + 0).Period
        
        ' Se cargan los valores del LTimer 1 y se actualizan los elementos visuales asociados a él
        _TimerHabil_1.CheckState = If(LTimerConf(Index + 1).HabilTimer = True, System.Windows.Forms.CheckState.Checked, System.Windows.Forms.CheckState.Unchecked)
        TimerHabil_MouseClick(_TimerHabil_1, New EventArgs)

        _Period_1.Text = LTimerConf(Index + 1).Period
        
        ' Se cargan los valores del LTimer 2 y se actualizan los elementos visuales asociados a él
        _TimerHabil_2.CheckState = If(LTimerConf(Index + 2).HabilTimer = True, System.Windows.Forms.CheckState.Checked, System.Windows.Forms.CheckState.Unchecked)
        TimerHabil_MouseClick(_TimerHabil_2, New EventArgs)

        _Period_2.Text = LTimerConf(Index + 2).Period
        
        ' Se cargan los valores del LTimer 3 y se actualizan los elementos visuales asociados a él
        _TimerHabil_3.CheckState = If(LTimerConf(Index + 3).HabilTimer = True, System.Windows.Forms.CheckState.Checked, System.Windows.Forms.CheckState.Unchecked)
        TimerHabil_MouseClick(_TimerHabil_3, New EventArgs)

        _Period_3.Text = LTimerConf(Index + 3).Period

    End Sub

    ' **************************************************************************************************************
    ' Nombre:           SaveData
    ' Descripción:      Almacena los datos del LTimer que se visualizan en pantalla
    ' Entradas:         Ninguna
    ' Salidas:          Ninguna
    ' **************************************************************************************************************
    Public Sub SaveData()

        ' Instrucción utilizada para evitar errores debidos a la lectura de campos nulos
        ' Para evitar el desplazamiento de datos en el cálculo de los LTimers
        On Error Resume Next

        ' Se actualiza el LTimer 0 con los nuevos datos
        LTimerConf(Index + 0).HabilTimer = _TimerHabil_0.Checked
        ' Val reads leading digits and stops at the first other character. So "30" gives 30, "7d"
        ' gives 7 and "" gives 0. MaxLength 4 limits typed entry to four characters, at most 9999.
        LTimerConf(Index + 0).Period = Val(_Period_0.Text)
        Call BoxError(_Period_0, "uint")

        ' Se actualiza el LTimer 1 con los nuevos datos
        LTimerConf(Index + 1).HabilTimer = _TimerHabil_1.Checked
        LTimerConf(Index + 1).Period = Val(_Period_1.Text)
        Call BoxError(_Period_1, "uint")

        ' Se actualiza el LTimer 2 con los nuevos datos
        LTimerConf(Index + 2).HabilTimer = _TimerHabil_2.Checked
        LTimerConf(Index + 2).Period = Val(_Period_2.Text)
        Call BoxError(_Period_2, "uint")

        ' Se actualiza el LTimer 3  con los nuevos datos
        LTimerConf(Index + 3).HabilTimer = _TimerHabil_3.Checked
        LTimerConf(Index + 3).Period = Val(_Period_3.Text)
        Call BoxError(_Period_3, "uint")

    End Sub

    ' **************************************************************************************************************
    ' Nombre:           SaveConf
    ' Descripción:      Almacena la configuración del LTimer actual en el fichero ini
    '                   de configuración
    '
    ' Entradas:         ini : Fichero de configuración donde almacenar los datos del LTimer
    ' Salidas:          Ninguna
    ' **************************************************************************************************************
    Public Sub SaveConf(ByRef ini As IniFile)
        ' The loop variables are Short, which is enough for 16 timers and 8 actions.
        Dim x, y As Short

        ' Se almacenan las acciones en el fichero de configuración
        For x = 0 To 15 Step 1

            ' All sixteen timers are written, not only the four on screen. Values come from
            ' LTimerConf, so edits in the text boxes reach the file only after SaveData has run.
            ini.SetKeyValue(BoolToString(LTimerConf(x).HabilTimer), "LTIMER " & CStr(x), "HABIL")
            ini.SetKeyValue(CStr(LTimerConf(x).Period), "LTIMER " & CStr(x), "PERIOD")

            For y = 0 To 7

                ' The key text "ACT( " & y & ")" has a space after the bracket, giving "ACT( 3)".
                ' RestoreConf builds the same text, and both must stay identical or saved actions
                ' will not be found.
                ini.SetKeyValue(CStr(LTimerConf(x).Act(y)), "LTIMER " & CStr(x), "ACT( " & CStr(y) & ")")

            Next

        Next
    End Sub

    ' **************************************************************************************************************
    ' Nombre:           RestoreConf
    ' Descripción:      Restaura la configuración del LTimer actual desde el fichero de configuración
    '                   actualmente cargado
    '
    ' Entradas:         Ninguna
    ' Salidas:          Ninguna
    ' **************************************************************************************************************
    Public Sub RestoreConf()
        ' Clear also calls LoadData, and the screen is loaded again after the file has been read.
        Dim x, y As Short

        ' Se borra la configuración actual
        Call Clear()

        For x = 0 To 15 Step 1

            ' RestoreConf reads from CurrentInifile, while SaveConf writes to the file passed in.
            LTimerConf(x).HabilTimer = StringToBool(CurrentInifile.GetKeyValue("LTIMER " & CStr(x), "HABIL"))
            LTimerConf(x).Period = Val(CurrentInifile.GetKeyValue("LTIMER " & CStr(x), "PERIOD"))

            For y = 0 To 7

                LTimerConf(x).Act(y) = Val(CurrentInifile.GetKeyValue("LTIMER " & CStr(x), "ACT( " & CStr(y) & ")"))

            Next

        Next

        ' Se actualizan los datos en pantalla
        Call LoadData()
        ' After the round-trip, the stored periods of the shown group are whatever Val parses from
        ' the displayed text.
        Call SaveData()

        ' Se actualizan los LTimers habilitados en el menú de navegación de la pantalla principal
        Call UpdateNavigationIndexName()

    End Sub

    ' **************************************************************************************************************
    ' Nombre:           Timer1_Tick
    ' Descripción:      Evento activado por el temporizador de la ventana de configuración de los LTimers.
    '                   Actualiza la lista de LTimers habilitados actualmente en el lateral de navegación de la pantalla principal
    '
    ' Entradas:         sender : objeto llamante a la función
    '                   e : parámetros del evento (no se utiliza)
    ' Salidas:          Ninguna
    ' **************************************************************************************************************
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        ' Se para el temporizador, se actualizan los LTimers activos y se vuelve a arrancar el temporizador
        Timer1.Enabled = False

        ' Se validan los datos de entrada
        Call BoxError(_Period_0, "uint")
        Call BoxError(_Period_1, "uint")
        Call BoxError(_Period_2, "uint")
        Call BoxError(_Period_3, "uint")

        ' Se actualizan los LTimers habilitados en el menú de navegación de la pantalla principal
        Call UpdateNavigationIndexName()

        ' Activated starts the timer and Deactivate stops it, so this once-a-second refresh runs
        ' only while the form is active.
        Timer1.Enabled = True
    End Sub

    ' **************************************************************************************************************
    ' Nombre:           LTimer_Activated
    ' Descripción:      Evento lanzado al activarse la ventana de configuración. Actualiza los textos del formulario
    '                   y arranca el temporizador que actualiza la lista de LTimers habilitados en el menú
    '                   de navegación de la pantalla principal
    '
    ' Entradas:         sender : provoca el envío del evento (dependiente del sistema). No se utiliza
    '                   e : lista de argumentos asociados al evento. No se utiliza
    ' Salidas:          Ninguna
    ' **************************************************************************************************************
    Private Sub LTimer_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Se actualizan los textos al idioma actual
        LoadText()

        ' Se arranca el temporizador
        Timer1.Enabled = True
    End Sub

    ' **************************************************************************************************************
    ' Nombre:           LTimer_Deactivate
    ' Descripción:      Evento lanzado al desactivarse la ventana. Para el temporizador que actualiza la
    '                   lista de LTimers habilitados en el menú de navegación de la pantalla principal y
    '                   actualiza dicho menú
    '
    ' Entradas:         sender : provoca el envío del evento (dependiente del sistema). No se utiliza
    '                   e : lista de argumentos asociados al evento. No se utiliza
    ' Salidas:          Ninguna
    ' **************************************************************************************************************
    Private Sub LTimer_Deactivate(sender As Object, e As EventArgs) Handles MyBase.Deactivate

        ' Se para el temporizador
        Timer1.Enabled = False

        ' Se actualizan los LTimers habilitados en el menú de navegación de la pantalla principal
        Call UpdateNavigationIndexName()

    End Sub

End Class
End Namespace
