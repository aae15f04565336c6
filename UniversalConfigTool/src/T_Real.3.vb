' Builds the live-status view for the connected device: it translates captions, decides which
' channel indicators and buttons exist for the current model, and lets the user request refreshes
' or toggle a digital output. Each time the form is activated, the layout is rebuilt from scratch.
' Every per-channel control is hidden first. Then controls are shown again up to the counts held
' in CurrentDevice. After that, fixed defaults are applied and a Select Case on CurrentDevice.ID
' turns on model-specific extras. That order matters, because each later stage overrides the
' earlier ones. Deactivation clears the same focus and refresh flags that activation sets, and
' stops Timer1.
Namespace UniversalConfigTool
Partial Class T_Real
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets every caption by passing its Spanish source text to fLang.Translate, always with -1 as
    ''' the second argument. It runs on every activation, so captions are re-read each time the form
    ''' gains focus. It also resets the two expansion button captions, which the Select Case in
    ''' T_Real_Activated may then overwrite.
    ''' </summary>
    Public Sub LoadText()
        Me.FrameAnalogInputs.Text = fLang.Translate("Entradas analógicas", -1)
        Me.FrameDigitalInputs.Text = fLang.Translate("Entradas digitales", -1)
        Me.FrameDigitalOutputs.Text = fLang.Translate("Salidas digitales", -1)
        Me.FrameFlowTotalInputs.Text = fLang.Translate("Contadores / Caudalímetros", -1)
        Me.FrameFlags.Text = fLang.Translate("Flags", -1)
        Me.FrameOWInputs.Text = fLang.Translate("Sondas", -1)
        Me.FrameModbus.Text = fLang.Translate("Variables MODBUS", -1)
        Me.FrameExpansiones.Text = fLang.Translate("Expansiones", -1)
        Me.FrameExpansiones2.Text = fLang.Translate("Expansiones", -1)
        Me.FrameCMat.Text = fLang.Translate("Canales matemáticos", -1)
        Me.FrameRMat.Text = fLang.Translate("Registros matemáticos", -1)
        ' Two translated words are joined by vbCrLf, which gives a two-line button caption.
        Me.BtnGeneral.Text = fLang.Translate("Matemáticos", -1) & vbCrLf & fLang.Translate("Flags", -1)
        ' Only the word is translated. The range suffix after the line break is a literal, so
        ' BtnExpansiones reads "<translated Expansiones>" over "0-63", and BtnExpansiones2 reads
        ' the same over "64-127".
        Me.BtnExpansiones.Text = fLang.Translate("Expansiones", -1) & vbCrLf & "0-63"
        Me.BtnExpansiones2.Text = fLang.Translate("Expansiones", -1) & vbCrLf & "64-127"
        Me.UpdateANBut.Text = fLang.Translate("Actualizar", -1)
        Me.Update1WBut.Text = fLang.Translate("Actualizar", -1)
        Me.UpdateMBBut.Text = fLang.Translate("Actualizar", -1)
        Me.GroupBoxInfo.Text = fLang.Translate("Información del dispositivo", -1)
        Me.GroupBoxInfoNoCon.Text = fLang.Translate("Información del dispositivo", -1)
        ' Label and group-box captions only. The values shown beside them are not set here.
        Me.LabelOperNoCon.Text = fLang.Translate("No conectado", -1)
        Me.LabelModemStatus.Text = fLang.Translate("Módem GSM:", -1)
        Me.LabelRTC.Text = fLang.Translate("Hora interna:", -1)
        Me.LabelFirmV.Text = fLang.Translate("Firmware:", -1)
        Me.LabelSerialNum.Text = fLang.Translate("Nº de serie:", -1)
        Me.LabelRecords.Text = fLang.Translate("Registros:", -1)

    End Sub

    ''' <summary>
    ''' Clicks are ignored while fComms.OnLine is false. When online, the button disables itself so
    ''' it cannot be pressed twice, and UpdateAnFlag is raised as a request. Nothing in this file
    ''' clears that flag or enables the button again.
    ''' </summary>
    Private Sub UpdateANBut_Click(sender As Object, e As EventArgs) Handles UpdateANBut.Click
        If fComms.OnLine Then
            UpdateANBut.Enabled = False
            Me.UpdateAnFlag = True
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as UpdateANBut_Click, for the one-wire probe refresh. It only acts while
    ''' online, disables the button and raises Update1WFlag.
    ''' </summary>
    Private Sub Update1WBut_Click(sender As Object, e As EventArgs) Handles Update1WBut.Click
        If fComms.OnLine Then
            Update1WBut.Enabled = False
            Me.Update1WFlag = True
        End If
    End Sub

    ''' <summary>
    ''' Same pattern again, for the MODBUS refresh. It disables UpdateMBBut and raises UpdateMBFlag,
    ''' and only while online.
    ''' </summary>
    Private Sub UpdateMBBut_Click(sender As Object, e As EventArgs) Handles UpdateMBBut.Click
        If fComms.OnLine Then
            UpdateMBBut.Enabled = False
            Me.UpdateMBFlag = True
        End If
    End Sub


    ''' <summary>
    ''' Activated fires each time the form regains focus, not just once. So a change in
    ''' CurrentDevice between activations shows up here. FocusOnMe and fPrincipal.RefreshShow are
    ''' set true here and set false in T_Real_Deactivate, which keeps the two handlers paired.
    ''' </summary>
    Private Sub T_Real_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        'Establece el foco en el formulario
        Me.FocusOnMe = True
        fPrincipal.RefreshShow = True
        ' LoadText has to run before the Select Case further down. Otherwise the "MODBUS" captions
        ' written there for IDs 7, 11 and 15 would be replaced by the default "Expansiones"
        ' captions.
        LoadText()

        'Incializar las Etiquetas y digit
        'Canales Totalizadores: 8 canales
        Me._Label_CNT_Name_0.Visible = False
        ' Each channel control starts hidden, so a device with fewer channels than the previous
        ' one leaves no stale indicators. This block is labelled for eight totalizer channels, but
        ' each group also hides the flow name, value and unit, and the digital input LED and name,
        ' for the same index.
        Me._Digit_CNT_0.Visible = False
        Me._Label_FL_Name_0.Visible = False
        Me._Digit_FL_0.Visible = False
        Me._Label_FL_Unit_0.Visible = False
        Me._Led_D_0.Visible = False
        Me._Label_DIG_Name_0.Visible = False

        Me._Label_CNT_Name_1.Visible = False
        Me._Digit_CNT_1.Visible = False
        Me._Label_FL_Name_1.Visible = False
        Me._Digit_FL_1.Visible = False
        Me._Label_FL_Unit_1.Visible = False
        Me._Led_D_1.Visible = False
        Me._Label_DIG_Name_1.Visible = False

        Me._Label_CNT_Name_2.Visible = False
        Me._Digit_CNT_2.Visible = False
        Me._Label_FL_Name_2.Visible = False
        Me._Digit_FL_2.Visible = False
        Me._Label_FL_Unit_2.Visible = False
        Me._Led_D_2.Visible = False
        Me._Label_DIG_Name_2.Visible = False

        Me._Label_CNT_Name_3.Visible = False
        Me._Digit_CNT_3.Visible = False
        Me._Label_FL_Name_3.Visible = False
        Me._Digit_FL_3.Visible = False
        Me._Label_FL_Unit_3.Visible = False
        Me._Led_D_3.Visible = False
        Me._Label_DIG_Name_3.Visible = False

        Me._Label_CNT_Name_4.Visible = False
        Me._Digit_CNT_4.Visible = False
        Me._Label_FL_Name_4.Visible = False
        Me._Digit_FL_4.Visible = False
        Me._Label_FL_Unit_4.Visible = False
        Me._Led_D_4.Visible = False
        Me._Label_DIG_Name_4.Visible = False

        Me._Label_CNT_Name_5.Visible = False
        Me._Digit_CNT_5.Visible = False
        Me._Label_FL_Name_5.Visible = False
        Me._Digit_FL_5.Visible = False
        Me._Label_FL_Unit_5.Visible = False
        Me._Led_D_5.Visible = False
        Me._Label_DIG_Name_5.Visible = False

        Me._Label_CNT_Name_6.Visible = False
        Me._Digit_CNT_6.Visible = False
        Me._Label_FL_Name_6.Visible = False
        Me._Digit_FL_6.Visible = False
        Me._Label_FL_Unit_6.Visible = False
        Me._Led_D_6.Visible = False
        Me._Label_DIG_Name_6.Visible = False

        Me._Label_CNT_Name_7.Visible = False
        Me._Digit_CNT_7.Visible = False
        Me._Label_FL_Name_7.Visible = False
        Me._Digit_FL_7.Visible = False
        Me._Label_FL_Unit_7.Visible = False
        Me._Led_D_7.Visible = False
        Me._Label_DIG_Name_7.Visible = False

        ' Digital inputs go one index further than counters, to index 8. So nine LEDs can exist
        ' against eight counter and flow rows.
        Me._Led_D_8.Visible = False
        Me._Label_DIG_Name_8.Visible = False

        'Analógicas (4)
        Me._Label_AN_Name_0.Visible = False
        ' Four analog input rows, each with a name, unit and value, are hidden here and revealed
        ' later according to MaxAI.
        Me._Label_AN_Unit_0.Visible = False
        Me._Digit_AN_0.Visible = False
        Me._Label_AN_Name_1.Visible = False
        Me._Label_AN_Unit_1.Visible = False
        Me._Digit_AN_1.Visible = False
        Me._Label_AN_Name_2.Visible = False
        Me._Label_AN_Unit_2.Visible = False
        Me._Digit_AN_2.Visible = False
        Me._Label_AN_Name_3.Visible = False
        Me._Label_AN_Unit_3.Visible = False
        Me._Digit_AN_3.Visible = False

        'Sondas 1W (8 canales)
        Me._Label_PB_Name_0.Visible = False
        ' Eight one-wire probe rows, each with a name, unit and value, are hidden here and
        ' revealed later according to MaxOneW.
        Me._Label_PB_Unit_0.Visible = False
        Me._Digit_PB_0.Visible = False
        Me._Label_PB_Name_1.Visible = False
        Me._Label_PB_Unit_1.Visible = False
        Me._Digit_PB_1.Visible = False
        Me._Label_PB_Name_2.Visible = False
        Me._Label_PB_Unit_2.Visible = False
        Me._Digit_PB_2.Visible = False
        Me._Label_PB_Name_3.Visible = False
        Me._Label_PB_Unit_3.Visible = False
        Me._Digit_PB_3.Visible = False
        Me._Label_PB_Name_4.Visible = False
        Me._Label_PB_Unit_4.Visible = False
        Me._Digit_PB_4.Visible = False
        Me._Label_PB_Name_5.Visible = False
        Me._Label_PB_Unit_5.Visible = False
        Me._Digit_PB_5.Visible = False
        Me._Label_PB_Name_6.Visible = False
        Me._Label_PB_Unit_6.Visible = False
        Me._Digit_PB_6.Visible = False
        Me._Label_PB_Name_7.Visible = False
        Me._Label_PB_Unit_7.Visible = False
        Me._Digit_PB_7.Visible = False

        'Salidas digitales(6)
        Me._Led_O_0.Visible = False
        ' Six digital output rows are hidden. Each row is an LED, a name and a CheckCambiarEstado
        ' check box.
        Me._Label_OUT_Name_0.Visible = False
        Me._CheckCambiarEstado_0.Visible = False
        Me._Led_O_1.Visible = False
        Me._Label_OUT_Name_1.Visible = False
        Me._CheckCambiarEstado_1.Visible = False
        Me._Led_O_2.Visible = False
        Me._Label_OUT_Name_2.Visible = False
        Me._CheckCambiarEstado_2.Visible = False
        Me._Led_O_3.Visible = False
        Me._Label_OUT_Name_3.Visible = False
        Me._CheckCambiarEstado_3.Visible = False
        Me._Led_O_4.Visible = False
        Me._Label_OUT_Name_4.Visible = False
        Me._CheckCambiarEstado_4.Visible = False
        Me._Led_O_5.Visible = False
        Me._Label_OUT_Name_5.Visible = False
        Me._CheckCambiarEstado_5.Visible = False

        'Salidas de tensión (4)
        Me.FrameVO.Visible = False
        ' The voltage output frame itself is hidden along with its four rows. Unlike the other
        ' groups, it is shown again only if a feature bit is also set.
        Me._Label_VO_Name_0.Visible = False
        Me._Digit_VO_0.Visible = False
        Me._Label_VO_Name_1.Visible = False
        Me._Digit_VO_1.Visible = False
        Me._Label_VO_Name_2.Visible = False
        Me._Digit_VO_2.Visible = False
        Me._Label_VO_Name_3.Visible = False
        Me._Digit_VO_3.Visible = False

        'Según el dispositivo 
        'Entradas digitales 
        If CurrentDevice.MaxDI > 0 Then
            ' The thresholds are cumulative. A MaxDI of 3 passes the first three tests and shows
            ' indices 0, 1 and 2. Any value of 9 or more shows all nine. Zero or a negative value
            ' leaves every digital input hidden, unless a model case below forces some back on.
            If CurrentDevice.MaxDI >= 1 Then
                _Led_D_0.Visible = True
                _Label_DIG_Name_0.Visible = True
            End If
            If CurrentDevice.MaxDI >= 2 Then
                _Led_D_1.Visible = True
                _Label_DIG_Name_1.Visible = True
            End If
            If CurrentDevice.MaxDI >= 3 Then
                _Led_D_2.Visible = True
                _Label_DIG_Name_2.Visible = True
            End If
            If CurrentDevice.MaxDI >= 4 Then
                _Led_D_3.Visible = True
                _Label_DIG_Name_3.Visible = True
            End If
            If CurrentDevice.MaxDI >= 5 Then
                _Led_D_4.Visible = True
                _Label_DIG_Name_4.Visible = True
            End If
            If CurrentDevice.MaxDI >= 6 Then
                _Led_D_5.Visible = True
                _Label_DIG_Name_5.Visible = True
            End If
            If CurrentDevice.MaxDI >= 7 Then
                _Led_D_6.Visible = True
                _Label_DIG_Name_6.Visible = True
            End If
            If CurrentDevice.MaxDI >= 8 Then
                _Led_D_7.Visible = True
                _Label_DIG_Name_7.Visible = True
            End If
            If CurrentDevice.MaxDI >= 9 Then
                _Led_D_8.Visible = True
                _Label_DIG_Name_8.Visible = True
            End If
        End If

        'Caudalímetros
        If CurrentDevice.MaxFlow > 0 Then
            ' Each passing threshold shows five controls for the same index: counter name, counter
            ' value, flow name, flow value and flow unit. For example, MaxFlow = 2 shows rows 0
            ' and 1, and rows 2 to 7 stay hidden.
            If CurrentDevice.MaxFlow >= 1 Then
                Me._Label_CNT_Name_0.Visible = True
                Me._Digit_CNT_0.Visible = True
                Me._Label_FL_Name_0.Visible = True
                Me._Digit_FL_0.Visible = True
                Me._Label_FL_Unit_0.Visible = True
            End If
            If CurrentDevice.MaxFlow >= 2 Then
                Me._Label_CNT_Name_1.Visible = True
                Me._Digit_CNT_1.Visible = True
                Me._Label_FL_Name_1.Visible = True
                Me._Digit_FL_1.Visible = True
                Me._Label_FL_Unit_1.Visible = True
            End If
            If CurrentDevice.MaxFlow >= 3 Then
                Me._Label_CNT_Name_2.Visible = True
                Me._Digit_CNT_2.Visible = True
                Me._Label_FL_Name_2.Visible = True
                Me._Digit_FL_2.Visible = True
                Me._Label_FL_Unit_2.Visible = True
            End If
            If CurrentDevice.MaxFlow >= 4 Then
                Me._Label_CNT_Name_3.Visible = True
                Me._Digit_CNT_3.Visible = True
                Me._Label_FL_Name_3.Visible = True
                Me._Digit_FL_3.Visible = True
                Me._Label_FL_Unit_3.Visible = True
            End If
            If CurrentDevice.MaxFlow >= 5 Then
                Me._Label_CNT_Name_4.Visible = True
                Me._Digit_CNT_4.Visible = True
                Me._Label_FL_Name_4.Visible = True
                Me._Digit_FL_4.Visible = True
                Me._Label_FL_Unit_4.Visible = True
            End If
            If CurrentDevice.MaxFlow >= 6 Then
                Me._Label_CNT_Name_5.Visible = True
                Me._Digit_CNT_5.Visible = True
                Me._Label_FL_Name_5.Visible = True
                Me._Digit_FL_5.Visible = True
                Me._Label_FL_Unit_5.Visible = True
            End If
            If CurrentDevice.MaxFlow >= 7 Then
                Me._Label_CNT_Name_6.Visible = True
                Me._Digit_CNT_6.Visible = True
                Me._Label_FL_Name_6.Visible = True
                Me._Digit_FL_6.Visible = True
                Me._Label_FL_Unit_6.Visible = True
            End If
            If CurrentDevice.MaxFlow >= 8 Then
                Me._Label_CNT_Name_7.Visible = True
                Me._Digit_CNT_7.Visible = True
                Me._Label_FL_Name_7.Visible = True
                Me._Digit_FL_7.Visible = True
                Me._Label_FL_Unit_7.Visible = True
            End If
        End If

        'Entradas analógicas
        If CurrentDevice.MaxAI > 0 Then
            'activar frame analógicas
            FrameAnalogInputs.Enabled = True
            ' Rows up to index 3 are shown cumulatively from MaxAI. The frame is enabled or
            ' disabled, never hidden. A device with no analog inputs still shows an empty,
            ' greyed-out analog frame.
            If CurrentDevice.MaxAI >= 1 Then
                Me._Label_AN_Name_0.Visible = True
                Me._Label_AN_Unit_0.Visible = True
                Me._Digit_AN_0.Visible = True
            End If
            If CurrentDevice.MaxAI >= 2 Then
                Me._Label_AN_Name_1.Visible = True
                Me._Label_AN_Unit_1.Visible = True
                Me._Digit_AN_1.Visible = True
            End If
            If CurrentDevice.MaxAI >= 3 Then
                Me._Label_AN_Name_2.Visible = True
                Me._Label_AN_Unit_2.Visible = True
                Me._Digit_AN_2.Visible = True
            End If
            If CurrentDevice.MaxAI >= 4 Then
                Me._Label_AN_Name_3.Visible = True
                Me._Label_AN_Unit_3.Visible = True
                Me._Digit_AN_3.Visible = True
            End If
        Else
            'No tiene entradas analógicas
            FrameAnalogInputs.Enabled = False
        End If

        'Sondas OneWire (8 canales)
        If CurrentDevice.MaxOneW > 0 Then
            ' Same scheme for up to eight probes. The frame stays visible and is only disabled
            ' when MaxOneW is 0 or less.
            FrameOWInputs.Enabled = True
            If CurrentDevice.MaxOneW >= 1 Then
                Me._Label_PB_Name_0.Visible = True
                Me._Label_PB_Unit_0.Visible = True
                Me._Digit_PB_0.Visible = True
            End If
            If CurrentDevice.MaxOneW >= 2 Then
                Me._Label_PB_Name_1.Visible = True
                Me._Label_PB_Unit_1.Visible = True
                Me._Digit_PB_1.Visible = True
            End If
            If CurrentDevice.MaxOneW >= 3 Then
                Me._Label_PB_Name_2.Visible = True
                Me._Label_PB_Unit_2.Visible = True
                Me._Digit_PB_2.Visible = True
            End If
            If CurrentDevice.MaxOneW >= 4 Then
                Me._Label_PB_Name_3.Visible = True
                Me._Label_PB_Unit_3.Visible = True
                Me._Digit_PB_3.Visible = True
            End If
            If CurrentDevice.MaxOneW >= 5 Then
                Me._Label_PB_Name_4.Visible = True
                Me._Label_PB_Unit_4.Visible = True
                Me._Digit_PB_4.Visible = True
            End If
            If CurrentDevice.MaxOneW >= 6 Then
                Me._Label_PB_Name_5.Visible = True
                Me._Label_PB_Unit_5.Visible = True
                Me._Digit_PB_5.Visible = True
            End If
            If CurrentDevice.MaxOneW >= 7 Then
                Me._Label_PB_Name_6.Visible = True
                Me._Label_PB_Unit_6.Visible = True
                Me._Digit_PB_6.Visible = True
            End If
            If CurrentDevice.MaxOneW >= 8 Then
                Me._Label_PB_Name_7.Visible = True
                Me._Label_PB_Unit_7.Visible = True
                Me._Digit_PB_7.Visible = True
            End If
        Else
            FrameOWInputs.Enabled = False
        End If

        'Salidas de tensión
        If (CurrentDevice.Features3 And FEATURE3_ENH_DIAG) <> 0 And CurrentDevice.voltageOutput > 0 Then
            ' Both conditions must hold: the FEATURE3_ENH_DIAG bit set in Features3, and
            ' voltageOutput above zero. VB's And binds more loosely than the comparisons, so each
            ' side is tested separately. For example, with the bit set and voltageOutput = 2, the
            ' frame appears with rows 0 and 1. With the bit clear, it stays hidden whatever the
            ' count.
            FrameVO.Visible = True
            If CurrentDevice.voltageOutput >= 1 Then
                Me._Label_VO_Name_0.Visible = True
                Me._Digit_VO_0.Visible = True
            End If
            If CurrentDevice.voltageOutput >= 2 Then
                Me._Label_VO_Name_1.Visible = True
                Me._Digit_VO_1.Visible = True
            End If
            If CurrentDevice.voltageOutput >= 3 Then
                Me._Label_VO_Name_2.Visible = True
                Me._Digit_VO_2.Visible = True
            End If
            If CurrentDevice.voltageOutput >= 4 Then
                Me._Label_VO_Name_3.Visible = True
                Me._Digit_VO_3.Visible = True
            End If
        Else
            ' This repeats the hide done in the reset block. It keeps the frame hidden when either
            ' condition fails.
            FrameVO.Visible = False
        End If


        'Canales matemáticos
        Me._Label_MAT_Name_4.Visible = (CurrentDevice.MaxMath > 4)
        ' Only channels 4 to 31 are touched here. Channels 0 to 3 keep whatever visibility they
        ' already have. The test is per block, not per index. MaxMath = 8 still shows all of 4 to
        ' 15, and channels 16 to 31 appear only when MaxMath exceeds 16. So MaxMath = 16 shows 4
        ' to 15 but not 16 to 31.
        Me._Digit_MAT_4.Visible = (CurrentDevice.MaxMath > 4)
        Me._Label_MAT_Name_5.Visible = (CurrentDevice.MaxMath > 4)
        Me._Digit_MAT_5.Visible = (CurrentDevice.MaxMath > 4)
        Me._Label_MAT_Name_6.Visible = (CurrentDevice.MaxMath > 4)
        Me._Digit_MAT_6.Visible = (CurrentDevice.MaxMath > 4)
        Me._Label_MAT_Name_7.Visible = (CurrentDevice.MaxMath > 4)
        Me._Digit_MAT_7.Visible = (CurrentDevice.MaxMath > 4)
        Me._Label_MAT_Name_8.Visible = (CurrentDevice.MaxMath > 4)
        Me._Digit_MAT_8.Visible = (CurrentDevice.MaxMath > 4)
        Me._Label_MAT_Name_9.Visible = (CurrentDevice.MaxMath > 4)
        Me._Digit_MAT_9.Visible = (CurrentDevice.MaxMath > 4)
        Me._Label_MAT_Name_10.Visible = (CurrentDevice.MaxMath > 4)
        Me._Digit_MAT_10.Visible = (CurrentDevice.MaxMath > 4)
        Me._Label_MAT_Name_11.Visible = (CurrentDevice.MaxMath > 4)
        Me._Digit_MAT_11.Visible = (CurrentDevice.MaxMath > 4)
        Me._Label_MAT_Name_12.Visible = (CurrentDevice.MaxMath > 4)
        Me._Digit_MAT_12.Visible = (CurrentDevice.MaxMath > 4)
        Me._Label_MAT_Name_13.Visible = (CurrentDevice.MaxMath > 4)
        Me._Digit_MAT_13.Visible = (CurrentDevice.MaxMath > 4)
        Me._Label_MAT_Name_14.Visible = (CurrentDevice.MaxMath > 4)
        Me._Digit_MAT_14.Visible = (CurrentDevice.MaxMath > 4)
        Me._Label_MAT_Name_15.Visible = (CurrentDevice.MaxMath > 4)
        Me._Digit_MAT_15.Visible = (CurrentDevice.MaxMath > 4)
        Me._Label_MAT_Name_16.Visible = (CurrentDevice.MaxMath > 16)
        Me._Digit_MAT_16.Visible = (CurrentDevice.MaxMath > 16)
        Me._Label_MAT_Name_17.Visible = (CurrentDevice.MaxMath > 16)
        Me._Digit_MAT_17.Visible = (CurrentDevice.MaxMath > 16)
        Me._Label_MAT_Name_18.Visible = (CurrentDevice.MaxMath > 16)
        Me._Digit_MAT_18.Visible = (CurrentDevice.MaxMath > 16)
        Me._Label_MAT_Name_19.Visible = (CurrentDevice.MaxMath > 16)
        Me._Digit_MAT_19.Visible = (CurrentDevice.MaxMath > 16)
        Me._Label_MAT_Name_20.Visible = (CurrentDevice.MaxMath > 16)
        Me._Digit_MAT_20.Visible = (CurrentDevice.MaxMath > 16)
        Me._Label_MAT_Name_21.Visible = (CurrentDevice.MaxMath > 16)
        Me._Digit_MAT_21.Visible = (CurrentDevice.MaxMath > 16)
        Me._Label_MAT_Name_22.Visible = (CurrentDevice.MaxMath > 16)
        Me._Digit_MAT_22.Visible = (CurrentDevice.MaxMath > 16)
        Me._Label_MAT_Name_23.Visible = (CurrentDevice.MaxMath > 16)
        Me._Digit_MAT_23.Visible = (CurrentDevice.MaxMath > 16)
        Me._Label_MAT_Name_24.Visible = (CurrentDevice.MaxMath > 16)
        Me._Digit_MAT_24.Visible = (CurrentDevice.MaxMath > 16)
        Me._Label_MAT_Name_25.Visible = (CurrentDevice.MaxMath > 16)
        Me._Digit_MAT_25.Visible = (CurrentDevice.MaxMath > 16)
        Me._Label_MAT_Name_26.Visible = (CurrentDevice.MaxMath > 16)
        Me._Digit_MAT_26.Visible = (CurrentDevice.MaxMath > 16)
        Me._Label_MAT_Name_27.Visible = (CurrentDevice.MaxMath > 16)
        Me._Digit_MAT_27.Visible = (CurrentDevice.MaxMath > 16)
        Me._Label_MAT_Name_28.Visible = (CurrentDevice.MaxMath > 16)
        Me._Digit_MAT_28.Visible = (CurrentDevice.MaxMath > 16)
        Me._Label_MAT_Name_29.Visible = (CurrentDevice.MaxMath > 16)
        Me._Digit_MAT_29.Visible = (CurrentDevice.MaxMath > 16)
        Me._Label_MAT_Name_30.Visible = (CurrentDevice.MaxMath > 16)
        Me._Digit_MAT_30.Visible = (CurrentDevice.MaxMath > 16)
        Me._Label_MAT_Name_31.Visible = (CurrentDevice.MaxMath > 16)
        Me._Digit_MAT_31.Visible = (CurrentDevice.MaxMath > 16)

        'Registros matemáticos
        Me._Label_RMAT_Name_16.Visible = (CurrentDevice.MaxMReg > 16)
        ' Only math registers 16 to 31 are controlled, as one block that is visible when MaxMReg
        ' exceeds 16. Lower registers are not changed here.
        Me._Digit_RMAT_16.Visible = (CurrentDevice.MaxMReg > 16)
        Me._Label_RMAT_Name_17.Visible = (CurrentDevice.MaxMReg > 16)
        Me._Digit_RMAT_17.Visible = (CurrentDevice.MaxMReg > 16)
        Me._Label_RMAT_Name_18.Visible = (CurrentDevice.MaxMReg > 16)
        Me._Digit_RMAT_18.Visible = (CurrentDevice.MaxMReg > 16)
        Me._Label_RMAT_Name_19.Visible = (CurrentDevice.MaxMReg > 16)
        Me._Digit_RMAT_19.Visible = (CurrentDevice.MaxMReg > 16)
        Me._Label_RMAT_Name_20.Visible = (CurrentDevice.MaxMReg > 16)
        Me._Digit_RMAT_20.Visible = (CurrentDevice.MaxMReg > 16)
        Me._Label_RMAT_Name_21.Visible = (CurrentDevice.MaxMReg > 16)
        Me._Digit_RMAT_21.Visible = (CurrentDevice.MaxMReg > 16)
        Me._Label_RMAT_Name_22.Visible = (CurrentDevice.MaxMReg > 16)
        Me._Digit_RMAT_22.Visible = (CurrentDevice.MaxMReg > 16)
        Me._Label_RMAT_Name_23.Visible = (CurrentDevice.MaxMReg > 16)
        Me._Digit_RMAT_23.Visible = (CurrentDevice.MaxMReg > 16)
        Me._Label_RMAT_Name_24.Visible = (CurrentDevice.MaxMReg > 16)
        Me._Digit_RMAT_24.Visible = (CurrentDevice.MaxMReg > 16)
        Me._Label_RMAT_Name_25.Visible = (CurrentDevice.MaxMReg > 16)
        Me._Digit_RMAT_25.Visible = (CurrentDevice.MaxMReg > 16)
        Me._Label_RMAT_Name_26.Visible = (CurrentDevice.MaxMReg > 16)
        Me._Digit_RMAT_26.Visible = (CurrentDevice.MaxMReg > 16)
        Me._Label_RMAT_Name_27.Visible = (CurrentDevice.MaxMReg > 16)
        Me._Digit_RMAT_27.Visible = (CurrentDevice.MaxMReg > 16)
        Me._Label_RMAT_Name_28.Visible = (CurrentDevice.MaxMReg > 16)
        Me._Digit_RMAT_28.Visible = (CurrentDevice.MaxMReg > 16)
        Me._Label_RMAT_Name_29.Visible = (CurrentDevice.MaxMReg > 16)
        Me._Digit_RMAT_29.Visible = (CurrentDevice.MaxMReg > 16)
        Me._Label_RMAT_Name_30.Visible = (CurrentDevice.MaxMReg > 16)
        Me._Digit_RMAT_30.Visible = (CurrentDevice.MaxMReg > 16)
        Me._Label_RMAT_Name_31.Visible = (CurrentDevice.MaxMReg > 16)
        Me._Digit_RMAT_31.Visible = (CurrentDevice.MaxMReg > 16)

        'Flags numerados
        Me.LabelF16.Visible = (CurrentDevice.MaxFlag > 16)
        ' Numbered flags 16 to 31 work the same way and appear together only when MaxFlag exceeds
        ' 16. Their labels use the LabelF<n> names, while their LEDs use _Led_F_<n>.
        Me._Led_F_16.Visible = (CurrentDevice.MaxFlag > 16)
        Me.LabelF17.Visible = (CurrentDevice.MaxFlag > 16)
        Me._Led_F_17.Visible = (CurrentDevice.MaxFlag > 16)
        Me.LabelF18.Visible = (CurrentDevice.MaxFlag > 16)
        Me._Led_F_18.Visible = (CurrentDevice.MaxFlag > 16)
        Me.LabelF19.Visible = (CurrentDevice.MaxFlag > 16)
        Me._Led_F_19.Visible = (CurrentDevice.MaxFlag > 16)
        Me.LabelF20.Visible = (CurrentDevice.MaxFlag > 16)
        Me._Led_F_20.Visible = (CurrentDevice.MaxFlag > 16)
        Me.LabelF21.Visible = (CurrentDevice.MaxFlag > 16)
        Me._Led_F_21.Visible = (CurrentDevice.MaxFlag > 16)
        Me.LabelF22.Visible = (CurrentDevice.MaxFlag > 16)
        Me._Led_F_22.Visible = (CurrentDevice.MaxFlag > 16)
        Me.LabelF23.Visible = (CurrentDevice.MaxFlag > 16)
        Me._Led_F_23.Visible = (CurrentDevice.MaxFlag > 16)
        Me.LabelF24.Visible = (CurrentDevice.MaxFlag > 16)
        Me._Led_F_24.Visible = (CurrentDevice.MaxFlag > 16)
        Me.LabelF25.Visible = (CurrentDevice.MaxFlag > 16)
        Me._Led_F_25.Visible = (CurrentDevice.MaxFlag > 16)
        Me.LabelF26.Visible = (CurrentDevice.MaxFlag > 16)
        Me._Led_F_26.Visible = (CurrentDevice.MaxFlag > 16)
        Me.LabelF27.Visible = (CurrentDevice.MaxFlag > 16)
        Me._Led_F_27.Visible = (CurrentDevice.MaxFlag > 16)
        Me.LabelF28.Visible = (CurrentDevice.MaxFlag > 16)
        Me._Led_F_28.Visible = (CurrentDevice.MaxFlag > 16)
        Me.LabelF29.Visible = (CurrentDevice.MaxFlag > 16)
        Me._Led_F_29.Visible = (CurrentDevice.MaxFlag > 16)
        Me.LabelF30.Visible = (CurrentDevice.MaxFlag > 16)
        Me._Led_F_30.Visible = (CurrentDevice.MaxFlag > 16)
        Me.LabelF31.Visible = (CurrentDevice.MaxFlag > 16)
        Me._Led_F_31.Visible = (CurrentDevice.MaxFlag > 16)

        'Salidas digitales
        If CurrentDevice.OutputNum > 0 Then
            ' Up to six outputs are revealed cumulatively. Each row also shows its
            ' CheckCambiarEstado check box. When OutputNum is 0 or less, the frame is disabled
            ' rather than hidden.
            FrameDigitalOutputs.Enabled = True
            If CurrentDevice.OutputNum >= 1 Then
                Me._Led_O_0.Visible = True
                Me._Label_OUT_Name_0.Visible = True
                Me._CheckCambiarEstado_0.Visible = True
            End If
            If CurrentDevice.OutputNum >= 2 Then
                Me._Led_O_1.Visible = True
                Me._Label_OUT_Name_1.Visible = True
                Me._CheckCambiarEstado_1.Visible = True
            End If
            If CurrentDevice.OutputNum >= 3 Then
                Me._Led_O_2.Visible = True
                Me._Label_OUT_Name_2.Visible = True
                Me._CheckCambiarEstado_2.Visible = True
            End If
            If CurrentDevice.OutputNum >= 4 Then
                Me._Led_O_3.Visible = True
                Me._Label_OUT_Name_3.Visible = True
                Me._CheckCambiarEstado_3.Visible = True
            End If
            If CurrentDevice.OutputNum >= 5 Then
                Me._Led_O_4.Visible = True
                Me._Label_OUT_Name_4.Visible = True
                Me._CheckCambiarEstado_4.Visible = True
            End If
            If CurrentDevice.OutputNum >= 6 Then
                Me._Led_O_5.Visible = True
                Me._Label_OUT_Name_5.Visible = True
                Me._CheckCambiarEstado_5.Visible = True
            End If
        Else
            FrameDigitalOutputs.Enabled = False
        End If

        'Componentes por defecto
        Me.Linea1.Visible = False
        ' These defaults hide the model-specific extras and disable FrameModbus, so the Select
        ' Case below only has to switch on what each model uses. Any ID not listed there keeps
        ' this stripped-down layout.
        Me.Label3.Visible = False
        Me.FrameModbus.Enabled = False
        Me.BtnGeneral.Visible = False
        Me.BtnExpansiones.Visible = False
        Me.BtnExpansiones2.Visible = False

        Me.BtnMODBUS.Visible = False

        If CurrentDevice.BatteryPowered Then
            ' The manual refresh buttons appear only on battery-powered devices. UpdateMBBut also
            ' needs the FEATURE3_ENH_DIAG bit. Otherwise all three are hidden, so their click
            ' handlers cannot be reached.
            Me.UpdateANBut.Visible = True
            Me.Update1WBut.Visible = True
            Me.UpdateMBBut.Visible = (CurrentDevice.Features3 And FEATURE3_ENH_DIAG) <> 0
        Else
            Me.UpdateANBut.Visible = False
            Me.Update1WBut.Visible = False
            Me.UpdateMBBut.Visible = False
        End If

        'Valores por modelo de equipo
        Select Case CurrentDevice.ID
            ' For ID 5, digital inputs 4 and 5 are forced visible even if MaxDI is below 5, and
            ' their labels are renamed "DR0" and "DR1". This method never sets those two captions
            ' back, so the renamed text stays on later activations.
            Case 5      'M2B 200
                Me._Led_D_5.Visible = True
                Me._Label_DIG_Name_5.Visible = True
                Me._Led_D_4.Visible = True
                Me._Label_DIG_Name_4.Visible = True
                Me._Label_DIG_Name_5.Text = "DR1"
                Me._Label_DIG_Name_4.Text = "DR0"
            Case 4      'M203
                ' ID 4 only restores Label3. Linea1 stays hidden, as set by the defaults.
                Me.Label3.Visible = True

            Case 3, 12  'M202 y M2-Z
                ' For IDs 3 and 12, input 8 is relabelled "UPS". Whether that input is visible
                ' still depends on MaxDI reaching 9, because this case changes only the text.
                Me.Linea1.Visible = True
                Me.Label3.Visible = True
                Me._Label_DIG_Name_8.Text = "UPS"

            Case 2, 10, 14, 16  'M2/B5(A), M2W y M2-Lite Ethernet
                ' IDs 2, 10, 14 and 16 are the only models shown here that enable FrameModbus and
                ' show BtnMODBUS. They also show BtnGeneral, Linea1 and Label3.
                Me.BtnGeneral.Visible = True
                Me.FrameModbus.Enabled = True
                Me.Linea1.Visible = True
                Me.Label3.Visible = True
                Me.BtnMODBUS.Visible = True

            Case 6, 9, 17  'M2B 540 M2 Home y M2Lite GPRS
                ' Both expansion buttons are shown, and their captions are reassigned with the
                ' same translated text LoadText already set. The lines appear as "0-63" and
                ' "64-127".
                Me.BtnGeneral.Visible = True
                Me.BtnExpansiones.Visible = True
                Me.BtnExpansiones2.Visible = True
                Me.BtnExpansiones.Text = fLang.Translate("Expansiones", -1) & vbCrLf & "0-63"
                Me.BtnExpansiones2.Text = fLang.Translate("Expansiones", -1) & vbCrLf & "64-127"

            Case 7, 11, 15  'M2B 300 M2Dexa y M2Lite Wifi
                ' These IDs use the same two buttons, but their captions are overwritten with the
                ' untranslated literal "MODBUS" over the same ranges. This only lasts until
                ' LoadText runs again on the next activation, before this case rewrites them.
                Me.BtnGeneral.Visible = True
                Me.BtnExpansiones.Visible = True
                Me.BtnExpansiones2.Visible = True
                Me.BtnExpansiones.Text = "MODBUS" & vbCrLf & "0-63"
                Me.BtnExpansiones2.Text = "MODBUS" & vbCrLf & "64-127"

        End Select

        ' The IP labels and text boxes follow the device's Ethernet and WiFi support flags
        ' directly, independent of the model ID.
        Me.LabelEthIp.Visible = CurrentDevice.EthernetSupport
        Me.EthIpText.Visible = CurrentDevice.EthernetSupport
        Me.LabelWfIp.Visible = CurrentDevice.WifiSupport
        Me.WfIpText.Visible = CurrentDevice.WifiSupport
        ' Right-aligns the navigation panel inside the client area. For example, a client width of
        ' 1000 and a panel width of 120 give Left = 880. This is recalculated only when the form
        ' is activated.
        Me.PanelNavegacionTReal.Left = Me.ClientSize.Width - Me.PanelNavegacionTReal.Width
        ' Timer1 starts only after the whole layout has been decided. T_Real_Deactivate stops it
        ' again, so its ticks happen only while this form is active.
        Me.Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Undoes what T_Real_Activated set. It clears FocusOnMe and fPrincipal.RefreshShow and stops
    ''' Timer1 when the form loses focus.
    ''' </summary>
    Private Sub T_Real_Deactivate(sender As Object, e As EventArgs) Handles MyBase.Deactivate
        Me.FocusOnMe = False
        fPrincipal.RefreshShow = False
        Me.Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' Toggles one digital output. It decides from the state last stored in RealTime.DigitalOut,
    ''' not from a new read. The mask is 2 ^ Index: for Index = 3 the mask is 8, and with DigitalOut
    ''' = 10 (binary 1010), 10 And 8 = 8. Output 3 therefore counts as on and is sent False. Index
    ''' is passed ByRef, but this method does not change it.
    ''' </summary>
    Sub OutputChange(ByRef Index As Short)
        'Cambia el estado de la salida correspondiente

        If ((RealTime.DigitalOut And 2 ^ Index) <> 0) Then
            ' The bit is set, meaning the output is on, so the request switches it off. The Else
            ' branch switches it on.
            fComms.SetSingleOutput(Index, False)
        Else
            fComms.SetSingleOutput(Index, True)
        End If

    End Sub
End Class
End Namespace
