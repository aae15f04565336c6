' Decodes one configuration reply frame held in RxBuf and copies its values into the tool's
' configuration structures, such as GeneralConf, AdvConf, the per-channel arrays, the timer
' arrays, MacrosConf and the network settings. ParseConfFrame checks the reply tag and that the
' frame number equals FrameCounter, then advances the counter and reports progress. It then picks
' a branch from the key text in field 1 and reads the remaining tab-separated fields through
' GetField and GetField1. Replies must be fed one per call in frame-number order, because an
' out-of-sequence frame is ignored and returns False. Some branches append to shared lists or copy
' values stored by earlier frames, so the order in which keys arrive changes the result.
Option Strict Off
Imports System.Text
Imports System.Math

Namespace UniversalConfigTool
Partial Public Class Comms
    Inherits Form

    ''' <summary>
    ''' Returns True once a frame has passed the tag and sequence checks and has a non-empty key. It
    ''' returns False when the tag differs, the frame number is out of step, or the key is empty.
    ''' Progress is written only for frames that pass the sequence check.
    ''' </summary>
    Private Function ParseConfFrame(ByRef Progress As Integer) As Boolean

        ' With On Error Resume Next, a statement that raises an error is skipped and the next one
        ' runs. This covers an index out of range, a text that cannot become a Short, or a bad
        ' hexadecimal string given to Convert. A malformed field therefore leaves only that one
        ' target unchanged, and the function still goes on to later fields and to Return True.
        On Error Resume Next

        ' p is a Short scratch value whose meaning depends on the branch: the BDFL bit mask, the
        ' alarm index in the .ALM and .ACT branches, or the Modbus TCP server index in MODBUS.
        Dim p As Short
        ' A is the channel, timer, phone or entry index taken from field 2 in most branches.
        ' Assigning the field text straight to this Short relies on the implicit conversion that
        ' Option Strict Off allows.
        Dim A As Short
        ' c is reused as the all-channels sentinel in TLF, as a start or stop time in the schedule
        ' branches, and as the step counter in the .ACT loops.
        Dim c As Integer
        ' u holds the single legacy channel bit mask read in the TLF branch for devices without
        ' extended masks.
        Dim u As Integer
        ' i holds the notification channel bit mask read in every .ALM branch.
        Dim i As Integer
        ' s is a start or stop time in the schedule branches and the point counter in the LUT
        ' loops.
        Dim s As Integer
        Dim g As String
        ' g and h hold one LUT field and the two halves it is split into.
        Dim h() As String
        ' j is the week mask in schedule branches, the mask slot counter in TLF, a loop counter
        ' for actions, and the table index in LUT.
        Dim j As Short
        ' l0 is a Double that carries the MTIMER month field before it is stored in Mes.
        Dim l0 As Double

        'Revisa que sea pregunta valida
        'Map como uri: #BDMUUUUMMMMFIEEETTTTTTTTTTTTTTTTTTTTTTTPPPPPPPPPMDDDDHHHHxx
        '  BD              : Tipo de respuesta
        '  MUUUU           : Unidad y código de MAPa de configuración
        '  MMMM            : Marca del sistema el momento de la petición
        '  F               : Sentido de la configuración, 0= pedir parámetros, 1= establecer parámetros (en respuesta siempre es 1)
        '  IEEE            : Índice de campo en la configuración
        '  TTTT...         : Texto con los parámetros. Los separadores son tabs (09h). Como máximo habrá 500 caracteres de texto.
        '  PPPP....        : Clave de seguridad del comando (9 bytes ascii, en granja Base no exige autorización
        '  M               : MODO. Se definen los siguientes:
        '                     1. SMS no necesita clave
        '                     2. SMS sí necesita clave
        '                     3. Módem/GPRS/LAN
        '  DDDD            : Dirección del dispositivo, en Base se definen los siguientes:
        '                     C000-D0FF: GPRS
        '                     E000-EFFF: MODEM
        '                     F000-FFFF: LAn
        '  HHHH            : IP del puerto del servidor, solo modo 3
        '  xx              : Salto de linea y CR
        If Mid(RxBuf, 1, 3) <> "#BD" Then Exit Function

        'Toma el número de frame de respuesta
        FrameIndex = Val(Mid(RxBuf, 4, 3))
        ' Val reads the three characters after the tag and stops at the first non-numeric one, so
        ' "12A" gives 12. Only the frame whose number equals FrameCounter is accepted. A repeated
        ' or skipped frame returns False without touching the counter or Progress, so the expected
        ' number stays the same until that frame arrives. After acceptance, Progress becomes
        ' FrameIndex/500*100, capped at 100 and rounded into the Integer. Frame 3 gives 0.6,
        ' stored as 1; frame 250 gives 50; frame 600 would give 120 and is capped at 100.
        If FrameIndex <> FrameCounter Then Exit Function
        'Es una respuesta valida al comofon anterior:
        FrameCounter += 1
        'Progress indication:
        Progress = Min((FrameIndex / (100 * 5)) * 100, 100)
        'Obtiene el mapa de configuración:
        With Me

            'Obtiene el mapa de configuración
            Select Case Mid(.GetField(1, ""), 7)

                ' The branch key is field 1 from its seventh character on, which skips six
                ' characters, as wide as the "#BD" tag plus the three-digit frame number. An empty
                ' key exits with False even though FrameCounter has already been advanced and
                ' Progress set for this frame.
                Case ""
                    Exit Function
                ' DNAME, ZID and SMC store field 2 as text, with no numeric conversion.
                Case "DNAME" 'Nombre del dispositivo
                    GeneralConf.Nombre = .GetField(2, "")
                Case "ZID" 'Identificador ZID
                    GeneralConf.ZID = .GetField(2, "")
                Case "SMC" 'Clave de seguridad móvil
                    GeneralConf.CSM = .GetField(2, "")
                ' Fields 2 to 4 fill RAT(0) to RAT(2) in order. Val turns text that does not start
                ' with a number into 0.
                Case "RAT"
                    GeneralConf.RAT(0) = Val(.GetField(2, ""))
                    GeneralConf.RAT(1) = Val(.GetField(3, ""))
                    GeneralConf.RAT(2) = Val(.GetField(4, ""))
                ' Field 2 is hexadecimal text, and the "&H" prefix makes Val read it in base 16,
                ' so "1F" gives 31. Only one mask word is read from this frame, so the two higher
                ' words are cleared to 0 and any value they held before is lost.
                Case "M1BMASK" 'bands master 1
                    GeneralConf.M1_Band1_32 = Val("&H" + .GetField(2, ""))
                    GeneralConf.M1_Band33_64 = 0
                    GeneralConf.M1_Band65_96 = 0
                ' Same hexadecimal parsing and clearing of the two higher words as M1BMASK,
                ' applied to the NB band words.
                Case "NB1BMASK" 'bands nb1
                    GeneralConf.NB_Band1_32 = Val("&H" + .GetField(2, ""))
                    GeneralConf.NB_Band33_64 = 0
                    GeneralConf.NB_Band65_96 = 0
                ' Stored as a plain number; Val gives 0 for an empty or non-numeric field.
                Case "SVCDOM"
                    GeneralConf.SVCDomain = Val(.GetField(2, ""))
                Case "PTLF" 'disable lifus
                    GeneralConf.PTLF = .GetField(2, "")
                ' The received number is divided by 60 before it is stored, so 300 becomes 5.
                Case "RENVT" 'Tiempo de reenvio
                    GeneralConf.ReenvTime = Val(.GetField(2, "")) / 60
                Case "RENVN" 'Número de reenvios
                    GeneralConf.ReenvNum = Val(.GetField(2, ""))
                ' Any positive value turns the option on. Zero, a negative value or non-numeric
                ' text turns it off.
                Case "SMSTXDEL" 'SMS TX delay
                    If Val(.GetField(2, "")) > 0 Then
                        AdvConf.DelayOnSMSTx = True
                    Else
                        AdvConf.DelayOnSMSTx = False
                    End If
                ' Same positive-means-on rule as SMSTXDEL.
                Case "DTMFACKREQ" 'DTMF acknowledge
                    If Val(.GetField(2, "")) > 0 Then
                        AdvConf.ACKByDTMF = True
                    Else
                        AdvConf.ACKByDTMF = False
                    End If
                ' Numeric fields taken as they are, with no range check.
                Case "NARETRIES" 'Retries when no answer
                    AdvConf.RetriesWhenNoAnswer = Val(.GetField(2, ""))
                Case "MAXSMSDAY" 'Maximun SMS per day
                    AdvConf.MaxSMSDay = Val(.GetField(2, ""))
                ' Code 1 selects 256, and every other code, including 0 and unknown values,
                ' selects 64.
                Case "SRATE" 'Sample rate
                    Select Case Val(.GetField(2, ""))
                        Case 0
                            GeneralConf.SampleRate = 64
                        Case 1
                            GeneralConf.SampleRate = 256
                        Case Else
                            GeneralConf.SampleRate = 64
                    End Select
                ' Codes 0, 1 and 2 map to the three device names. Any other code matches no Case
                ' and leaves OutputDevice as it was.
                Case "OUTDEV" 'Salida de disp
                    Select Case Val(.GetField(2, ""))
                        Case 0
                            GeneralConf.OutputDevice = "NONE"
                        Case 1
                            GeneralConf.OutputDevice = "THOR2"
                        Case 2
                            GeneralConf.OutputDevice = "THOR7"
                    End Select
                ' The received number is shifted down by one, so 3 is stored as 2, and 0 or
                ' non-numeric text becomes -1.
                Case "PUPMACRO" 'Macro de power up
                    PowerUpMacro = Val(.GetField(2, "0")) - 1
                ' Same one-down shift as PUPMACRO, applied to WakeUpMacro.
                Case "WUPMACRO" 'Macro de wake up
                    WakeUpMacro = Val(.GetField(2, "0")) - 1
                Case "DIAF" 'Duplicación de alarmas a otros telfs
                    GeneralConf.DIAF = Val(.GetField(2, ""))
                ' Only bits 0 and 2 of the mask are used. A value of 5 sets both Bidir0 and
                ' Bidir2, while 2 sets neither because bit 1 is ignored.
                Case "BDFL" 'Buffering if link is down mask
                    p = Val(.GetField(2, "0"))
                    GeneralConf.Bidir0 = ((p And &H1) <> 0)
                    GeneralConf.Bidir2 = ((p And &H4) <> 0)
                ' Field 2 goes to the analog channel whose index is
                ' CurrentDevice.PressTransientChannel, so that value decides which AnalogConf
                ' entry changes. Field 8 feeds PTAONT, and fields 3 to 7 are not read.
                Case "PTLC" 'Canal configurable para activación de transitorio de presión
                    AnalogConf(CurrentDevice.PressTransientChannel).TransientSensitivity = Val(.GetField(2, "")) 'PARA CONFIGURAR EL CANAL PARA TRANSITORIO
                    AdvConf.PTAONT = Val(.GetField(8, "")) 'ACTIVADO O DESACTIVADO DE NUEVO TRANSITORIO
                Case "REST"
                    GeneralConf.RestText = .GetField(2, "")
                ' Text fields stored as received.
                Case "NTPSERVER"
                    AdvConf.ntpServer = .GetField(2, "")
                Case "TZ" 'Zona horaria
                    GeneralConf.TZ = Val(.GetField(2, ""))
                ' Fields 2 to 5 hold the summer month, week, day and hour, and fields 6 to 9 hold
                ' the same four items for winter. Any nonzero field 10 sets DSTDisabled.
                Case "DST" 'Horario de verano
                    AdvConf.DSTSummerMonth = Val(.GetField(2, ""))
                    AdvConf.DSTSummerWeek = Val(.GetField(3, ""))
                    AdvConf.DSTSummerDay = Val(.GetField(4, ""))
                    AdvConf.DSTSummerHour = Val(.GetField(5, ""))
                    AdvConf.DSTWinterMonth = Val(.GetField(6, ""))
                    AdvConf.DSTWinterWeek = Val(.GetField(7, ""))
                    AdvConf.DSTWinterDay = Val(.GetField(8, ""))
                    AdvConf.DSTWinterHour = Val(.GetField(9, ""))
                    AdvConf.DSTDisabled = (Val(.GetField(10, "")) <> 0)
                Case "COMPOL"
                    AdvConf.ComPol = Val(.GetField(2, ""))
                ' Val accepts only a period as the decimal separator, whatever the system culture,
                ' so "-3.70" reads as -3.7 and "-3,70" as -3.
                Case "LONG"
                    GeneralConf.Longitude = Val(.GetField(2, ""))
                Case "LATI"
                    GeneralConf.Latitude = Val(.GetField(2, ""))
                Case "EXPSPLIT"
                    AdvConf.MODBUS_EXP_Split = Val(.GetField(2, ""))
                ' For phone entry A, a number of three or more characters in field 3 rewrites the
                ' whole entry. A shorter or empty field leaves every part of entry A untouched.
                ' The 16 mask slots are first filled with 255, so any slot not written below keeps
                ' that value.
                Case "TLF" 'Teléfonos y funciones permitidas
                    A = .GetField(2, "")
                    If Len(.GetField(3, "")) > 2 Then
                        For j = 0 To 15
                            GeneralConf.Mascaras(A, j) = 255
                        Next
                        GeneralConf.Telefonos(A) = .GetField(3, "")
                        GeneralConf.Prioridades(A) = Val(.GetField(4, ""))
                        GeneralConf.Privilegios(A) = Val(.GetField(5, ""))
                        ' Devices with FEATURE_EXTENDED_MASK send a mask mode in field 7 and up to
                        ' 16 channel ids directly in fields 8 to 23. Any nonzero result of the And
                        ' counts as True under Option Strict Off.
                        If (CurrentDevice.Features And FEATURE_EXTENDED_MASK) Then
                            GeneralConf.MaskMode(A) = Val(.GetField(7, ""))
                            For j = 0 To 15
                                GeneralConf.Mascaras(A, j) = Val(.GetField(8 + j, ""))
                            Next
                        Else
                            ' Other devices send one channel bit mask in field 6. If it equals the
                            ' all-channels value, which is -1 with FEATURE_32BIT_MASK and 65535
                            ' otherwise, mode 0 is stored. If not, mode 1 is stored and the set
                            ' bits become a list.
                            u = Val(.GetField(6, ""))
                            'si dispositivo con teclado dos 16 digitales, p=-1, sino p=65535
                            If (CurrentDevice.Features And FEATURE_32BIT_MASK) Then c = -1 Else c = 65535
                            If u <> c Then
                                GeneralConf.MaskMode(A) = 1
                                j = 0
                                ' Bits 0 to 7 map to DI0 to DI7 and bits 8 to 11 map to AI0 to
                                ' AI3, checked from bit 0 upward. Each set bit fills the next
                                ' slot, so the list is packed with no gaps. For example, u = 261
                                ' (&H105) puts DI0, DI2 and AI0 into slots 0 to 2 and leaves slots
                                ' 3 to 15 at 255. Bits above 11 are not examined.
                                If (u And &H1) <> 0 Then GeneralConf.Mascaras(A, j) = MaskToChanelId("DI0") : j = j + 1
                                If (u And &H2) <> 0 Then GeneralConf.Mascaras(A, j) = MaskToChanelId("DI1") : j = j + 1
                                If (u And &H4) <> 0 Then GeneralConf.Mascaras(A, j) = MaskToChanelId("DI2") : j = j + 1
                                If (u And &H8) <> 0 Then GeneralConf.Mascaras(A, j) = MaskToChanelId("DI3") : j = j + 1
                                If (u And &H10) <> 0 Then GeneralConf.Mascaras(A, j) = MaskToChanelId("DI4") : j = j + 1
                                If (u And &H20) <> 0 Then GeneralConf.Mascaras(A, j) = MaskToChanelId("DI5") : j = j + 1
                                If (u And &H40) <> 0 Then GeneralConf.Mascaras(A, j) = MaskToChanelId("DI6") : j = j + 1
                                If (u And &H80) <> 0 Then GeneralConf.Mascaras(A, j) = MaskToChanelId("DI7") : j = j + 1
                                If (u And &H100) <> 0 Then GeneralConf.Mascaras(A, j) = MaskToChanelId("AI0") : j = j + 1
                                If (u And &H200) <> 0 Then GeneralConf.Mascaras(A, j) = MaskToChanelId("AI1") : j = j + 1
                                If (u And &H400) <> 0 Then GeneralConf.Mascaras(A, j) = MaskToChanelId("AI2") : j = j + 1
                                If (u And &H800) <> 0 Then GeneralConf.Mascaras(A, j) = MaskToChanelId("AI3") : j = j + 1
                            Else
                                ' Mode 0 leaves all 16 slots at the 255 written above.
                                GeneralConf.MaskMode(A) = 0
                            End If
                        End If
                    End If
                ' Field 3 is the week mask, fields 4 and 5 are the start and stop values passed to
                ' SODToDate, field 6 is the period and field 7 is Eq.
                Case "CTIMER" 'Timers cíclicos
                    A = .GetField(2, "")
                    j = Val(.GetField(3, ""))
                    s = Val(.GetField(4, ""))
                    c = Val(.GetField(5, ""))
                    CTimerConf(A).Week = j
                    CTimerConf(A).StartTime = SODToDate(s)
                    CTimerConf(A).StopTime = SODToDate(c)
                    CTimerConf(A).Period = Val(.GetField(6, ""))
                    CTimerConf(A).Eq = Val(.GetField(7, ""))
                    ' The timer is enabled only when both the week mask and the period are
                    ' positive. A week of 5 with a period of 0 stays disabled.
                    If (j > 0) And (CTimerConf(A).Period > 0) Then
                        CTimerConf(A).HabilTimer = True
                    Else
                        CTimerConf(A).HabilTimer = False
                    End If
                    ' CheckSiempre receives start, stop and week in that order, the same order the
                    ' alarm branches use with their c, s and j.
                    CTimerConf(A).Siempre = CheckSiempre(s, c, j)
                ' Eight action codes in fields 3 to 10 fill Act(0) to Act(7). WTIMER.ACTION,
                ' MTIMER.ACTION and LTIMER.ACTION use the same layout.
                Case "CTIMER.ACTION" 'Acciones de los timers cíclicos semanal
                    A = .GetField(2, "")
                    For j = 0 To 7
                        CTimerConf(A).Act(j) = Val(.GetField(3 + j, ""))
                    Next
                ' Only a start time is sent for weekly timers. The timer is enabled exactly when
                ' the week mask in field 3 is positive.
                Case "WTIMER" 'Timers semanales
                    A = .GetField(2, "")
                    j = Val(.GetField(3, ""))
                    c = Val(.GetField(4, ""))
                    WTimerConf(A).StartTime = SODToDate(c)
                    WTimerConf(A).Week = j
                    If j > 0 Then
                        WTimerConf(A).HabilTimer = True
                    Else
                        WTimerConf(A).HabilTimer = False
                    End If
                Case "WTIMER.ACTION" 'Acciones de los timers semanales
                    A = .GetField(2, "")
                    For j = 0 To 7
                        WTimerConf(A).Act(j) = Val(.GetField(3 + j, ""))
                    Next
                ' The month field is read into the Double l0 and stored in Mes. Any positive value
                ' enables the timer.
                Case "MTIMER" 'Timers Mensuales
                    A = .GetField(2, "")
                    l0 = Val(.GetField(3, ""))
                    c = Val(.GetField(4, ""))
                    MTimerConf(A).StartTime = SODToDate(c)
                    MTimerConf(A).Mes = l0
                    If l0 > 0 Then
                        MTimerConf(A).HabilTimer = True
                    Else
                        MTimerConf(A).HabilTimer = False
                    End If
                Case "MTIMER.ACTION" 'Acciones de los timers Mensual
                    A = .GetField(2, "")
                    For j = 0 To 7
                        MTimerConf(A).Act(j) = Val(.GetField(3 + j, ""))
                    Next
                ' Field 3 is integer-divided by 86400, so 172800 gives a Period of 2 and 100000
                ' gives 1. The enable test uses the raw value, so 50000 enables the timer with a
                ' Period of 0.
                Case "LTIMER" 'Timers de ciclo lento
                    A = .GetField(2, "")
                    c = Val(.GetField(3, ""))
                    LTimerConf(A).Period = c \ 86400
                    If c > 0 Then
                        LTimerConf(A).HabilTimer = True
                    Else
                        LTimerConf(A).HabilTimer = False
                    End If
                Case "LTIMER.ACTION" 'Acciones de los timers de ciclo lento
                    A = .GetField(2, "")
                    For j = 0 To 7
                        LTimerConf(A).Act(j) = Val(.GetField(3 + j, ""))
                    Next
                ' Field 3 is the input name, and any nonzero field 4 marks the input as NC.
                Case "DIGITAL" 'Parámetros de canales digitales
                    A = .GetField(2, "")
                    DigitalConf(A).Nombre = .GetField(3, "")
                    DigitalConf(A).NC = (Val(.GetField(4, "")) <> 0)
                ' Configures alarm p of digital input A. TextoAlarma, Persist and Rearm take the
                ' field text as is, converted implicitly to their member types. Fields 7 to 10 are
                ' start, stop, week mask and channel bit mask, and field 11 is Eq. The input has
                ' no thresholds, so the layout is shorter than in the analog-style branches.
                Case "DIGITAL.ALM" 'Alarmas de entradas digitales
                    A = .GetField(2, "")
                    p = .GetField(3, "")
                    DigitalConf(A).TextoAlarma(p) = .GetField(4, "")
                    DigitalConf(A).Persist(p) = .GetField(5, "")
                    DigitalConf(A).Rearm(p) = .GetField(6, "")
                    c = Val(.GetField(7, ""))
                    s = Val(.GetField(8, ""))
                    j = Val(.GetField(9, ""))
                    i = Val(.GetField(10, ""))
                    ' Siempre and the two times are computed before the week test below, which may
                    ' overwrite Week and Siempre.
                    DigitalConf(A).Siempre(p) = CheckSiempre(c, s, j)
                    DigitalConf(A).StartTime(p) = SODToDate(c)
                    DigitalConf(A).StopTime(p) = SODToDate(s)
                    DigitalConf(A).Week(p) = j
                    DigitalConf(A).Eq(p) = Val(.GetField(11, ""))

                    'Resetea canales de comunicación
                    DigitalConf(A).HabilSMS(p) = False
                    DigitalConf(A).HabilGPRS(p) = False
                    DigitalConf(A).HabilCall(p) = False

                    ' Channel bits in i are 1 for SMS, 2 for Call, 4 for Rest, 8 for Renv and 16
                    ' for GPRS, so i = 19 enables SMS, Call and GPRS. Only SMS, GPRS and Call are
                    ' cleared above. HabilRenv and HabilRest are only ever set here, so they keep
                    ' their earlier value when their bit is clear.
                    If i And 1 Then DigitalConf(A).HabilSMS(p) = True
                    If i And 16 Then DigitalConf(A).HabilGPRS(p) = True
                    If i And 2 Then DigitalConf(A).HabilCall(p) = True
                    If i And 8 Then DigitalConf(A).HabilRenv(p) = True
                    If i And 4 Then DigitalConf(A).HabilRest(p) = True
                    ' A week mask of 0 marks the alarm as disabled. Week, Siempre and the SMS flag
                    ' are then overwritten with 127 (the seven low bits set), True and True,
                    ' replacing what the lines above stored.
                    If j > 0 Then
                        DigitalConf(A).HabilAlarma(p) = True
                    Else
                        DigitalConf(A).HabilAlarma(p) = False
                        DigitalConf(A).Week(p) = 127
                        DigitalConf(A).Siempre(p) = True
                        DigitalConf(A).HabilSMS(p) = True
                    End If
                ' Eight high/low action pairs, two fields per step: step c reads fields 4+2c and
                ' 5+2c. Step 3 uses fields 10 and 11, and step 7 ends at field 19.
                Case "DIGITAL.ACT" 'Acciones de la alarmas de canales digitales
                    A = .GetField(2, "")
                    p = .GetField(3, "")
                    For c = 0 To 7
                        DigitalConf(A).ActHi(p, c) = Val(.GetField(4 + c * 2, ""))
                        DigitalConf(A).ActLo(p, c) = Val(.GetField(5 + c * 2, ""))
                    Next
                ' PulseWeight comes from field 9, and fields 7 and 8 are not read. A TimeBase of 0
                ' gives interface 0, and any other value gives interface 6.
                Case "CAUDAL" 'Canal de caudal definido
                    A = .GetField(2, "")
                    CaudalConf(A).Nombre = .GetField(3, "")
                    CaudalConf(A).Unidad = .GetField(4, "")
                    CaudalConf(A).TimeBase = Val(.GetField(5, ""))
                    CaudalConf(A).Ratio = Val(.GetField(6, ""))
                    CaudalConf(A).PulseWeight = Val(.GetField(9, ""))
                    If CaudalConf(A).TimeBase = 0 Then
                        CaudalConf(A).Interfaz = 0 '(digital)
                    Else
                        CaudalConf(A).Interfaz = 6 '(CNT)
                    End If
                ' Same steps as DIGITAL.ALM, but minimum, maximum and hysteresis sit in fields 5
                ' to 7. That pushes the schedule to fields 8 to 11, Eq to field 12 and
                ' Persistencia to field 13. Persist and Rearm are not used here.
                Case "CAUDAL.ALM" 'Alarma de caudal
                    A = .GetField(2, "")
                    p = .GetField(3, "")
                    CaudalConf(A).TextoAlarma(p) = .GetField(4, "")
                    CaudalConf(A).Minimo(p) = Val(.GetField(5, ""))
                    CaudalConf(A).Maximo(p) = Val(.GetField(6, ""))
                    CaudalConf(A).Histeresis(p) = Val(.GetField(7, ""))
                    c = Val(.GetField(8, ""))
                    s = Val(.GetField(9, ""))
                    j = Val(.GetField(10, ""))
                    i = Val(.GetField(11, ""))
                    CaudalConf(A).Siempre(p) = CheckSiempre(c, s, j)
                    CaudalConf(A).StartTime(p) = SODToDate(c)
                    CaudalConf(A).StopTime(p) = SODToDate(s)
                    CaudalConf(A).Week(p) = j
                    CaudalConf(A).Eq(p) = Val(.GetField(12, ""))
                    CaudalConf(A).Persistencia(p) = Val(.GetField(13, ""))

                    'Resetea canales de comunicación
                    CaudalConf(A).HabilSMS(p) = False
                    CaudalConf(A).HabilGPRS(p) = False
                    CaudalConf(A).HabilCall(p) = False

                    ' Same channel bit values as in DIGITAL.ALM. Renv and Rest are again only set,
                    ' never cleared.
                    If i And 1 Then CaudalConf(A).HabilSMS(p) = True
                    If i And 16 Then CaudalConf(A).HabilGPRS(p) = True
                    If i And 2 Then CaudalConf(A).HabilCall(p) = True
                    If i And 8 Then CaudalConf(A).HabilRenv(p) = True
                    If i And 4 Then CaudalConf(A).HabilRest(p) = True
                    ' A week mask of 0 forces the same disabled defaults as in the digital alarm
                    ' branch.
                    If j > 0 Then
                        CaudalConf(A).HabilAlarma(p) = True
                    Else
                        CaudalConf(A).HabilAlarma(p) = False
                        CaudalConf(A).Week(p) = 127
                        CaudalConf(A).Siempre(p) = True
                        CaudalConf(A).HabilSMS(p) = True
                    End If
                ' Three actions per step, in the order high, normal and low: step c reads fields
                ' 4+3c to 6+3c, so step 7 uses fields 25, 26 and 27.
                Case "CAUDAL.ACT" 'Acción alarmas de caudal
                    A = .GetField(2, "")
                    p = .GetField(3, "")
                    For c = 0 To 7
                        CaudalConf(A).ActHi(p, c) = Val(.GetField(4 + c * 3, ""))
                        CaudalConf(A).ActNo(p, c) = Val(.GetField(5 + c * 3, ""))
                        CaudalConf(A).ActLo(p, c) = Val(.GetField(6 + c * 3, ""))
                    Next
                'Total de caudal
                Case "TOTALRATIO"
                    ' Writes only TotalRatio and TotalNombre of the same CaudalConf entry that
                    ' CAUDAL fills. The two frames for one index therefore do not overwrite each
                    ' other's members.
                    A = .GetField(2, "")
                    CaudalConf(A).TotalRatio = Val(.GetField(3, ""))
                    CaudalConf(A).TotalNombre = .GetField(4, "")
                'Entrada analógica
                Case "ANALOG" 'Parámetros de canales analógicos
                    A = .GetField(2, "")
                    AnalogConf(A).Nombre = .GetField(3, "")
                    AnalogConf(A).Unidad = .GetField(4, "")
                    ' Codes 0 to 3 are stored unchanged, 4 becomes 7 and 5 becomes 8. Any other
                    ' code leaves Interfaz as it was.
                    Select Case Val(.GetField(5, ""))
                        Case 0
                            AnalogConf(A).Interfaz = 0
                        Case 1
                            AnalogConf(A).Interfaz = 1
                        Case 2
                            AnalogConf(A).Interfaz = 2
                        Case 3
                            AnalogConf(A).Interfaz = 3
                        Case 4
                            AnalogConf(A).Interfaz = 7
                        Case 5
                            AnalogConf(A).Interfaz = 8
                    End Select
                    ' Field 6 is the group, and fields 7 to 10 are the two scaling pairs IE/EqIE
                    ' and FE/EqFE.
                    AnalogConf(A).Grupo = Val(.GetField(6, ""))
                    AnalogConf(A).IE = Val(.GetField(7, ""))
                    AnalogConf(A).EqIE = Val(.GetField(8, ""))
                    AnalogConf(A).FE = Val(.GetField(9, ""))
                    AnalogConf(A).EqFE = Val(.GetField(10, ""))
                    AnalogConf(A).LogOpt = Val(.GetField(11, "1"))
                ' Same field layout and disabled-week handling as CAUDAL.ALM, applied to
                ' AnalogConf.
                Case "ANALOG.ALM" 'Alarma de analógicas
                    A = .GetField(2, "")
                    p = .GetField(3, "")
                    AnalogConf(A).TextoAlarma(p) = .GetField(4, "")
                    AnalogConf(A).Minimo(p) = Val(.GetField(5, ""))
                    AnalogConf(A).Maximo(p) = Val(.GetField(6, ""))
                    AnalogConf(A).Histeresis(p) = Val(.GetField(7, ""))
                    c = Val(.GetField(8, ""))
                    s = Val(.GetField(9, ""))
                    j = Val(.GetField(10, ""))
                    i = Val(.GetField(11, ""))
                    AnalogConf(A).Siempre(p) = CheckSiempre(c, s, j)
                    AnalogConf(A).StartTime(p) = SODToDate(c)
                    AnalogConf(A).StopTime(p) = SODToDate(s)
                    AnalogConf(A).Week(p) = j
                    AnalogConf(A).Eq(p) = Val(.GetField(12, ""))
                    AnalogConf(A).Persistencia(p) = Val(.GetField(13, ""))

                    'Resetea canales de comunicación
                    AnalogConf(A).HabilSMS(p) = False
                    AnalogConf(A).HabilGPRS(p) = False
                    AnalogConf(A).HabilCall(p) = False

                    ' Channel bits: 1 SMS, 2 Call, 4 Rest, 8 Renv, 16 GPRS.
                    If i And 1 Then AnalogConf(A).HabilSMS(p) = True
                    If i And 16 Then AnalogConf(A).HabilGPRS(p) = True
                    If i And 2 Then AnalogConf(A).HabilCall(p) = True
                    If i And 8 Then AnalogConf(A).HabilRenv(p) = True
                    If i And 4 Then AnalogConf(A).HabilRest(p) = True
                    If j > 0 Then
                        AnalogConf(A).HabilAlarma(p) = True
                    Else
                        AnalogConf(A).HabilAlarma(p) = False
                        AnalogConf(A).Week(p) = 127
                        AnalogConf(A).Siempre(p) = True
                        AnalogConf(A).HabilSMS(p) = True
                    End If
                ' Same high, normal and low triple layout as CAUDAL.ACT, over fields 4 to 27.
                Case "ANALOG.ACT" 'Acción alarmas de analógicas
                    A = .GetField(2, "")
                    p = .GetField(3, "")
                    For c = 0 To 7
                        AnalogConf(A).ActHi(p, c) = Val(.GetField(4 + c * 3, ""))
                        AnalogConf(A).ActNo(p, c) = Val(.GetField(5 + c * 3, ""))
                        AnalogConf(A).ActLo(p, c) = Val(.GetField(6 + c * 3, ""))
                    Next
                ' Fields 3 to 5 give the group's output, voltage and time as numbers.
                Case "GROUP" 'Grupo de válvulas
                    A = .GetField(2, "")
                    GruposConf(A).Salida = Val(.GetField(3, ""))
                    GruposConf(A).Voltaje = Val(.GetField(4, ""))
                    GruposConf(A).Tiempo = Val(.GetField(5, ""))
                ' Which fields are read depends on CurrentDevice.Features, so that value decides
                ' how this frame is interpreted. Fields are not read in numeric order: 11 is Type,
                ' 12 LittleEndian, 13 Grupo, 14 LogOpt, 15 Unsigned, and 16 to 18 are the TCP
                ' settings.
                Case "MODBUS" 'Canales modbus
                    A = .GetField(2, "")
                    MODBUSConf(A).Nombre = .GetField(3, "")
                    MODBUSConf(A).Unidad = .GetField(4, "")
                    MODBUSConf(A).SlaveAddres = Val(.GetField(5, ""))
                    MODBUSConf(A).RegAddres = Val(.GetField(6, ""))
                    MODBUSConf(A).Multiplier = Val(.GetField(7, ""))
                    ' Without FEATURE_DIG_MB, Constant, Mask and Negate are not assigned and keep
                    ' their previous values. The options below instead fall back to 0 or False
                    ' when their feature is absent.
                    If (CurrentDevice.Features And FEATURE_DIG_MB) Then
                        MODBUSConf(A).Constant = Val(.GetField(8, ""))
                        MODBUSConf(A).Mask = Val(.GetField(9, ""))
                        MODBUSConf(A).Negate = (Val(.GetField(10, "")) <> 0)
                    End If
                    If (CurrentDevice.Features And FEATURE_32BIT_MODBUS) Then
                        MODBUSConf(A).Type = Val(.GetField(11, ""))
                    Else
                        MODBUSConf(A).Type = 0
                    End If
                    ' Unsigned is controlled by FEATURE_32BIT_MASK, the same flag the TLF branch
                    ' tests, not by a Modbus-specific flag.
                    If (CurrentDevice.Features And FEATURE_32BIT_MASK) Then
                        MODBUSConf(A).Unsigned = (Val(.GetField(15, "")) <> 0)
                    Else
                        MODBUSConf(A).Unsigned = False
                    End If
                    If (CurrentDevice.Features And FEATURE_LITTLEEND_MODBUS) Then 'little endian option on modbus lines
                        MODBUSConf(A).LittleEndian = (Val(.GetField(12, "")) <> 0)
                    Else
                        MODBUSConf(A).LittleEndian = False
                    End If
                    ' Any nonzero multiplier marks the channel as analog, and a multiplier of 0
                    ' clears AnalogMode.
                    If MODBUSConf(A).Multiplier <> 0 Then
                        MODBUSConf(A).AnalogMode = True
                    Else
                        MODBUSConf(A).AnalogMode = False
                    End If
                    MODBUSConf(A).Grupo = Val(.GetField(13, ""))
                    MODBUSConf(A).LogOpt = Val(.GetField(14, "1"))
                    ' Field 16 indexes GeneralConf.mbtcpServName, and the name held there is
                    ' assigned now. An MBTCP.SRV frame for that server processed later does not
                    ' update this channel's name.
                    p = Val(.GetField(16, "0"))
                    MODBUSConf(A).mbtcpServerName = GeneralConf.mbtcpServName(p)
                    MODBUSConf(A).TCP_RTU = (Val(.GetField(17, "0")) <> 0)
                    MODBUSConf(A).Server = (Val(.GetField(18, "0")) <> 0)
                ' With FEATURE_SLAVE_MODBUS, field 3 equal to 0 selects master, and any other
                ' value selects slave with the address from field 4. Without that feature the bus
                ' is always master, and MODBUSSlaveAddress is left as it was.
                Case "MODBUS.PRM" 'Parámetros Modbus
                    GeneralConf.MODBUSBaud = Val(.GetField(2, ""))
                    If (CurrentDevice.Features And FEATURE_SLAVE_MODBUS) Then
                        If Val(.GetField(3, "")) = 0 Then
                            GeneralConf.MODBUSMaster = True
                        Else
                            GeneralConf.MODBUSMaster = False
                        End If
                        GeneralConf.MODBUSSlaveAddress = Val(.GetField(4, ""))
                    Else
                        GeneralConf.MODBUSMaster = True
                    End If
                    ' Parity, stop bits and timeout pass "0", "1" and "0" as GetField's second
                    ' argument, unlike the empty string used in most calls.
                    GeneralConf.MODBUSParity = Val(.GetField(5, "0"))
                    GeneralConf.MODBUSStopBits = Val(.GetField(6, "1"))
                    GeneralConf.MODBUSTimeout = Val(.GetField(7, "0"))
                ' Same layout as ANALOG.ALM, except that field 13 is read into Persist, and only
                ' on FEATURE_DIG_MB devices.
                Case "MODBUS.ALM" 'Alarma de modbus
                    A = .GetField(2, "")
                    p = .GetField(3, "")
                    MODBUSConf(A).TextoAlarma(p) = .GetField(4, "")
                    MODBUSConf(A).Minimo(p) = Val(.GetField(5, ""))
                    MODBUSConf(A).Maximo(p) = Val(.GetField(6, ""))
                    MODBUSConf(A).Histeresis(p) = Val(.GetField(7, ""))
                    c = Val(.GetField(8, ""))
                    s = Val(.GetField(9, ""))
                    j = Val(.GetField(10, ""))
                    i = Val(.GetField(11, ""))
                    MODBUSConf(A).Siempre(p) = CheckSiempre(c, s, j)
                    MODBUSConf(A).StartTime(p) = SODToDate(c)
                    MODBUSConf(A).StopTime(p) = SODToDate(s)
                    MODBUSConf(A).Week(p) = j
                    MODBUSConf(A).Eq(p) = Val(.GetField(12, ""))
                    If (CurrentDevice.Features And FEATURE_DIG_MB) Then
                        MODBUSConf(A).Persist(p) = Val(.GetField(13, ""))
                    End If
                    'Resetea canales de comunicación
                    MODBUSConf(A).HabilSMS(p) = False
                    MODBUSConf(A).HabilGPRS(p) = False
                    MODBUSConf(A).HabilCall(p) = False

                    ' Channel bits: 1 SMS, 2 Call, 4 Rest, 8 Renv, 16 GPRS.
                    If i And 1 Then MODBUSConf(A).HabilSMS(p) = True
                    If i And 16 Then MODBUSConf(A).HabilGPRS(p) = True
                    If i And 2 Then MODBUSConf(A).HabilCall(p) = True
                    If i And 8 Then MODBUSConf(A).HabilRenv(p) = True
                    If i And 4 Then MODBUSConf(A).HabilRest(p) = True
                    If j > 0 Then
                        MODBUSConf(A).HabilAlarma(p) = True
                    Else
                        MODBUSConf(A).HabilAlarma(p) = False
                        MODBUSConf(A).Week(p) = 127
                        MODBUSConf(A).Siempre(p) = True
                        MODBUSConf(A).HabilSMS(p) = True
                    End If
                ' Same three-field step layout as ANALOG.ACT.
                Case "MODBUS.ACT" 'Acción alarmas de modbus
                    A = .GetField(2, "")
                    p = .GetField(3, "")
                    For c = 0 To 7
                        MODBUSConf(A).ActHi(p, c) = Val(.GetField(4 + c * 3, ""))
                        MODBUSConf(A).ActNo(p, c) = Val(.GetField(5 + c * 3, ""))
                        MODBUSConf(A).ActLo(p, c) = Val(.GetField(6 + c * 3, ""))
                    Next
                ' Same three numeric fields as GROUP, stored in MBGruposConf.
                Case "MBGROUP" 'Grupo de válvulas
                    A = .GetField(2, "")
                    MBGruposConf(A).Salida = Val(.GetField(3, ""))
                    MBGruposConf(A).Voltaje = Val(.GetField(4, ""))
                    MBGruposConf(A).Tiempo = Val(.GetField(5, ""))
                Case "MBTCP.PRM"
                    ' The server mode is stored as the received text and converted implicitly to
                    ' the member type.
                    GeneralConf.mbtcpSrvMode = .GetField(2, "")
                Case "MBTCP.SRV"
                    A = .GetField(2, "")
                    GeneralConf.mbtcpServName(A) = .GetField(3, "")
                    ' Field 4 is parsed as hexadecimal by Convert.ToUInt32 with base 16, so
                    ' "0A000001" becomes 167772161 before it is passed to IPToString. Text that is
                    ' not valid hexadecimal makes Convert throw, the assignment is skipped and the
                    ' previous IP stays.
                    GeneralConf.mbtcpServIP(A) = IPToString(Convert.ToUInt32(.GetField(4, ""), 16))
                ' Each EXPINPUT kind sets Mode to its own code (D 1, Q 2, C 3, A 4, DO 5, T 6, AO
                ' 7) and stores address, input index and group from fields 3 to 5. Whichever kind
                ' arrives last for an index decides its Mode.
                Case "EXPINPUT.D" 'Extendios IO digital
                    A = .GetField(2, "")
                    ModulosConf(A).Mode = 1
                    ModulosConf(A).Address = .GetField(3, "")
                    ModulosConf(A).InputIndex = .GetField(4, "")
                    ModulosConf(A).Group = .GetField(5, "")
                    ModulosConf(A).D_NC = (Val(.GetField(6, "")) <> 0)
                    ModulosConf(A).D_Nombre = .GetField(7, "")
                ' Same steps as DIGITAL.ALM on the D_ members of module A: schedule in fields 7 to
                ' 10, Eq in field 11.
                Case "EXPINPUT.D.ALM"
                    A = .GetField(2, "")
                    p = .GetField(3, "")
                    ModulosConf(A).D_TextoAlarma(p) = .GetField(4, "")
                    ModulosConf(A).D_Persist(p) = .GetField(5, "")
                    ModulosConf(A).D_Rearm(p) = .GetField(6, "")
                    c = Val(.GetField(7, ""))
                    s = Val(.GetField(8, ""))
                    j = Val(.GetField(9, ""))
                    i = Val(.GetField(10, ""))
                    ModulosConf(A).D_Siempre(p) = CheckSiempre(c, s, j)
                    ModulosConf(A).D_StartTime(p) = SODToDate(c)
                    ModulosConf(A).D_StopTime(p) = SODToDate(s)
                    ModulosConf(A).D_Week(p) = j
                    ModulosConf(A).D_Eq(p) = Val(.GetField(11, ""))
                    'Resetea canales de comunicación
                    ModulosConf(A).D_HabilSMS(p) = False
                    ModulosConf(A).D_HabilGPRS(p) = False
                    ModulosConf(A).D_HabilCall(p) = False

                    ' Channel bits: 1 SMS, 2 Call, 4 Rest, 8 Renv, 16 GPRS. D_HabilRenv and
                    ' D_HabilRest are only set here.
                    If i And 1 Then ModulosConf(A).D_HabilSMS(p) = True
                    If i And 16 Then ModulosConf(A).D_HabilGPRS(p) = True
                    If i And 2 Then ModulosConf(A).D_HabilCall(p) = True
                    If i And 8 Then ModulosConf(A).D_HabilRenv(p) = True
                    If i And 4 Then ModulosConf(A).D_HabilRest(p) = True
                    ' A week of 0 forces week 127, Siempre and SMS on, as for the built-in inputs.
                    If j > 0 Then
                        ModulosConf(A).D_HabilAlarma(p) = True
                    Else
                        ModulosConf(A).D_HabilAlarma(p) = False
                        ModulosConf(A).D_Week(p) = 127
                        ModulosConf(A).D_Siempre(p) = True
                        ModulosConf(A).D_HabilSMS(p) = True
                    End If

                ' Two fields per step, as in DIGITAL.ACT: fields 4+2c and 5+2c.
                Case "EXPINPUT.D.ACT" 'Extendios IO digital
                    A = .GetField(2, "")
                    p = .GetField(3, "")
                    For c = 0 To 7
                        ModulosConf(A).D_ActHi(p, c) = Val(.GetField(4 + c * 2, ""))
                        ModulosConf(A).D_ActLo(p, c) = Val(.GetField(5 + c * 2, ""))
                    Next

                ' The totalizer reads TimeBase and Ratio from fields 8 and 9 and PulseWeight from
                ' field 12, skipping fields 10 and 11. Unlike CAUDAL, no interface is derived from
                ' TimeBase.
                Case "EXPINPUT.Q" 'Extendios IO totalizador
                    A = .GetField(2, "")
                    ModulosConf(A).Mode = 2
                    ModulosConf(A).Address = .GetField(3, "")
                    ModulosConf(A).InputIndex = .GetField(4, "")
                    ModulosConf(A).Group = .GetField(5, "")
                    ModulosConf(A).Q_Nombre = .GetField(6, "")
                    ModulosConf(A).Q_Unidad = .GetField(7, "")
                    ModulosConf(A).Q_TimeBase = Val(.GetField(8, ""))
                    ModulosConf(A).Q_Ratio = Val(.GetField(9, ""))
                    ModulosConf(A).Q_PulseWeight = Val(.GetField(12, ""))
                ' Same layout as CAUDAL.ALM on the Q_ members: thresholds in fields 5 to 7,
                ' schedule in 8 to 11, Eq in 12, persistence in 13.
                Case "EXPINPUT.Q.ALM"
                    A = .GetField(2, "")
                    p = .GetField(3, "")
                    ModulosConf(A).Q_TextoAlarma(p) = .GetField(4, "")
                    ModulosConf(A).Q_Minimo(p) = Val(.GetField(5, ""))
                    ModulosConf(A).Q_Maximo(p) = Val(.GetField(6, ""))
                    ModulosConf(A).Q_Histeresis(p) = Val(.GetField(7, ""))
                    c = Val(.GetField(8, ""))
                    s = Val(.GetField(9, ""))
                    j = Val(.GetField(10, ""))
                    i = Val(.GetField(11, ""))
                    ModulosConf(A).Q_Siempre(p) = CheckSiempre(c, s, j)
                    ModulosConf(A).Q_StartTime(p) = SODToDate(c)
                    ModulosConf(A).Q_StopTime(p) = SODToDate(s)
                    ModulosConf(A).Q_Week(p) = j
                    ModulosConf(A).Q_Eq(p) = Val(.GetField(12, ""))
                    ModulosConf(A).Q_Persistencia(p) = Val(.GetField(13, ""))
                    'Resetea canales de comunicación
                    ModulosConf(A).Q_HabilSMS(p) = False
                    ModulosConf(A).Q_HabilGPRS(p) = False
                    ModulosConf(A).Q_HabilCall(p) = False

                    ' Channel bits: 1 SMS, 2 Call, 4 Rest, 8 Renv, 16 GPRS.
                    If i And 1 Then ModulosConf(A).Q_HabilSMS(p) = True
                    If i And 16 Then ModulosConf(A).Q_HabilGPRS(p) = True
                    If i And 2 Then ModulosConf(A).Q_HabilCall(p) = True
                    If i And 8 Then ModulosConf(A).Q_HabilRenv(p) = True
                    If i And 4 Then ModulosConf(A).Q_HabilRest(p) = True
                    If j > 0 Then
                        ModulosConf(A).Q_HabilAlarma(p) = True
                    Else
                        ModulosConf(A).Q_HabilAlarma(p) = False
                        ModulosConf(A).Q_Week(p) = 127
                        ModulosConf(A).Q_Siempre(p) = True
                        ModulosConf(A).Q_HabilSMS(p) = True
                    End If

                ' Three fields per step: fields 4+3c, 5+3c and 6+3c.
                Case "EXPINPUT.Q.ACT" 'Acción alarmas de módulos IO
                    A = .GetField(2, "")
                    p = .GetField(3, "")
                    For c = 0 To 7
                        ModulosConf(A).Q_ActHi(p, c) = Val(.GetField(4 + c * 3, ""))
                        ModulosConf(A).Q_ActNo(p, c) = Val(.GetField(5 + c * 3, ""))
                        ModulosConf(A).Q_ActLo(p, c) = Val(.GetField(6 + c * 3, ""))
                    Next
                'Contador
                Case "EXPINPUT.C" 'Extendios IO caudal
                    ' A counter module carries only a name, a unit and a ratio. No alarm or action
                    ' keys are handled for this mode in this function.
                    A = .GetField(2, "")
                    ModulosConf(A).Mode = 3
                    ModulosConf(A).Address = .GetField(3, "")
                    ModulosConf(A).InputIndex = .GetField(4, "")
                    ModulosConf(A).Group = .GetField(5, "")
                    ModulosConf(A).C_Nombre = .GetField(6, "")
                    ModulosConf(A).C_Unidad = .GetField(7, "")
                    ModulosConf(A).C_Ratio = Val(.GetField(8, ""))
                Case "EXPINPUT.A" 'Extendios IO Analógico
                    A = .GetField(2, "")
                    ModulosConf(A).Mode = 4
                    ModulosConf(A).Address = .GetField(3, "")
                    ModulosConf(A).InputIndex = .GetField(4, "")
                    ModulosConf(A).Group = .GetField(5, "")
                    ModulosConf(A).A_Nombre = .GetField(6, "")
                    ModulosConf(A).A_Unidad = .GetField(7, "")
                    ' A field 8 value of 1 gives interface 1, and every other value, including 0,
                    ' gives interface 3.
                    If Val(.GetField(8, "")) = 1 Then ModulosConf(A).A_Interface = 1 Else ModulosConf(A).A_Interface = 3
                    ' The scaling pairs sit in fields 9 to 12, and LogOpt is in field 13.
                    ModulosConf(A).A_IE = Val(.GetField(9, ""))
                    ModulosConf(A).A_EqIE = Val(.GetField(10, ""))
                    ModulosConf(A).A_FE = Val(.GetField(11, ""))
                    ModulosConf(A).A_EqFE = Val(.GetField(12, ""))
                    ModulosConf(A).LogOpt = Val(.GetField(13, "1"))
                ' Same threshold, schedule and persistence layout as ANALOG.ALM, on the A_
                ' members.
                Case "EXPINPUT.A.ALM"
                    A = .GetField(2, "")
                    p = .GetField(3, "")
                    ModulosConf(A).A_TextoAlarma(p) = .GetField(4, "")
                    ModulosConf(A).A_Minimo(p) = Val(.GetField(5, ""))
                    ModulosConf(A).A_Maximo(p) = Val(.GetField(6, ""))
                    ModulosConf(A).A_Histeresis(p) = Val(.GetField(7, ""))
                    c = Val(.GetField(8, ""))
                    s = Val(.GetField(9, ""))
                    j = Val(.GetField(10, ""))
                    i = Val(.GetField(11, ""))
                    ModulosConf(A).A_Siempre(p) = CheckSiempre(c, s, j)
                    ModulosConf(A).A_StartTime(p) = SODToDate(c)
                    ModulosConf(A).A_StopTime(p) = SODToDate(s)
                    ModulosConf(A).A_Week(p) = j
                    ModulosConf(A).A_Eq(p) = Val(.GetField(12, ""))
                    ModulosConf(A).A_Persistencia(p) = Val(.GetField(13, ""))
                    'Resetea canales de comunicación
                    ModulosConf(A).A_HabilSMS(p) = False
                    ModulosConf(A).A_HabilGPRS(p) = False
                    ModulosConf(A).A_HabilCall(p) = False

                    ' Channel bits: 1 SMS, 2 Call, 4 Rest, 8 Renv, 16 GPRS.
                    If i And 1 Then ModulosConf(A).A_HabilSMS(p) = True
                    If i And 16 Then ModulosConf(A).A_HabilGPRS(p) = True
                    If i And 2 Then ModulosConf(A).A_HabilCall(p) = True
                    If i And 8 Then ModulosConf(A).A_HabilRenv(p) = True
                    If i And 4 Then ModulosConf(A).A_HabilRest(p) = True
                    If j > 0 Then
                        ModulosConf(A).A_HabilAlarma(p) = True
                    Else
                        ModulosConf(A).A_HabilAlarma(p) = False
                        ModulosConf(A).A_Week(p) = 127
                        ModulosConf(A).A_Siempre(p) = True
                        ModulosConf(A).A_HabilSMS(p) = True
                    End If
                ' Three fields per step, as in ANALOG.ACT.
                Case "EXPINPUT.A.ACT" 'Acción alarmas de módulos IO
                    A = .GetField(2, "")
                    p = .GetField(3, "")
                    For c = 0 To 7
                        ModulosConf(A).A_ActHi(p, c) = Val(.GetField(4 + c * 3, ""))
                        ModulosConf(A).A_ActNo(p, c) = Val(.GetField(5 + c * 3, ""))
                        ModulosConf(A).A_ActLo(p, c) = Val(.GetField(6 + c * 3, ""))
                    Next
                ' A digital output module stores only its name after the common address, index and
                ' group.
                Case "EXPINPUT.DO" 'Extendios IO salida digital
                    A = .GetField(2, "")
                    ModulosConf(A).Mode = 5
                    ModulosConf(A).Address = .GetField(3, "")
                    ModulosConf(A).InputIndex = .GetField(4, "")
                    ModulosConf(A).Group = .GetField(5, "")
                    ModulosConf(A).DO_Nombre = .GetField(6, "")
                ' A thermometer module stores a name and a unit; its alarms come in
                ' EXPINPUT.T.ALM.
                Case "EXPINPUT.T" 'Extendios IO termometros
                    A = .GetField(2, "")
                    ModulosConf(A).Mode = 6
                    ModulosConf(A).Address = .GetField(3, "")
                    ModulosConf(A).InputIndex = .GetField(4, "")
                    ModulosConf(A).Group = .GetField(5, "")
                    ModulosConf(A).T_Nombre = .GetField(6, "")
                    ModulosConf(A).T_Unidad = .GetField(7, "")
                ' Same threshold, schedule and persistence layout as ANALOG.ALM, on the T_
                ' members.
                Case "EXPINPUT.T.ALM"
                    A = .GetField(2, "")
                    p = .GetField(3, "")
                    ModulosConf(A).T_TextoAlarma(p) = .GetField(4, "")
                    ModulosConf(A).T_Minimo(p) = Val(.GetField(5, ""))
                    ModulosConf(A).T_Maximo(p) = Val(.GetField(6, ""))
                    ModulosConf(A).T_Histeresis(p) = Val(.GetField(7, ""))
                    c = Val(.GetField(8, ""))
                    s = Val(.GetField(9, ""))
                    j = Val(.GetField(10, ""))
                    i = Val(.GetField(11, ""))
                    ModulosConf(A).T_Siempre(p) = CheckSiempre(c, s, j)
                    ModulosConf(A).T_StartTime(p) = SODToDate(c)
                    ModulosConf(A).T_StopTime(p) = SODToDate(s)
                    ModulosConf(A).T_Week(p) = j
                    ModulosConf(A).T_Eq(p) = Val(.GetField(12, ""))
                    ModulosConf(A).T_Persistencia(p) = Val(.GetField(13, ""))
                    'Resetea canales de comunicación
                    ModulosConf(A).T_HabilSMS(p) = False
                    ModulosConf(A).T_HabilGPRS(p) = False
                    ModulosConf(A).T_HabilCall(p) = False

                    ' Channel bits: 1 SMS, 2 Call, 4 Rest, 8 Renv, 16 GPRS.
                    If i And 1 Then ModulosConf(A).T_HabilSMS(p) = True
                    If i And 16 Then ModulosConf(A).T_HabilGPRS(p) = True
                    If i And 2 Then ModulosConf(A).T_HabilCall(p) = True
                    If i And 8 Then ModulosConf(A).T_HabilRenv(p) = True
                    If i And 4 Then ModulosConf(A).T_HabilRest(p) = True
                    If j > 0 Then
                        ModulosConf(A).T_HabilAlarma(p) = True
                    Else
                        ModulosConf(A).T_HabilAlarma(p) = False
                        ModulosConf(A).T_Week(p) = 127
                        ModulosConf(A).T_Siempre(p) = True
                        ModulosConf(A).T_HabilSMS(p) = True
                    End If
                ' Three fields per step, as in ANALOG.ACT.
                Case "EXPINPUT.T.ACT" 'Acción alarmas de módulos IO
                    A = .GetField(2, "")
                    p = .GetField(3, "")
                    For c = 0 To 7
                        ModulosConf(A).T_ActHi(p, c) = Val(.GetField(4 + c * 3, ""))
                        ModulosConf(A).T_ActNo(p, c) = Val(.GetField(5 + c * 3, ""))
                        ModulosConf(A).T_ActLo(p, c) = Val(.GetField(6 + c * 3, ""))
                    Next
                ' The scaling pairs sit in fields 8 to 11, one position earlier than in
                ' EXPINPUT.A, which uses field 8 for its interface code.
                Case "EXPINPUT.AO" 'Extendios IO Analog output
                    A = .GetField(2, "")
                    ModulosConf(A).Mode = 7
                    ModulosConf(A).Address = .GetField(3, "")
                    ModulosConf(A).InputIndex = .GetField(4, "")
                    ModulosConf(A).Group = .GetField(5, "")
                    ModulosConf(A).AO_Nombre = .GetField(6, "")
                    ModulosConf(A).AO_Unidad = .GetField(7, "")
                    ModulosConf(A).AO_IE = Val(.GetField(8, ""))
                    ModulosConf(A).AO_EqIE = Val(.GetField(9, ""))
                    ModulosConf(A).AO_FE = Val(.GetField(10, ""))
                    ModulosConf(A).AO_EqFE = Val(.GetField(11, ""))
                Case "ONEWIRE" 'Canales 1 wire
                    A = .GetField(2, "")
                    OneWireConf(A).Nombre = .GetField(3, "")
                    OneWireConf(A).Unidad = .GetField(4, "")
                    ' ProbeHeight and Filtering come from fields 14 and 15, after the eight
                    ' address parts in fields 6 to 13.
                    OneWireConf(A).ProbeHeight = .GetField(14, "")
                    OneWireConf(A).Filtering = .GetField(15, "")
                    ' Code 0 stays 0, 1 becomes 4, 2 becomes 5 and 3 becomes 9. Any other code
                    ' leaves Interfaz unchanged.
                    Select Case Val(.GetField(5, ""))
                        Case 0
                            OneWireConf(A).Interfaz = 0
                        Case 1
                            OneWireConf(A).Interfaz = 4
                        Case 2
                            OneWireConf(A).Interfaz = 5
                        Case 3
                            OneWireConf(A).Interfaz = 9
                    End Select
                    ' The eight address fields are joined with dots into one string in field
                    ' order.
                    OneWireConf(A).Address = .GetField(6, "") + "." + .GetField(7, "") + "." + .GetField(8, "") + "." + .GetField(9, "") + "." + .GetField(10, "") + "." + .GetField(11, "") + "." + .GetField(12, "") + "." + .GetField(13, "")
                    ' The channel counts as unused only when the joined text matches this all-zero
                    ' pattern exactly. Each part must therefore arrive padded to three digits;
                    ' "0.0.0.0.0.0.0.0" would count as in use.
                    If OneWireConf(A).Address = "000.000.000.000.000.000.000.000" Then
                        OneWireConf(A).ID = False 'Canal no habilitado
                    Else
                        OneWireConf(A).ID = True
                    End If
                ' Same threshold, schedule and persistence layout as ANALOG.ALM, applied to
                ' OneWireConf.
                Case "ONEWIRE.ALM" 'Alarma de 1 wire
                    A = .GetField(2, "")
                    p = .GetField(3, "")
                    OneWireConf(A).TextoAlarma(p) = .GetField(4, "")
                    OneWireConf(A).Minimo(p) = Val(.GetField(5, ""))
                    OneWireConf(A).Maximo(p) = Val(.GetField(6, ""))
                    OneWireConf(A).Histeresis(p) = Val(.GetField(7, ""))
                    c = Val(.GetField(8, ""))
                    s = Val(.GetField(9, ""))
                    j = Val(.GetField(10, ""))
                    i = Val(.GetField(11, ""))
                    OneWireConf(A).Siempre(p) = CheckSiempre(c, s, j)
                    OneWireConf(A).StartTime(p) = SODToDate(c)
                    OneWireConf(A).StopTime(p) = SODToDate(s)
                    OneWireConf(A).Week(p) = j
                    OneWireConf(A).Eq(p) = Val(.GetField(12, ""))
                    OneWireConf(A).Persistencia(p) = Val(.GetField(13, ""))
                    'Resetea canales de comunicación
                    OneWireConf(A).HabilSMS(p) = False
                    OneWireConf(A).HabilGPRS(p) = False
                    OneWireConf(A).HabilCall(p) = False

                    ' Channel bits: 1 SMS, 2 Call, 4 Rest, 8 Renv, 16 GPRS.
                    If i And 1 Then OneWireConf(A).HabilSMS(p) = True
                    If i And 16 Then OneWireConf(A).HabilGPRS(p) = True
                    If i And 2 Then OneWireConf(A).HabilCall(p) = True
                    If i And 8 Then OneWireConf(A).HabilRenv(p) = True
                    If i And 4 Then OneWireConf(A).HabilRest(p) = True
                    If j > 0 Then
                        OneWireConf(A).HabilAlarma(p) = True
                    Else
                        OneWireConf(A).HabilAlarma(p) = False
                        OneWireConf(A).Week(p) = 127
                        OneWireConf(A).Siempre(p) = True
                        OneWireConf(A).HabilSMS(p) = True
                    End If
                ' Three fields per step, as in ANALOG.ACT.
                Case "ONEWIRE.ACT" 'Acción alarmas de 1 wire
                    A = .GetField(2, "")
                    p = .GetField(3, "")
                    For c = 0 To 7
                        OneWireConf(A).ActHi(p, c) = Val(.GetField(4 + c * 3, ""))
                        OneWireConf(A).ActNo(p, c) = Val(.GetField(5 + c * 3, ""))
                        OneWireConf(A).ActLo(p, c) = Val(.GetField(6 + c * 3, ""))
                    Next
                Case "FLAG" 'Canales flag
                    A = .GetField(2, "")
                    FlagConf(A).Nombre = .GetField(3, "")
                ' Flags have no thresholds and no Eq. The schedule and channel mask come in fields
                ' 5 to 8, then Persist in field 9 and Rearm in field 10, stored as numbers.
                Case "FLAG.ALM" 'Alarma de flags
                    A = .GetField(2, "")
                    p = .GetField(3, "")
                    FlagConf(A).TextoAlarma(p) = .GetField(4, "")
                    c = Val(.GetField(5, ""))
                    s = Val(.GetField(6, ""))
                    j = Val(.GetField(7, ""))
                    i = Val(.GetField(8, ""))
                    FlagConf(A).Persist(p) = Val(.GetField(9, ""))
                    FlagConf(A).Rearm(p) = Val(.GetField(10, ""))
                    FlagConf(A).Siempre(p) = CheckSiempre(c, s, j)
                    FlagConf(A).StartTime(p) = SODToDate(c)
                    FlagConf(A).StopTime(p) = SODToDate(s)
                    FlagConf(A).Week(p) = j
                    'Resetea canales de comunicación
                    FlagConf(A).HabilSMS(p) = False
                    FlagConf(A).HabilGPRS(p) = False
                    FlagConf(A).HabilCall(p) = False

                    ' Channel bits: 1 SMS, 2 Call, 4 Rest, 8 Renv, 16 GPRS.
                    If i And 1 Then FlagConf(A).HabilSMS(p) = True
                    If i And 16 Then FlagConf(A).HabilGPRS(p) = True
                    If i And 2 Then FlagConf(A).HabilCall(p) = True
                    If i And 8 Then FlagConf(A).HabilRenv(p) = True
                    If i And 4 Then FlagConf(A).HabilRest(p) = True
                    If j > 0 Then
                        FlagConf(A).HabilAlarma(p) = True
                    Else
                        FlagConf(A).HabilAlarma(p) = False
                        FlagConf(A).Week(p) = 127
                        FlagConf(A).Siempre(p) = True
                        FlagConf(A).HabilSMS(p) = True
                    End If
                ' Two fields per step, as in DIGITAL.ACT.
                Case "FLAG.ACT" 'Acción alarmas de flags
                    A = .GetField(2, "")
                    p = .GetField(3, "")
                    For c = 0 To 7
                        FlagConf(A).ActHi(p, c) = Val(.GetField(4 + c * 2, ""))
                        FlagConf(A).ActLo(p, c) = Val(.GetField(5 + c * 2, ""))
                    Next
                ' The equation is stored as text. Interface code 1 becomes 6 and 0 stays 0, with
                ' other codes leaving Interfaz unchanged. LogOpt and Grupo come from fields 7 and
                ' 8.
                Case "MATH" 'Canales Math
                    A = .GetField(2, "")
                    MathConf(A).Nombre = .GetField(3, "")
                    MathConf(A).Unidad = .GetField(4, "")
                    MathConf(A).Ecuacion = .GetField(5, "")
                    Select Case Val(.GetField(6, ""))
                        Case 0
                            MathConf(A).Interfaz = 0
                        Case 1
                            MathConf(A).Interfaz = 6
                    End Select
                    MathConf(A).LogOpt = Val(.GetField(7, "1"))
                    MathConf(A).Grupo = Val(.GetField(8, ""))
                ' Same threshold, schedule and persistence layout as ANALOG.ALM, applied to
                ' MathConf.
                Case "MATH.ALM" 'Alarma de canales math
                    A = .GetField(2, "")
                    p = .GetField(3, "")
                    MathConf(A).TextoAlarma(p) = .GetField(4, "")
                    MathConf(A).Minimo(p) = Val(.GetField(5, ""))
                    MathConf(A).Maximo(p) = Val(.GetField(6, ""))
                    MathConf(A).Histeresis(p) = Val(.GetField(7, ""))
                    c = Val(.GetField(8, ""))
                    s = Val(.GetField(9, ""))
                    j = Val(.GetField(10, ""))
                    i = Val(.GetField(11, ""))
                    MathConf(A).Siempre(p) = CheckSiempre(c, s, j)
                    MathConf(A).StartTime(p) = SODToDate(c)
                    MathConf(A).StopTime(p) = SODToDate(s)
                    MathConf(A).Week(p) = j
                    MathConf(A).Eq(p) = Val(.GetField(12, ""))
                    MathConf(A).Persistencia(p) = Val(.GetField(13, ""))
                    'Resetea canales de comunicación
                    MathConf(A).HabilSMS(p) = False
                    MathConf(A).HabilGPRS(p) = False
                    MathConf(A).HabilCall(p) = False

                    ' Channel bits: 1 SMS, 2 Call, 4 Rest, 8 Renv, 16 GPRS.
                    If i And 1 Then MathConf(A).HabilSMS(p) = True
                    If i And 16 Then MathConf(A).HabilGPRS(p) = True
                    If i And 2 Then MathConf(A).HabilCall(p) = True
                    If i And 8 Then MathConf(A).HabilRenv(p) = True
                    If i And 4 Then MathConf(A).HabilRest(p) = True
                    If j > 0 Then
                        MathConf(A).HabilAlarma(p) = True
                    Else
                        MathConf(A).HabilAlarma(p) = False
                        MathConf(A).Week(p) = 127
                        MathConf(A).Siempre(p) = True
                        MathConf(A).HabilSMS(p) = True
                    End If
                ' Three fields per step, as in ANALOG.ACT.
                Case "MATH.ACT" 'Acción alarmas de canales math
                    A = .GetField(2, "")
                    p = .GetField(3, "")
                    For c = 0 To 7
                        MathConf(A).ActHi(p, c) = Val(.GetField(4 + c * 3, ""))
                        MathConf(A).ActNo(p, c) = Val(.GetField(5 + c * 3, ""))
                        MathConf(A).ActLo(p, c) = Val(.GetField(6 + c * 3, ""))
                    Next
                ' Each frame writes "MACRO<A>={<GetField1(1)>}" into the slot at MacrosConf.Index
                ' and then advances the index. An A of 3 with a body X gives "MACRO3={X}". Index
                ' is never reset here, so entries accumulate in arrival order across frames.
                Case "MACROS" 'Macros
                    A = .GetField(2, "")
                    MacrosConf.Text(MacrosConf.Index) = "MACRO" + CStr(A) + "={" + .GetField1(1) + "}"
                    MacrosConf.Index += 1
                Case "PLCVER"
                    ' The script version is stored as received text.
                    ScriptConf.Ver = .GetField(2, "")
                Case "SCRIPT"
                    A = .GetField(2, "")
                    ' Only pages below 8 are accepted. Each frame's text is appended to the page,
                    ' so a page split across several frames is rebuilt in arrival order, and
                    ' anything already held in the page stays in front.
                    If A < 8 Then
                        ScriptConf.Page(A) = ScriptConf.Page(A) + .GetField1(1)
                    End If
                ' Table j receives 32 raw/converted pairs from fields 4 to 35, and field 3 is not
                ' read. Because ":" is first replaced by ",", either character may separate the
                ' halves, so "10:250" gives Raw "10" and Conv "250". A field with no separator
                ' yields no h(1), and that Conv assignment is skipped.
                Case "LUT"
                    j = .GetField(2, "")
                    For s = 0 To 31
                        g = .GetField(4 + s, "").Replace(":", ",")
                        h = Split(g, ",")
                        ConvTableConf.Raw(j, s) = h(0)
                        ConvTableConf.Conv(j, s) = h(1)
                    Next
                    ' Points 1 to 31 whose raw value is "0" are blanked in both columns. Point 0
                    ' is kept even when its raw value is 0.
                    For s = 1 To 31
                        If ConvTableConf.Raw(j, s) = "0" Then
                            ConvTableConf.Raw(j, s) = ""
                            ConvTableConf.Conv(j, s) = ""
                        End If
                    Next
                Case "PUB" 'Define publisher options
                    ' Policy and password are stored as received text.
                    PubSubConf.PubPolicy = .GetField(2, "")
                    PubSubConf.PubPassword = .GetField(3, "")
                Case "SUBS.PASS" 'Sets subs password
                    PubSubConf.SubPassword = .GetField(2, "")
                Case "SUBS.ITEM" 'Sets subscription info (serial for Robus)
                    A = .GetField(2, "")
                    PubSubConf.SubZID(A) = .GetField(3, "") 'serie ascii
                    PubSubConf.SubChannel(A) = .GetField(4, "") 'canal
                    PubSubConf.OnLineFlagEn(A) = .GetField(5, "") 'on line flag o data reception flag
                    ' A subscription is enabled only when its ZID text is exactly 8 characters
                    ' long; any other length disables it.
                    If PubSubConf.SubZID(A).Length = 8 Then PubSubConf.SubEnabled(A) = True Else PubSubConf.SubEnabled(A) = False
                ' F frames share the macro list and its Index with MACROS, so both kinds
                ' interleave in arrival order, prefixed "F" instead of "MACRO".
                Case "F" 'Macros
                    A = .GetField(2, "")
                    MacrosConf.Text(MacrosConf.Index) = "F" + CStr(A) + "={" + .GetField1(1) + "}"
                    MacrosConf.Index += 1
                ' Fields 2 to 21 are read in a fixed order. The always-connected, enabled, TLS and
                ' FTPS flags are True for any nonzero value. FTP_Port passes "21" as GetField's
                ' second argument.
                Case "GPRS" 'GPRS Configuration
                    GPRSConf.APNServer = .GetField(2, "")
                    GPRSConf.APNPassword = .GetField(3, "")
                    GPRSConf.APNUserName = .GetField(4, "")
                    GPRSConf.APNRetries = Val(.GetField(5, ""))
                    GPRSConf.APNRetryTime = Val(.GetField(6, ""))
                    GPRSConf.APNConTimeOut = Val(.GetField(7, ""))
                    GPRSConf.APNAlwaysCon = (Val(.GetField(8, "")) <> 0)
                    GPRSConf.ServerIP = .GetField(9, "")
                    GPRSConf.ServerPort = Val(.GetField(10, ""))
                    GPRSConf.ServerTimeOut = Val(.GetField(11, ""))
                    GPRSConf.GPRSEnabled = (Val(.GetField(12, "")) <> 0)
                    GPRSConf.FTP_IP = .GetField(13, "")
                    GPRSConf.FTP_Path = .GetField(14, "")
                    GPRSConf.FTP_User = .GetField(15, "")
                    GPRSConf.FTP_Pass = .GetField(16, "")
                    GPRSConf.FTP_Retries = Val(.GetField(17, ""))
                    GPRSConf.FTP_RetryTime = Val(.GetField(18, ""))
                    GPRSConf.TLSEnabled = (Val(.GetField(19, "")) <> 0)
                    GPRSConf.FTP_Port = .GetField(20, "21")
                    GPRSConf.FTPS_En = (Val(.GetField(21, "")) <> 0)
                ' Any nonzero field 2 or 3 turns on DHCP or automatic DNS.
                Case "LAN" 'LAN Configuration
                    LANConf.DHCP = (Val(.GetField(2, "")) <> 0)
                    LANConf.AutoDNS = (Val(.GetField(3, "")) <> 0)
                    ' IP, mask, gateway and both DNS servers arrive as hexadecimal text and are
                    ' parsed to UInt32 with base 16. A field that is not valid hexadecimal throws,
                    ' and only that one assignment is skipped.
                    LANConf.IP = Convert.ToUInt32(.GetField(4, ""), 16)
                    LANConf.NetMask = Convert.ToUInt32(.GetField(5, ""), 16)
                    LANConf.Gateway = Convert.ToUInt32(.GetField(6, ""), 16)
                    LANConf.DNS1 = Convert.ToUInt32(.GetField(7, ""), 16)
                    LANConf.DNS2 = Convert.ToUInt32(.GetField(8, ""), 16)
                Case "WIFI" 'Wifi
                    ' Any nonzero field 2 switches Wi-Fi on, and the SSID and password are stored
                    ' as text.
                    LANConf.WifiOn = (Val(.GetField(2, "")) <> 0)
                    LANConf.SSID = .GetField(3, "")
                    LANConf.Pass = .GetField(4, "")
                Case "CCHO" 'Canal change options in firmware
                    ' Both values are stored as plain numbers.
                    GeneralConf.ComChannelPrio = Val(.GetField(2, ""))
                    GeneralConf.HandoverDelay = Val(.GetField(3, ""))
                Case "DQA" 'Data quality assurance
                    ' Off time, sample rate and auxiliary ratio are read from fields 2 to 4 as
                    ' numbers.
                    DQAConf.OffTime = Val(.GetField(2, ""))
                    DQAConf.SampleRate = Val(.GetField(3, ""))
                    DQAConf.Aux1Ratio = Val(.GetField(4, ""))
                Case "AUX" 'Canal auxiliar
                    A = .GetField(2, "")
                    AuxConf(A).Nombre = .GetField(3, "")
                    AuxConf(A).Unidad = .GetField(4, "")
                    ' Interface code 1 becomes 6 and 0 stays 0, with other codes leaving Interfaz
                    ' unchanged. Field 6 is not read, and the scaling pairs come from fields 7 to
                    ' 10.
                    Select Case Val(.GetField(5, ""))
                        Case 0
                            AuxConf(A).Interfaz = 0
                        Case 1
                            AuxConf(A).Interfaz = 6
                    End Select
                    AuxConf(A).IE = Val(.GetField(7, ""))
                    AuxConf(A).EqIE = Val(.GetField(8, ""))
                    AuxConf(A).FE = Val(.GetField(9, ""))
                    AuxConf(A).EqFE = Val(.GetField(10, ""))
                ' Same threshold, schedule and persistence layout as ANALOG.ALM, applied to
                ' AuxConf.
                Case "AUX.ALM" 'Alarma de canales auxiliares
                    A = .GetField(2, "")
                    p = .GetField(3, "")
                    AuxConf(A).TextoAlarma(p) = .GetField(4, "")
                    AuxConf(A).Minimo(p) = Val(.GetField(5, ""))
                    AuxConf(A).Maximo(p) = Val(.GetField(6, ""))
                    AuxConf(A).Histeresis(p) = Val(.GetField(7, ""))
                    c = Val(.GetField(8, ""))
                    s = Val(.GetField(9, ""))
                    j = Val(.GetField(10, ""))
                    i = Val(.GetField(11, ""))
                    AuxConf(A).Siempre(p) = CheckSiempre(c, s, j)
                    AuxConf(A).StartTime(p) = SODToDate(c)
                    AuxConf(A).StopTime(p) = SODToDate(s)
                    AuxConf(A).Week(p) = j
                    AuxConf(A).Eq(p) = Val(.GetField(12, ""))
                    AuxConf(A).Persistencia(p) = Val(.GetField(13, ""))

                    'Resetea canales de comunicación
                    AuxConf(A).HabilSMS(p) = False
                    AuxConf(A).HabilGPRS(p) = False
                    AuxConf(A).HabilCall(p) = False

                    ' Channel bits: 1 SMS, 2 Call, 4 Rest, 8 Renv, 16 GPRS.
                    If i And 1 Then AuxConf(A).HabilSMS(p) = True
                    If i And 16 Then AuxConf(A).HabilGPRS(p) = True
                    If i And 2 Then AuxConf(A).HabilCall(p) = True
                    If i And 8 Then AuxConf(A).HabilRenv(p) = True
                    If i And 4 Then AuxConf(A).HabilRest(p) = True
                    If j > 0 Then
                        AuxConf(A).HabilAlarma(p) = True
                    Else
                        AuxConf(A).HabilAlarma(p) = False
                        AuxConf(A).Week(p) = 127
                        AuxConf(A).Siempre(p) = True
                        AuxConf(A).HabilSMS(p) = True
                    End If
                ' Three fields per step, as in ANALOG.ACT.
                Case "AUX.ACT" 'Acción alarmas de canales auxiliares
                    A = .GetField(2, "")
                    p = .GetField(3, "")
                    For c = 0 To 7
                        AuxConf(A).ActHi(p, c) = Val(.GetField(4 + c * 3, ""))
                        AuxConf(A).ActNo(p, c) = Val(.GetField(5 + c * 3, ""))
                        AuxConf(A).ActLo(p, c) = Val(.GetField(6 + c * 3, ""))
                    Next
            End Select
        End With
        ' Reached for every accepted frame with a non-empty key. This includes keys that match no
        ' Case and frames in which individual assignments failed and were skipped.
        Return True
    End Function

End Class
End Namespace
