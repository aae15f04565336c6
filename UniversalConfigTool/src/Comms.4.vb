' Builds the full set of device configuration commands as a list of lines in a StringBuilder,
' reading the GeneralConf, AdvConf, channel, timer, MODBUS, expansion, math, publish/subscribe,
' GPRS and LAN configuration objects. Each option is checked against the CurrentDevice feature
' bitmasks. A supported option adds its line; an unsupported option that the user set adds a
' translated warning to fConfReview and no line. Sections run in a fixed order: macros, tables,
' general settings, phones, timers, then channels, MODBUS, probes, expansions, math channels,
' publish/subscribe and network. Some sections also write clamped values back into the
' configuration objects, so calling the function can change stored settings.
Imports System.Text

Namespace UniversalConfigTool
Partial Public Class Comms
    Inherits System.Windows.Forms.Form

#Region "CONF GENERATOR"

    ''' <summary>
    ''' Genera el string de configuración usada para la comunicación con el servidor.
    ''' </summary>
    Function ConfGenerator() As System.Text.StringBuilder
        ' channel, ii and hi are Short loop indices shared by every section below. Each loop sets
        ' its own start value. Short holds every fixed bound used here, the largest being 55 for
        ' the macro slots.
        Dim channel As Short
        ' Text holds the command line being built. Each section assigns it from scratch before
        ' appending fragments. An empty Text means nothing is appended for that slot, which is how
        ' optional lines are skipped.
        Dim Text As String

        ' confB collects every command, one per AppendLine, and is the function's return value.
        ' The order of the appends is the order of the lines in the result, so moving a block
        ' changes where its lines appear relative to the others.
        Dim confB As New StringBuilder
        ' ttt is reused. First it holds the bidirectional flow bitmask. Later it holds the server
        ' index returned by mbtcpServNameToServIndex for MODBUS-TCP client channels.
        Dim ttt As Short

        Dim tel As Integer
        Dim i As Short
        Dim ii As Short
        Dim hi As Short
        Dim ch As Short
        ' maxMCreal is the number of math channels the firmware accepts: 0, 4 or SuppMath. It is
        ' decided just before the math channel loop and sets where real configuration stops and
        ' out-of-range warnings begin.
        Dim maxMCreal As Short
        ' auxbool records whether any conversion table point counts as programmed. It decides
        ' whether the LUT lines or a single unsupported-feature warning are produced.
        Dim auxbool As Boolean

        ' mobnum collects MODBUS fragments: first the parity, stop bits and timeout of the serial
        ' line, then each digital channel's mask fragment. It starts empty on every call, so
        ' nothing is carried over from a previous generation.
        Dim mobnum As String = ""
        ' auxbool4 is set when a phone's mask names a channel that the legacy mask syntax cannot
        ' express. It is later reused as a scratch value in the pressure transient block.
        Dim auxbool4 As Boolean = False

        'Borramos el contenido de la caja de revision de configuración
        fConfReview.Clear()

        ' FirstExecCh decides whether an unconfigured slot gets an explicit delete or disable
        ' line, for example -LT3 or DISAI1. It is set True below and not changed anywhere in this
        ' function, so every unconfigured slot in every section produces its delete line.
        Dim FirstExecCh As Boolean


        ' fConfReview has already been cleared at this point. Anything ConfSanityCheck adds to it
        ' therefore stays next to the warnings produced by the sections below. Generation also
        ' reads the configuration only after the check has run.
        ConfSanityCheck()


        'Los canales no configurados se usan para borrar configuraciones anteriores
        FirstExecCh = True


        ' CLEARMACRO is the first line of every result. The 56 macro slots, 0 to 55, follow it,
        ' and a blank slot produces no line at all.
        confB.AppendLine("CLEARMACRO")
        For i = 0 To 55
            ' Each non-empty macro text is copied verbatim, with no trimming or escaping, unlike
            ' names and texts elsewhere that pass through RaltefenTrim.
            If MacrosConf.Text(i) <> "" Then
                confB.AppendLine(MacrosConf.Text(i))
            End If
        Next


        'Primero van la configuración de las macros microPLC
        If CurrentDevice.MicroPLCEn Then
            ' GenerateMicroPLC receives confB and appends to it directly. Because it is called
            ' here, its lines sit after the macro slots and before the conversion tables.
            GenerateMicroPLC(True, confB)
        End If

        'Las tablas de conversión se mandan como macros
        If CurrentDevice.Features2 And FEATURES2_LUT Then
            ' There are two conversion tables, 0 and 1, each with 32 points addressed by
            ' ConvTableConf.Raw(i, ii) and ConvTableConf.Conv(i, ii).
            For i = 0 To 1
                ' auxbool is reset for each table (0 converts to False), so a programmed table 0
                ' does not make an empty table 1 count as programmed.
                auxbool = 0
                'Detectamos si hay una tabla programada
                For ii = 0 To 31
                    ' A point counts as programmed when its raw value is neither empty nor "0". A
                    ' table whose raw column holds only empty or "0" entries is treated as
                    ' unprogrammed and cleared.
                    If (ConvTableConf.Raw(i, ii) <> "") And (ConvTableConf.Raw(i, ii) <> "0") Then
                        auxbool = True
                    End If
                Next
                'Si hay al menos un valor programado
                If auxbool Then
                    ' Each point with a non-empty raw value adds "raw:conv " with a trailing
                    ' space. For example, raw 4 mapped to 0 and raw 20 mapped to 100 in table 0
                    ' give "LUT0=4:0 20:100 ". Points whose raw value is "0" are included in this
                    ' line, because only the empty test applies here.
                    Text = "LUT" & i & "="
                    'Escribimos cada par de valores
                    For ii = 0 To 31
                        If ConvTableConf.Raw(i, ii) <> "" Then
                            Text = Text & ConvTableConf.Raw(i, ii) & ":" & ConvTableConf.Conv(i, ii) & " "
                        End If
                    Next
                    confB.AppendLine(Text)
                Else 'Si no, borramos la LUT
                    ' An unprogrammed table is not omitted. It is sent as a single 0:0 pair, so
                    ' the line exists for both tables whenever the feature is present.
                    confB.AppendLine("LUT" & i & "=0:0")
                End If
            Next
        Else
            ' Without firmware support both tables are scanned together, no LUT line is written,
            ' and at most one warning covers both tables.
            auxbool = 0
            'Detectamos si hay alguna tabla programada
            For i = 0 To 1
                For ii = 0 To 31
                    If (ConvTableConf.Raw(i, ii) <> "") And (ConvTableConf.Raw(i, ii) <> "0") Then
                        auxbool = True
                    End If
                Next
            Next
            If auxbool Then
                fConfReview.Anadir(fLang.Translate("Macros: Configuro las tablas de conversión, pero el firmware en su dispositivo no lo soporta.", -1))
            End If
        End If

        'GENERAL
        confB.AppendLine("ID=" & RaltefenTrim(GeneralConf.Nombre))
        ' ZID is sent only when the feature is present. Otherwise the warning appears only if a
        ' ZID was entered, so an empty ZID is dropped without any message.
        If CurrentDevice.Features2 And FEATURES2_ZID_SUPPORT Then
            confB.AppendLine("ZID=" & GeneralConf.ZID)
        ElseIf GeneralConf.ZID <> "" Then
            fConfReview.Anadir(fLang.Translate("General: Configuró el Zenrilin ID, pero el firmware en su dispositivo no lo soporta.", -1))
        End If
        ' CSM and PTLF are sent on every device, exactly as stored. ID and REST go through
        ' RaltefenTrim first.
        confB.AppendLine("CSM=" & GeneralConf.CSM)
        confB.AppendLine("PTLF=" & GeneralConf.PTLF)

        confB.AppendLine("REST=" & RaltefenTrim(GeneralConf.RestText))

        ' RETRYTIME is ReenvTime multiplied by 60, so a value of 5 becomes RETRYTIME=300. Without
        ' FEATURE_RETRY neither retry line is written and no warning is raised, whatever the retry
        ' values are.
        If CurrentDevice.Features And FEATURE_RETRY Then
            confB.AppendLine("RETRYMAX=" & (GeneralConf.ReenvNum)) '24/10/2016
            confB.AppendLine("RETRYTIME=" & (GeneralConf.ReenvTime * 60)) '24/10/2016+
        End If

        ' With this feature the SMS delay is written in both states, as a fixed 300 or as 0, and
        ' DTMFACKREQ likewise as 1 or 0. NARETRIES is always written in this branch.
        If CurrentDevice.Features2 And FEATURE2_SMS_AND_VOICE_PAR_CONFIGURABLE Then
            'Delay en envio de sms
            If AdvConf.DelayOnSMSTx Then
                confB.AppendLine("SMSTXDEL=300")
            Else
                confB.AppendLine("SMSTXDEL=0")
            End If
            'Acknowledge de llamada por DTMF
            If AdvConf.ACKByDTMF Then
                confB.AppendLine("DTMFACKREQ=1")
            Else
                confB.AppendLine("DTMFACKREQ=0")
            End If
            confB.AppendLine("NARETRIES=" & AdvConf.RetriesWhenNoAnswer)
        Else
            ' Without the feature, only switched-on options warn. NARETRIES has no warning path,
            ' so a changed retry count is dropped silently.
            If AdvConf.DelayOnSMSTx Then
                fConfReview.Anadir(fLang.Translate("Avanzado: El firmware en su dispositivo no soporta la configuración de alertas por SMS seleccionada.", -1))
            End If
            If AdvConf.ACKByDTMF Then
                fConfReview.Anadir(fLang.Translate("Avanzado: El firmware en su dispositivo no soporta la configuración de alertas por llamada de voz seleccionada.", -1))
            End If
        End If

        'Manejo de robo

        If CurrentDevice.Features2 And FEATURE2_MAX_SMS_DAY_CONFIGURABLE Then confB.AppendLine("MAXSMSDAY=" & AdvConf.MaxSMSDay)

        'Zona horaria
        If CurrentDevice.Features And FEATURE_GPRS_SNTP Then
            ' Int rounds down, so TZ - Int(TZ) is 0.5 both for 5.5 (5.5 - 5) and for -3.5 (-3.5 -
            ' -4). Half-hour zones need FEATURES2_TZ_30MIN. Without it the TZ line is left out
            ' entirely rather than rounded, and a warning is added.
            If GeneralConf.TZ - Int(GeneralConf.TZ) = 0.5 Then
                If CurrentDevice.Features2 And FEATURES2_TZ_30MIN Then
                    ' ToString follows the PC's culture, which may use a comma as the decimal
                    ' separator. Replacing it gives TZ=5.5 instead of TZ=5,5. The same Replace
                    ' pattern is applied to every decimal value sent below.
                    confB.AppendLine("TZ=" & GeneralConf.TZ.ToString.Replace(",", "."))
                Else
                    fConfReview.Anadir(fLang.Translate("Avanzado: El firmware en su dispositivo no soporta la configuración de zona horaria con resolución de 30min.", -1))
                End If
            Else
                ' Values whose fractional part is not 0.5 reach this branch and are sent as
                ' formatted, with no comma replacement; whole hours give lines such as TZ=2 or
                ' TZ=-5.
                confB.AppendLine("TZ=" & GeneralConf.TZ)
            End If
        Else
            ' New DateTime is the minimum DateTime value, so the comparison uses the PC's UTC
            ' offset hours for that date. A warning appears only when the configured zone differs
            ' from that offset.
            If (GeneralConf.TZ <> TimeZone.CurrentTimeZone.GetUtcOffset(New DateTime).Hours) Then
                fConfReview.Anadir(fLang.Translate("Avanzado: El firmware en su dispositivo no soporta la configuración de zona horaria.", -1))
            End If
        End If

        ' NTPSERVER is written only when supported and has no warning path when unsupported.
        If CurrentDevice.Features3 And FEATURE3_NTP_SERVER Then
            confB.AppendLine("NTPSERVER=" & AdvConf.ntpServer)
        End If

        'Lenguaje
        If CurrentDevice.Features2 And FEATURES2_LANG_EN Then
            ' The device language follows the tool's own language selection. LangSel 1 sends
            ' LANG=1, and every other selection, including out-of-range values, sends LANG=0.
            Select Case fLang.LangSel
                Case 1
                    confB.AppendLine("LANG=1")
                Case Else
                    confB.AppendLine("LANG=0")
            End Select
        End If

        'Cambio horario verano/invierno
        If CurrentDevice.Features2 And FEATURE2_DST_READ Then
            ' When DST is disabled only DSTDIS is written. Otherwise the eight summer and winter
            ' rule parameters come first and DSTEN comes last.
            If AdvConf.DSTDisabled Then
                confB.AppendLine("DSTDIS")
            Else
                confB.AppendLine("DSTSMONTH=" & AdvConf.DSTSummerMonth)
                confB.AppendLine("DSTSWEEK=" & AdvConf.DSTSummerWeek)
                confB.AppendLine("DSTSWDAY=" & AdvConf.DSTSummerDay)
                confB.AppendLine("DSTSHOUR=" & AdvConf.DSTSummerHour)
                confB.AppendLine("DSTWMONTH=" & AdvConf.DSTWinterMonth)
                confB.AppendLine("DSTWWEEK=" & AdvConf.DSTWinterWeek)
                confB.AppendLine("DSTWWDAY=" & AdvConf.DSTWinterDay)
                confB.AppendLine("DSTWHOUR=" & AdvConf.DSTWinterHour)
                confB.AppendLine("DSTEN")
            End If
        Else
            ' Without DST support, a warning is raised when DST is disabled or when IsEuropeDST
            ' returns False. Any other configuration passes without a message.
            If AdvConf.DSTDisabled Or IsEuropeDST() = False Then
                fConfReview.Anadir(fLang.Translate("Avanzado: El firmware en su dispositivo no soporta la configuración de horario verano/invierno seleccionada.", -1))
            End If
        End If

        'Macro power up
        If CurrentDevice.Features2 And FEATURE2_POWER_ON_MACRO Then
            ' A negative PowerUpMacro means no macro and is sent as -POWERUPMACRO. Zero or above
            ' sends the index, for example POWERUPMACRO=3. Without the feature, only a selected
            ' macro (0 or above) warns.
            If (PowerUpMacro >= 0) Then
                confB.AppendLine("POWERUPMACRO=" & PowerUpMacro)
            Else
                confB.AppendLine("-POWERUPMACRO")
            End If
        Else
            If PowerUpMacro >= 0 Then
                fConfReview.Anadir(fLang.Translate("Macros: El firmware en su dispositivo no soporta la función de macro de encendido.", -1))
            End If
        End If

        'Macro al activar por iman
        If CurrentDevice.BatteryPowered Then
            ' The wake-up macro is considered only on battery-powered devices. On other devices
            ' nothing is written or warned, whatever WakeUpMacro holds. Its encoding is the same
            ' as for the power-up macro.
            If CurrentDevice.Features3 And FEATURE3_WAKEUP_MACRO Then
                If (WakeUpMacro >= 0) Then
                    confB.AppendLine("WAKEUPMACRO=" & WakeUpMacro)
                Else
                    confB.AppendLine("-WAKEUPMACRO")
                End If
            Else
                If WakeUpMacro >= 0 Then
                    fConfReview.Anadir(fLang.Translate("Macros: El firmware en su dispositivo no soporta la función de macro de activación por imán.", -1))
                End If
            End If
        End If

        'Coordenadas geograficas
        If CurrentDevice.Features And FEATURE_GEOPOS Then
            ' Latitude and longitude are both written whenever the feature is present, including
            ' 0. Zero is also the value the unsupported branch treats as not set.
            confB.AppendLine("LATITUDE=" & GeneralConf.Latitude.ToString.Replace(",", "."))
            confB.AppendLine("LONGITUDE=" & GeneralConf.Longitude.ToString.Replace(",", "."))
        Else
            ' The warning fires when either coordinate is non-zero, so a position on the equator
            ' or on the prime meridian still counts as set.
            If (GeneralConf.Latitude <> 0) Or (GeneralConf.Longitude <> 0) Then
                fConfReview.Anadir(fLang.Translate("General: El firmware en su dispositivo no soporta la configuración de coordenadas geográficas.", -1))
            End If

        End If

        'Velocidad de muestreo
        If CurrentDevice.VarSampleRateSupport And CurrentDevice.Features And FEATURE_VAR_SAMPLE_RATE Then
            ' VarSampleRateSupport, Features and FEATURE_VAR_SAMPLE_RATE are combined with And,
            ' and the block runs when the result is non-zero. Seg_64 and any unrecognised rate
            ' both send SAMPLERATE=0; only Seg_256 sends 1.
            Select Case GeneralConf.SampleRate
                Case SampleRate.Seg_64
                    confB.AppendLine("SAMPLERATE=0")
                Case SampleRate.Seg_256
                    confB.AppendLine("SAMPLERATE=1")
                Case Else
                    confB.AppendLine("SAMPLERATE=0")
            End Select
        End If

        'tarjeta super
        If (CurrentDevice.ID = DeviceType.Zenrilin3_Ext Or CurrentDevice.ID = DeviceType.Zenrilin_5_ext_G2 Or CurrentDevice.ID = DeviceType.Zenrilin_5_ntc_ext) And (CurrentDevice.Features3 And FEATURE3_OUTDEV) Then
            ' OUTDEV is written only for three device IDs that also have FEATURE3_OUTDEV. The two
            ' named module strings map to 1 and 2, and any other value, including empty, maps to
            ' 0. Outside that case only the second module name raises a warning.
            Select Case GeneralConf.OutputDevice
                Case "THOR2"
                    confB.AppendLine("OUTDEV=1")
                Case "THOR7"
                    confB.AppendLine("OUTDEV=2")
                Case Else
                    confB.AppendLine("OUTDEV=0")
            End Select
        Else
            If (GeneralConf.OutputDevice = "THOR7") Then
                fConfReview.Anadir(fLang.Translate("General: El firmware en su dispositivo no soporta el módulo THOR-7.", -1))
            End If
        End If

        'DIA
        If (CurrentDevice.ID = DeviceType.Zenrilin3_Ext Or CurrentDevice.ID = DeviceType.Zenrilin_5_ext_G2) And (CurrentDevice.Features2 And FEATURE2_DIAF_COMMAND) Then
            ' DIAF is limited to two device IDs together with FEATURE2_DIAF_COMMAND. It has no
            ' warning path, so on other devices the value is simply not sent.
            confB.AppendLine("DIAF=" & GeneralConf.DIAF)
        End If

        'Bidireccionalidad
        ttt = 0
        ' ttt is a bitmask: Bidir0 adds 1 and Bidir2 adds 4. Both set gives BDFL=5, only Bidir2
        ' gives BDFL=4, and neither gives BDFL=0.
        If GeneralConf.Bidir0 Then ttt = ttt + 1
        If GeneralConf.Bidir2 Then ttt = ttt + 4
        ' With FEATURE3_BIDIR_FLOW the mask is always written, even when it is 0. Without the
        ' feature, any non-zero mask raises the warning and BDFL is omitted.
        If Feature3(FEATURE3_BIDIR_FLOW) Then
            confB.AppendLine("BDFL=" & ttt)
        Else
            If ttt > 0 Then
                fConfReview.Anadir(fLang.Translate("Caudalímetros: El firmware en su dispositivo no soporta el modo bidireccional en caudalímetros.", -1))
            End If
        End If

        ' For these two device IDs, EXPSPLIT is capped using SuppExp. With SuppExp 8, a split of
        ' 10 sends EXPSPLIT=7 (SuppExp - 1). A split of exactly 8 passes through as 8, because the
        ' test is strictly greater than.
        If (CurrentDevice.ID = DeviceType.Zenrilin3) Or (CurrentDevice.ID = DeviceType.NX1000) Then
            If AdvConf.MODBUS_EXP_Split > CurrentDevice.SuppExp Then
                confB.AppendLine("EXPSPLIT=" & CurrentDevice.SuppExp - 1)
            Else
                confB.AppendLine("EXPSPLIT=" & AdvConf.MODBUS_EXP_Split)
            End If
        End If

        ' CLRTLF comes before the phone list, and only non-empty numbers are appended after it, so
        ' a number cleared in the tool simply has no line.
        confB.AppendLine("CLRTLF")
        'Telefonos
        For tel = 0 To 19
            ' All 20 slots, 0 to 19, are checked. Len of an empty string and of Nothing is 0 in
            ' Visual Basic, so both skip the slot.
            If Len(GeneralConf.Telefonos(tel)) > 0 Then
                If CurrentDevice.Features And FEATURE_EXTENDED_MASK Then

                    ' Extended format: number, then ,Prio= and ,PRV followed directly by the
                    ' privilege with no equals sign, then an optional MASK list and, in every
                    ' case, MASKMODE.
                    Text = "+TLF=" & GeneralConf.Telefonos(tel)
                    Text = Text & ",Prio=" & GeneralConf.Prioridades(tel)
                    Text = Text & ",PRV" & GeneralConf.Privilegios(tel)
                    ' The MASK list is built only when MaskMode is above 0. Each of the 16 mask
                    ' entries that is 0 or more adds a space and its id, and negative entries are
                    ' skipped. Entries 3 and 7 with the rest negative give ",MASK= 3 7".
                    If GeneralConf.MaskMode(tel) > 0 Then
                        Text = Text & ",MASK="
                        For channel = 0 To 15 'Comprueba cada canal
                            ch = GeneralConf.Mascaras(tel, channel)
                            If ch >= 0 Then
                                Text = Text & " " & ch
                            End If

                        Next

                    End If

                    Text = Text & ",MASKMODE" & GeneralConf.MaskMode(tel)

                    confB.AppendLine(Text)

                Else
                    ' Legacy format: the priority and privilege fields are the same, but each mask
                    ' entry goes through ChanelIdToMask. Only the names DI0 to DI7 and AI0 to AI3
                    ' become the tokens ,D0 to ,D7 and ,A0 to ,A3.
                    Text = "+TLF=" & GeneralConf.Telefonos(tel)
                    Text = Text & ",Prio=" & GeneralConf.Prioridades(tel)
                    Text = Text & ",PRV" & GeneralConf.Privilegios(tel)

                    For channel = 0 To 15 'Comprueba cada canal
                        Select Case ChanelIdToMask(GeneralConf.Mascaras(tel, channel))
                            Case "DI0"
                                Text = Text & ",D0"
                            Case "DI1"
                                Text = Text & ",D1"
                            Case "DI2"
                                Text = Text & ",D2"
                            Case "DI3"
                                Text = Text & ",D3"
                            Case "DI4"
                                Text = Text & ",D4"
                            Case "DI5"
                                Text = Text & ",D5"
                            Case "DI6"
                                Text = Text & ",D6"
                            Case "DI7"
                                Text = Text & ",D7"
                            Case "AI0"
                                Text = Text & ",A0"
                            Case "AI1"
                                Text = Text & ",A1"
                            Case "AI2"
                                Text = Text & ",A2"
                            Case "AI3"
                                Text = Text & ",A3"
                            ' An empty name adds nothing. Any other name cannot be expressed in
                            ' this format, so it is dropped from the line and sets auxbool4, which
                            ' makes a warning follow the line.
                            Case ""
                            Case Else
                                auxbool4 = True
                        End Select
                    Next
                    confB.AppendLine(Text)
                    ' The warning is added after the line is appended, so the number is still sent
                    ' with whatever part of its mask the legacy format could express.
                    If auxbool4 Then
                        fConfReview.Anadir(fLang.Translate("General: El firmware en su dispositivo no soporta la configuración de máscaras en teléfonos autorizados seleccionada.", -1))
                    End If
                End If
            End If

        Next

        'Timers ciclicos
        For ii = 0 To 15
            ' There are sixteen LT slots. Period is multiplied by 86400, the number of seconds in
            ' a day, so Period 2 gives LT0=172800, followed by the action fragment returned by
            ' GenerateAction.
            If LTimerConf(ii).HabilTimer Then
                Text = "LT" & ii.ToString("0") & "=" & LTimerConf(ii).Period * 86400
                'Accion
                Text = Text & GenerateAction(",ACT=", LTimerConf(ii).Act)
            Else
                Text = ""
                ' A disabled slot gets -LTn to delete it. Because FirstExecCh is True, every
                ' disabled slot gets this line.
                If FirstExecCh Then Text = "-LT" & ii.ToString("0")
            End If
            If Text <> "" Then confB.AppendLine(Text)
        Next

        'Timers ciclicos
        For ii = 0 To 15
            ' A CT timer is sent only when all of these hold: it is enabled, its period is
            ' positive, it is active always or on at least one weekday, and GenerateAction turns
            ' its action into non-empty text. Failing any one of these treats the slot as
            ' disabled, and it is deleted with -CTn.
            If CTimerConf(ii).HabilTimer And CTimerConf(ii).Period > 0 And (CTimerConf(ii).Siempre Or CTimerConf(ii).Week > 0) And GenerateAction("", CTimerConf(ii).Act) <> "" Then
                Text = "CT" & ii.ToString("0") & "=" & CTimerConf(ii).Period
                'Horario
                If CTimerConf(ii).Siempre = False Then
                    ' Time windows use the format HH\:mm, a 24-hour value such as 07:05. IntToWeek
                    ' turns the stored Week value into the text of the WEEK field.
                    Text = Text & ",START=" & CTimerConf(ii).StartTime.ToString("HH\:mm")
                    Text = Text & ",STOP=" & CTimerConf(ii).StopTime.ToString("HH\:mm")
                    Text = Text & ",WEEK=" & IntToWeek(CTimerConf(ii).Week)
                End If
                'Condiciones
                If IsFlagComboNot(CTimerConf(ii).Eq) And (CurrentDevice.Features2 And FEATURES2_NOTFLAG_ENABLES) = 0 Then
                    ' With negated flags and no FEATURES2_NOTFLAG_ENABLES, EQ is left out but the
                    ' timer line is still written. The warning identifies the slot through
                    ' ChannelConfString.
                    fConfReview.Anadir(fLang.Translate("T.Cíclicos: El firmware en su dispositivo no soporta la habilitación condicional con lógica negada (Fx = FALSE).", -1) & ChannelConfString(ii, 0))
                Else
                    Text = Text & ",EQ=" & CTimerConf(ii).Eq
                End If
                'Accion
                Text = Text & GenerateAction(",ACT=", CTimerConf(ii).Act)
            Else
                Text = ""
                If FirstExecCh Then Text = "-CT" & ii.ToString("0")
            End If
            If Text <> "" Then confB.AppendLine(Text)
        Next

        'Timers fijos (en desuso)
        For ii = 0 To 15
            If WTimerConf(ii).HabilTimer Then
                ' WT timers carry only a start time, weekdays and an action. They are written on
                ' every device without any feature check.
                Text = "WT" & ii.ToString("0") & "=" & WTimerConf(ii).StartTime.ToString("HH\:mm")
                'Dias de la semana
                Text = Text & ",WEEK=" & IntToWeek(WTimerConf(ii).Week)
                'Accion
                Text = Text & GenerateAction(",ACT=", WTimerConf(ii).Act)
            Else
                Text = ""
                If FirstExecCh Then Text = "-WT" & ii.ToString("0")
            End If
            If Text <> "" Then confB.AppendLine(Text)
        Next

        'Timers por mes (En desuso)
        If CurrentDevice.Features And FEATURE_MONTH_TIMER Then
            ' MT slots are handled only with FEATURE_MONTH_TIMER. Without it, neither the timers
            ' nor their delete lines appear, and no warning is raised even for enabled month
            ' timers.
            For ii = 0 To 15
                If MTimerConf(ii).HabilTimer Then
                    Text = "MT" & ii.ToString("0") & "=" & MTimerConf(ii).StartTime.ToString("HH\:mm")
                    'Meses
                    Text = Text & ",MASK=" & MTimerConf(ii).Mes

                    'Accion
                    Text = Text & GenerateAction(",ACT=", MTimerConf(ii).Act)
                Else
                    Text = ""
                    If FirstExecCh Then Text = "-MT" & ii.ToString("0")
                End If
                If Text <> "" Then confB.AppendLine(Text)
            Next
        End If

        'ahora envio la configuracion de digitales
        For channel = 0 To CurrentDevice.SuppDI - 1
            ' One DINAME line is written for each supported digital input, whether or not any
            ' alarm is set, so names are always included. ,NC is appended only with
            ' FEATURE_DIG_NC; otherwise an NC input warns and is sent without it.
            Text = "DINAME" & channel.ToString("0") & "=" & RaltefenTrim(DigitalConf(channel).Nombre)

            If CurrentDevice.Features And FEATURE_DIG_NC Then
                If DigitalConf(channel).NC Then Text = Text & ",NC"
            Else
                If DigitalConf(channel).NC Then
                    fConfReview.Anadir(fLang.Translate("E.Digitales: El firmware en su dispositivo no soporta la configuración de entradas digitales en modo NC.", -1) & ChannelConfString(channel, 0))
                End If
            End If
            confB.AppendLine(Text)
            'Analizando la actividad de la entrada habilito o no la casilla raw
            For hi = 0 To 3
                ' Each digital input has four alarm slots, INDEX 0 to 3. PC and PO carry the
                ' Persist and Rearm values of the slot.
                If DigitalConf(channel).HabilAlarma(hi) Then
                    Text = "+ALMD" & channel.ToString("0") & "=" & RaltefenTrim(DigitalConf(channel).TextoAlarma(hi))
                    Text = Text & ",INDEX=" & hi & ",PC=" & DigitalConf(channel).Persist(hi)
                    Text = Text & ",PO=" & DigitalConf(channel).Rearm(hi)
                    'Si habilito sin rest y repeticion
                    If DigitalConf(channel).HabilRest(hi) Then
                        Text = Text & ",SREST"
                    End If
                    'Si habilito el reenvio
                    If DigitalConf(channel).HabilRenv(hi) Then
                        Text = Text & ",RESEND"
                    End If
                    'Si habilito llamada para el texto RAW
                    If DigitalConf(channel).HabilCall(hi) Then
                        Text = Text & ",RING"
                    End If
                    'Si habilito GPRS
                    If DigitalConf(channel).HabilGPRS(hi) Then
                        ' Delivery tokens: GPRS with SMS gives ,GPRS&SMS and GPRS alone gives
                        ' ,GPRS. SMS alone adds no token. ,NOSEND is appended only when SMS, call
                        ' and GPRS are all off, so SMS plus call yields just ,RING.
                        If DigitalConf(channel).HabilSMS(hi) Then
                            Text = Text & ",GPRS&SMS"
                        Else
                            Text = Text & ",GPRS"
                        End If
                    End If
                    'Si no habilito ninguna via de envio
                    If DigitalConf(channel).HabilSMS(hi) = 0 And DigitalConf(channel).HabilCall(hi) = 0 And DigitalConf(channel).HabilGPRS(hi) = 0 Then
                        Text = Text & ",NOSEND"
                    End If
                    ' A schedule is added only when the alarm is not set to always. In that case
                    ' all three fields, START, STOP and WEEK, are sent together.
                    If DigitalConf(channel).Siempre(hi) = False Then
                        Text = Text & ",START=" & DigitalConf(channel).StartTime(hi).ToString("HH\:mm")
                        Text = Text & ",STOP=" & DigitalConf(channel).StopTime(hi).ToString("HH\:mm")
                        Text = Text & ",WEEK=" & IntToWeek(DigitalConf(channel).Week(hi))
                    End If
                    ' For negated flags without firmware support, the alarm line is still sent
                    ' without EQ, and the warning names the channel and the slot.
                    If IsFlagComboNot(DigitalConf(channel).Eq(hi)) And (CurrentDevice.Features2 And FEATURES2_NOTFLAG_ENABLES) = 0 Then
                        fConfReview.Anadir(fLang.Translate("E.Digitales: El firmware en su dispositivo no soporta la habilitación condicional con lógica negada (Fx = FALSE).", -1) & ChannelConfString(channel, hi))
                    Else
                        Text = Text & ",EQ=" & DigitalConf(channel).Eq(hi)
                    End If
                    'Acciones al activar y desactivar la entrada
                    Text = Text & GenerateAction(",ACTCLOSE=", DigitalConf(channel).ActHi, hi)
                    ' The close action is appended first and the open action second.
                    ' GenerateAction also receives the slot index hi.
                    Text = Text & GenerateAction(",ACTOPEN=", DigitalConf(channel).ActLo, hi)
                Else
                    Text = ""
                    If FirstExecCh Then
                        ' Disabled alarm slots are deleted one at a time. For example,
                        ' -ALMD2,INDEX=1 removes slot 1 of input 2.
                        Text = "-ALMD" & channel.ToString("0")
                        Text = Text & ",INDEX=" & hi
                    End If
                End If
                If Text <> "" Then confB.AppendLine(Text)
            Next
        Next

        'ahora envio la configuracion de analogicas
        If CurrentDevice.SuppAI > 0 Then
            ' Analog channels follow the same layout as digital inputs: an AICONF line when the
            ' interface is not INT_NONE, DISAIn otherwise, and then four alarm slots.
            For channel = 0 To CurrentDevice.SuppAI - 1
                If AnalogConf(channel).Interfaz <> INT_NONE Then
                    Text = "AICONF" & channel.ToString("0") & "=" & RaltefenTrim(AnalogConf(channel).Nombre)
                    Text = Text & ",UNIT=" & RaltefenTrim(AnalogConf(channel).Unidad)
                    ' Interface codes 1, 8, 2, 3 and 7 map to the type tokens listed. Any other
                    ' code that is not INT_NONE still produces the line, but without a type token.
                    Select Case AnalogConf(channel).Interfaz
                        Case 1
                            Text = Text & ",CURRENT"
                        Case 8
                            Text = Text & ",1V"
                        Case 2
                            Text = Text & ",5V"
                        Case 3
                            Text = Text & ",10V"
                        Case 7
                            Text = Text & ",PRESSURE"
                    End Select
                    ' BSVAL, FSVAL, BSUNIT and FSUNIT carry IE, FE, EqIE and EqFE with commas
                    ' changed to dots, so 4,5 from a comma locale is sent as 4.5. GROUP is sent as
                    ' stored.
                    Text = Text & ",BSVAL=" & AnalogConf(channel).IE.ToString.Replace(",", ".")
                    Text = Text & ",FSVAL=" & AnalogConf(channel).FE.ToString.Replace(",", ".")
                    Text = Text & ",BSUNIT=" & AnalogConf(channel).EqIE.ToString.Replace(",", ".")
                    Text = Text & ",FSUNIT=" & AnalogConf(channel).EqFE.ToString.Replace(",", ".")
                    Text = Text & ",GROUP=" & AnalogConf(channel).Grupo

                    If CurrentDevice.Features2 And FEATURES2_MIN_MAX_MEAN_SAVE Then
                        ' LogOpt is raised to at least 1 and stored back into AnalogConf, so a
                        ' stored 0 becomes SAVE=1 and also stays 1 afterwards. Without support,
                        ' only values other than 1 warn.
                        AnalogConf(channel).LogOpt = Math.Max(AnalogConf(channel).LogOpt, 1)
                        Text = Text & ",SAVE=" & AnalogConf(channel).LogOpt
                    Else
                        If AnalogConf(channel).LogOpt <> 1 Then
                            fConfReview.Anadir(fLang.Translate("E.Analógicas: El firmware en su dispositivo no soporta la selección de registro de promedios, máximos y mínimos.", -1) & ChannelConfString(channel, 0))
                        End If
                    End If

                Else
                    Text = ""
                    If FirstExecCh Then
                        ' An unconfigured channel gets DISAIn, but the alarm loop below still runs
                        ' for it. An enabled alarm on a disabled channel is therefore still sent
                        ' after the disable line.
                        Text = "DISAI" & channel.ToString("0")

                    End If
                End If
                If Text <> "" Then confB.AppendLine(Text)
                For hi = 0 To 3
                    ' MAX, MIN and HIST use dot decimals. P is added only with FEATURE_AN_PERSIST;
                    ' without it a non-zero persistence warns and is left out.
                    If AnalogConf(channel).HabilAlarma(hi) Then
                        Text = "+ALMA" & channel.ToString("0") & "=" & RaltefenTrim(AnalogConf(channel).TextoAlarma(hi))
                        Text = Text & ",INDEX=" & hi
                        Text = Text & ",MAX=" & AnalogConf(channel).Maximo(hi).ToString.Replace(",", ".")
                        Text = Text & ",MIN=" & AnalogConf(channel).Minimo(hi).ToString.Replace(",", ".")
                        Text = Text & ",HIST=" & AnalogConf(channel).Histeresis(hi).ToString.Replace(",", ".")

                        If CurrentDevice.Features And FEATURE_AN_PERSIST Then
                            Text = Text & ",P=" & AnalogConf(channel).Persistencia(hi)
                        Else
                            If AnalogConf(channel).Persistencia(hi) <> 0 Then
                                fConfReview.Anadir(fLang.Translate("E.Analógicas: El firmware en su dispositivo no soporta la configuración de persistencia en las entradas analógicas.", -1) & ChannelConfString(channel, hi))
                            End If
                        End If

                        If AnalogConf(channel).HabilRest(hi) Then
                            Text = Text & ",SREST"
                        End If
                        'Si habilito el reenvio
                        If AnalogConf(channel).HabilRenv(hi) Then
                            Text = Text & ",RESEND"
                        End If
                        'Si habilito llamada
                        If AnalogConf(channel).HabilCall(hi) Then
                            Text = Text & ",RING"
                        End If
                        'Si habilito GPRS
                        If AnalogConf(channel).HabilGPRS(hi) Then
                            If AnalogConf(channel).HabilSMS(hi) Then
                                Text = Text & ",GPRS&SMS"
                            Else
                                Text = Text & ",GPRS"
                            End If
                        End If
                        'Si no habilito ninguna via de envio
                        If AnalogConf(channel).HabilSMS(hi) = 0 And AnalogConf(channel).HabilCall(hi) = 0 And AnalogConf(channel).HabilGPRS(hi) = 0 Then
                            Text = Text & ",NOSEND"
                        End If
                        'Si el horario no es siempre
                        If AnalogConf(channel).Siempre(hi) = False Then
                            Text = Text & ",START=" & AnalogConf(channel).StartTime(hi).ToString("HH\:mm")
                            Text = Text & ",STOP=" & AnalogConf(channel).StopTime(hi).ToString("HH\:mm")
                            Text = Text & ",WEEK=" & IntToWeek(AnalogConf(channel).Week(hi))
                        End If
                        'Si la habilitacion condicional se hace con lógica negada
                        If IsFlagComboNot(AnalogConf(channel).Eq(hi)) And (CurrentDevice.Features2 And FEATURES2_NOTFLAG_ENABLES) = 0 Then
                            fConfReview.Anadir(fLang.Translate("E.Analógicas: El firmware en su dispositivo no soporta la habilitación condicional con lógica negada (Fx = FALSE).", -1) & ChannelConfString(channel, hi))
                        Else
                            Text = Text & ",EQ=" & AnalogConf(channel).Eq(hi)
                        End If
                        ' Analog alarms take three actions, appended in the order high, low and
                        ' nominal.
                        Text = Text & GenerateAction(",ACTHI=", AnalogConf(channel).ActHi, hi)
                        Text = Text & GenerateAction(",ACTLO=", AnalogConf(channel).ActLo, hi)
                        Text = Text & GenerateAction(",ACTNOM=", AnalogConf(channel).ActNo, hi)
                    Else
                        Text = ""
                        If FirstExecCh Then
                            Text = "-ALMA" & channel.ToString("0")
                            Text = Text & ",INDEX=" & hi
                        End If
                    End If
                    If Text <> "" Then confB.AppendLine(Text)
                Next
            Next
        End If

        ' Pressure transients apply only to the channel PressTransientChannel. Both the firmware
        ' flag and the hardware flag are required. When either is missing, a separate warning is
        ' raised if sensitivity is non-zero.
        If CurrentDevice.PressTransientLogSupport Then
            channel = CurrentDevice.PressTransientChannel
            If CurrentDevice.Features2 And FEATURE2_PRESS_TRANSIENT Then
                If CurrentDevice.HW_Features And HWFEATURE_PRESS_TRAN Then '15/10/2018
                    auxbool4 = 0
                    ' Sensitivity 0, or a full-scale EqFE below 1, sends PTLEN=0 and skips the
                    ' rate, level and sensitivity lines.
                    If AnalogConf(channel).TransientSensitivity = 0 Or AnalogConf(channel).EqFE < 1 Then
                        confB.AppendLine("PTLEN=0") 'El rango de la entrada no es compatible o la sensibilidad está anulada
                        auxbool4 = 1
                    Else
                        ' A digital internal sensor always gets the fixed values PTDR=400,
                        ' PTDRE=200 and PTLS=25, whatever its range.
                        If CurrentDevice.DigitalInternalPSens Then
                            Dim PTDR As Short
                            PTDR = 400
                            confB.AppendLine("PTDR=" & PTDR)
                            confB.AppendLine("PTDRE=200")
                            confB.AppendLine("PTLS=25")
                        Else
                            Dim PTDR As Short
                            ' For other sensors, PTDR is 400 divided by GetPressSensorFE of the
                            ' full scale, truncated by Int. A result of 16 gives PTDR=25, and a
                            ' result of 3 gives Int(133.33), which is 133.
                            PTDR = Int(400 / GetPressSensorFE(AnalogConf(channel).EqFE))
                            confB.AppendLine("PTDR=" & PTDR)
                            confB.AppendLine("PTDRE=20")
                            confB.AppendLine("PTLS=2") '2.0mA
                        End If
                        ' Sensitivities 1, 2 and 3 select PTSR 128, 64 and 16 with PTDRET 20, 15
                        ' and 10, and PTLEN equal to the sensitivity. Any other non-zero value
                        ' sends PTLEN=0 after PTDR, PTDRE and PTLS have already been written.
                        Select Case AnalogConf(channel).TransientSensitivity
                            Case 1
                                confB.AppendLine("PTSR=128") '12.8mA
                                confB.AppendLine("PTDRET=20")
                                confB.AppendLine("PTLEN=" & 1)
                            Case 2
                                confB.AppendLine("PTSR=64") '6.4mA
                                confB.AppendLine("PTDRET=15")
                                confB.AppendLine("PTLEN=" & 2)
                            Case 3
                                confB.AppendLine("PTSR=16") '1.6mA
                                confB.AppendLine("PTDRET=10")
                                confB.AppendLine("PTLEN=" & 3)
                            Case Else
                                confB.AppendLine("PTLEN=0") 'El rango de la entrada no es compatible o la sensibilidad está anulada
                        End Select
                    End If
                    ' PTAONT is written whenever the hardware supports transients and the firmware
                    ' has FEATURES2_PTAONT_SUPPORT, even when logging was disabled just above.
                    If CurrentDevice.Features2 And FEATURES2_PTAONT_SUPPORT Then
                        confB.AppendLine("PTAONT=" & AdvConf.PTAONT)
                    End If
                Else
                    If AnalogConf(channel).TransientSensitivity <> 0 Then
                        fConfReview.Anadir(fLang.Translate("E.Analógicas: El hardware de su dispositivo no soporta el registro de transitorios de presión.", -1) & ChannelConfString(channel, hi))
                    End If
                End If
            Else
                If AnalogConf(channel).TransientSensitivity <> 0 Then
                    fConfReview.Anadir(fLang.Translate("E.Analógicas: El firmware en su dispositivo no soporta el registro de transitorios de presión.", -1) & ChannelConfString(channel, hi))
                End If
            End If
        End If

        'ahora envio la configuracion de caudalimetros
        For channel = 0 To CurrentDevice.SuppFlow - 1
            ' A flow channel with Interfaz 0 is reset by a FLOWCONF line with empty name and unit
            ' and zero TB, PLW and RATIO, not by a separate disable command.
            If CaudalConf(channel).Interfaz = 0 Then
                Text = ""
                If FirstExecCh Then
                    Text = "FLOWCONF" & channel.ToString("0") & "=,UNIT=,TB=0,PLW=0,RATIO=0"
                End If
            Else
                Text = "FLOWCONF" & channel.ToString("0") & "=" & RaltefenTrim(CaudalConf(channel).Nombre)
                Text = Text & ",UNIT=" & RaltefenTrim(CaudalConf(channel).Unidad)
                Text = Text & ",TB=" & CaudalConf(channel).TimeBase
                ' PLW and RATIO are formatted by MyStr instead of the ToString and Replace pattern
                ' used for other decimals.
                Text = Text & ",PLW=" & MyStr(CaudalConf(channel).PulseWeight)
                Text = Text & ",RATIO=" & MyStr(CaudalConf(channel).Ratio)

            End If
            If Text <> "" Then confB.AppendLine(Text)

            ' TOTALRATIO is written for every supported flow channel, configured or not. Without
            ' the feature, a ratio other than 1 warns.
            If CurrentDevice.Features And FEATURE_VAR_TOTAL_RATIO Then
                Text = "TOTALRATIO" & channel.ToString("0") & "=" & MyStr(CaudalConf(channel).TotalRatio)
                confB.AppendLine(Text)
            Else
                If CaudalConf(channel).TotalRatio <> 1 Then
                    fConfReview.Anadir(fLang.Translate("Totalizadores: El firmware en su dispositivo no soporta la configuración del peso del pulso en los contadores totalizadores.", -1) & ChannelConfString(channel, 0))
                End If
            End If
            ' Comparison binds tighter than And, so this reads Features2 And FEATURE2_TOTAL_NAME
            ' And (FW_Ver >= 640). True converts to -1, with all bits set, so the result keeps the
            ' feature bit only at version 640 or above. A version-639 device with the flag takes
            ' the warning path when a name is set.
            If CurrentDevice.Features2 And FEATURE2_TOTAL_NAME And CurrentDevice.FW_Ver >= 640 Then
                Text = "TOTALCONF" & channel.ToString("0") & "=" & RaltefenTrim(CaudalConf(channel).TotalNombre)
                confB.AppendLine(Text)
            Else
                If CaudalConf(channel).TotalNombre <> "" Then
                    fConfReview.Anadir(fLang.Translate("Totalizadores: El firmware en su dispositivo no soporta la asignación de nombre a los contadores totalizadores.", -1) & ChannelConfString(channel, 0))
                End If
            End If

            For hi = 0 To 3
                ' Flow channels have four alarm slots like analog ones, but P is always sent here,
                ' with no persistence feature check.
                If CaudalConf(channel).HabilAlarma(hi) Then
                    Text = "+ALMFLOW" & channel.ToString("0") & "=" & RaltefenTrim(CaudalConf(channel).TextoAlarma(hi))
                    Text = Text & ",INDEX=" & hi
                    Text = Text & ",MAX=" & CaudalConf(channel).Maximo(hi).ToString.Replace(",", ".")
                    Text = Text & ",MIN=" & CaudalConf(channel).Minimo(hi).ToString.Replace(",", ".")
                    Text = Text & ",HIST=" & CaudalConf(channel).Histeresis(hi).ToString.Replace(",", ".")
                    Text = Text & ",P=" & CaudalConf(channel).Persistencia(hi)

                    'Si habilito sin rest y repeticion
                    If CaudalConf(channel).HabilRest(hi) Then
                        Text = Text & ",SREST"
                    End If
                    'Si habilito el reenvio
                    If CaudalConf(channel).HabilRenv(hi) Then
                        Text = Text & ",RESEND"
                    End If
                    If CaudalConf(channel).HabilCall(hi) Then
                        Text = Text & ",RING"
                    End If
                    'Si habilito GPRS
                    If CaudalConf(channel).HabilGPRS(hi) Then
                        If CaudalConf(channel).HabilSMS(hi) Then
                            Text = Text & ",GPRS&SMS"
                        Else
                            Text = Text & ",GPRS"
                        End If
                    End If
                    'Si no habilito ninguna via de envio
                    If CaudalConf(channel).HabilSMS(hi) = 0 And CaudalConf(channel).HabilCall(hi) = 0 And CaudalConf(channel).HabilGPRS(hi) = 0 Then
                        Text = Text & ",NOSEND"
                    End If

                    'Si el horario no es siempre
                    If CaudalConf(channel).Siempre(hi) = False Then
                        Text = Text & ",START=" & CaudalConf(channel).StartTime(hi).ToString("HH\:mm")
                        Text = Text & ",STOP=" & CaudalConf(channel).StopTime(hi).ToString("HH\:mm")
                        Text = Text & ",WEEK=" & IntToWeek(CaudalConf(channel).Week(hi))
                    End If

                    'Si la habilitacion condicional se hace con lógica negada
                    If IsFlagComboNot(CaudalConf(channel).Eq(hi)) And (CurrentDevice.Features2 And FEATURES2_NOTFLAG_ENABLES) = 0 Then
                        fConfReview.Anadir(fLang.Translate("Caudalímetros: El firmware en su dispositivo no soporta la habilitación condicional con lógica negada (Fx = FALSE).", -1) & ChannelConfString(channel, hi))
                    Else
                        Text = Text & ",EQ=" & CaudalConf(channel).Eq(hi)
                    End If

                    Text = Text & GenerateAction(",ACTHI=", CaudalConf(channel).ActHi, hi)
                    Text = Text & GenerateAction(",ACTLO=", CaudalConf(channel).ActLo, hi)
                    Text = Text & GenerateAction(",ACTNOM=", CaudalConf(channel).ActNo, hi)
                Else
                    Text = ""
                    If FirstExecCh Then
                        Text = "-ALMFLOW" & channel.ToString("0")
                        Text = Text & ",INDEX=" & hi
                    End If
                End If

                If Text <> "" Then confB.AppendLine(Text)

            Next
        Next

        'ahora envio la configuracion de grupos

        If CurrentDevice.AnGroup > 0 Then
            For channel = 0 To CurrentDevice.AnGroup - 1
                ' Without FEATURE3_WARMUP_10M, warm-up times above 6000 are clamped to 6000 and
                ' written back into GruposConf. A time of 9000 is therefore sent as T=6000, and
                ' the stored value remains 6000.
                If GruposConf(channel).Tiempo > 6000 Then
                    If (CurrentDevice.Features3 And FEATURE3_WARMUP_10M) = 0 Then
                        fConfReview.Anadir(fLang.Translate("E.Analógicas: El firmware en su dispositivo no soporta tiempo de calentamiento de más de 1 minuto en las entradas analógicas.", -1) & ChannelConfString(channel, 0))
                        GruposConf(channel).Tiempo = 6000
                    End If
                End If

                ' A voltage of 100 needs HWFEATURE_VO_VEXT. Without it, the group voltage is set
                ' to 0, stored back and sent as V=0.
                If GruposConf(channel).Voltaje = 100 Then
                    If (CurrentDevice.HW_Features And HWFEATURE_VO_VEXT) = 0 Then
                        fConfReview.Anadir(fLang.Translate("E.Analógicas: El firmware en su dispositivo no soporta la alimentación de sondas externas desde V_EXT.", -1) & ChannelConfString(channel, 0))
                        GruposConf(channel).Voltaje = 0
                    End If
                End If

                ' One AGRP line is written per analog group, with the output Salida, the time T
                ' and the voltage V using a dot decimal.
                Text = "AGRP" & channel.ToString("0") & "=" & GruposConf(channel).Salida
                Text = Text & ",T=" & GruposConf(channel).Tiempo
                Text = Text & ",V=" & GruposConf(channel).Voltaje.ToString.Replace(",", ".")

                confB.AppendLine(Text)
            Next
        End If

        'ahora envio la configuracion de flags
        For channel = 0 To 15
            ' With FEATURE3_FLAG_NAME, FLAGNAME is written for all 16 flags, including empty
            ' names. Without it, only non-empty names warn.
            If (CurrentDevice.Features3 And FEATURE3_FLAG_NAME) Then
                Text = "FLAGNAME" & channel.ToString("0") & "=" & RaltefenTrim(FlagConf(channel).Nombre)
                confB.AppendLine(Text)
            Else
                If FlagConf(channel).Nombre <> "" Then
                    fConfReview.Anadir(fLang.Translate("Flags: El firmware en su dispositivo no soporta la asignación de nombres en flags.", -1) & ChannelConfString(channel, 0))
                End If
            End If
            ' Flags have one alarm slot, index 0. Without FEATURE_FLAGS, neither alarms nor delete
            ' lines are sent; only an enabled alarm raises a warning.
            For hi = 0 To 0
                If CurrentDevice.Features And FEATURE_FLAGS Then
                    If FlagConf(channel).HabilAlarma(hi) Then
                        Text = "+ALMF" & channel.ToString("0") & "=" & RaltefenTrim(FlagConf(channel).TextoAlarma(hi))
                        Text = Text & ",INDEX=" & hi

                        'Si habilito sin rest y repeticion
                        If FlagConf(channel).HabilRest(hi) Then
                            Text = Text & ",SREST"
                        End If
                        'Si habilito el reenvio
                        If FlagConf(channel).HabilRenv(hi) Then
                            Text = Text & ",RESEND"
                        End If
                        'Si habilito llamada
                        If FlagConf(channel).HabilCall(hi) Then
                            Text = Text & ",RING"
                        End If
                        'Si habilito GPRS
                        If FlagConf(channel).HabilGPRS(hi) Then
                            If FlagConf(channel).HabilSMS(hi) Then
                                Text = Text & ",GPRS&SMS"
                            Else
                                Text = Text & ",GPRS"
                            End If
                        End If
                        'Si no habilito ninguna via de envio
                        If FlagConf(channel).HabilSMS(hi) = 0 And FlagConf(channel).HabilCall(hi) = 0 And FlagConf(channel).HabilGPRS(hi) = 0 Then
                            Text = Text & ",NOSEND"
                        End If

                        'Si el horario no es siempre
                        If FlagConf(channel).Siempre(hi) = False Then
                            Text = Text & ",START=" & FlagConf(channel).StartTime(hi).ToString("HH\:mm")
                            Text = Text & ",STOP=" & FlagConf(channel).StopTime(hi).ToString("HH\:mm")
                            Text = Text & ",WEEK=" & IntToWeek(FlagConf(channel).Week(hi))
                        End If
                        ' Flag alarms have no EQ condition and only high and low actions. PC and
                        ' PO come after the actions, and only with FEATURE_FLAG_PERSIST; otherwise
                        ' non-zero values warn.
                        Text = Text & GenerateAction(",ACTHI=", FlagConf(channel).ActHi, hi)
                        Text = Text & GenerateAction(",ACTLO=", FlagConf(channel).ActLo, hi)

                        If CurrentDevice.Features And FEATURE_FLAG_PERSIST Then
                            Text = Text & ",PC=" & FlagConf(channel).Persist(hi)
                            Text = Text & ",PO=" & FlagConf(channel).Rearm(hi)
                        Else
                            If FlagConf(channel).Persist(hi) <> 0 Or FlagConf(channel).Rearm(hi) <> 0 Then
                                fConfReview.Anadir(fLang.Translate("Flags: El firmware en su dispositivo no soporta la configuración de persistencia en los flags.", -1) & ChannelConfString(channel, hi))
                            End If
                        End If

                    Else
                        Text = ""
                        If FirstExecCh Then
                            Text = "-ALMF" & channel.ToString("0")
                            Text = Text & ",INDEX=" & hi
                        End If
                    End If

                    If Text <> "" Then confB.AppendLine(Text)
                Else
                    If FlagConf(channel).HabilAlarma(hi) Then
                        fConfReview.Anadir(fLang.Translate("Flags: El firmware en su dispositivo no soporta la configuración de alarmas en flags.", -1) & ChannelConfString(channel, 0))
                    End If
                End If
            Next
        Next

        'server ip modbus tcp
        Dim mbtcpsip As String

        If CurrentDevice.MBTCP_En And Feature3(FEATURE3_MODBUS_TCP_SUPPORT) Then
            For channel = 0 To 13
                mbtcpsip = GeneralConf.mbtcpServIP(channel)
                If mbtcpsip = "" Then
                    mbtcpsip = "000.000.000.000"
                End If
                Text = "MBTCPSERV" & channel.ToString("0") & "=" & GeneralConf.mbtcpServName(channel) & ",IP=" & mbtcpsip
                confB.AppendLine(Text)
            Next

        End If

        'aqui tratmos todos los canales modbus
        'Comprobación de configuración de canales no soportado
        If (CurrentDevice.MaxMB > 0) And (CurrentDevice.MaxExp > 0) Then

        Else
            ' This check runs only when the device does not have both MODBUS and expansion slots.
            ' Each channel below MaxMB with a slave address above 0 warns: with the generic
            ' message when SuppMB is 0, or with the range message when the channel is SuppMB or
            ' higher.
            For channel = 0 To CurrentDevice.MaxMB - 1
                If MODBUSConf(channel).SlaveAddres > 0 Then
                    If CurrentDevice.SuppMB = 0 Then
                        fConfReview.Anadir(fLang.Translate("MODBUS: Configuró canales MODBUS, pero su dispositivo no lo soporta.", -1) & ChannelConfString(channel, 0))
                    ElseIf channel >= CurrentDevice.SuppMB Then
                        fConfReview.Anadir(fLang.Translate("MODBUS: Configuró canales MODBUS que su dispositivo no soporta. Su dispositivo soporta los canales 0 a ", -1) & CurrentDevice.SuppMB)
                    End If
                End If
            Next
        End If

        'MODBUS
        If CurrentDevice.SuppMB > 0 Then
            ' The BAUD line comes first. Parity 0, 1 and 2 map to ,NONE, ,ODD and ,EVEN, other
            ' values map to nothing, and the stop bits are added after the parity.
            Text = "BAUD=" & GeneralConf.MODBUSBaud
            Select Case GeneralConf.MODBUSParity
                Case 0
                    mobnum = ",NONE"
                Case 1
                    mobnum = ",ODD"
                Case 2
                    mobnum = ",EVEN"
                Case Else
                    mobnum = ""
            End Select
            mobnum = mobnum & ",STOPBITS=" & GeneralConf.MODBUSStopBits
            ' FeatureHelper is given the feature test, whether a non-default value is requested,
            ' the fragment and the warning text. Its return value is appended to Text.
            Text = Text & FeatureHelper(Feature(FEATURE_MODBUS_LINE_PAR), (GeneralConf.MODBUSParity <> 0) Or (GeneralConf.MODBUSStopBits <> 0), mobnum, "MODBUS: El firmware en su dispositivo no soporta la configuración de parámetros de línea en MODBUS.", "")

            ' mobnum is extended, not reset, so the fragment passed for the timeout contains the
            ' parity and stop-bit text built above followed by ,TO=.
            mobnum = mobnum & ",TO=" & GeneralConf.MODBUSTimeout
            Text = Text & FeatureHelper(Feature3(FEATURE3_MODBUS_TO_CONF), (GeneralConf.MODBUSTimeout > 1), mobnum, "MODBUS: El firmware en su dispositivo no soporta la configuración de timeout en MODBUS", "")


            confB.AppendLine(Text)
            If CurrentDevice.Features And FEATURE_SLAVE_MODBUS Then
                ' MODBUSMaster True sends MBSLAVE=0 and False sends MBSLAVE=1. MBSLAVEADD is
                ' written in both cases.
                If GeneralConf.MODBUSMaster = True Then
                    Text = "MBSLAVE=0"
                Else
                    Text = "MBSLAVE=1"
                End If
                confB.AppendLine(Text)
                Text = "MBSLAVEADD=" & GeneralConf.MODBUSSlaveAddress
                confB.AppendLine(Text)
            Else
                ' Without slave support, only a device set to slave mode raises a warning.
                If GeneralConf.MODBUSMaster = False Then
                    fConfReview.Anadir(fLang.Translate("MODBUS: El firmware en su dispositivo no soporta el modo esclavo MODBUS.", -1))
                End If
            End If

            'modbus serv
            If CurrentDevice.MBTCP_En And Feature3(FEATURE3_MBTCPSRV_SUPPORT) Then
                confB.AppendLine("MBTCPSRVMD=" & GeneralConf.mbtcpSrvMode)
            End If

            'Canales
            For channel = CurrentDevice.MODBUSLoCh To CurrentDevice.MODBUSHiCh
                ' A channel is configured in full when the line is in master mode, or when it is a
                ' TCP channel on a TCP-capable device. In slave mode, all other channels take the
                ' branch below.
                If (GeneralConf.MODBUSMaster = True) Or (CurrentDevice.MBTCP_En And MODBUSConf(channel).TCP_RTU) Then
                    ' In this branch a channel is active when its slave address is above 0 or it
                    ' is a TCP channel. An inactive channel gets DISMBn instead.
                    If (MODBUSConf(channel).SlaveAddres > 0) Or (CurrentDevice.MBTCP_En And MODBUSConf(channel).TCP_RTU) Then
                        Text = "MBCONF" & channel.ToString("0") & "=" & RaltefenTrim(MODBUSConf(channel).Nombre)
                        Text = Text & ",UNIT=" & RaltefenTrim(MODBUSConf(channel).Unidad)
                        Text = Text & ",SLAVE=" & MODBUSConf(channel).SlaveAddres
                        Text = Text & ",REGADD=" & MODBUSConf(channel).RegAddres

                        If CurrentDevice.MBGroupEn Then
                            Text = Text & ",GROUP=" & MODBUSConf(channel).Grupo
                        End If

                        'tcp/rtu
                        If CurrentDevice.MBTCP_En Then
                            If MODBUSConf(channel).TCP_RTU Then

                                If MODBUSConf(channel).Server Then
                                    Text = Text & FeatureHelper(Feature3(FEATURE3_MBTCPSRV_SUPPORT), True, ",TCP,SERVER", "MODBUS: El firmware en su dispositivo no soporta la configuración de canales MODBUS en modo TCP servidor.", ChannelConfString(channel, 0))
                                Else
                                    ' Client TCP channels refer to a server by index.
                                    ' mbtcpServNameToServIndex turns the stored server name into
                                    ' that index, and a negative result means no match: only a
                                    ' warning is added, and the line carries no TCP fragment.
                                    ttt = formulario_E_MODBUS.mbtcpServNameToServIndex(MODBUSConf(channel).mbtcpServerName)
                                    If ttt >= 0 Then
                                        Text = Text & FeatureHelper(Feature3(FEATURE3_MODBUS_TCP_SUPPORT), True, ",TCP,SERVINDEX=" & ttt, "MODBUS: El firmware en su dispositivo no soporta la configuración de canales MODBUS en modo TCP.", ChannelConfString(channel, 0))
                                    Else
                                        fConfReview.Anadir(fLang.Translate("MODBUS: El servidor MODBUS-TCP seleccionado no existe.", -1) & ChannelConfString(channel, 0))
                                    End If
                                End If


                            End If
                        End If
                        ' Type codes add one format token: 1 gives ,32BIT, 6 gives ,64BIT, 2 gives
                        ' ,FLOAT, 3 gives ,DOUBLE, 4 gives ,M8TOTAL and 5 gives ,M8DATE. Any other
                        ' code adds none. FLOAT uses the same 32-bit feature test as ,32BIT.
                        Select Case MODBUSConf(channel).Type
                            Case 1
                                Text = Text & FeatureHelper(Feature(FEATURE_32BIT_MODBUS), True, ",32BIT", "MODBUS: El firmware en su dispositivo no soporta la configuración de canales MODBUS en modo 32 bits.", ChannelConfString(channel, 0))
                            Case 6
                                Text = Text & FeatureHelper(Feature3(FEATURE3_64BIT_MODBUS), True, ",64BIT", "MODBUS: El firmware en su dispositivo no soporta la configuración de canales MODBUS en modo 64 bits.", ChannelConfString(channel, 0))
                            Case 2
                                Text = Text & FeatureHelper(Feature(FEATURE_32BIT_MODBUS), True, ",FLOAT", "MODBUS: El firmware en su dispositivo no soporta la configuración de canales MODBUS en modo float.", ChannelConfString(channel, 0))
                            Case 3
                                Text = Text & FeatureHelper(Feature2(FEATURE2_MODBUS_DOUBLE), True, ",DOUBLE", "MODBUS: El firmware en su dispositivo no soporta la configuración de canales MODBUS en modo double.", ChannelConfString(channel, 0))
                            Case 4
                                Text = Text & FeatureHelper(Feature2(FEATURES2_MODBUS_MAG8000), True, ",M8TOTAL", "MODBUS: El firmware en su dispositivo no soporta la configuración de canales MODBUS en modo MAG8000 TotalType.", ChannelConfString(channel, 0))
                            Case 5
                                Text = Text & FeatureHelper(Feature2(FEATURES2_MODBUS_MAG8000), True, ",M8DATE", "MODBUS: El firmware en su dispositivo no soporta la configuración de canales MODBUS en modo MAG8000 Date.", ChannelConfString(channel, 0))

                        End Select

                        ' UNSIGNED and LITTLEENDIAN are requested only when the channel's Unsigned
                        ' or LittleEndian field is set.
                        Text = Text & FeatureHelper(Feature3(FEATURE3_MODBUS_UINT), MODBUSConf(channel).Unsigned, ",UNSIGNED", "MODBUS: El firmware en su dispositivo no soporta la configuración de canales MODBUS en modo UINT16 o UINT32.", ChannelConfString(channel, 0))
                        Text = Text & FeatureHelper(Feature(FEATURE_LITTLEEND_MODBUS), MODBUSConf(channel).LittleEndian, ",LITTLEENDIAN", "MODBUS: El firmware en su dispositivo no soporta la configuración de canales MODBUS en modo little endian.", ChannelConfString(channel, 0))

                        ' Analog mode sends RATIO and CONST. A zero multiplier is still sent, but
                        ' it raises a warning. Digital mode instead passes MASK, an optional
                        ' NEGATE and RATIO=0 as one fragment through FeatureHelper.
                        If MODBUSConf(channel).AnalogMode Then
                            Text = Text & ",RATIO=" & MyStr(MODBUSConf(channel).Multiplier)
                            Text = Text & ",CONST=" & MyStr(MODBUSConf(channel).Constant)
                            If MODBUSConf(channel).Multiplier = 0 Then
                                fConfReview.Anadir(fLang.Translate("MODBUS: El coeficiente de conversión a unidad de ingeniería no puede ser 0.", -1) & ChannelConfString(channel, 0))
                            End If

                        Else
                            mobnum = ",MASK=" & MODBUSConf(channel).Mask
                            If MODBUSConf(channel).Negate Then mobnum = mobnum & ",NEGATE"
                            mobnum = mobnum & ",RATIO=0"
                            Text = Text & FeatureHelper(Feature(FEATURE_DIG_MB), True, mobnum, "MODBUS: El firmware en su dispositivo no soporta la configuración de canales MODBUS en modo digital.", ChannelConfString(channel, 0))

                        End If

                        ' SAVE is requested when LogOpt is not 1. In this branch LogOpt is not
                        ' raised to 1 first, unlike the slave-mode branch below.
                        Text = Text & FeatureHelper(Feature2(FEATURES2_MIN_MAX_MEAN_SAVE), MODBUSConf(channel).LogOpt <> 1, ",SAVE=" & MODBUSConf(channel).LogOpt, "MODBUS: El firmware en su dispositivo no soporta la selección de registro de promedios, máximos y mínimos.", ChannelConfString(channel, 0))

                    Else
                        Text = "" 'No envio nada a los canales modbus apagados
                        If FirstExecCh Then Text = "DISMB" & channel.ToString("0")
                    End If
                Else
                    'calculo automatico
                    If (MODBUSConf(channel).Multiplier <> 0) Or (MODBUSConf(channel).Nombre <> "") Then
                        ' Slave-mode channels are sent with SLAVE=0 and REGADD=0. Such a channel
                        ' is kept when it has a non-zero multiplier or a name; otherwise DISMBn is
                        ' written.
                        Text = "MBCONF" & channel.ToString("0") & "=" & RaltefenTrim(MODBUSConf(channel).Nombre)
                        Text = Text & ",UNIT=" & RaltefenTrim(MODBUSConf(channel).Unidad)
                        Text = Text & ",SLAVE=0"
                        Text = Text & ",REGADD=0"


                        If CurrentDevice.MBGroupEn Then
                            Text = Text & ",GROUP=" & MODBUSConf(channel).Grupo
                        End If

                        If MODBUSConf(channel).AnalogMode Then
                            Text = Text & ",RATIO=" & MyStr(MODBUSConf(channel).Multiplier)
                            Text = Text & ",CONST=" & MyStr(MODBUSConf(channel).Constant)
                            If MODBUSConf(channel).Multiplier = 0 Then
                                fConfReview.Anadir(fLang.Translate("MODBUS: El coeficiente de conversión a unidad de ingeniería no puede ser 0.", -1) & ChannelConfString(channel, 0))
                            End If
                        Else
                            ' Here the digital mode check is a direct feature test. When digital
                            ' mode is unsupported, a warning is added and no MASK fields are sent,
                            ' but the rest of the line still goes out.
                            If CurrentDevice.Features And FEATURE_DIG_MB Then
                                Text = Text & ",MASK=" & MODBUSConf(channel).Mask
                                If MODBUSConf(channel).Negate Then
                                    Text = Text & ",NEGATE"
                                End If
                                Text = Text & ",RATIO=0"
                            Else
                                fConfReview.Anadir(fLang.Translate("MODBUS: El firmware en su dispositivo no soporta la configuración de canales MODBUS en modo digital.", -1) & ChannelConfString(channel, 0))
                            End If
                        End If

                        If CurrentDevice.Features2 And FEATURES2_MIN_MAX_MEAN_SAVE Then
                            ' LogOpt is raised to at least 1 and stored back, as for analog
                            ' inputs, so a stored 0 is sent as SAVE=1.
                            MODBUSConf(channel).LogOpt = Math.Max(MODBUSConf(channel).LogOpt, 1)
                            Text = Text & ",SAVE=" & MODBUSConf(channel).LogOpt
                        Else
                            If MODBUSConf(channel).LogOpt <> 1 Then
                                fConfReview.Anadir(fLang.Translate("MODBUS: El firmware en su dispositivo no soporta la selección de registro de promedios, máximos y mínimos.", -1) & ChannelConfString(channel, hi))
                            End If
                        End If
                    Else
                        Text = "" 'No envio nada a los canales modbus apagados
                        If FirstExecCh Then Text = "DISMB" & channel.ToString("0")
                    End If
                End If
                If Text <> "" Then confB.AppendLine(Text)
                ' MODBUS channels have one alarm slot, and its line follows the channel's
                ' configuration or DISMB line. P is sent only with FEATURE_DIG_MB, and there is no
                ' warning otherwise.
                For hi = 0 To 0
                    If MODBUSConf(channel).HabilAlarma(hi) Then
                        Text = "+ALMMB" & channel.ToString("0") & "=" & RaltefenTrim(MODBUSConf(channel).TextoAlarma(hi))
                        Text = Text & ",INDEX=" & hi
                        Text = Text & ",MAX=" & MODBUSConf(channel).Maximo(hi).ToString.Replace(",", ".")
                        Text = Text & ",MIN=" & MODBUSConf(channel).Minimo(hi).ToString.Replace(",", ".")
                        Text = Text & ",HIST=" & MODBUSConf(channel).Histeresis(hi).ToString.Replace(",", ".")
                        If CurrentDevice.Features And FEATURE_DIG_MB Then
                            Text = Text & ",P=" & MODBUSConf(channel).Persist(hi)
                        End If
                        If MODBUSConf(channel).HabilRest(hi) Then
                            Text = Text & ",SREST"
                        End If
                        If MODBUSConf(channel).HabilRenv(hi) Then
                            Text = Text & ",RESEND"
                        End If
                        If MODBUSConf(channel).HabilCall(hi) Then
                            Text = Text & ",RING"
                        End If
                        If MODBUSConf(channel).HabilGPRS(hi) Then
                            If MODBUSConf(channel).HabilSMS(hi) Then
                                Text = Text & ",GPRS&SMS"
                            Else
                                Text = Text & ",GPRS"
                            End If
                        End If
                        If MODBUSConf(channel).HabilSMS(hi) = 0 And MODBUSConf(channel).HabilCall(hi) = 0 And MODBUSConf(channel).HabilGPRS(hi) = 0 Then
                            Text = Text & ",NOSEND"
                        End If
                        'Si el horario no es siempre
                        If MODBUSConf(channel).Siempre(hi) = False Then
                            Text = Text & ",START=" & MODBUSConf(channel).StartTime(hi).ToString("HH\:mm")
                            Text = Text & ",STOP=" & MODBUSConf(channel).StopTime(hi).ToString("HH\:mm")
                            Text = Text & ",WEEK=" & IntToWeek(MODBUSConf(channel).Week(hi))
                        End If
                        If IsFlagComboNot(MODBUSConf(channel).Eq(hi)) And (CurrentDevice.Features2 And FEATURES2_NOTFLAG_ENABLES) = 0 Then
                            fConfReview.Anadir(fLang.Translate("MODBUS: El firmware en su dispositivo no soporta la habilitación condicional con lógica negada (Fx = FALSE).", -1) & ChannelConfString(channel, hi))
                        Else
                            Text = Text & ",EQ=" & MODBUSConf(channel).Eq(hi)
                        End If
                        Text = Text & GenerateAction(",ACTHI=", MODBUSConf(channel).ActHi, hi)
                        Text = Text & GenerateAction(",ACTLO=", MODBUSConf(channel).ActLo, hi)
                        Text = Text & GenerateAction(",ACTNOM=", MODBUSConf(channel).ActNo, hi)
                    Else
                        Text = ""
                        If FirstExecCh Then
                            Text = "-ALMMB" & channel.ToString("0")
                            Text = Text & ",INDEX=" & hi
                        End If
                    End If
                    If Text <> "" Then confB.AppendLine(Text)
                Next
            Next
        End If

        'ahora envio la configuracion del grupo de tension en canales modbus, solo si la linea de sensores se controla por cada canal  aqui (8/10/2014) 
        If CurrentDevice.MBGroupEn And CurrentDevice.BatteryPowered Then
            ' The four MODBUS power groups are handled only on battery devices with MBGroupEn.
            ' Time and voltage are clamped and stored back in the same way as for the analog
            ' groups.
            For channel = 0 To 3
                If CurrentDevice.Features2 And FEATURES2_MB_GRP_PWR Then
                    If MBGruposConf(channel).Tiempo > 6000 Then
                        If (CurrentDevice.Features3 And FEATURE3_WARMUP_10M) = 0 Then
                            fConfReview.Anadir(fLang.Translate("MODBUS: El firmware en su dispositivo no soporta tiempo de calentamiento de más de 1 minuto en los canales MODBUS.", -1) & ChannelConfString(channel, 0))
                            MBGruposConf(channel).Tiempo = 6000
                        End If
                    End If

                    If MBGruposConf(channel).Voltaje = 100 Then
                        If (CurrentDevice.HW_Features And HWFEATURE_VO_VEXT) = 0 Then
                            fConfReview.Anadir(fLang.Translate("MODBUS: El firmware en su dispositivo no soporta la alimentación de sondas externas desde V_EXT.", -1) & ChannelConfString(channel, 0))
                            MBGruposConf(channel).Voltaje = 0
                        End If
                    End If

                    Text = "MBGRP" & channel.ToString("0") & "=" & MBGruposConf(channel).Salida
                    Text = Text & ",T=" & MBGruposConf(channel).Tiempo
                    Text = Text & ",V=" & MBGruposConf(channel).Voltaje.ToString.Replace(",", ".")

                    confB.AppendLine(Text)
                Else
                    ' Without FEATURES2_MB_GRP_PWR, a group warns only when both its time and its
                    ' voltage are non-zero. The same message can be added once for each of the
                    ' four groups.
                    If (MBGruposConf(channel).Tiempo > 0) And (MBGruposConf(channel).Voltaje > 0) Then
                        fConfReview.Anadir(fLang.Translate("MODBUS: El firmware en su dispositivo no soporta la alimentación de sensores MODBUS.", -1))
                    End If
                End If

            Next
        End If

        'One-Wire
        If CurrentDevice.MaxOneW > 0 Then
            ' One-Wire channels run up to MaxOneW. Those below SuppOneW are configured; the rest
            ' only produce a warning when an interface is set.
            For channel = 0 To CurrentDevice.MaxOneW - 1
                If channel < CurrentDevice.SuppOneW Then
                    If OneWireConf(channel).Interfaz <> INT_NONE Then
                        Text = "ONEWCONF" & channel.ToString("0") & "=" & RaltefenTrim(OneWireConf(channel).Nombre)
                        Text = Text & ",UNIT=" & RaltefenTrim(OneWireConf(channel).Unidad)
                        Text = Text & ",ONEWADD=" & OneWireConf(channel).Address
                        ' Temperature, humidity and level interfaces add their type token. Any
                        ' other interface value leaves the line without a type token.
                        Select Case OneWireConf(channel).Interfaz
                            Case INT_1W_TEMP
                                Text = Text & ",1WTEMP"
                            Case INT_1W_HUM
                                Text = Text & ",1WHUM"
                            ' Level probes need FEATURE2_Y100 and add HEIGHT together with a fixed
                            ' FILTER=2. Without the feature, the whole line is replaced by
                            ' DISONEWn and a warning is added.
                            Case INT_1W_LEVEL
                                If CurrentDevice.Features2 And FEATURE2_Y100 Then
                                    Text = Text & ",1WLEVEL"
                                    Text = Text & ",HEIGHT=" & OneWireConf(channel).ProbeHeight
                                    'Si la sonda esta conectada por MODBUS el filtrado lo hace la sonda, no el micro
                                    Text = Text & ",FILTER=" & 2 'FILT_MED_N + 1
                                Else
                                    fConfReview.Anadir(fLang.Translate("Sondas: Configuró sondas en modo nivel, pero su dispositivo no lo soporta.", -1) & ChannelConfString(channel, 0))
                                    Text = "DISONEW" & channel.ToString("0")
                                End If
                        End Select
                    Else
                        Text = ""
                        If FirstExecCh Then
                            Text = "DISONEW" & channel.ToString("0")

                        End If
                    End If
                    If Text <> "" Then confB.AppendLine(Text)
                    ' Each supported One-Wire channel has four alarm slots, and P is always sent.
                    ' The slots are processed even when the channel itself was disabled.
                    For hi = 0 To 3
                        If OneWireConf(channel).HabilAlarma(hi) Then
                            Text = "+ALMOW" & channel.ToString("0") & "=" & RaltefenTrim(OneWireConf(channel).TextoAlarma(hi))
                            Text = Text & ",INDEX=" & hi
                            Text = Text & ",MAX=" & OneWireConf(channel).Maximo(hi).ToString.Replace(",", ".")
                            Text = Text & ",MIN=" & OneWireConf(channel).Minimo(hi).ToString.Replace(",", ".")
                            Text = Text & ",HIST=" & OneWireConf(channel).Histeresis(hi).ToString.Replace(",", ".")
                            Text = Text & ",P=" & OneWireConf(channel).Persistencia(hi)
                            'Si habilito sin rest y repeticion
                            If OneWireConf(channel).HabilRest(hi) Then
                                Text = Text & ",SREST"
                            End If
                            'Si habilito el reenvio
                            If OneWireConf(channel).HabilRenv(hi) Then
                                Text = Text & ",RESEND"
                            End If
                            'Si habilito llamada
                            If OneWireConf(channel).HabilCall(hi) Then
                                Text = Text & ",RING"
                            End If
                            'Si habilito GPRS
                            If OneWireConf(channel).HabilGPRS(hi) Then
                                If OneWireConf(channel).HabilSMS(hi) Then
                                    Text = Text & ",GPRS&SMS"
                                Else
                                    Text = Text & ",GPRS"
                                End If
                            End If
                            'Si no habilito ninguna via de envio
                            If OneWireConf(channel).HabilSMS(hi) = 0 And OneWireConf(channel).HabilCall(hi) = 0 And OneWireConf(channel).HabilGPRS(hi) = 0 Then
                                Text = Text & ",NOSEND"
                            End If
                            'Si el horario no es siempre
                            If OneWireConf(channel).Siempre(hi) = False Then
                                Text = Text & ",START=" & OneWireConf(channel).StartTime(hi).ToString("HH\:mm")
                                Text = Text & ",STOP=" & OneWireConf(channel).StopTime(hi).ToString("HH\:mm")
                                Text = Text & ",WEEK=" & IntToWeek(OneWireConf(channel).Week(hi))
                            End If
                            'Si la habilitacion condicional se hace con lógica negada
                            If IsFlagComboNot(OneWireConf(channel).Eq(hi)) And (CurrentDevice.Features2 And FEATURES2_NOTFLAG_ENABLES) = 0 Then
                                fConfReview.Anadir(fLang.Translate("Sondas: El firmware en su dispositivo no soporta la habilitación condicional con lógica negada (Fx = FALSE).", -1) & ChannelConfString(channel, hi))
                            Else
                                Text = Text & ",EQ=" & OneWireConf(channel).Eq(hi)
                            End If
                            Text = Text & GenerateAction(",ACTHI=", OneWireConf(channel).ActHi, hi)
                            Text = Text & GenerateAction(",ACTLO=", OneWireConf(channel).ActLo, hi)
                            Text = Text & GenerateAction(",ACTNOM=", OneWireConf(channel).ActNo, hi)

                        Else
                            Text = ""
                            If FirstExecCh Then
                                Text = "-ALMOW" & channel.ToString("0")
                                Text = Text & ",INDEX=" & hi
                            End If
                        End If
                        If Text <> "" Then confB.AppendLine(Text)
                    Next
                Else
                    If OneWireConf(channel).Interfaz <> INT_NONE Then
                        If CurrentDevice.SuppOneW = 0 Then
                            fConfReview.Anadir(fLang.Translate("Sondas: Configuró canales sonda, pero su dispositivo no lo soporta.", -1) & ChannelConfString(channel, 0))
                        Else
                            fConfReview.Anadir(fLang.Translate("Sondas: Configuro canales sonda que su dispositivo no soporta. Su dispositivo soporta los canales 0 a ", -1) & CurrentDevice.SuppOneW)
                        End If
                    End If
                End If
            Next
        End If

        'Expansiones

        If CurrentDevice.MaxExp > 0 Then
            ' Expansion channels run from EXPLoCh to EXPHiCh. Channels at or above SuppExp are
            ' never sent; they only warn when their mode is not MDL_MODE_NONE.
            For channel = CurrentDevice.EXPLoCh To CurrentDevice.EXPHiCh
                If channel >= CurrentDevice.SuppExp Then 'Si el canal no está soportado sólo puede verse si está desactivado
                    If ModulosConf(channel).Mode <> MDL_MODE_NONE Then 'Si se ha activado un canal que no está soportado
                        fConfReview.Anadir(fLang.Translate("Expansiones: Configuró canales de expansion que su dispositivo no soporta. Su dispositivo soporta los canales 0 a ", -1) & CurrentDevice.SuppExp & ChannelConfString(channel, 0))
                    End If
                Else
                    ' The mode selects one command family. Every EXPINPUT...CONF line carries
                    ' ADRS, chanel and group, taken from the Address, InputIndex and Group fields.
                    Select Case ModulosConf(channel).Mode
                        Case MDL_MODE_NONE
                            If FirstExecCh Then
                                Text = "DISEXPINPUT" & channel.ToString("0")
                                confB.AppendLine(Text)
                            End If

                        Case MDL_MODE_DIGITAL
                            Text = "EXPINPUTDCONF" & channel.ToString("0") & "=" & RaltefenTrim(ModulosConf(channel).D_Nombre)
                            Text = Text & ",ADRS=" & ModulosConf(channel).Address & ",chanel=" & ModulosConf(channel).InputIndex & ",group=" & ModulosConf(channel).Group
                            If ModulosConf(channel).D_NC Then
                                Text = Text & ",NC"
                            End If
                            confB.AppendLine(Text)

                            ' The digital mode's single alarm slot always produces a line: the
                            ' alarm when enabled, otherwise -ALMEXPINPUTDn,INDEX=0. This does not
                            ' depend on FirstExecCh.
                            For hi = 0 To 0
                                If ModulosConf(channel).D_HabilAlarma(hi) Then
                                    Text = "+ALMEXPINPUTD" & channel.ToString("0") & "=" & RaltefenTrim(ModulosConf(channel).D_TextoAlarma(hi))
                                    Text = Text & ",INDEX=" & hi & ",PC=" & ModulosConf(channel).D_Persist(hi)
                                    Text = Text & ",PO=" & ModulosConf(channel).D_Rearm(hi)
                                    'Si habilito sin rest y repeticion
                                    If ModulosConf(channel).D_HabilRest(hi) Then
                                        Text = Text & ",SREST"
                                    End If
                                    'Si habilito el reenvio
                                    If ModulosConf(channel).D_HabilRenv(hi) Then
                                        Text = Text & ",RESEND"
                                    End If
                                    'Si habilito llamada para el texto RAW
                                    If ModulosConf(channel).D_HabilCall(hi) Then
                                        Text = Text & ",RING"
                                    End If
                                    'Si habilito GPRS
                                    If ModulosConf(channel).D_HabilGPRS(hi) Then
                                        If ModulosConf(channel).D_HabilSMS(hi) Then
                                            Text = Text & ",GPRS&SMS"
                                        Else
                                            Text = Text & ",GPRS"
                                        End If
                                    End If
                                    'Si no habilito ninguna via de envio
                                    If ModulosConf(channel).D_HabilSMS(hi) = 0 And ModulosConf(channel).D_HabilCall(hi) = 0 And ModulosConf(channel).D_HabilGPRS(hi) = 0 Then
                                        Text = Text & ",NOSEND"
                                    End If
                                    If ModulosConf(channel).D_Siempre(hi) = False Then
                                        Text = Text & ",START=" & ModulosConf(channel).D_StartTime(hi).ToString("HH\:mm")
                                        Text = Text & ",STOP=" & ModulosConf(channel).D_StopTime(hi).ToString("HH\:mm")
                                        Text = Text & ",WEEK=" & IntToWeek(ModulosConf(channel).D_Week(hi))
                                    End If
                                    'Si la habilitacion condicional se hace con lógica negada
                                    If IsFlagComboNot(ModulosConf(channel).D_Eq(hi)) And (CurrentDevice.Features2 And FEATURES2_NOTFLAG_ENABLES) = 0 Then
                                        fConfReview.Anadir(fLang.Translate("Expansiones: El firmware en su dispositivo no soporta la habilitación condicional con lógica negada (Fx = FALSE).", -1) & ChannelConfString(channel, hi))
                                    Else
                                        Text = Text & ",EQ=" & ModulosConf(channel).D_Eq(hi)
                                    End If
                                    'Acciones al activar y desactivar la entrada
                                    Text = Text & GenerateAction(",ACTCLOSE=", ModulosConf(channel).D_ActHi, hi)
                                    Text = Text & GenerateAction(",ACTOPEN=", ModulosConf(channel).D_ActLo, hi)
                                Else
                                    'desactivar la alarma
                                    Text = "-ALMEXPINPUTD" & channel.ToString("0")
                                    Text = Text & ",INDEX=" & hi
                                End If
                                confB.AppendLine(Text)
                            Next

                        Case MDL_MODE_FLOW
                            Text = "EXPINPUTQCONF" & channel.ToString("0") & "=" & RaltefenTrim(ModulosConf(channel).Q_Nombre)
                            Text = Text & ",UNIT=" & RaltefenTrim(ModulosConf(channel).Q_Unidad)
                            Text = Text & ",ADRS=" & ModulosConf(channel).Address & ",chanel=" & ModulosConf(channel).InputIndex & ",group=" & ModulosConf(channel).Group
                            Text = Text & ",TB=" & ModulosConf(channel).Q_TimeBase
                            ' The expansion pulse weight uses ToString with comma replacement,
                            ' whereas built-in flow channels format PLW with MyStr.
                            Text = Text & ",PLW=" & ModulosConf(channel).Q_PulseWeight.ToString.Replace(",", ".")
                            Text = Text & ",RATIO=" & MyStr(ModulosConf(channel).Q_Ratio)
                            confB.AppendLine(Text)

                            For hi = 0 To 0
                                If ModulosConf(channel).Q_HabilAlarma(hi) Then
                                    Text = "+ALMEXPINPUTQ" & channel.ToString("0") & "=" & RaltefenTrim(ModulosConf(channel).Q_TextoAlarma(hi))
                                    Text = Text & ",INDEX=" & hi
                                    Text = Text & ",MAX=" & ModulosConf(channel).Q_Maximo(hi).ToString.Replace(",", ".")
                                    Text = Text & ",MIN=" & ModulosConf(channel).Q_Minimo(hi).ToString.Replace(",", ".")
                                    Text = Text & ",HIST=" & ModulosConf(channel).Q_Histeresis(hi).ToString.Replace(",", ".")
                                    Text = Text & ",P=" & ModulosConf(channel).Q_Persistencia(hi)
                                    'Si habilito sin rest y repeticion
                                    If ModulosConf(channel).Q_HabilRest(hi) Then
                                        Text = Text & ",SREST"
                                    End If
                                    'Si habilito el reenvio
                                    If ModulosConf(channel).Q_HabilRenv(hi) Then
                                        Text = Text & ",RESEND"
                                    End If
                                    'Si habilito llamada
                                    If ModulosConf(channel).Q_HabilCall(hi) Then
                                        Text = Text & ",RING"
                                    End If
                                    'Si habilito GPRS
                                    If ModulosConf(channel).Q_HabilGPRS(hi) Then
                                        If ModulosConf(channel).Q_HabilSMS(hi) Then
                                            Text = Text & ",GPRS&SMS"
                                        Else
                                            Text = Text & ",GPRS"
                                        End If
                                    End If
                                    'Si no habilito ninguna via de envio
                                    If ModulosConf(channel).Q_HabilSMS(hi) = 0 And ModulosConf(channel).Q_HabilCall(hi) = 0 And ModulosConf(channel).Q_HabilGPRS(hi) = 0 Then
                                        Text = Text & ",NOSEND"
                                    End If
                                    'Si el horario no es siempre
                                    If ModulosConf(channel).Q_Siempre(hi) = False Then
                                        Text = Text & ",START=" & ModulosConf(channel).Q_StartTime(hi).ToString("HH\:mm")
                                        Text = Text & ",STOP=" & ModulosConf(channel).Q_StopTime(hi).ToString("HH\:mm")
                                        Text = Text & ",WEEK=" & IntToWeek(ModulosConf(channel).Q_Week(hi))
                                    End If
                                    'Si la habilitacion condicional se hace con lógica negada
                                    If IsFlagComboNot(ModulosConf(channel).Q_Eq(hi)) And (CurrentDevice.Features2 And FEATURES2_NOTFLAG_ENABLES) = 0 Then
                                        fConfReview.Anadir(fLang.Translate("Expansiones: El firmware en su dispositivo no soporta la habilitación condicional con lógica negada (Fx = FALSE).", -1) & ChannelConfString(channel, hi))
                                    Else
                                        Text = Text & ",EQ=" & ModulosConf(channel).Q_Eq(hi)
                                    End If
                                    Text = Text & GenerateAction(",ACTHI=", ModulosConf(channel).Q_ActHi, hi)
                                    Text = Text & GenerateAction(",ACTLO=", ModulosConf(channel).Q_ActLo, hi)
                                    Text = Text & GenerateAction(",ACTNOM=", ModulosConf(channel).Q_ActNo, hi)
                                Else
                                    Text = "-ALMEXPINPUTQ" & channel.ToString("0")
                                    Text = Text & ",INDEX=" & hi
                                End If
                                confB.AppendLine(Text)
                            Next

                        ' Counter mode sends name, address, unit and ratio, and has no alarm slot.
                        Case MDL_MODE_COUNTER
                            Text = "EXPINPUTCCONF" & channel.ToString("0") & "=" & RaltefenTrim(ModulosConf(channel).C_Nombre)
                            Text = Text & ",ADRS=" & ModulosConf(channel).Address & ",chanel=" & ModulosConf(channel).InputIndex & ",group=" & ModulosConf(channel).Group
                            Text = Text & ",UNIT=" & RaltefenTrim(ModulosConf(channel).C_Unidad)
                            Text = Text & ",RATIO=" & MyStr(ModulosConf(channel).C_Ratio)
                            confB.AppendLine(Text)

                        Case MDL_MODE_ANALOG
                            Text = "EXPINPUTACONF" & channel.ToString("0") & "=" & RaltefenTrim(ModulosConf(channel).A_Nombre)
                            Text = Text & ",UNIT=" & RaltefenTrim(ModulosConf(channel).A_Unidad)
                            Text = Text & ",ADRS=" & ModulosConf(channel).Address & ",chanel=" & ModulosConf(channel).InputIndex & ",group=" & ModulosConf(channel).Group
                            ' Only INT_4a20 and INT_0a10 add a type token. Any other analog
                            ' interface adds none.
                            Select Case ModulosConf(channel).A_Interface
                                Case INT_4a20
                                    Text = Text & ",CURRENT"
                                Case INT_0a10
                                    Text = Text & ",10V"
                            End Select
                            Text = Text & ",BSVAL=" & ModulosConf(channel).A_IE.ToString.Replace(",", ".")
                            Text = Text & ",FSVAL=" & ModulosConf(channel).A_FE.ToString.Replace(",", ".")
                            Text = Text & ",BSUNIT=" & ModulosConf(channel).A_EqIE.ToString.Replace(",", ".")
                            Text = Text & ",FSUNIT=" & ModulosConf(channel).A_EqFE.ToString.Replace(",", ".")
                            If CurrentDevice.Features2 And FEATURES2_MIN_MAX_MEAN_SAVE Then
                                ModulosConf(channel).LogOpt = Math.Max(ModulosConf(channel).LogOpt, 1)
                                Text = Text & ",SAVE=" & ModulosConf(channel).LogOpt
                            Else
                                If ModulosConf(channel).LogOpt <> 1 Then
                                    fConfReview.Anadir(fLang.Translate("Expansiones: El firmware en su dispositivo no soporta la selección de registro de promedios, máximos y mínimos.", -1) & ChannelConfString(channel, hi))
                                End If
                            End If
                            confB.AppendLine(Text)
                            For hi = 0 To 0
                                If ModulosConf(channel).A_HabilAlarma(hi) Then
                                    Text = "+ALMEXPINPUTA" & channel.ToString("0") & "=" & RaltefenTrim(ModulosConf(channel).A_TextoAlarma(hi))
                                    Text = Text & ",INDEX=" & hi
                                    Text = Text & ",MAX=" & ModulosConf(channel).A_Maximo(hi).ToString.Replace(",", ".")
                                    Text = Text & ",MIN=" & ModulosConf(channel).A_Minimo(hi).ToString.Replace(",", ".")
                                    Text = Text & ",HIST=" & ModulosConf(channel).A_Histeresis(hi).ToString.Replace(",", ".")
                                    Text = Text & ",P=" & ModulosConf(channel).A_Persistencia(hi)

                                    If ModulosConf(channel).A_HabilRest(hi) Then
                                        Text = Text & ",SREST"
                                    End If
                                    'Si habilito el reenvio
                                    If ModulosConf(channel).A_HabilRenv(hi) Then
                                        Text = Text & ",RESEND"
                                    End If
                                    'Si habilito llamada
                                    If ModulosConf(channel).A_HabilCall(hi) Then
                                        Text = Text & ",RING"
                                    End If
                                    'Si habilito GPRS
                                    If ModulosConf(channel).A_HabilGPRS(hi) Then
                                        If ModulosConf(channel).A_HabilSMS(hi) Then
                                            Text = Text & ",GPRS&SMS"
                                        Else
                                            Text = Text & ",GPRS"
                                        End If
                                    End If
                                    'Si no habilito ninguna via de envio
                                    If ModulosConf(channel).A_HabilSMS(hi) = 0 And ModulosConf(channel).A_HabilCall(hi) = 0 And ModulosConf(channel).A_HabilGPRS(hi) = 0 Then
                                        Text = Text & ",NOSEND"
                                    End If
                                    'Si el horario no es siempre
                                    If ModulosConf(channel).A_Siempre(hi) = False Then
                                        Text = Text & ",START=" & ModulosConf(channel).A_StartTime(hi).ToString("HH\:mm")
                                        Text = Text & ",STOP=" & ModulosConf(channel).A_StopTime(hi).ToString("HH\:mm")
                                        Text = Text & ",WEEK=" & IntToWeek(ModulosConf(channel).A_Week(hi))
                                    End If
                                    'Si la habilitacion condicional se hace con lógica negada
                                    If IsFlagComboNot(ModulosConf(channel).A_Eq(hi)) And (CurrentDevice.Features2 And FEATURES2_NOTFLAG_ENABLES) = 0 Then
                                        fConfReview.Anadir(fLang.Translate("Expansiones: El firmware en su dispositivo no soporta la habilitación condicional con lógica negada (Fx = FALSE).", -1) & ChannelConfString(channel, hi))
                                    Else
                                        Text = Text & ",EQ=" & ModulosConf(channel).A_Eq(hi)
                                    End If
                                    Text = Text & GenerateAction(",ACTHI=", ModulosConf(channel).A_ActHi, hi)
                                    Text = Text & GenerateAction(",ACTLO=", ModulosConf(channel).A_ActLo, hi)
                                    Text = Text & GenerateAction(",ACTNOM=", ModulosConf(channel).A_ActNo, hi)
                                Else
                                    Text = "-ALMEXPINPUTA" & channel.ToString("0")
                                    Text = Text & ",INDEX=" & hi
                                End If
                                confB.AppendLine(Text)
                            Next
                        ' Digital output mode sends only the name and the address fields, with no
                        ' alarms.
                        Case MDL_MODE_DIGITAL_OUT
                            Text = "EXPINPUTDOCONF" & channel.ToString("0") & "=" & RaltefenTrim(ModulosConf(channel).DO_Nombre)
                            Text = Text & ",ADRS=" & ModulosConf(channel).Address & ",chanel=" & ModulosConf(channel).InputIndex & ",group=" & ModulosConf(channel).Group
                            confB.AppendLine(Text)
                        Case MDL_MODE_PT100
                            ' PT100 mode needs FEATURE_PT100EXP. Without it nothing is written for
                            ' the channel, not even a disable line; only a warning is added.
                            If CurrentDevice.Features And FEATURE_PT100EXP Then
                                Text = "EXPINPUTTCONF" & channel.ToString("0") & "=" & RaltefenTrim(ModulosConf(channel).T_Nombre)
                                Text = Text & ",UNIT=" & RaltefenTrim(ModulosConf(channel).T_Unidad)
                                Text = Text & ",ADRS=" & ModulosConf(channel).Address & ",chanel=" & ModulosConf(channel).InputIndex & ",group=" & ModulosConf(channel).Group
                                confB.AppendLine(Text)

                                For hi = 0 To 0
                                    If ModulosConf(channel).T_HabilAlarma(hi) Then
                                        Text = "+ALMEXPINPUTT" & channel.ToString("0") & "=" & RaltefenTrim(ModulosConf(channel).T_TextoAlarma(hi))
                                        Text = Text & ",INDEX=" & hi
                                        Text = Text & ",MAX=" & ModulosConf(channel).T_Maximo(hi).ToString.Replace(",", ".")
                                        Text = Text & ",MIN=" & ModulosConf(channel).T_Minimo(hi).ToString.Replace(",", ".")
                                        Text = Text & ",HIST=" & ModulosConf(channel).T_Histeresis(hi).ToString.Replace(",", ".")
                                        Text = Text & ",P=" & ModulosConf(channel).T_Persistencia(hi)
                                        If ModulosConf(channel).T_HabilRest(hi) Then
                                            Text = Text & ",SREST"
                                        End If
                                        'Si habilito el reenvio
                                        If ModulosConf(channel).T_HabilRenv(hi) Then
                                            Text = Text & ",RESEND"
                                        End If
                                        'Si habilito llamada
                                        If ModulosConf(channel).T_HabilCall(hi) Then
                                            Text = Text & ",RING"
                                        End If
                                        'Si habilito GPRS
                                        If ModulosConf(channel).T_HabilGPRS(hi) Then
                                            If ModulosConf(channel).T_HabilSMS(hi) Then
                                                Text = Text & ",GPRS&SMS"
                                            Else
                                                Text = Text & ",GPRS"
                                            End If
                                        End If
                                        'Si no habilito ninguna via de envio
                                        If ModulosConf(channel).T_HabilSMS(hi) = 0 And ModulosConf(channel).T_HabilCall(hi) = 0 And ModulosConf(channel).T_HabilGPRS(hi) = 0 Then
                                            Text = Text & ",NOSEND"
                                        End If
                                        'Si el horario no es siempre
                                        If ModulosConf(channel).T_Siempre(hi) = False Then
                                            Text = Text & ",START=" & ModulosConf(channel).T_StartTime(hi).ToString("HH\:mm")
                                            Text = Text & ",STOP=" & ModulosConf(channel).T_StopTime(hi).ToString("HH\:mm")
                                            Text = Text & ",WEEK=" & IntToWeek(ModulosConf(channel).T_Week(hi))
                                        End If
                                        'Si la habilitacion condicional se hace con lógica negada
                                        If IsFlagComboNot(ModulosConf(channel).T_Eq(hi)) And (CurrentDevice.Features2 And FEATURES2_NOTFLAG_ENABLES) = 0 Then
                                            fConfReview.Anadir(fLang.Translate("Expansiones: El firmware en su dispositivo no soporta la habilitación condicional con lógica negada (Fx = FALSE).", -1) & ChannelConfString(channel, hi))
                                        Else
                                            Text = Text & ",EQ=" & ModulosConf(channel).T_Eq(hi)
                                        End If
                                        Text = Text & GenerateAction(",ACTHI=", ModulosConf(channel).T_ActHi, hi)
                                        Text = Text & GenerateAction(",ACTLO=", ModulosConf(channel).T_ActLo, hi)
                                        Text = Text & GenerateAction(",ACTNOM=", ModulosConf(channel).T_ActNo, hi)
                                    Else
                                        Text = "-ALMEXPINPUTT" & channel.ToString("0")
                                        Text = Text & ",INDEX=" & hi
                                    End If
                                    confB.AppendLine(Text)
                                Next
                            Else
                                fConfReview.Anadir(fLang.Translate("Expansiones: El firmware en su dispositivo no soporta el modo PT100 en los canales de expansión.", -1) & ChannelConfString(channel, 0))
                            End If

                        Case MDL_MODE_ANALOG_OUT
                            ' Analog output mode is gated by FEATURE_VAR_SAMPLE_RATE, the same bit
                            ' that gates the sample-rate setting.
                            If CurrentDevice.Features And FEATURE_VAR_SAMPLE_RATE Then
                                Text = "EXPINPUTLCONF" & channel.ToString("0") & "=" & RaltefenTrim(ModulosConf(channel).AO_Nombre)
                                Text = Text & ",UNIT=" & RaltefenTrim(ModulosConf(channel).AO_Unidad)
                                Text = Text & ",ADRS=" & ModulosConf(channel).Address & ",chanel=" & ModulosConf(channel).InputIndex & ",group=" & ModulosConf(channel).Group
                                Text = Text & ",BSVAL=" & ModulosConf(channel).AO_IE.ToString.Replace(",", ".")
                                Text = Text & ",FSVAL=" & ModulosConf(channel).AO_FE.ToString.Replace(",", ".")
                                Text = Text & ",BSUNIT=" & ModulosConf(channel).AO_EqIE.ToString.Replace(",", ".")
                                Text = Text & ",FSUNIT=" & ModulosConf(channel).AO_EqFE.ToString.Replace(",", ".")
                                confB.AppendLine(Text)
                            Else
                                fConfReview.Anadir(fLang.Translate("Expansiones: El firmware en su dispositivo no soporta el modo salida analógica en los canales de expansión.", -1) & ChannelConfString(channel, 0))
                            End If
                    End Select
                End If
            Next
        End If

        'ahora envio la configuracion de canales matematicos, que siempre tienen la ultima prioridad de envio
        If CurrentDevice.Features And FEATURE_MATH_CHANEL Then 'Si se permiten canales matematicos
            ' maxMCreal is SuppMath with FEATURE2_16MATH_CH, 4 without that flag, and 0 without
            ' FEATURE_MATH_CHANEL. Channels from maxMCreal up to MaxMath - 1 are only checked for
            ' warnings.
            If CurrentDevice.Features2 And FEATURE2_16MATH_CH Then
                maxMCreal = CurrentDevice.SuppMath
            Else
                maxMCreal = 4
            End If
        Else
            maxMCreal = 0
        End If
        For channel = 0 To CurrentDevice.MaxMath - 1
            If channel < maxMCreal Then
                If MathConf(channel).Interfaz <> INT_NONE Then
                    Text = "MCCONF" & channel.ToString("0") & "=" & RaltefenTrim(MathConf(channel).Nombre)
                    Text = Text & ",UNIT=" & RaltefenTrim(MathConf(channel).Unidad)
                    ' Here EQ carries the channel's formula text, passed through RaltefenTrim, not
                    ' an enabling condition as in the alarm lines.
                    Text = Text & ",EQ=" & RaltefenTrim(MathConf(channel).Ecuacion)
                    If CurrentDevice.Features3 And FEATURE3_MATH_GROUP_SUPPORT Then
                        Text = Text & ",GROUP=" & MathConf(channel).Grupo
                    End If
                    ' LogOpt is raised to 1 and stored back before FeatureHelper is called, so a
                    ' stored 0 never requests SAVE and never warns.
                    MathConf(channel).LogOpt = Math.Max(MathConf(channel).LogOpt, 1)
                    Text = Text & FeatureHelper(Feature3(FEATURE3_MATH_MIN_MAX_MEAN_SAVE), MathConf(channel).LogOpt <> 1, ",SAVE=" & MathConf(channel).LogOpt, "C.Matemáticos: El firmware en su dispositivo no soporta la selección de registro de promedios, máximos y mínimos.", ChannelConfString(channel, 0))
                Else
                    Text = ""
                    If FirstExecCh Then Text = "DISMC" & channel.ToString("0")
                End If
                If Text <> "" Then confB.AppendLine(Text)

                For hi = 0 To 0
                    ' Math channels have one alarm slot. Its lines follow the MCCONF or DISMC line
                    ' of the same channel.
                    If MathConf(channel).HabilAlarma(hi) Then
                        Text = "+ALMM" & channel.ToString("0") & "=" & RaltefenTrim(MathConf(channel).TextoAlarma(hi))
                        Text = Text & ",INDEX=" & hi
                        Text = Text & ",MAX=" & MathConf(channel).Maximo(hi).ToString.Replace(",", ".")
                        Text = Text & ",MIN=" & MathConf(channel).Minimo(hi).ToString.Replace(",", ".")
                        Text = Text & ",HIST=" & MathConf(channel).Histeresis(hi).ToString.Replace(",", ".")
                        Text = Text & ",P=" & MathConf(channel).Persistencia(hi)

                        'Si habilito sin rest y repeticion
                        If MathConf(channel).HabilRest(hi) Then
                            Text = Text & ",SREST"
                        End If
                        'Si habilito el reenvio
                        If MathConf(channel).HabilRenv(hi) Then
                            Text = Text & ",RESEND"
                        End If
                        'Si habilito llamada
                        If MathConf(channel).HabilCall(hi) Then
                            Text = Text & ",RING"
                        End If
                        'Si habilito GPRS
                        If MathConf(channel).HabilGPRS(hi) Then
                            If MathConf(channel).HabilSMS(hi) Then
                                Text = Text & ",GPRS&SMS"
                            Else
                                Text = Text & ",GPRS"
                            End If
                        End If
                        'Si no habilito ninguna via de envio
                        If MathConf(channel).HabilSMS(hi) = 0 And MathConf(channel).HabilCall(hi) = 0 And MathConf(channel).HabilGPRS(hi) = 0 Then
                            Text = Text & ",NOSEND"
                        End If
                        'Si el horario no es siempre
                        If MathConf(channel).Siempre(hi) = False Then
                            Text = Text & ",START=" & MathConf(channel).StartTime(hi).ToString("HH\:mm")
                            Text = Text & ",STOP=" & MathConf(channel).StopTime(hi).ToString("HH\:mm")
                            Text = Text & ",WEEK=" & IntToWeek(MathConf(channel).Week(hi))
                        End If
                        'Si la habilitacion condicional se hace con lógica negada
                        If IsFlagComboNot(MathConf(channel).Eq(hi)) And (CurrentDevice.Features2 And FEATURES2_NOTFLAG_ENABLES) = 0 Then
                            fConfReview.Anadir(fLang.Translate("C.Matemáticos: El firmware en su dispositivo no soporta la habilitación condicional con lógica negada (Fx = FALSE).", -1) & ChannelConfString(channel, hi))
                        Else
                            Text = Text & ",EQ=" & MathConf(channel).Eq(hi)
                        End If
                        Text = Text & GenerateAction(",ACTHI=", MathConf(channel).ActHi, hi)
                        Text = Text & GenerateAction(",ACTLO=", MathConf(channel).ActLo, hi)
                        Text = Text & GenerateAction(",ACTNOM=", MathConf(channel).ActNo, hi)
                    Else
                        Text = ""
                        If FirstExecCh Then
                            Text = "-ALMM" & channel.ToString("0")
                            Text = Text & ",INDEX=" & hi
                        End If
                    End If
                    If Text <> "" Then confB.AppendLine(Text)
                Next
            Else
                ' An out-of-range channel warns once for each channel that has an interface set.
                ' For example, with maxMCreal 4, each of channels 4 and up that is configured adds
                ' the range message.
                If MathConf(channel).Interfaz <> INT_NONE Then
                    If maxMCreal = 0 Then
                        fConfReview.Anadir(fLang.Translate("C.Matemáticos: Configuró canales matemáticos, pero su dispositivo no lo soporta.", -1))
                    Else
                        fConfReview.Anadir(fLang.Translate("C.Matemáticos: Configuro canales matemáticos que su dispositivo no soporta. Su dispositivo soporta los canales 0 a ", -1) & maxMCreal)
                    End If
                End If
            End If
        Next

        'publicacion suscripcion
        If Feature3(FEATURE3_PUB_SUB) Then

            'pub subs
            confB.AppendLine("PUBPOL=" & PubSubConf.PubPolicy)
            ' PUBPOL and PUBPASS are written whenever publish/subscribe is supported, even when
            ' the policy is 0.
            confB.AppendLine("PUBPASS=" & PubSubConf.PubPassword)
            ' There are eight subscription slots. An enabled slot sends its channel and ZID, plus
            ' ,OLF when the online flag is on. A disabled slot is reset with SUBn=0,ZID=.
            For channel = 0 To 7
                If PubSubConf.SubEnabled(channel) Then
                    Text = "SUB" & channel.ToString("0") & "=" & PubSubConf.SubChannel(channel) & ",ZID=" & PubSubConf.SubZID(channel)

                    If PubSubConf.OnLineFlagEn(channel) Then
                        Text = Text & ",OLF"
                    End If

                Else
                    Text = ""
                    If FirstExecCh Then
                        Text = "SUB" & channel.ToString("0") & "=0,ZID="
                    End If
                End If
                If Text <> "" Then confB.AppendLine(Text)
            Next
        Else


            If PubSubConf.PubPolicy <> 0 Then
                fConfReview.Anadir(fLang.Translate("Pub/Sub: Habilitó la publicación de canales, pero el firmware de este dispositivo no lo soporta.", -1))
            End If

            ' Exit For limits the warning to a single message, however many subscriptions are
            ' enabled.
            For channel = 0 To 7
                If PubSubConf.SubEnabled(channel) Then

                    fConfReview.Anadir(fLang.Translate("Pub/Sub: Habilitó la suscripción a canales de otras estaciones en Zenrilin, pero el firmware de este dispositivo no lo soporta.", -1))
                    Exit For
                End If

            Next
        End If


        'GPRS
        If Feature(FEATURE_GPRS) Then


            'APN
            confB.AppendLine("APNSERVER=" & GPRSConf.APNServer)
            ' All APN values are written as stored whenever GPRS is supported, and APNALCON is
            ' sent as 1 or 0.
            confB.AppendLine("APNPASS=" & GPRSConf.APNPassword)
            confB.AppendLine("APNUSER=" & GPRSConf.APNUserName)
            confB.AppendLine("APNRETRIES=" & GPRSConf.APNRetries)
            confB.AppendLine("APNRETRYTIME=" & GPRSConf.APNRetryTime)
            confB.AppendLine("APNTIMEOUT=" & GPRSConf.APNConTimeOut)
            If GPRSConf.APNAlwaysCon Then
                confB.AppendLine("APNALCON=1")
            Else
                confB.AppendLine("APNALCON=0")
            End If

            'Servidor
            Dim ipBST As UInt32
            ' When StringToIP returns True, the address is written back out through IPToString.
            ' Otherwise the text is sent unchanged as a host name if DNS is supported. Without DNS
            ' support, no SERVERIP line is written at all and a warning is added.
            If StringToIP(GPRSConf.ServerIP, ipBST) Then
                confB.AppendLine("SERVERIP=" & IPToString(ipBST) & FeatureHelper(Feature2(FEATURES2_TSL_SOCKETS), GPRSConf.TLSEnabled, ",TSL", "General: El firmware en su dispositivo no soporta la comunicación cifrada mediante TLS.", ""))
            Else
                If Feature(FEATURE_GPRS_DNS) Then
                    confB.AppendLine("SERVERIP=" & GPRSConf.ServerIP & FeatureHelper(Feature2(FEATURES2_TSL_SOCKETS), GPRSConf.TLSEnabled, ",TSL", "General: El firmware en su dispositivo no soporta la comunicación cifrada mediante TLS.", ""))
                Else
                    fConfReview.Anadir(fLang.Translate("General: El firmware en su dispositivo no soporta la dirección de Zenrilin Server en formato URL.", -1))
                End If
            End If

            ' SERVERPORT, SERVERTIMEOUT and either GPRSEN or GPRSDIS are written even when the
            ' SERVERIP line was left out.
            confB.AppendLine("SERVERPORT=" & GPRSConf.ServerPort)
            confB.AppendLine("SERVERTIMEOUT=" & GPRSConf.ServerTimeOut)
            If GPRSConf.GPRSEnabled Then
                confB.AppendLine("GPRSEN")
            Else
                confB.AppendLine("GPRSDIS")
            End If

            'FTP
            If Feature(FEATURE_FTP) Then


                ' FTPIP can carry two optional fragments, each through FeatureHelper with its own
                ' warning: ,PORT= when the port is not 21, and ,TSL when FTPS is enabled.
                confB.AppendLine("FTPIP=" & GPRSConf.FTP_IP & FeatureHelper(Feature3(FEATURE3_FTP_PORT), (GPRSConf.FTP_Port <> 21), ",PORT=" & GPRSConf.FTP_Port, "General: El firmware en su dispositivo no soporta la configuración del puerto ftp, se usará el puerto 21.", "") & FeatureHelper(Feature3(FEATURE3_FTPS_SUPPORT), GPRSConf.FTPS_En, ",TSL", "General: El firmware en su dispositivo no soporta el protocolo FTPS.", ""))
                confB.AppendLine("FTPPATH=" & GPRSConf.FTP_Path)
                confB.AppendLine("FTPUSER=" & GPRSConf.FTP_User)
                confB.AppendLine("FTPPASS=" & GPRSConf.FTP_Pass)
                confB.AppendLine("FTPRETRIES=" & GPRSConf.FTP_Retries)
                confB.AppendLine("FTPRETRYTIME=" & GPRSConf.FTP_RetryTime)

            End If

        Else
            ' Without GPRS support nothing related to GPRS, FTP or the server is written. The
            ' warning appears only if GPRS was enabled.
            If GPRSConf.GPRSEnabled Then
                fConfReview.Anadir(fLang.Translate("General: El firmware en su dispositivo no soporta la comunicación GPRS.", -1))
            End If
        End If

        'LAN
        If CurrentDevice.EthernetSupport Then

            If LANConf.DHCP Then
                confB.AppendLine("LDHCP=1")
            Else
                confB.AppendLine("LDHCP=0")
            End If

            ' Addresses are sent in hexadecimal through Hex, with no leading zeros or separators;
            ' for example, a value of 255 is sent as FF.
            confB.AppendLine("LLIP=" & Hex(LANConf.IP))
            confB.AppendLine("LNETMASK=" & Hex(LANConf.NetMask))
            confB.AppendLine("LGATEWAY=" & Hex(LANConf.Gateway))
            If LANConf.AutoDNS Then
                confB.AppendLine("LAUTODNS=1")
            Else
                confB.AppendLine("LAUTODNS=0")
            End If
            confB.AppendLine("LDNS1=" & Hex(LANConf.DNS1))
            confB.AppendLine("LDNS2=" & Hex(LANConf.DNS2))

        End If

        'wifi
        If CurrentDevice.EthernetSupport Then
            ' Wi-Fi settings use the same EthernetSupport test as the LAN block, so either both
            ' sets of lines are written or neither is.
            If LANConf.WifiOn Then
                confB.AppendLine("WFON=1")
            Else
                confB.AppendLine("WFON=0")
            End If
            confB.AppendLine("WFSSID=" & LANConf.SSID)
            confB.AppendLine("WFPASS=" & LANConf.Pass)
        End If

        If CurrentDevice.EthernetSupport Then
            ' The channel priority and the handover delay are also tied to EthernetSupport and are
            ' sent as stored.
            confB.AppendLine("CCPRIO=" & GeneralConf.ComChannelPrio)
            confB.AppendLine("CCHD=" & GeneralConf.HandoverDelay)
        End If

        If CurrentDevice.BatteryPowered Then
            ' ENPOF is a bare command, written only when it is enabled on a battery device. No
            ' line is ever written to turn it off.
            If GeneralConf.ENPOF Then
                confB.AppendLine("ENPOF")
            End If
        End If

        ' Assigning to the function name sets the returned StringBuilder. Any warnings stay in
        ' fConfReview for the caller to read alongside the result.
        ConfGenerator = confB
    End Function

#End Region

End Class
End Namespace
