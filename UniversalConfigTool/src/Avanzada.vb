' Holds a settings form for a device's advanced options: voice and SMS alert behaviour, the
' MODBUS/expansion channel split, input sample rate, output module, communication policy,
' pressure-probe power, NTP server, resend settings and the restore-message header. The values
' live in the shared AdvConf and GeneralConf structures. LoadData copies them into the controls,
' SaveData copies the controls back, and SaveConf and RestoreConf move them to and from an INI
' file. RestoreConf resets defaults with Clear, reads the file, then runs LoadData and SaveData so
' every value passes through the controls. While the form is active, a timer calls FormLogicMan to
' keep control visibility and enabled states in step with the device and the chosen options.
Namespace UniversalConfigTool
Public Class Avanzada
    ''' <summary>
    ''' The member values 0, 1 and 2 match the order in which LoadText adds items to ComboNtpServer,
    ''' so SelectedIndex is compared with them directly.
    ''' </summary>
    Public Enum ntpServer
        RALTEFEN
        NTP_ORG
        OTHER
    End Enum

    Private DataLock As New Object
    ''' <summary>
    ''' Pressure-probe power value used when ComboPressPwr is on index 0 or the INI key PRSPWR is
    ''' empty.
    ''' </summary>
    Private Const PTAONT_DEF As Int16 = 1

    Private Sub Avanzada_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadText()
    End Sub

    ''' <summary>
    ''' Sets every caption through fLang.Translate, so it runs on load and again on each activation
    ''' to follow a language change.
    ''' </summary>
    Public Sub LoadText()
        GroupBoxReenv.Text = fLang.Translate("Configuración de reenvíos", -1)
        GroupBoxRest.Text = fLang.Translate("Texto restauración", -1)
        ' Only fills the default header when the box is empty, so text the user has typed is kept
        ' when captions are refreshed.
        If RestoreText.Text = "" Then RestoreText.Text = fLang.Translate("RESTAURADO", -1)
        LabelNumeroReenvios.Text = fLang.Translate("Número reenvíos", -1) + ":"
        LabelTiempoReenvios.Text = fLang.Translate("Tiempo reenvíos", -1) + ":"
        LabelReenvios.Text = fLang.Translate("Efectivo en alarmas con -Reenviar- activado.", -1)
        LabelRestauracion.Text = fLang.Translate("Encabezado de los mensajes de restauración de alarma.", -1)

        FrameMOD_EXP.Text = fLang.Translate("Asignación de canales MODBUS/EXPANSIÓN", -1)
        FrameSMS.Text = fLang.Translate("Configuración alertas por SMS", -1)
        FrameVoice.Text = fLang.Translate("Configuración alertas por llamada de voz", -1)
        FrameVoiceAck.Text = fLang.Translate("La alarma se considerará entregada...", -1)
        FrameVoiceNoAnswer.Text = fLang.Translate("Si no se descuelga o no se recibe #...", -1)

        LabelSMSNotice.Text = fLang.Translate("Puede acusar recibo de las alarmas enviando el comando ""ALMREC"" y así parar los próximos envíos.", -1)

        OptionAnswer.Text = fLang.Translate("Al descolgar", -1)
        OptionAnswerKey.Text = fLang.Translate("Al descolgar y pulsar tecla #", -1)
        OptionNoRetry.Text = fLang.Translate("Se pasará de inmediato al siguiente.", -1)
        OptionRetryOnce.Text = fLang.Translate("Se llamará una vez más dentro de 5 min.", -1)
        OptionRetryTwice.Text = fLang.Translate("Se llamará 2 veces más en intervalos de 5 min.", -1)
        OptionSMSNoWait.Text = fLang.Translate("Enviar todos los SMS seguidos.", -1)
        OptionSMSWait.Text = fLang.Translate("Esperar 5 min. antes de pasar a siguiente prioridad.", -1)

        FrameSMSLimit.Text = fLang.Translate("Límite de SMS por día", -1)
        SMSLimitNotice.Text = fLang.Translate("ATENCIÓN: Cuando se supere este límite el equipo dejará de notificarle las nuevas alarmas hasta las 0h del próximo día.", -1)

        FrameSampleRate.Text = fLang.Translate("Frecuencia muestreo entradas digitales", -1)
        FrameThor.Text = fLang.Translate("Módulo de salidas", -1)
        FramePressPwr.Text = fLang.Translate("Configuración energía sonda presión", -1)
        PressNotice.Text = fLang.Translate("No modifique este parámetro si no esta seguro de su función.", -1)

        FramePassword.Text = fLang.Translate("Contraseña", -1)
        ButtonPass.Text = fLang.Translate("Cambiar", -1)
        LabelPass.Text = fLang.Translate("La contraseña se compone de 4 dígitos. Se solicitará en las conexiones por MODEM y Bluetooth.", -1)

        FramePressCal.Text = fLang.Translate("Calibración sondas de presión internas", -1)
        ButtonCal.Text = fLang.Translate("Calibrar", -1)

        GroupBoxLocaleSettings.Text = fLang.Translate("Configuración regional", -1)
        ButtonSetTimeZone.Text = fLang.Translate("Zona horaria", -1)
        GroupBoxNtpServer.Text = fLang.Translate("Servidor de hora", -1)
        LabelNtpServer.Text = fLang.Translate("Servidor NTP:", -1)

        ' Clearing the items resets SelectedIndex, so the index is saved first and restored after
        ' the list is rebuilt with the translated last item; -1 (nothing selected) is restored
        ' as-is.
        Dim NtpIndex As Integer = ComboNtpServer.SelectedIndex
        ComboNtpServer.Items.Clear()
        ComboNtpServer.Items.Add("time.raltefen.example")
        ComboNtpServer.Items.Add("pool.ntp.org")
        ComboNtpServer.Items.Add(fLang.Translate("Otro", -1))
        ComboNtpServer.SelectedIndex = NtpIndex
    End Sub


    ''' <summary>
    ''' Resets AdvConf and the two GeneralConf fields to defaults, then LoadData pushes them into
    ''' the controls; RestoreConf relies on this so keys missing from the file keep these values.
    ''' </summary>
    Public Sub Clear()        ' Readonly properties
        AdvConf.ACKByDTMF = False
        AdvConf.RetriesWhenNoAnswer = 0
        AdvConf.DelayOnSMSTx = False
        AdvConf.MaxSMSDay = 200
        AdvConf.MODBUS_EXP_Split = 16
        AdvConf.ComPol = 0
        AdvConf.PTAONT = PTAONT_DEF
        AdvConf.ntpServer = "time.raltefen.example"

        GeneralConf.SampleRate = 64
        GeneralConf.OutputDevice = ""

        LoadData()
    End Sub

    ''' <summary>
    ''' Called on every Timer1 tick. The device-dependent visibility block runs only when
    ''' CurrentDevice.ID differs from the last seen ID; the rest runs on every tick.
    ''' </summary>
    Private Sub FormLogicMan()
        ' Static keeps LastId between calls; -1 forces the first call to set visibility.
        Static LastId As Integer = -1
        If LastId <> CurrentDevice.ID Then
            LastId = CurrentDevice.ID

            ' MODBUS EXPANSION CHANNEL LIMIT FRAME MANAGEMENT
            If CurrentDevice.ID = 9 Or CurrentDevice.ID = 17 Then
                FrameMOD_EXP.Visible = True
            Else
                FrameMOD_EXP.Visible = False
            End If
            If CurrentDevice.VarSampleRateSupport Then
                FrameSampleRate.Visible = True
            Else
                FrameSampleRate.Visible = False
            End If

            Select Case CurrentDevice.ID
                Case 10, 13, 14
                    FramePressCal.Visible = True
                    FramePressPwr.Visible = True
                Case 18
                    ' ID 18 shows calibration only for subModel 2, and never the probe-power
                    ' frame.
                    Select Case CurrentDevice.subModel
                        Case 2
                            FramePressCal.Visible = True
                            FramePressPwr.Visible = False
                        Case Else
                            FramePressCal.Visible = False
                            FramePressPwr.Visible = False
                    End Select
                Case Else
                    FramePressCal.Visible = False
                    FramePressPwr.Visible = False
            End Select

            If CurrentDevice.ID = 10 Or CurrentDevice.ID = 14 Or CurrentDevice.ID = 16 Then
                FrameThor.Visible = True
            Else
                FrameThor.Visible = False
            End If
        End If


        ' Exactly one of the two acknowledge options is expected to be checked, so one notice text
        ' is applied.
        If OptionAnswer.Checked Then LabelVoiceAckNotice.Text = fLang.Translate("Se llamará a todos los números en orden de prioridad hasta que alguno descuelgue. ATENCIÓN: El buzón de voz puede dar un falso acuse de recibo.", -1)
        If OptionAnswerKey.Checked Then LabelVoiceAckNotice.Text = fLang.Translate("Se llamará a todos los números en orden de prioridad hasta que alguno descuelgue y pulse #. Si no se recibe # se llamará cada 5 minutos durante un máximo de 2 horas desde que se disparó la alarma.", -1)
        ' Retry options make sense only when acknowledgement needs the # key; otherwise they are
        ' disabled and forced back to no-retry, so SaveData then stores RetriesWhenNoAnswer = 0.
        Dim Act As Boolean = OptionAnswerKey.Checked
        FrameVoiceNoAnswer.Enabled = Act
        OptionNoRetry.Enabled = Act
        OptionRetryOnce.Enabled = Act
        OptionRetryTwice.Enabled = Act
        If Act = False Then OptionNoRetry.Checked = True

        If OptionPower.Checked Then LabelPolicy.Text = fLang.Translate("Prioridad al ahorro energetico, el Nemos hara un maximo de tres intentos de comunicacion haciendo una espera de 1h entre ellos.", -1)
        If OptionTx.Checked Then LabelPolicy.Text = fLang.Translate("Prioridad al exito de transmision, el Nemos hara reintentos cada hora hasta que la comunicacion sea exitosa.", -1)
        If fComms.OnLine Then
            ButtonPass.Enabled = True
        Else
            ButtonPass.Enabled = False
        End If
        ' Calibration needs both the device feature bit and an online connection; the password
        ' button needs only the connection.
        If (CurrentDevice.Features3 And FEATURE3_PRESS_CAL_SUP) <> 0 Then
            If fComms.OnLine Then
                ButtonCal.Enabled = True
            Else
                ButtonCal.Enabled = False
            End If
        Else
            ButtonCal.Enabled = False
        End If

        ' The free-text server box and its label appear only when the third item (OTHER = 2) is
        ' selected.
        LabelNtpServer.Visible = (ComboNtpServer.SelectedIndex = ntpServer.OTHER)
        OtherNtpServer.Visible = LabelNtpServer.Visible

        BoxError(RENVT, "uint")
        BoxError(RENVN, "uint")
    End Sub

    ''' <summary>
    ''' Splits 128 channels at the track value: MODBUS gets 0 to Value-1 and expansion gets Value to
    ''' 127. For example, 16 gives MODBUS[0-15] and EXP[16-127]. The values 0, 1, 127 and 128 get
    ''' special labels so no empty or one-element range like [0--1] is printed.
    ''' </summary>
    Private Sub TrackMOD_EXP_Scroll(sender As Object, e As EventArgs) Handles TrackMOD_EXP.Scroll
        Dim Partition As Int16 = TrackMOD_EXP.Value
        Select Case Partition
            Case 0
                LabelEXP.Text = "EXP[0-127]"
                LabelMOD.Text = ""
            Case 1
                LabelEXP.Text = "EXP[1-127]"
                LabelMOD.Text = "MODBUS[0]"
            Case 127
                LabelEXP.Text = "EXP[127]"
                LabelMOD.Text = "MODBUS[0-126]"
            Case 128
                LabelEXP.Text = ""
                LabelMOD.Text = "MODBUS[0-127]"
            Case Else
                LabelEXP.Text = "EXP[" & Partition & "-127]"
                LabelMOD.Text = "MODBUS[0-" & Partition - 1 & "]"
        End Select
    End Sub

    ''' <summary>
    ''' Only updates the notice; the chosen index is turned into the stored device string by
    ''' SaveData.
    ''' </summary>
    Private Sub ComboThor_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboThor.SelectedIndexChanged
        Select Case ComboThor.SelectedIndex
            Case 0 '--
                ThorNotice.Text = fLang.Translate("Sin módulo de salidas. Entrada digital 3 no usada para comunicación con modulo THOR.", -1)
            Case 1 'THOR2
                ThorNotice.Text = fLang.Translate("Módulo de salidas THOR-2. Entrada digital 3 empleada para comunicación con modulo THOR.", -1)
            Case 2 'THOR7
                ThorNotice.Text = fLang.Translate("Módulo de salidas THOR-7. Entrada digital 3 empleada para comunicación con modulo THOR.", -1)
        End Select
    End Sub

    ''' <summary>
    ''' Builds the GMT labels from GeneralConf.TZ in hours. "/" is floating division and binds
    ''' tighter than Mod, so minutes = (seconds/60) Mod 60. For TZ = 1: 3600 s gives 0 min and 1 h;
    ''' adding 3600 for DST gives 2 h, shown as GMT+1 winter and GMT+2 summer. For TZ = -3, hours
    ''' are -3 and -2, printed as GMT-3 and GMT-2 through Math.Abs with the sign taken from TZ.
    ''' </summary>
    Private Sub RegSettingsUpdate()
        Dim hour_std, min_std, hour_dst, min_dst, sconds_std, sconds_dst As Integer
        Dim Gmt As String
        sconds_std = GeneralConf.TZ * 3600
        min_std = sconds_std / 60 Mod 60
        hour_std = (sconds_std / 60 - min_std) / 60
        sconds_dst = sconds_std + 3600
        min_dst = sconds_dst / 60 Mod 60
        hour_dst = (sconds_dst / 60 - min_dst) / 60

        If GeneralConf.TZ >= 0 Then Gmt = "GMT+" Else Gmt = "GMT-"
        ' With DST disabled only the standard offset is shown and the second label is cleared.
        If AdvConf.DSTDisabled Then
            If min_std = 0 Then
                UTCStatus.Text = Gmt & Format(Math.Abs(hour_std), "")
            Else
                UTCStatus.Text = Gmt & Format(Math.Abs(hour_std), "") & ":" & Format(Math.Abs(min_std), "")
            End If
            UTCStatus2.Text = ""
        Else
            ' DST time is the standard time plus a whole hour, so the minute parts match in size
            ' and one check decides whether both labels show minutes.
            If min_dst = 0 Then
                UTCStatus.Text = (Gmt & Format(Math.Abs(hour_std), "") & " - " & fLang.Translate("Invierno", -1))
                UTCStatus2.Text = (Gmt & Format(Math.Abs(hour_dst), "") & " - " & fLang.Translate("Verano", -1))
            Else
                UTCStatus.Text = Gmt & Format(Math.Abs(hour_std), "") & ":" & Format(Math.Abs(min_std), "") & " - " & fLang.Translate("Invierno", -1)
                UTCStatus2.Text = Gmt & Format(Math.Abs(hour_dst), "") & ":" & Format(Math.Abs(min_dst), "") & " - " & fLang.Translate("Verano", -1)
            End If

        End If
    End Sub

    Private Sub ButtonPass_Click(sender As Object, e As EventArgs) Handles ButtonPass.Click
        ' Both dialogs are modal and owned by Principal, so they stay above the main window.
        fSetPass.Owner = Principal
        fSetPass.ShowDialog()
    End Sub

    Private Sub ButtonCal_Click(sender As Object, e As EventArgs) Handles ButtonCal.Click
        fPressCal.Owner = Principal
        fPressCal.ShowDialog()
    End Sub

    Private Sub ButtonSetTimeZone_Click(sender As Object, e As EventArgs) Handles ButtonSetTimeZone.Click
        fTimeZoneSet.ShowDialog()

        ' Refreshes the UTC labels after the time-zone dialog closes so any new TZ or DST setting
        ' is shown.
        RegSettingsUpdate()
    End Sub

    ''' <summary>
    ''' Moves AdvConf and GeneralConf into the controls. Out-of-range values are mapped to a default
    ''' control state, so a later SaveData writes normalized values.
    ''' </summary>
    Public Sub LoadData()
        If AdvConf.ACKByDTMF Then
            OptionAnswerKey.Checked = True
        Else
            OptionAnswer.Checked = True
        End If
        If AdvConf.DelayOnSMSTx Then
            OptionSMSWait.Checked = True
        Else
            OptionSMSNoWait.Checked = True
        End If
        Select Case AdvConf.RetriesWhenNoAnswer
            Case 0
                OptionNoRetry.Checked = True
            Case 1
                OptionRetryOnce.Checked = True
            Case 2
                OptionRetryTwice.Checked = True
            ' Retry counts above 2, or negative ones, are clamped to 2 both in the control and in
            ' AdvConf.
            Case Else
                OptionRetryTwice.Checked = True
                AdvConf.RetriesWhenNoAnswer = 2
        End Select

        ' Only 200, 300, 400 and 500 have entries; any other cap, including 0 from an empty INI
        ' key, selects the first entry.
        Select Case AdvConf.MaxSMSDay
            Case 200
                ComboMaxSMSDay.SelectedIndex = 0
            Case 300
                ComboMaxSMSDay.SelectedIndex = 1
            Case 400
                ComboMaxSMSDay.SelectedIndex = 2
            Case 500
                ComboMaxSMSDay.SelectedIndex = 3
            Case Else
                ComboMaxSMSDay.SelectedIndex = 0
        End Select

        TrackMOD_EXP.Value = AdvConf.MODBUS_EXP_Split
        ' Setting Value from code does not raise the Scroll event, so the handler is called by
        ' hand to refresh the range labels, then the device channel ranges are recomputed.
        TrackMOD_EXP_Scroll(TrackMOD_EXP, New System.EventArgs)
        UpdateMD_EXP_HiLoCh()

        Select Case GeneralConf.SampleRate
            Case 64
                ComboSampleRate.SelectedIndex = 0
            Case 256
                ComboSampleRate.SelectedIndex = 1
            Case Else
                ComboSampleRate.SelectedIndex = 0
        End Select

        Select Case GeneralConf.OutputDevice
            Case "THOR2"
                ComboThor.SelectedIndex = 1
            Case "THOR7"
                ComboThor.SelectedIndex = 2
            Case Else
                ComboThor.SelectedIndex = 0
        End Select

        ' Values other than 0 and 1 leave both options as they were.
        Select Case AdvConf.ComPol
            Case 0
                OptionPower.Checked = True
            Case 1
                OptionTx.Checked = True
        End Select


        ' Stored values 0 to 8 map to combo index value+1; anything else selects index 0, the
        ' default entry. For example, PTAONT 3 selects index 4 and SaveData turns index 4 back
        ' into 3.
        Select Case AdvConf.PTAONT
            Case 0
                ComboPressPwr.SelectedIndex = 1
            Case 1
                ComboPressPwr.SelectedIndex = 2
            Case 2
                ComboPressPwr.SelectedIndex = 3
            Case 3
                ComboPressPwr.SelectedIndex = 4
            Case 4
                ComboPressPwr.SelectedIndex = 5
            Case 5
                ComboPressPwr.SelectedIndex = 6
            Case 6
                ComboPressPwr.SelectedIndex = 7
            Case 7
                ComboPressPwr.SelectedIndex = 8
            Case 8
                ComboPressPwr.SelectedIndex = 9
            Case Else
                ComboPressPwr.SelectedIndex = 0
        End Select
        ' The default value 1 is shown as the default entry (index 0) instead of index 2; both
        ' save back as 1.
        If AdvConf.PTAONT = 1 Then ComboPressPwr.SelectedIndex = 0

        ' An empty server name is treated as the first server; any unknown name selects OTHER and
        ' is placed in the free-text box.
        Select Case AdvConf.ntpServer
            Case "time.raltefen.example", ""
                ComboNtpServer.SelectedIndex = 0
                OtherNtpServer.Text = ""
            Case "pool.ntp.org"
                ComboNtpServer.SelectedIndex = 1
                OtherNtpServer.Text = ""
            Case Else
                ComboNtpServer.SelectedIndex = 2
                OtherNtpServer.Text = AdvConf.ntpServer
        End Select

        RENVT.Text = GeneralConf.ReenvTime
        RENVN.Text = GeneralConf.ReenvNum
        ' An empty stored header is shown as the translated default text, and SaveData then stores
        ' that text.
        RestoreText.Text = If(GeneralConf.RestText = "", fLang.Translate("RESTAURADO", -1), GeneralConf.RestText)

        RegSettingsUpdate()
    End Sub

    ''' <summary>
    ''' Copies the controls back into AdvConf and GeneralConf. On Error Resume Next skips any
    ''' failing statement and continues with the rest, so one bad control value does not stop the
    ''' others from being saved.
    ''' </summary>
    Public Sub SaveData()
        On Error Resume Next
        AdvConf.ACKByDTMF = OptionAnswerKey.Checked
        AdvConf.DelayOnSMSTx = OptionSMSWait.Checked

        ' The checks run in order, so if several options were checked, the last one checked wins.
        If OptionNoRetry.Checked Then AdvConf.RetriesWhenNoAnswer = 0
        If OptionRetryOnce.Checked Then AdvConf.RetriesWhenNoAnswer = 1
        If OptionRetryTwice.Checked Then AdvConf.RetriesWhenNoAnswer = 2

        ' Uses the selected item itself, not its index, so the stored cap is whatever that item
        ' converts to.
        AdvConf.MaxSMSDay = ComboMaxSMSDay.SelectedItem

        AdvConf.MODBUS_EXP_Split = TrackMOD_EXP.Value
        ' Keeps the device's MODBUS and expansion channel ranges in step with the newly saved
        ' split.
        UpdateMD_EXP_HiLoCh()

        Select Case ComboSampleRate.SelectedIndex
            Case 0
                GeneralConf.SampleRate = 64
            Case 1
                GeneralConf.SampleRate = 256
        End Select

        Select Case ComboThor.SelectedIndex
            Case 0 '--
                GeneralConf.OutputDevice = "NONE"
            Case 1 'THOR2
                GeneralConf.OutputDevice = "THOR2"
            Case 2 'THOR7
                GeneralConf.OutputDevice = "THOR7"
        End Select


        If OptionPower.Checked Then AdvConf.ComPol = 0
        If OptionTx.Checked Then AdvConf.ComPol = 1

        ' Inverse of the LoadData mapping: index 0 gives the default, and index n (1 to 9) gives
        ' n-1.
        Select Case ComboPressPwr.SelectedIndex
            Case 0
                AdvConf.PTAONT = PTAONT_DEF
            Case 1
                AdvConf.PTAONT = 0
            Case 2
                AdvConf.PTAONT = 1
            Case 3
                AdvConf.PTAONT = 2
            Case 4
                AdvConf.PTAONT = 3
            Case 5
                AdvConf.PTAONT = 4
            Case 6
                AdvConf.PTAONT = 5
            Case 7
                AdvConf.PTAONT = 6
            Case 8
                AdvConf.PTAONT = 7
            Case 9
                AdvConf.PTAONT = 8
        End Select


        Select Case ComboNtpServer.SelectedIndex
            Case ntpServer.RALTEFEN
                AdvConf.ntpServer = "time.raltefen.example"
            Case ntpServer.NTP_ORG
                AdvConf.ntpServer = "pool.ntp.org"
            Case ntpServer.OTHER
                ' Stores the free text as typed; an empty box gives an empty name, which LoadData
                ' later shows as the first server.
                AdvConf.ntpServer = OtherNtpServer.Text
        End Select


        ' Val reads the leading number and gives 0 for text that does not start with one; for
        ' example "12abc" becomes 12.
        GeneralConf.ReenvTime = Val(RENVT.Text)
        GeneralConf.ReenvNum = Val(RENVN.Text)

        GeneralConf.RestText = RestoreText.Text
    End Sub

    ''' <summary>
    ''' Only for device IDs 9 and 17. With split 16, MODBUS channels are 0 to 15 and expansion
    ''' channels are 16 to MaxExp-1; other devices keep their ranges.
    ''' </summary>
    Public Sub UpdateMD_EXP_HiLoCh()
        If CurrentDevice.ID = 9 Or CurrentDevice.ID = 17 Then
            CurrentDevice.MODBUSLoCh = 0
            CurrentDevice.MODBUSHiCh = AdvConf.MODBUS_EXP_Split - 1
            CurrentDevice.EXPLoCh = AdvConf.MODBUS_EXP_Split
            CurrentDevice.EXPHiCh = CurrentDevice.MaxExp - 1
        End If
    End Sub

    ''' <summary>
    ''' Writes the settings under the ADVCONF and GENERAL sections, with the value as the first
    ''' argument. Sample rate is written only when the device supports a variable rate, and output
    ''' device, policy and probe power only for battery-powered devices, matching what RestoreConf
    ''' reads back.
    ''' </summary>
    Public Sub SaveConf(ByRef ini As IniFile)
        ini.SetKeyValue(BoolToString(AdvConf.ACKByDTMF), "ADVCONF", "ACK_BY_DTMF")
        ini.SetKeyValue(BoolToString(AdvConf.DelayOnSMSTx), "ADVCONF", "INTER_SMS_DELAY")
        ini.SetKeyValue(AdvConf.RetriesWhenNoAnswer, "ADVCONF", "RETRIES_WHEN_NO_ANSWER")
        ini.SetKeyValue(AdvConf.MaxSMSDay, "ADVCONF", "MAX_SMS_DAY")
        ini.SetKeyValue(AdvConf.MODBUS_EXP_Split, "ADVCONF", "MODBUS_EXP_SPLIT")
        ini.SetKeyValue(AdvConf.ntpServer, "ADVCONF", "NTP_SERVER")

        If CurrentDevice.VarSampleRateSupport Then ini.SetKeyValue(GeneralConf.SampleRate, "GENERAL", "SAMPLERATE")
        If CurrentDevice.BatteryPowered Then
            ini.SetKeyValue(GeneralConf.OutputDevice, "GENERAL", "OUTPUTDEVICE")
            ini.SetKeyValue(AdvConf.ComPol, "ADVCONF", "COMPOL")
            ini.SetKeyValue(AdvConf.PTAONT, "ADVCONF", "PRSPWR")
        End If
    End Sub

    ''' <summary>
    ''' Clear runs first so that settings not read below keep their defaults. The closing
    ''' LoadData/SaveData pair passes every value through the controls, normalizing it; for example,
    ''' a MAX_SMS_DAY of 250 ends up as the first combo entry.
    ''' </summary>
    Public Sub RestoreConf()
        Clear()
        AdvConf.ACKByDTMF = StringToBool(CurrentInifile.GetKeyValue("ADVCONF", "ACK_BY_DTMF"))
        AdvConf.DelayOnSMSTx = StringToBool(CurrentInifile.GetKeyValue("ADVCONF", "INTER_SMS_DELAY"))
        AdvConf.RetriesWhenNoAnswer = Val(CurrentInifile.GetKeyValue("ADVCONF", "RETRIES_WHEN_NO_ANSWER"))
        AdvConf.MaxSMSDay = Val(CurrentInifile.GetKeyValue("ADVCONF", "MAX_SMS_DAY"))
        ' The split is overwritten only when the key exists, since Val of an empty string would
        ' give 0 and move all channels to expansion.
        If CurrentInifile.GetKeyValue("ADVCONF", "MODBUS_EXP_SPLIT") <> "" Then AdvConf.MODBUS_EXP_Split = Val(CurrentInifile.GetKeyValue("ADVCONF", "MODBUS_EXP_SPLIT"))
        AdvConf.ntpServer = CurrentInifile.GetKeyValue("ADVCONF", "NTP_SERVER")

        If CurrentDevice.VarSampleRateSupport Then GeneralConf.SampleRate = Val(CurrentInifile.GetKeyValue("GENERAL", "SAMPLERATE"))
        If CurrentDevice.BatteryPowered Then
            GeneralConf.OutputDevice = CurrentInifile.GetKeyValue("GENERAL", "OUTPUTDEVICE")
            AdvConf.ComPol = Val(CurrentInifile.GetKeyValue("ADVCONF", "COMPOL"))
            AdvConf.PTAONT = Val(CurrentInifile.GetKeyValue("ADVCONF", "PRSPWR"))
            ' An empty PRSPWR would otherwise leave PTAONT at 0 from Val, so the default is
            ' restored.
            If CurrentInifile.GetKeyValue("ADVCONF", "PRSPWR") = "" Then AdvConf.PTAONT = PTAONT_DEF
        End If

        LoadData()
        SaveData()
    End Sub

    ''' <summary>
    ''' Refreshes captions and starts the timer that drives FormLogicMan only while this form is the
    ''' active window; Deactivate stops it.
    ''' </summary>
    Private Sub Avanzada_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        LoadText()
        Timer1.Enabled = True
    End Sub

    Private Sub Avanzada_Deactivate(sender As Object, e As EventArgs) Handles Me.Deactivate
        Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' Keeps visibility, enabled states and notices current with the device, connection state and
    ''' chosen options.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        FormLogicMan()
    End Sub

End Class
End Namespace
