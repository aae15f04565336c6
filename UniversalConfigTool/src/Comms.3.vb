' Reads device identity and capability data over the serial link and checks the loaded
' configuration against it. ReadInfo sends one request and loops over numbered "#BB" reply frames,
' passing each to ParseInfoFrame, which fills CurrentDevice by field name; a bare "#BB" ends the
' exchange. ReadNameAndZid and ReadDeviceIONumberInfo each send a single request, and the second
' hands its reply to ParseDeviceIONumberInfo to set supported channel counts. Every exchange holds
' CommsSem and reads the shared RxBuf through GetField. ConfSanityCheck combines those device
' fields with SearchAction to add warnings to fConfReview.
Imports System.Globalization
Namespace UniversalConfigTool
Partial Public Class Comms
    Inherits Form

    ''' <summary>
    ''' Returns True only when the terminating bare "#BB" arrives within Retries attempts, and
    ''' returns False at once when the port is not open.
    ''' </summary>
    Public Function ReadInfo() As Boolean
        Dim Fin As Boolean = False
        If Not IsComOpen() Then Return Fin
        ' The lock is taken before the Try, so the Finally releases it only after it was acquired,
        ' even when parsing throws.
        CommsSem.WaitOne()
        Try
        For J As Short = 1 To Retries
            ' Each attempt restarts the frame sequence at 0, discards stale input and resends
            ' "#44", so the index check in ParseInfoFrame matches the device's restarted
            ' numbering.
            FrameCounter = 0
            FlushRxSer()
            TxSer("#44", 0)
