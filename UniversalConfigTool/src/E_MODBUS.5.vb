' Reads MODBUS channel settings, serial link settings, output groups and TCP server names from the
' current ini file into shared configuration arrays. After reading, it calls LoadData, SaveData
' and UpdateNavigationIndexName. While the form is active, a timer calls FormLogicMan on every
' tick. FormLogicMan re-derives which controls are enabled or visible from the checked options and
' the device model, and reloads data when the channel, config group or output group changes. It
' then validates the numeric boxes, calls SaveData and refreshes the gear and bell icons. The
' channel index, ConfSelect and MODBUSConf are the state shared by all of these routines.
Imports wclCommunication
Imports System.Threading

Namespace UniversalConfigTool
Partial Public Class E_MODBUS
    Inherits System.Windows.Forms.Form

    Public Sub RestoreConf()
        ' Any statement that throws is skipped and the next one runs, so the affected field keeps
        ' the value left by Clear. A bad INICIO or FINAL time string is one such case, because
        ' ParseExact throws on it.
        On Error Resume Next
        ' Channels are reset before reading, so a read that fails on the next lines falls back to
        ' the cleared value.
        Clear()

        Dim desde As Short = 0
        ' Channels run from 0 to MaxMB-1. If MaxMB is 0, the upper bound is -1 and the loop body
        ' never runs.
        Dim hasta As Short = CurrentDevice.MaxMB - 1

        For XX As Short = desde To hasta

            ' Each channel has its own section named after its index: channel 3 reads from section
            ' "MODBUS 3".
            MODBUSConf(XX).Nombre = CurrentInifile.GetKeyValue("MODBUS " & XX, "NOMBRE")                      'recupera parametros para las señales MODBUS
            MODBUSConf(XX).Unidad = CurrentInifile.GetKeyValue("MODBUS " & XX, "UNIDAD")
            MODBUSConf(XX).Grupo = Val(CurrentInifile.GetKeyValue("MODBUS " & XX, "GRUPO"))
            ' Val returns a number, and a negative group such as "-2" is clamped to 0. No upper
            ' bound is applied here.
            If (MODBUSConf(XX).Grupo < 0) Then
                MODBUSConf(XX).Grupo = 0
            End If
            MODBUSConf(XX).SlaveAddres = Val(CurrentInifile.GetKeyValue("MODBUS " & XX, "SLAVE"))
            MODBUSConf(XX).RegAddres = Val(CurrentInifile.GetKeyValue("MODBUS " & XX, "REGADD"))
            MODBUSConf(XX).Multiplier = Val(CurrentInifile.GetKeyValue("MODBUS " & XX, "MULT"))

            MODBUSConf(XX).mbtcpServerName = CurrentInifile.GetKeyValue("MODBUS " & XX, "SERV_NAME")
            MODBUSConf(XX).TCP_RTU = StringToBool(CurrentInifile.GetKeyValue("MODBUS " & XX, "TCP_RTU"))

            MODBUSConf(XX).Server = StringToBool(CurrentInifile.GetKeyValue("MODBUS " & XX, "SRVMD"))
            MODBUSConf(XX).AnalogMode = StringToBool(CurrentInifile.GetKeyValue("MODBUS " & XX, "ANALOG_MODE"))
            MODBUSConf(XX).Constant = Val(CurrentInifile.GetKeyValue("MODBUS " & XX, "CONSTANTE"))
            MODBUSConf(XX).Mask = Val(CurrentInifile.GetKeyValue("MODBUS " & XX, "MASCARA"))
            MODBUSConf(XX).Negate = StringToBool(CurrentInifile.GetKeyValue("MODBUS " & XX, "NEGATE"))
            MODBUSConf(XX).Unsigned = StringToBool(CurrentInifile.GetKeyValue("MODBUS " & XX, "UNSIGNED"))
            MODBUSConf(XX).LittleEndian = StringToBool(CurrentInifile.GetKeyValue("MODBUS " & XX, "ENDIAN"))
            ' LogOpt is forced to at least 1: a missing or "0" value gives 1, while "3" stays 3.
            MODBUSConf(XX).LogOpt = Math.Max((Val(CurrentInifile.GetKeyValue("MODBUS " & XX, "LOG_OPT"))), 1)
            Dim size32 As Boolean = StringToBool(CurrentInifile.GetKeyValue("MODBUS " & XX, "SIZE32"))
            ' Type is read only for non-32-bit channels. When SIZE32 is true, Type keeps the value
            ' set by Clear.
            If (size32 = False) Then
                MODBUSConf(XX).Type = Val(CurrentInifile.GetKeyValue("MODBUS " & XX, "TYPE"))
            End If


            ' This loop runs once, for index 0 only. Key names carry a space after the
            ' parenthesis, so the first key is "HABIL( 0)".
            For i As Short = 0 To 0
                MODBUSConf(XX).HabilAlarma(i) = StringToBool(CurrentInifile.GetKeyValue("MODBUS " & XX, "HABIL( " & i & ")"))
                MODBUSConf(XX).HabilRest(i) = StringToBool(CurrentInifile.GetKeyValue("MODBUS " & XX, "REST( " & i & ")"))
                MODBUSConf(XX).HabilRenv(i) = StringToBool(CurrentInifile.GetKeyValue("MODBUS " & XX, "RENV( " & i & ")"))
                MODBUSConf(XX).HabilSMS(i) = StringToBool(CurrentInifile.GetKeyValue("MODBUS " & XX, "SMS( " & i & ")"))
                MODBUSConf(XX).HabilCall(i) = StringToBool(CurrentInifile.GetKeyValue("MODBUS " & XX, "VOZ( " & i & ")"))
                MODBUSConf(XX).HabilGPRS(i) = StringToBool(CurrentInifile.GetKeyValue("MODBUS " & XX, "GPRS( " & i & ")"))
                MODBUSConf(XX).TextoAlarma(i) = CurrentInifile.GetKeyValue("MODBUS " & XX, "TEXTO( " & i & ")")
                MODBUSConf(XX).Minimo(i) = Val(CurrentInifile.GetKeyValue("MODBUS " & XX, "MINIMO( " & i & ")"))
                MODBUSConf(XX).Maximo(i) = Val(CurrentInifile.GetKeyValue("MODBUS " & XX, "MAXIMO( " & i & ")"))
                MODBUSConf(XX).Histeresis(i) = Val(CurrentInifile.GetKeyValue("MODBUS " & XX, "HISTERESIS( " & i & ")"))
                MODBUSConf(XX).Persist(i) = Val(CurrentInifile.GetKeyValue("MODBUS " & XX, "PERSIST( " & i & ")"))
                MODBUSConf(XX).Siempre(i) = StringToBool(CurrentInifile.GetKeyValue("MODBUS " & XX, "SIEMPRE( " & i & ")"))
                ' The "H:m:s" pattern accepts one or two digits per field, so both "8:5:0" and
                ' "08:05:00" parse. Passing Nothing as the provider uses the current culture.
                MODBUSConf(XX).StartTime(i) = DateTime.ParseExact(CurrentInifile.GetKeyValue("MODBUS " & XX, "INICIO( " & i & ")").Trim(), "H:m:s", Nothing)
                MODBUSConf(XX).StopTime(i) = DateTime.ParseExact(CurrentInifile.GetKeyValue("MODBUS " & XX, "FINAL( " & i & ")").Trim(), "H:m:s", Nothing)
                MODBUSConf(XX).Week(i) = Val(CurrentInifile.GetKeyValue("MODBUS " & XX, "SEMANA( " & i & ")"))
                MODBUSConf(XX).Eq(i) = Val(CurrentInifile.GetKeyValue("MODBUS " & XX, "FLAG( " & i & ")"))

                ' Eight action slots are read for each of the three kinds, with keys such as
                ' "ACTHI( 0 7)".
                For j As Short = 0 To 7
                    MODBUSConf(XX).ActHi(i, j) = Val(CurrentInifile.GetKeyValue("MODBUS " & XX, "ACTHI( " & i & " " & j & ")"))
                    MODBUSConf(XX).ActLo(i, j) = Val(CurrentInifile.GetKeyValue("MODBUS " & XX, "ACTLO( " & i & " " & j & ")"))
                    MODBUSConf(XX).ActNo(i, j) = Val(CurrentInifile.GetKeyValue("MODBUS " & XX, "ACTNO( " & i & " " & j & ")"))
                Next

            Next

        Next

        ' Link-wide settings come from the plain "MODBUS" section, which has no channel number.
        GeneralConf.MODBUSBaud = Val(CurrentInifile.GetKeyValue("MODBUS", "BAUD"))
        GeneralConf.MODBUSParity = Val(CurrentInifile.GetKeyValue("MODBUS", "PARITY"))
        GeneralConf.MODBUSStopBits = Val(CurrentInifile.GetKeyValue("MODBUS", "STOPBITS"))
        GeneralConf.MODBUSTimeout = Val(CurrentInifile.GetKeyValue("MODBUS", "TIMEOUT"))
        ' A stop-bit count of 0, which a missing key gives through Val, is replaced by 1.
        If (GeneralConf.MODBUSStopBits = 0) Then GeneralConf.MODBUSStopBits = 1
        ' When no MASTER key is present, the device defaults to master with slave address 0.
        ' Otherwise both values come from the file.
        If (CurrentInifile.GetKeyValue("MODBUS", "MASTER") <> "") Then
            GeneralConf.MODBUSMaster = StringToBool(CurrentInifile.GetKeyValue("MODBUS", "MASTER"))
            GeneralConf.MODBUSSlaveAddress = Val(CurrentInifile.GetKeyValue("MODBUS", "SLAVE_ADDRESS"))
        Else
            GeneralConf.MODBUSMaster = True
            GeneralConf.MODBUSSlaveAddress = 0
        End If

        ' Four groups are read from sections "MBGRUPO 0" to "MBGRUPO 3". Their PERIOD key is
        ' stored in Tiempo.
        For n As Short = 0 To 3
            MBGruposConf(n).Salida = Val(CurrentInifile.GetKeyValue("MBGRUPO " & n, "SALIDA"))
            MBGruposConf(n).Voltaje = Val(CurrentInifile.GetKeyValue("MBGRUPO " & n, "VOLTAJE"))
            MBGruposConf(n).Tiempo = Val(CurrentInifile.GetKeyValue("MBGRUPO " & n, "PERIOD"))
        Next

        ' Fourteen TCP server entries are read, each with a name and an IP string.
        For k As Short = 0 To 13
            GeneralConf.mbtcpServName(k) = CurrentInifile.GetKeyValue("MBTCPSERV " & k, "NAME")
            GeneralConf.mbtcpServIP(k) = CurrentInifile.GetKeyValue("MBTCPSERV " & k, "IP")
        Next
        ' LoadData runs after every array is filled, so it sees the restored values. SaveData and
        ' the navigation name update follow it.
        LoadData()
        SaveData()
        UpdateNavigationIndexName()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick                         'maneja la ventana para que sea adaptada
        FormLogicMan()
    End Sub
    ''' <summary>
    ''' Each activation reloads the text, returns to config group 0 and starts the polling timer.
    ''' </summary>
    Private Sub E_MODBUS_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        LoadText()
        Config0.Checked = True
        ConfSelect = 0
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Stopping the timer keeps FormLogicMan from running while another window has focus.
    ''' </summary>
    Private Sub E_MODBUS_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        Timer1.Enabled = False
    End Sub


    ''' <summary>
    ''' Runs on every timer tick. It reads the current checkbox, radio and combo states, enables or
    ''' shows the matching controls, and reloads data only when a tracked selection has changed
    ''' since the previous tick. Finally it validates the text boxes and calls SaveData.
    ''' </summary>
    Private Sub FormLogicMan()
        ' These statics hold the last channel, config group and output group seen. They start at
        ' -1, so the first tick always calls LoadData and LoadGroup.
        Static MyIndex As Short = (-1)
        Static MyGroupType As Short = (-1)
        Static MyGpio As Object = (-1)
        Dim PermitEqu As Boolean
        Dim PermitSData As Boolean

        Dim AlarmaDis As Boolean = False
        Dim MbSelect As Boolean = False
        Dim moreS As Boolean = False

        Dim S32, SGRP, SLV, TCP_ As Boolean

        PermitEqu = False
        ' PermitSData is computed once at the start of the tick. Changes made later in this tick
        ' take effect on the next one.
        PermitSData = Not mbDisable.Checked
        TCP_ = mbTCP.Checked
        moreS = MasterOpt.Checked
        ' And binds tighter than Or, so this is (master and RTU) or TCP. For example, slave mode
        ' with TCP checked still gives True.
        MbSelect = MasterOpt.Checked And mbRTU.Checked Or mbTCP.Checked
        '''''''''''''''''''''''''''''''''algunos ajustes relacionados
        Select Case ComboTipo.SelectedIndex
            Case 0, 1 'analogicas tipo 32 bits
                PermitEqu = False 'analogicas 32 bit
                OptDigital.Enabled = PermitSData
            Case 2 To 5  'Enteras
                PermitEqu = True
                OptDigital.Enabled = PermitSData
            Case 6 To 7 'flotantes/float
                PermitEqu = True
                OptAnalog.Checked = True
                OptDigital.Enabled = False
            Case 8 To 9 'binarios
                PermitEqu = False
                OptAnalog.Checked = True
                OptDigital.Enabled = False
        End Select
        ' The byte-order combo is enabled only when register addressing applies, that is when
        ' MbSelect is True.
        PermitEqu = PermitEqu And MbSelect

        ' Device ID 2 hides the group frame and the 32-bit lines but enables master/slave. IDs 10,
        ' 14 and 16 show both but disable master/slave. Every other ID allows groups and
        ' master/slave without the 32-bit lines.
        Select Case CurrentDevice.ID
            Case 2
                S32 = False   'size 32 bit for this dev
                SGRP = False
                SLV = True
            Case 10, 14, 16
                S32 = True   'size 32 bit for this dev
                SGRP = True
                SLV = False
            Case Else
                S32 = False
                SGRP = True
                SLV = True
        End Select

        FrameGrupo.Enabled = SGRP And PermitSData
        FrameMasterSlave.Enabled = SLV
        Linea1.Visible = S32
        Linea2.Visible = S32
        Linea3.Visible = S32
        FrameConfigGrupoSeleccionado.Visible = S32
        Linea1.Enabled = PermitSData
        Linea2.Enabled = PermitSData
        Linea3.Enabled = PermitSData

        FrameConfigGrupoSeleccionado.Enabled = PermitSData
        GroupBoxConfigGeneralModbusTcp.Visible = CurrentDevice.MBTCP_En
        mbTCP.Enabled = CurrentDevice.MBTCP_En
        mbServTCP.Enabled = CurrentDevice.MBTCP_En

        ' On a device without MODBUS TCP, a checked TCP or TCP-server option is replaced by the
        ' disable option. As a result, PermitSData turns False from the next tick.
        If CurrentDevice.MBTCP_En = False Then
            If mbTCP.Checked = True Or mbServTCP.Checked = True Then
                mbDisable.Checked = True
            End If
        End If


        ' A channel change forces config group 0 and reloads, so a config group chosen on another
        ' channel is not carried over.
        If MyIndex <> Index Then
            MyIndex = Index
            Config0.Checked = True
            ConfSelect = 0
            LoadData()
        End If

        ' changes in Group to edit
        If Config0.Checked Then ConfSelect = 0
        If Config1.Checked Then ConfSelect = 1
        If Config2.Checked Then ConfSelect = 2
        If Config3.Checked Then ConfSelect = 3

        ' This compares against the ConfSelect just set above. After a channel change it can
        ' therefore call LoadData a second time if the previous group was not 0.
        If MyGroupType <> ConfSelect Then
            MyGroupType = ConfSelect
            LoadData()
        End If


        LabelSlave.Visible = moreS
        SlaveAddres.Visible = moreS
        LabelServer.Visible = TCP_
        ComboServIndex.Visible = TCP_
        LabelSlave.Enabled = PermitSData
        SlaveAddres.Enabled = PermitSData
        LabelServer.Enabled = PermitSData
        ComboServIndex.Enabled = PermitSData
        LabelRegAdd.Enabled = MbSelect And PermitSData
        RegAddres.Enabled = MbSelect And PermitSData
        ComboTipo.Enabled = MbSelect And PermitSData
        LabelTipo.Enabled = MbSelect And PermitSData
        FrameNombre.Enabled = PermitSData
        FrameConfigGrupoSeleccionado.Enabled = PermitSData
        FrameConversion.Enabled = PermitSData
        ComboEndian.Enabled = PermitEqu And PermitSData
        LabelEndian.Enabled = PermitEqu And PermitSData

        LabelMySlvId.Visible = SlaveOpt.Checked
        MySlaveId.Visible = SlaveOpt.Checked

        ' Analog mode enables scaling and hysteresis. Digital mode enables the bit selector
        ' instead, and the low and high labels are retitled for the digital meaning.
        If OptAnalog.Checked Then
            LabelLog.Enabled = PermitSData
            ComboLogOpt.Enabled = PermitSData
            LabelMult.Enabled = PermitSData
            Multiplicador.Enabled = PermitSData
            LabelPlus.Enabled = PermitSData
            Constante.Enabled = PermitSData
            LabelTrueIf.Enabled = False
            ComboBit.Enabled = False
            LabelPersist.Visible = True
            LabelHist.Visible = True
            Histeresis.Visible = True
            Persist.Visible = True
            BotonNormal.Visible = True
            LabelMin.Text = fLang.Translate("Bajo:", -1)
            LabelMax.Text = fLang.Translate("Alto:", -1)
        Else
            LabelLog.Enabled = False
            ComboLogOpt.Enabled = False
            LabelMult.Enabled = False
            Multiplicador.Enabled = False
            LabelPlus.Enabled = False
            Constante.Enabled = False
            LabelTrueIf.Enabled = PermitSData
            ComboBit.Enabled = PermitSData
            LabelPersist.Visible = False
            LabelHist.Visible = False
            Histeresis.Visible = False
            Persist.Visible = False
            BotonNormal.Visible = False
            LabelMin.Text = fLang.Translate("Rearme:", -1)
            LabelMax.Text = fLang.Translate("Persisten:", -1)
        End If


        ' The alarm checkbox gates every alarm control, including HorarioHabil itself.
        If AlarmaHabil.CheckState = CheckState.Checked Then AlarmaDis = True Else AlarmaDis = False
        RestHabil.Enabled = AlarmaDis : ReenvHabil.Enabled = AlarmaDis
        NotSMS.Enabled = AlarmaDis : NotVoz.Enabled = AlarmaDis
        NotGPRS.Enabled = AlarmaDis
        NotGPRSSMS.Enabled = AlarmaDis : NotGPRSVoz.Enabled = AlarmaDis
        NotNone.Enabled = AlarmaDis
        TextoAlarma.Enabled = AlarmaDis
        Maximo.Enabled = AlarmaDis : Minimo.Enabled = AlarmaDis
        Histeresis.Enabled = AlarmaDis : Persist.Enabled = AlarmaDis
        BotonAlto.Enabled = AlarmaDis : BotonNormal.Enabled = AlarmaDis : BotonBajo.Enabled = AlarmaDis
        LabelInicio.Enabled = AlarmaDis : LabelFinal.Enabled = AlarmaDis
        LabelFlag.Enabled = AlarmaDis : FlagCombo.Enabled = AlarmaDis
        HorarioHabil.Enabled = AlarmaDis
        ' The schedule fields are enabled only when the alarm is on and HorarioHabil is unchecked.
        ' Alarm on with HorarioHabil unchecked enables them, alarm on with it checked disables
        ' them, and alarm off disables HorarioHabil and therefore them too.
        If HorarioHabil.CheckState = CheckState.Checked Then AlarmaDis = False Else AlarmaDis = True
        If HorarioHabil.Enabled = False Then AlarmaDis = False
        HoraInicio.Enabled = AlarmaDis : HoraFinal.Enabled = AlarmaDis
        CheckLun.Enabled = AlarmaDis : CheckMar.Enabled = AlarmaDis : CheckMie.Enabled = AlarmaDis
        CheckJue.Enabled = AlarmaDis : CheckVie.Enabled = AlarmaDis : CheckSab.Enabled = AlarmaDis : CheckDom.Enabled = AlarmaDis

        ' LoadGroup runs only when the selected output group differs from the last one seen.
        If MyGpio <> Grupo.SelectedIndex Then
            MyGpio = Grupo.SelectedIndex
            LoadGroup()
        End If

        ' Each box is checked against the value kind named by the second argument before the data
        ' is saved.
        BoxError(Multiplicador, "float")
        BoxError(Constante, "float")
        BoxError(Minimo, "float")
        BoxError(Maximo, "float")
        BoxError(Histeresis, "float")
        BoxError(Persist, "int")

        ' SaveData runs on every tick, so edits are written back without a separate confirm step.
        SaveData()

        comprobar_icono_engranaje_acciones_configuradas()
        comprobar_icono_campana_alarmas_configuradas()
        UpdateNavigationIndexName()
    End Sub

    ''' <summary>
    ''' Only the first bell icon can show, and it reflects HabilAlarma(0) of the current channel
    ''' while the other three stay hidden. Any exception, such as an Index outside MODBUSConf, is
    ''' ignored.
    ''' </summary>
    Private Sub comprobar_icono_campana_alarmas_configuradas()
        Try
            ImagenAlarmaConfigurada_0.Visible = MODBUSConf(Index).HabilAlarma(0)
            ImagenAlarmaConfigurada_1.Visible = False
            ImagenAlarmaConfigurada_2.Visible = False
            ImagenAlarmaConfigurada_3.Visible = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' For each of the high, low and normal buttons, the gear image is shown if any of the eight
    ''' action slots for the current channel and ConfSelect holds a value above 0. Otherwise the
    ''' button's image is cleared.
    ''' </summary>
    Private Sub comprobar_icono_engranaje_acciones_configuradas()

        Dim hay_alguna_accion_configurada_en_alto_tipo_digital = False
        For v As Short = 0 To 7
            If MODBUSConf(Index).ActHi(ConfSelect, v) > 0 Then
                hay_alguna_accion_configurada_en_alto_tipo_digital = True
            End If
        Next
        If hay_alguna_accion_configurada_en_alto_tipo_digital = True Then
            BotonAlto.Image = Principal.ImagenEngranaje.Image
        Else
            BotonAlto.Image = Nothing
        End If


        Dim hay_alguna_accion_configurada_en_bajo_tipo_digital = False
        For v As Short = 0 To 7
            If MODBUSConf(Index).ActLo(ConfSelect, v) > 0 Then
                hay_alguna_accion_configurada_en_bajo_tipo_digital = True
            End If
        Next
        If hay_alguna_accion_configurada_en_bajo_tipo_digital = True Then
            BotonBajo.Image = Principal.ImagenEngranaje.Image
        Else
            BotonBajo.Image = Nothing
        End If


        Dim hay_alguna_accion_configurada_en_normal_tipo_analogico = False
        For v As Short = 0 To 7
            If MODBUSConf(Index).ActNo(ConfSelect, v) > 0 Then
                hay_alguna_accion_configurada_en_normal_tipo_analogico = True
            End If
        Next
        If hay_alguna_accion_configurada_en_normal_tipo_analogico = True Then
            BotonNormal.Image = Principal.ImagenEngranaje.Image
        Else
            BotonNormal.Image = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Puts every one of the MODBUS channels back to its defaults (see ClearConf) and shows them.
    ''' </summary>
    Public Sub Clear()
        ' LogOpt is set to 1 after ClearConf, which matches the minimum RestoreConf enforces.
        ' Empty array slots skip this assignment.
        For Each c In MODBUSConf
            ClearConf(c)
            If c IsNot Nothing Then c.LogOpt = 1
        Next
        ' LoadData runs once after every channel is reset, not once per channel.
        LoadData()
    End Sub

End Class
End Namespace
