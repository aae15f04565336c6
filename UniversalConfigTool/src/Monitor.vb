' A monitor window for up to 32 MicroPLC-II variables that also sends one write expression; it
' never talks to the device itself and works only through shared RealTime fields. A timer copies
' the typed names into RealTime.MonVar and copies RealTime.MovData back into the value boxes. The
' write button leaves the expression in RealTime.MonWrite and clears RealTime.MonWriteResult,
' which the timer later shows once it reads "OK" or "NOK". On every tick, the value boxes and the
' write button are enabled only when four things hold: the device feature flag is set, the script
' version is 2, the link is online and the PLC is running. Closing clears every name and hides the
' form instead of disposing it.
Namespace UniversalConfigTool
Public Class Monitor

    '-------------------- Método que carga los textos del lenguaje seleccionado --------------------
    Private Sub Monitor_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Labels are filled each time the form loads; the method is Public, so other code can also
        ' call it to relabel the open form.
        cargar_textos()

    End Sub
    Public Sub cargar_textos()

        ' The Spanish source text is passed to fLang.Translate and the returned string becomes the
        ' caption; every call in this form uses the same -1 second argument.
        TituloVentana.Text = fLang.Translate("Monitor MicroPLC-II", -1)

        LabelReadInfo.Text = fLang.Translate("Monitor de variables de MicroPLC-II. Introduzca en el cuadro de la izquierda el nombre de la variable que desea inspeccionar.", -1)
        LabelWriteInfo.Text = fLang.Translate("Para modificar el valor de una variable de MicroPLC-II, escriba debajo una expresión válida. Por ejemplo: M0 = 1.", -1)

        LabelVar.Text = fLang.Translate("Variable", -1)
        LabelValue.Text = fLang.Translate("Valor", -1)
        FrameStatus.Text = fLang.Translate("Estado", -1)

    End Sub

    '-------------------- Botón de escritura --------------------
    Private Sub BtnWrite_Click(sender As Object, e As EventArgs) Handles BtnWrite.Click
        ' Both the label and MonWriteResult are cleared first, so an "OK" or "NOK" from an earlier
        ' write is never shown for this one; the timer shows a blank label until a new result
        ' arrives.
        LabelWrRes.Text = ""
        RealTime.MonWriteResult = ""
        ' The expression is trimmed and all commas are removed, so " M0 = 1, " becomes "M0 = 1".
        ' Assigning MonWrite only hands the text over; this handler does not wait for or check the
        ' result.
        RealTime.MonWrite = TextWrite.Text.Trim.Replace(",", "")
    End Sub

    '-------------------- Temporizador para actualizar los valores y mantener refrescado el monitor de variables --------------------
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        '. Con la ventana oculta no se transfieren variables ni se refresca el monitor
        If Not Me.Visible Then Exit Sub

        Dim MonVerPLC As Boolean
        Dim IsVerMonitor As Boolean
        Dim OperarEnMonitor As Boolean

        '. Comprobamos si el dispositivo soporta monitor y primera versión
        If (CurrentDevice.Features3 And FEATURE3_MICROPLC2) <> 0 Then
            ' Features3 is a bit mask, so a nonzero AND with FEATURE3_MICROPLC2 means the flag bit
            ' is set.
            IsVerMonitor = True
            ' Live monitoring also needs ScriptConf.Ver to be exactly 2; any other version leaves
            ' MonVerPLC False.
            If ScriptConf.Ver = 2 Then MonVerPLC = True Else MonVerPLC = False
        Else
            IsVerMonitor = False
            MonVerPLC = False
        End If

        '. Leds de estado Run/Stop
        If MonVerPLC And fComms.OnLine Then
            ' The LEDs reflect plcRun only while the device qualifies and is online. Running shows
            ' green on Run, and stopped shows orange on Stop; the colours are copied from the
            ' hidden pattern controls.
            If CurrentDevice.plcRun Then
                LedRun.BackColor = PatronLedVerde.BackColor
                LedStop.BackColor = PatronLedApagado.BackColor
            Else
                LedRun.BackColor = PatronLedApagado.BackColor
                LedStop.BackColor = PatronLedNaranja.BackColor
            End If
        Else
            ' If the device does not qualify or is offline, both LEDs show the off colour,
            ' whatever plcRun holds.
            LedRun.BackColor = PatronLedApagado.BackColor
            LedStop.BackColor = PatronLedApagado.BackColor
        End If

        '. Determinamos si se puede operar con el monitor
        OperarEnMonitor = (MonVerPLC = True) And fComms.OnLine = True And CurrentDevice.plcRun = True

        '. Bloqueamos el control de entradas si el monitor no puede usarse
        _DataModulo_0.Enabled = OperarEnMonitor
        ' Like box 0 above, boxes 1 to 31 follow the same flag. For example, a device that is
        ' online with version 2 but has plcRun False shows the Stop LED, and all value boxes and
        ' the write button are disabled.
        _DataModulo_1.Enabled = OperarEnMonitor
        _DataModulo_2.Enabled = OperarEnMonitor
        _DataModulo_3.Enabled = OperarEnMonitor
        _DataModulo_4.Enabled = OperarEnMonitor
        _DataModulo_5.Enabled = OperarEnMonitor
        _DataModulo_6.Enabled = OperarEnMonitor
        _DataModulo_7.Enabled = OperarEnMonitor
        _DataModulo_8.Enabled = OperarEnMonitor
        _DataModulo_9.Enabled = OperarEnMonitor
        _DataModulo_10.Enabled = OperarEnMonitor
        _DataModulo_11.Enabled = OperarEnMonitor
        _DataModulo_12.Enabled = OperarEnMonitor
        _DataModulo_13.Enabled = OperarEnMonitor
        _DataModulo_14.Enabled = OperarEnMonitor
        _DataModulo_15.Enabled = OperarEnMonitor
        _DataModulo_16.Enabled = OperarEnMonitor
        _DataModulo_17.Enabled = OperarEnMonitor
        _DataModulo_18.Enabled = OperarEnMonitor
        _DataModulo_19.Enabled = OperarEnMonitor
        _DataModulo_20.Enabled = OperarEnMonitor
        _DataModulo_21.Enabled = OperarEnMonitor
        _DataModulo_22.Enabled = OperarEnMonitor
        _DataModulo_23.Enabled = OperarEnMonitor
        _DataModulo_24.Enabled = OperarEnMonitor
        _DataModulo_25.Enabled = OperarEnMonitor
        _DataModulo_26.Enabled = OperarEnMonitor
        _DataModulo_27.Enabled = OperarEnMonitor
        _DataModulo_28.Enabled = OperarEnMonitor
        _DataModulo_29.Enabled = OperarEnMonitor
        _DataModulo_30.Enabled = OperarEnMonitor
        _DataModulo_31.Enabled = OperarEnMonitor

        '. Administramos el acceso a las escrituras
        BtnWrite.Enabled = OperarEnMonitor


        '. Mostramos el resultado de la escritura
        If RealTime.MonWriteResult = "OK" Then
            ' The match is exact: only "OK" and "NOK" produce a message. Any other value,
            ' including the empty string set when the write button is pressed, blanks the label on
            ' every tick.
            LabelWrRes.Text = fLang.Translate("Escritura con exito.", -1)
        ElseIf RealTime.MonWriteResult = "NOK" Then
            LabelWrRes.Text = fLang.Translate("Error.", -1)
        Else
            ' Because this runs on every tick, the message stays visible only while RealTime keeps
            ' the result value.
            LabelWrRes.Text = ""
        End If

        '. Transferimos las variables introducidas para su monitorizacion
        RealTime.MonVar(0) = TextVar0.Text.Trim.Replace(",", "")
        ' Names are copied again on every tick, so an edit takes effect on the next tick. An empty
        ' text box sends "", and trimming and comma removal match what the write button does.
        ' TextVarN always goes to MonVar(N).
        RealTime.MonVar(1) = TextVar1.Text.Trim.Replace(",", "")
        RealTime.MonVar(2) = TextVar2.Text.Trim.Replace(",", "")
        RealTime.MonVar(3) = TextVar3.Text.Trim.Replace(",", "")
        RealTime.MonVar(4) = TextVar4.Text.Trim.Replace(",", "")
        RealTime.MonVar(5) = TextVar5.Text.Trim.Replace(",", "")
        RealTime.MonVar(6) = TextVar6.Text.Trim.Replace(",", "")
        RealTime.MonVar(7) = TextVar7.Text.Trim.Replace(",", "")
        RealTime.MonVar(8) = TextVar8.Text.Trim.Replace(",", "")
        RealTime.MonVar(9) = TextVar9.Text.Trim.Replace(",", "")
        RealTime.MonVar(10) = TextVar10.Text.Trim.Replace(",", "")
        RealTime.MonVar(11) = TextVar11.Text.Trim.Replace(",", "")
        RealTime.MonVar(12) = TextVar12.Text.Trim.Replace(",", "")
        RealTime.MonVar(13) = TextVar13.Text.Trim.Replace(",", "")
        RealTime.MonVar(14) = TextVar14.Text.Trim.Replace(",", "")
        RealTime.MonVar(15) = TextVar15.Text.Trim.Replace(",", "")
        RealTime.MonVar(16) = TextVar16.Text.Trim.Replace(",", "")
        RealTime.MonVar(17) = TextVar17.Text.Trim.Replace(",", "")
        RealTime.MonVar(18) = TextVar18.Text.Trim.Replace(",", "")
        RealTime.MonVar(19) = TextVar19.Text.Trim.Replace(",", "")
        RealTime.MonVar(20) = TextVar20.Text.Trim.Replace(",", "")
        RealTime.MonVar(21) = TextVar21.Text.Trim.Replace(",", "")
        RealTime.MonVar(22) = TextVar22.Text.Trim.Replace(",", "")
        RealTime.MonVar(23) = TextVar23.Text.Trim.Replace(",", "")
        RealTime.MonVar(24) = TextVar24.Text.Trim.Replace(",", "")
        RealTime.MonVar(25) = TextVar25.Text.Trim.Replace(",", "")
        RealTime.MonVar(26) = TextVar26.Text.Trim.Replace(",", "")
        RealTime.MonVar(27) = TextVar27.Text.Trim.Replace(",", "")
        RealTime.MonVar(28) = TextVar28.Text.Trim.Replace(",", "")
        RealTime.MonVar(29) = TextVar29.Text.Trim.Replace(",", "")
        RealTime.MonVar(30) = TextVar30.Text.Trim.Replace(",", "")
        RealTime.MonVar(31) = TextVar31.Text.Trim.Replace(",", "")

        '. Actualizamos el estado de las variables a monitorizar
        _DataModulo_0.Text = RealTime.MovData(0)
        ' Every value box is overwritten from MovData on every tick, so anything typed into it
        ' lasts at most one tick. _DataModulo_N always reads MovData(N), which is the same index
        ' as TextVarN.
        _DataModulo_1.Text = RealTime.MovData(1)
        _DataModulo_2.Text = RealTime.MovData(2)
        _DataModulo_3.Text = RealTime.MovData(3)
        _DataModulo_4.Text = RealTime.MovData(4)
        _DataModulo_5.Text = RealTime.MovData(5)
        _DataModulo_6.Text = RealTime.MovData(6)
        _DataModulo_7.Text = RealTime.MovData(7)
        _DataModulo_8.Text = RealTime.MovData(8)
        _DataModulo_9.Text = RealTime.MovData(9)
        _DataModulo_10.Text = RealTime.MovData(10)
        _DataModulo_11.Text = RealTime.MovData(11)
        _DataModulo_12.Text = RealTime.MovData(12)
        _DataModulo_13.Text = RealTime.MovData(13)
        _DataModulo_14.Text = RealTime.MovData(14)
        _DataModulo_15.Text = RealTime.MovData(15)
        _DataModulo_16.Text = RealTime.MovData(16)
        _DataModulo_17.Text = RealTime.MovData(17)
        _DataModulo_18.Text = RealTime.MovData(18)
        _DataModulo_19.Text = RealTime.MovData(19)
        _DataModulo_20.Text = RealTime.MovData(20)
        _DataModulo_21.Text = RealTime.MovData(21)
        _DataModulo_22.Text = RealTime.MovData(22)
        _DataModulo_23.Text = RealTime.MovData(23)
        _DataModulo_24.Text = RealTime.MovData(24)
        _DataModulo_25.Text = RealTime.MovData(25)
        _DataModulo_26.Text = RealTime.MovData(26)
        _DataModulo_27.Text = RealTime.MovData(27)
        _DataModulo_28.Text = RealTime.MovData(28)
        _DataModulo_29.Text = RealTime.MovData(29)
        _DataModulo_30.Text = RealTime.MovData(30)
        _DataModulo_31.Text = RealTime.MovData(31)

    End Sub

    '-------------------- Botón CERRAR: deja de consultar los valores y en cuadro de texto --------------------
    Private Sub BtnCerrar_Click(sender As Object, e As EventArgs) Handles BtnCerrar.Click

        '. Limpiamos las variables a monitorizar
        RealTime.MonVar(0) = ""
        ' All 32 names are emptied here, and the hidden form's timer returns before copying them
        ' back, so MonVar stays empty while the window is closed.
        RealTime.MonVar(1) = ""
        RealTime.MonVar(2) = ""
        RealTime.MonVar(3) = ""
        RealTime.MonVar(4) = ""
        RealTime.MonVar(5) = ""
        RealTime.MonVar(6) = ""
        RealTime.MonVar(7) = ""
        RealTime.MonVar(8) = ""
        RealTime.MonVar(9) = ""
        RealTime.MonVar(10) = ""
        RealTime.MonVar(11) = ""
        RealTime.MonVar(12) = ""
        RealTime.MonVar(13) = ""
        RealTime.MonVar(14) = ""
        RealTime.MonVar(15) = ""
        RealTime.MonVar(16) = ""
        RealTime.MonVar(17) = ""
        RealTime.MonVar(18) = ""
        RealTime.MonVar(19) = ""
        RealTime.MonVar(20) = ""
        RealTime.MonVar(21) = ""
        RealTime.MonVar(22) = ""
        RealTime.MonVar(23) = ""
        RealTime.MonVar(24) = ""
        RealTime.MonVar(25) = ""
        RealTime.MonVar(26) = ""
        RealTime.MonVar(27) = ""
        RealTime.MonVar(28) = ""
        RealTime.MonVar(29) = ""
        RealTime.MonVar(30) = ""
        RealTime.MonVar(31) = ""

        ' Hide keeps the form and its text boxes. When the form is shown again, the next tick
        ' copies the old names back into MonVar and monitoring resumes with them.
        Me.Hide()

    End Sub

    '-------------------- Administración de la barra de titulo --------------------
    Private Sub BarraTituloVentana_MouseDown(sender As Object, e As MouseEventArgs) Handles BarraTituloVentana.MouseDown
        ' Only a single left-button press starts a drag; double clicks and other buttons do
        ' nothing here.
        If e.Clicks = 1 Then
            If e.Button = Windows.Forms.MouseButtons.Left Then
                ' Mouse capture is released first so that the default window procedure, not the
                ' title bar control, handles the drag that follows.
                BarraTituloVentana.Capture = False
                ' WM_NCLBUTTONDOWN with HTCAPTION makes Windows treat the press as if it were on a
                ' native caption, so it moves the window with the mouse.
                Dim msg As Message = Message.Create(Handle, WM_NCLBUTTONDOWN, New IntPtr(HTCAPTION), IntPtr.Zero)
                Me.DefWndProc(msg)
            End If
        End If
    End Sub
    Private Sub TituloVentana_MouseDown(sender As Object, e As MouseEventArgs) Handles TituloVentana.MouseDown
        ' The title label repeats the same drag logic, so pressing on the caption text also moves
        ' the window.
        If e.Clicks = 1 Then
            If e.Button = Windows.Forms.MouseButtons.Left Then
                TituloVentana.Capture = False
                Dim msg As Message = Message.Create(Handle, WM_NCLBUTTONDOWN, New IntPtr(HTCAPTION), IntPtr.Zero)
                Me.DefWndProc(msg)
            End If
        End If
    End Sub

End Class
End Namespace