' After an accepted frame, control jumps back here to read the next frame without resending. A
' rejected frame, a frame with another prefix or a timeout falls through to Next and starts a new
' attempt.
Repeat:
            RxSer(TimeOut)
            Select Case Mid(RxBuf, 1, 3)
                Case "#BB"
                    ' A reply that is exactly "#BB", with no index or field, marks the end of the
                    ' information.
                    If RxBuf = "#BB" Then                      'Final de la info
                        Fin = True
                        Exit For
                    End If
                    If ParseInfoFrame() Then GoTo Repeat
                Case Else
            End Select
        Next
        Finally
        CommsSem.ReleaseMutex()
        End Try
        ' The 16-math-channel flag is dropped for firmware below 568. Xor can only clear the bit
        ' here, because the same line first checks that it is set.
        If (CurrentDevice.Features2 And FEATURE2_16MATH_CH) <> 0 And CurrentDevice.FW_Ver < 568 Then CurrentDevice.Features2 = CurrentDevice.Features2 Xor FEATURE2_16MATH_CH
        Return Fin
    End Function
    '#BB<IP-F0>FIELD<TAB>VALUE<CrLf>
    Private Function ParseInfoFrame() As Boolean
        ' Returns False to reject a frame, which makes ReadInfo retry. Any frame with the expected
        ' index returns True, including one whose field name is not recognised.
        ParseInfoFrame = False
        If Mid(RxBuf, 1, 3) <> "#BB" Then Exit Function
        ' Characters 4 to 6 hold the frame index; for example, "#BB003" gives 3. It must equal
        ' FrameCounter, so out-of-order or repeated frames are rejected.
        FrameIndex = Val(Mid(RxBuf, 4, 3))
        If FrameIndex <> FrameCounter Then Exit Function        'Deberia ser fiable dado el protocolo de la trama, salvo RxBuf no está protegida
        FrameCounter += 1
        ' Dropping the first six characters of field 1 removes the "#BB" prefix and the
        ' three-digit index, which leaves the field name.
        Select Case Mid(GetField(1, ""), 7)     'Valor
            Case "PRODUCT_ID"
                CurrentDevice.ID = Val(GetField(2, ""))
                ' Only ID 18 sends a submodel in field 3. Other IDs reset it to 0, so a value from
                ' an earlier device does not remain.
                If CurrentDevice.ID = 18 Then
                    CurrentDevice.subModel = Val(GetField(3, ""))
                Else
                    CurrentDevice.subModel = 0
                End If
            Case "VERSION"
                CurrentDevice.FW_Ver = Val(GetField(2, ""))
            Case "PIC"
                CurrentDevice.PIC_Ver = Val(GetField(2, ""))
            Case "FEATURES"
                CurrentDevice.Features = Val(GetField(2, ""))
            Case "FEATURES2"
                CurrentDevice.Features2 = Val(GetField(2, ""))
            Case "FEATURES3"
                CurrentDevice.Features3 = Val(GetField(2, ""))
            Case "HWFEATURES"
                CurrentDevice.HW_Features = Val(GetField(2, ""))
            Case "HWERRORS"
                CurrentDevice.HW_Errors = Val(GetField(2, ""))
            Case "ZID"
                CurrentDevice.ZID = GetField(2, "")
            Case "SERIAL"
                CurrentDevice.Serial = GetField(2, "")
            Case "IMEI"
                CurrentDevice.IMEI = GetField(2, "")
            Case "MODEM"
                CurrentDevice.ModemModel = GetField(2, "")
            Case "VBAT"
                CurrentDevice.VBat = Val(GetField(2, ""))
                ' Field 3 is optional, and when it is empty the colour defaults to 4.
                If GetField(3, "") <> "" Then
                    CurrentDevice.BatteryColor = Val(GetField(3, ""))
                Else
                    CurrentDevice.BatteryColor = 4 'Blanco
                End If
            Case "ENPOF"
                ' Any nonzero value becomes True.
                CurrentDevice.ENPOF = IIf(Val(GetField(2, "")) = 0, False, True)
            Case "RSSI"
                CurrentDevice.RSSI = Val(GetField(2, ""))
                CurrentDevice.Oper = GetField(3, "")
            Case "LOG.SIZE"
                CurrentDevice.LogSize = Val(GetField(2, ""))
            Case "LOG.USE"
                CurrentDevice.LogUsed = Val(GetField(2, ""))
            Case "STATUS"
                ' Bits 0 to 6 of the status word map to one flag each, and each flag receives its
                ' masked value. For example, a status of 5 sets ZenrilinConnected and Busy, and
                ' the other flags get 0.
                Dim StatusFld As Integer = Val(GetField(2, ""))
                CurrentDevice.ZenrilinConnected = StatusFld And 1
                CurrentDevice.plcRun = StatusFld And 2
                CurrentDevice.Busy = StatusFld And 4
                CurrentDevice.pendSMS = StatusFld And 8
                CurrentDevice.pendZenrilin = StatusFld And 16
                CurrentDevice.pendFTP = StatusFld And 32
                CurrentDevice.pendFWupdate = StatusFld And 64
                CurrentDevice.CurrentTask = Val(GetField(3, ""))
            Case "PLC"
                ScriptConf.Ver = Val(GetField(2, ""))
                CurrentDevice.SuppPlcPage = Val(GetField(3, ""))
            Case "ETH"       'IP Address field is encoded on a 32 bit integer
                ' The ETH frame carries the IP in field 4 as hexadecimal text, which is parsed to
                ' a UInt32 before formatting. The MAC is the first 17 characters of field 5, and
                ' Substring throws when the field is shorter.
                CurrentDevice.ethIP = IPToString(Convert.ToUInt32(GetField(4, ""), 16))
                Try
                    CurrentDevice.ethMAC = GetField(5, "").Substring(0, 17)
                Catch ex As Exception          'Field is shorter than 17 characters
                    CurrentDevice.ethMAC = ""
                End Try
            Case "WIFI"       'IP Address field is encoded on a 32 bit integer
                ' The WIFI frame uses a different layout from ETH: the IP is in field 3, the RSSI
                ' in field 5 and the MAC in field 6.
                CurrentDevice.wifiIP = IPToString(Convert.ToUInt32(GetField(3, ""), 16))
                Try
                    CurrentDevice.wifiMAC = GetField(6, "").Substring(0, 17)
                Catch ex As Exception          'Field is shorter than 17 characters
                    CurrentDevice.wifiMAC = ""
                End Try
                CurrentDevice.wifiRSSI = Val(GetField(5, ""))
            Case Else
        End Select
        ParseInfoFrame = True
    End Function

    Public Function ReadNameAndZid(ByRef Name As Object, ByRef ZID As Object) As Boolean
        ReadNameAndZid = False
        CommsSem.WaitOne()
        ' Passing TimeOut to TxSer makes the reply available in RxBuf for the check that follows.
        ' Name and ZID keep their caller values unless the reply starts with "#BC".
        TxSer("#43", TimeOut)
        If Mid(RxBuf, 1, 3) = "#BC" Then
            Name = GetField(5, "")
            ZID = GetField(19, "")
            ReadNameAndZid = True
        End If
        CommsSem.ReleaseMutex()
    End Function
    'Lee las lineas de E/S soportadas por el equipo
    Public Function ReadDeviceIONumberInfo() As Boolean
        ReadDeviceIONumberInfo = False
        ' Devices without FEATURE2_IO_NUM_READABLE return False without touching the port or the
        ' lock.
        If (CurrentDevice.Features2 And FEATURE2_IO_NUM_READABLE) = 0 Then Exit Function
        CommsSem.WaitOne()
        TxSer("#60", TimeOut)
        ReadDeviceIONumberInfo = ParseDeviceIONumberInfo()
        CommsSem.ReleaseMutex()
    End Function
    '#9FIO,n<cr>                                                'IO<tipo><num>
    Public Function ParseDeviceIONumberInfo() As Boolean
        ' Fields 2 to 15 each hold one hexadecimal type digit followed by a two-digit hexadecimal
        ' count. For example, "10C" is type 1 with 12 channels, so SuppAI becomes 12. Parsing
        ' stops at the first empty field, and the result is True when at least one field was read.
        ParseDeviceIONumberInfo = False
        If Mid(RxBuf, 1, 3) <> "#9F" Then Exit Function
        For J As Short = 2 To 15
            Dim Valor As String = GetField(J, "")
            If Valor = "" Then Exit Function
            ParseDeviceIONumberInfo = True
            Dim Tipo As Short = Integer.Parse(Mid(Valor, 1, 1), NumberStyles.HexNumber)
            Dim Num As Short = Integer.Parse(Mid(Valor, 2, 2), NumberStyles.HexNumber)
            Select Case Tipo
                Case 0
                    CurrentDevice.SuppDI = Num
                Case 1
                    CurrentDevice.SuppAI = Num
                ' Types 2 and 9 both set SuppFlow, so the later one in the frame wins. Type 3 and
                ' any unlisted type are ignored.
                Case 2, 9
                    CurrentDevice.SuppFlow = Num
                Case 3
                Case 4  'Solo hay características modbus si se soportó alguna trama modbus
                    If CurrentDevice.MaxMB > 0 Then
                        CurrentDevice.SuppMB = Num
                        ' MODBUSHiCh is the highest channel index, one less than the count; for
                        ' example, a count of 8 gives 7.
                        CurrentDevice.MODBUSHiCh = Num - 1
                    End If
                Case 5
                    CurrentDevice.SuppMath = Num
                Case 7
                    CurrentDevice.SuppOneW = Num
                Case 8
                    If CurrentDevice.MaxExp > 0 Then CurrentDevice.SuppExp = Num
                Case 10
                    CurrentDevice.OutputNum = Num
            End Select
        Next
    End Function
    ''' <summary>
    ''' Adds translated warnings to fConfReview. The only configuration it changes is DIAF bit value
    ''' 8, set for IDs 10 and 14 when a one-wire channel has an interface. CalcConfResourceUse runs
    ''' first so the ResourceUse figures it tests are current.
    ''' </summary>
    Private Sub ConfSanityCheck()
        Dim CyclicRegistered() As Boolean = New Boolean(9) {}  'Debe ser un caudalímetro, debe estar habilitado algún temporizador cíclico con su base de tiempos, debe estar habilitado la acción del mismo índic
        Dim CyclicPending() As Boolean = New Boolean(9) {}     'Para verificar los caudalímetros a registrar
        ' Gives, per flow channel, the action number that reads it: channels 0 and 1 use 65,
        ' channels 2 and 3 use 66, and so on.
        Dim FlowReadAction() As Integer = New Integer() {65, 65, 66, 66, 67, 67, 68, 68, 69, 69, 70, 70, 71, 71, 72, 72}

        CalcConfResourceUse()            'Consumo anual de datos
        ' The threshold is 10 in ResourceUse.TotalData units, which the message states as 10MB.
        If ResourceUse.TotalData > 10 Then fConfReview.Anadir(fLang.Translate("El consumo de datos estimado para la configuración actual es superior a 10MB, compruebe que su tarifa de datos es adecuada para este consumo.", -1))

        If CurrentDevice.ID = 10 Or CurrentDevice.ID = 14 Then
            For J As Short = 0 To CurrentDevice.SuppOneW - 1
                If OneWireConf(J).Interfaz <> 0 Then
                    GeneralConf.DIAF = GeneralConf.DIAF Or 8
                    Exit For
                End If
            Next
        End If
        If AdvConf.ACKByDTMF Then
            If (CurrentDevice.HW_Features And HWFEATURE_DTMF_DECO) = 0 Then fConfReview.Anadir(fLang.Translate("Avanzado: Seleccionó la opción de acuse de recibo en llamadas de voz mediante tecla # pero el hardware de su equipo no lo soporta. Alternativamente puede acusar recibo de alarmas enviando un SMS con el comando ALMREC.", -1))
        End If
        If SearchAction(159, True, True, True) = True Then
            If (CurrentDevice.HW_Features And HWFEATURE_GSM_LOC) = 0 Then fConfReview.Anadir(fLang.Translate("Está haciendo uso de la acción de localización por triangulación GSM, pero su dispositivo no lo soporta.", -1))
        End If
        ' Sending data needs action 79 or action 89 in an enabled timer, and the warning appears
        ' only when both are absent.
        If GPRSConf.GPRSEnabled AndAlso SearchAction(79, True, True, True) = False And SearchAction(89, True, True, True) = False Then fConfReview.Anadir(fLang.Translate("No se encontró la acción 79 para envío de datos al servidor Zenrilin en ningún temporizador, quizás olvido añadirla.", -1))
        If GPRSConf.GPRSEnabled AndAlso SearchAction(42, True, True, True) = True Then fConfReview.Anadir(fLang.Translate("El uso de la acción 42 para sincronizar el reloj a través de SMS es redundante cuando el uso de datos móviles está habilitado, se recomienda eliminarlo.", -1))
        ' Actions 168 to 175 need FEATURE3_MATH_GROUP_SUPPORT.
        If (CurrentDevice.Features3 And FEATURE3_MATH_GROUP_SUPPORT) = 0 AndAlso _
            (SearchAction(168, True, True, True) Or SearchAction(169, True, True, True) Or SearchAction(170, True, True, True) Or SearchAction(171, True, True, True) Or SearchAction(172, True, True, True) Or SearchAction(173, True, True, True) Or SearchAction(174, True, True, True) Or SearchAction(175, True, True, True)) Then fConfReview.Anadir(fLang.Translate("Está haciendo uso de la acción de registro de grupos matemáticos, pero su dispositivo no lo soporta.", -1))
        If (CurrentDevice.Features3 And FEATURE3_SAVE_FLAG_SUPPORT) = 0 AndAlso (SearchAction(176, True, True, True) Or SearchAction(177, True, True, True)) Then fConfReview.Anadir(fLang.Translate("Está haciendo uso de la acción de registro de flags, pero su dispositivo no lo soporta.", -1))

        ' The checks in this block run only for battery-powered devices.
        If CurrentDevice.BatteryPowered Then
            If GPRSConf.APNAlwaysCon Then fConfReview.Anadir(fLang.Translate("General: Seleccionó la opción de conexión permanente, esto limitara dramáticamente la autonomía del equipo, desactívelo si realmente no lo necesita.", -1))
            For ChIndex As Short = 0 To CurrentDevice.SuppFlow - 1
                If CaudalConf(ChIndex).Interfaz <> 0 Then
                    If CaudalConf(ChIndex).TimeBase < 60 Then fConfReview.Anadir(fLang.Translate("Caudalímetros: Seleccionó una base de tiempos demasiado corta, esto limitara dramáticamente la autonomía del equipo, se recomienda que establezca una base de tiempos de al menos 60 segundos.", -1) & ChannelConfString(ChIndex, 0))
                End If
            Next
            ' 1095 days equals the three years named in the message.
            If ResourceUse.BattLife1 < 1095 Then fConfReview.Anadir(fLang.Translate("La autonomía estimada para la configuración actual es inferior a 3 años.", -1))
            ' Each of the 4 MODBUS groups is compared with each of the 4 analog groups. A warning
            ' is added when both share an output and both have nonzero voltage and time.
            For MBGrpIndex As Short = 0 To 3
                For GrpIndex As Short = 0 To 3
                    If MBGruposConf(MBGrpIndex).Salida = GruposConf(GrpIndex).Salida Then
                        If MBGruposConf(MBGrpIndex).Voltaje > 0 And GruposConf(GrpIndex).Voltaje > 0 Then
                            If MBGruposConf(MBGrpIndex).Tiempo > 0 And GruposConf(GrpIndex).Tiempo > 0 Then fConfReview.Anadir(fLang.Translate("Está usando la misma salida de tensión para el grupo de canales analógicos ", -1) & GrpIndex & fLang.Translate(" y el grupo de canales MODBUS ", -1) & MBGrpIndex)
                        End If
                    End If
                Next
            Next
        End If

        'La comprobación de que los caudales ha registrar están configurados en algún timer cíclico
        For ChIndex As Short = 0 To CurrentDevice.SuppFlow - 1
            ' A flow channel with an interface counts as registered only when an enabled cyclic
            ' timer has Period equal to the channel's TimeBase and holds its read action. For
            ' example, channel 3 with TimeBase 300 needs an enabled cyclic timer of Period 300
            ' that contains action 66.
            If CaudalConf(ChIndex).Interfaz <> 0 Then
                'Hay un caudalímetro configurado
                CyclicPending(ChIndex) = True 'Marcarlo para la comprobación de registro
                For CyclicTimerIndex As Short = 0 To 15
                    'se han de comprobar todos los temporizadores
                    If CTimerConf(CyclicTimerIndex).HabilTimer And CTimerConf(CyclicTimerIndex).Period = CaudalConf(ChIndex).TimeBase Then
                        'Timer habilitado y misma base de tiempos
                        For ActIndex As Short = 0 To 7
                            'Recorrer las acciones del Timer
                            If FlowReadAction(ChIndex) = CTimerConf(CyclicTimerIndex).Act(ActIndex) Then
                                'Lee el caudalímetro en el timer insertado correctamente
                                CyclicRegistered(ChIndex) = True
                            End If
                        Next
                    End If
                Next
            End If
        Next
        ' One warning is added for each configured flow channel that no matching cyclic timer
        ' reads.
        For ChIndex As Short = 0 To 9
            If CyclicPending(ChIndex) And Not CyclicRegistered(ChIndex) Then fConfReview.Anadir(fLang.Translate("Caudalímetros: No se esta registrando el caudalímetro indicado, configure un temporizador cíclico para registrarlo.", -1) & ChannelConfString(ChIndex, 0))
        Next
    End Sub
    ''' <summary>
    ''' Returns True when Action fills any of the 8 action slots of an enabled timer in the selected
    ''' families, each of which has 16 timers. Disabled timers are skipped, and the scan continues
    ''' after a match. The result is a boxed Boolean, which callers compare with True or combine
    ''' with Or.
    ''' </summary>
    Private Function SearchAction(Action As Integer, CyclicTimer As Boolean, WeeklyTimer As Boolean, MonthlyTimer As Boolean) As Object
        SearchAction = False
        If CyclicTimer Then
            For Timer As Short = 0 To 15
                If CTimerConf(Timer).HabilTimer Then
                    For J As Short = 0 To 7
                        If CTimerConf(Timer).Act(J) = Action Then
                            SearchAction = True
                        End If
                    Next
                End If
            Next
        End If
        If WeeklyTimer Then
            For Timer As Short = 0 To 15
                If WTimerConf(Timer).HabilTimer Then
                    For J As Short = 0 To 7
                        If WTimerConf(Timer).Act(J) = Action Then
                            SearchAction = True
                        End If
                    Next
                End If
            Next
        End If
        If MonthlyTimer Then
            For Timer As Short = 0 To 15
                If MTimerConf(Timer).HabilTimer Then
                    For J As Short = 0 To 7
                        If MTimerConf(Timer).Act(J) = Action Then
                            SearchAction = True
                        End If
                    Next
                End If
            Next
        End If
    End Function
End Class
End Namespace
