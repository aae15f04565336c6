' Reads I/O names and live values from the connected device over a serial text exchange and stores
' them in the shared RealTime record. ReadIOParameter and ReadRealTime hold CommsSem for the whole
' exchange. Each first queues all its requests with TxSer, then reads the replies with RxSer in
' the same order, keeping a reply only when its leading characters match the expected code. The
' device ID, SuppMB, SuppOneW, SuppAI, SuppMath and the feature bits decide which requests go out,
' and the read side repeats the same tests so that every queued reply is consumed by its own
' reader. ReadRealTime ends with ReadMonitorPlc, which polls PLC variables one request and reply
' at a time through GetPlcVarEval, while FormatRtVal normalizes the numeric text.
Option Explicit On

Namespace UniversalConfigTool
Partial Public Class Comms
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the name and unit tables in RealTime (MODBUS or module names, one-wire, digital, flow,
    ''' analog, math and totals). Requests are sent in one block and the replies are read back in
    ''' the same order.
    ''' </summary>
    Public Function ReadIOParameter() As Boolean
        'Legge i parametri I/O
        Dim B As Short
        Dim LTemp As String

        ' A failing statement is skipped and execution goes on, so the function still reaches
        ' ReleaseMutex after a runtime error; an entry whose read fails keeps its previous value.
        On Error Resume Next
        ReadIOParameter = False

        ' The mutex is held from the first request to the last reply, so another caller's exchange
        ' cannot slip its replies between these.
        Me.CommsSem.WaitOne()

        'ok
        'Modifico Doppia Comunicazione Nome MODBUS per SMAC+
        Select Case CurrentDevice.ID
            ' Names are requested in blocks of 8. For i = 0 the text is "#2B" & Hex$(29) &
            ' Hex$(36) = "#2B1D24", and the first loop always sends 4 requests (i = 0, 8, 16, 24).
            Case 6, 7, 9, 10, 11, 14, 15, 16, 17
                Dim i As Short
                'NOME MODBUS
                For i = 0 To 31 Step 8
                    LTemp = "#" & "2B" & Hex$(29 + i) & Hex$(29 + i + 7)
                    TxSer(LTemp, 0)
                Next i
                ' Entries from 32 upward start at 117. For i = 32 the text is "#2B757C". With
                ' SuppMB = 64 this loop sends 4 more requests; with SuppMB of 32 or less it sends
                ' none.
                For i = 32 To CurrentDevice.SuppMB - 1 Step 8
                    LTemp = "#" & "2B" & Hex$(117 + i - 32) & Hex$(117 + i + 7 - 32)
                    TxSer(LTemp, 0)
                Next i
            Case 2
                TxSer("#" & "2C", 0)
        End Select

        'ok
        If CurrentDevice.SuppOneW > 0 Then
            TxSer("#" & "35", 0)
        End If

        'ok
        TxSer("#" & "26", 0) 'DIGITAL I
        'ok
        TxSer("#" & "27", 0) 'FLOW I

        'ok
        If CurrentDevice.SuppAI > 0 Then
            TxSer("#" & "25", 0) 'FLOW I
        End If

        'ok
        If (CurrentDevice.Features And FEATURE_MATH_CHANEL) Then
            TxSer("#" & "2A", 0)
        End If

        'NewFw Feature In/Out
        If CurrentDevice.Features2 And FEATURE2_TOTAL_NAME Then
            ' Hex$(13) is "D", so the request text is "#2B040D".
            TxSer("#" & "2B04" & "0" & Hex$(13), 0)
        End If

        'ok
        Select Case CurrentDevice.ID
            Case 6, 7, 9, 11, 15, 17
                Dim i As Short
                'NOME MODBUS
                For i = 0 To 31 Step 8
                    RxSer(TimeOut)
                    ' A reply with another prefix is still consumed by RxSer, but this block of 8
                    ' names keeps its old values.
                    If Mid$(RxBuf, 1, 3) = "#D4" Then
                        Dim j As Short
                        For j = 0 To 7
                            ' Name j of the block sits in field j*2+2 and its unit in the next
                            ' field. For j = 0 that is fields 2 and 3, and for j = 7 fields 16 and
                            ' 17.
                            RealTime.ModuleName(j + i) = GetField(j * 2 + 2, "")
                            RealTime.ModuleUnit(j + i) = GetField(j * 2 + 3, "")
                        Next j
                    End If
                Next i
                For i = 32 To CurrentDevice.SuppMB - 1 Step 8
                    RxSer(TimeOut)
                    If Mid$(RxBuf, 1, 3) = "#D4" Then
                        Dim j As Short
                        For j = 0 To 7
                            RealTime.ModuleName(j + i) = GetField(j * 2 + 2, "")
                            RealTime.ModuleUnit(j + i) = GetField(j * 2 + 3, "")
                        Next j
                    End If
                Next i

            Case 2
                RxSer(TimeOut)
                If Mid$(RxBuf, 1, 3) = "#D3" Then
                    Dim b1 As Short
                    For b1 = 0 To CurrentDevice.SuppMB - 1
                        ' Entries use a stride of 4 fields here. Entry 0 takes fields 4 and 5,
                        ' entry 1 takes fields 8 and 9, and the two fields between are not read.
                        RealTime.MODBUSName(b1) = GetField(b1 * 4 + 4, "")
                        RealTime.MODBUSUnit(b1) = GetField(b1 * 4 + 5, "")
                    Next b1
                End If

            Case 10, 14, 16
                Dim i As Short
                'NOME MODBUS
                For i = 0 To 31 Step 8
                    RxSer(TimeOut)
                    If Mid$(RxBuf, 1, 3) = "#D4" Then
                        Dim j As Short
                        For j = 0 To 7
                            ' The reply layout matches the module case above, but the values go
                            ' into the MODBUSName and MODBUSUnit tables instead.
                            RealTime.MODBUSName(j + i) = GetField(j * 2 + 2, "")
                            RealTime.MODBUSUnit(j + i) = GetField(j * 2 + 3, "")
                        Next j
                    End If
                Next i
                For i = 32 To CurrentDevice.SuppMB - 1 Step 8
                    RxSer(TimeOut)
                    If Mid$(RxBuf, 1, 3) = "#D4" Then
                        Dim j As Short
                        For j = 0 To 7
                            RealTime.MODBUSName(j + i) = GetField(j * 2 + 2, "")
                            RealTime.MODBUSUnit(j + i) = GetField(j * 2 + 3, "")
                        Next j
                    End If
                Next i
        End Select

        If CurrentDevice.SuppOneW > 0 Then
            'ok
            RxSer(TimeOut)
            ' The reply always holds 16 one-wire entries at a stride of 4 fields, with the name in
            ' field B*4+4 and the unit in the field after it.
            If Mid$(RxBuf, 1, 3) = "#CA" Then
                'RxBuf= #Ca04103101USC01tT0112°3%US04uCali%USRHTRH35uPRS1%USFh2oFH2O4TEMPÄC005HRU%011
                For B = 0 To 15
                    RealTime.OneWireName(B) = GetField(B * 4 + 4, "")
                    RealTime.OneWireUnit(B) = GetField(B * 4 + 5, "")
                Next B
            End If
        End If

        'diginame
        'ok
        RxSer(TimeOut)
        If Mid$(RxBuf, 1, 3) = "#D9" Then
            For B = 0 To 8
                ' Nine digital names are read, one per field, from field 2 through field 10.
                RealTime.DIGName(B) = GetField(B + 2, "")
            Next B
        End If

        RxSer(TimeOut)
        If Mid$(RxBuf, 1, 3) = "#D8" Then
            For B = 0 To 8
                ' Nine flow entries are read at a stride of 2, with the name in field B*2+2 and
                ' the unit in the field after it.
                RealTime.FlowName(B) = GetField(B * 2 + 2, "")
                RealTime.FlowUnit(B) = GetField(B * 2 + 3, "")
            Next B
        End If

        If CurrentDevice.SuppAI > 0 Then 'analog input

            'ok
            RxSer(TimeOut)
            If Mid$(RxBuf, 1, 3) = "#DA" Then
                'RxBuf= #DA0704065.8V1034MA1016MA
                For B = 0 To 3
                    ' Four analog entries are read at a stride of 6: fields 6 and 7, then 12 and
                    ' 13, 18 and 19, and 24 and 25.
                    RealTime.AnalogName(B) = GetField(B * 6 + 6, "")
                    RealTime.AnalogUnit(B) = GetField(B * 6 + 7, "")
                Next B
            End If

        End If

        'NO-R3-NOTRANS ************
        If (CurrentDevice.Features And FEATURE_MATH_CHANEL) Then
            'RxBuf= #D51004001Math1uMag14uFund
            RxSer(TimeOut)
            If Mid$(RxBuf, 1, 3) = "#D5" Then
                For B = 0 To CurrentDevice.SuppMath - 1
                    ' The number of math entries comes from SuppMath. With a value of 0, nothing
                    ' is copied even when the reply matches.
                    RealTime.MathName(B) = GetField(B * 4 + 4, "")
                    RealTime.MathUnit(B) = GetField(B * 4 + 5, "")
                Next B
            End If
        End If
        '**************************

        If CurrentDevice.Features2 And FEATURE2_TOTAL_NAME Then
            'RxBuf= #D5010407MLast
            RxSer(TimeOut)
            ' This reply has the same "#D4" prefix as the name blocks, so it is told apart only by
            ' its place in the reply order.
            If Mid$(RxBuf, 1, 3) = "#D4" Then
                For B = 0 To 8
                    LTemp = GetField(2 + B * 2, "")
                    ' A total whose name comes back as "CNT" is stored as an empty name.
                    If LTemp = "CNT" Then LTemp = ""
                    RealTime.TotalName(B) = LTemp
                Next B
            End If
        End If

        ' The function is set to True whenever it gets here, whether or not any reply matched or
        ' arrived.
        ReadIOParameter = True
        Me.CommsSem.ReleaseMutex()

    End Function

    ''' <summary>
    ''' Reads live values in the same order of requests and replies as ReadIOParameter. It returns
    ''' True only when the digital I/O reply ("#DC") was parsed, and the result of the other replies
    ''' does not change this.
    ''' </summary>
    Public Function ReadRealTime() As Boolean
        'Legge i parametri I/O

        Dim B As Short
        Dim j As Short
        Dim Temp As String

        ' Set on the first RxSer timeout. After that, every later read is skipped and the matching
        ' RealTime values keep their previous contents.
        Dim errore As Boolean

        On Error Resume Next
        ReadRealTime = False

        Me.CommsSem.WaitOne()

        ' Flushing happens before any request is queued. The reads below rely on the replies
        ' arriving in the order of the requests that follow.
        FlushRxSer()

        'RxBuf contiene un comando come:
        'Al posto di # c'e @ se vogliono leggere solo 8 modbus
        'Le versioni precedenti (ad esempio la 5.1) volevano @ dopo 8 modbus
        'e il # per piu' di 8 modbus, ho eliminato questa cosa in 5.2
        'Se mandano 128 modbus, allora e' #2D
        'Se mandano 8 modbus, allora e' @2D
        'uscita= #2D 45 12368 51665 63926 12337 14134 17015 28261 140 10 138 65517 32 52765 53125 53253
        'uscita= @2D 20 63661 63661 36864 1840 14590 48879
        Select Case CurrentDevice.ID
            Case 6, 7, 9, 11, 15, 17
                ' Three or four requests go out here. Their replies fill ModuleIn in blocks of 32
                ' entries: 0–31, 32–63, 64–95 and, when SuppMB > 96, 96–127.
                TxSer("#" & "2F1D3D", 0)
                TxSer("#" & "2F7595", 0)
                TxSer("#" & "2F95B5", 0)
                If CurrentDevice.SuppMB > 96 Then TxSer("#" & "2FB5D5", 0)

            Case 2
                TxSer("#" & "2D", 0)

            Case 10, 14, 16
                'ok
                If CurrentDevice.SuppMB > 0 Then
                    TxSer("#" & "2D", 0)
                End If
        End Select

        TxSer("#" & "20", 0) 'DIGITAL I/O
        TxSer("#" & "22", 0) 'TOTALIZER <- NewFw
        TxSer("#" & "23", 0) 'FLOW
        If (CurrentDevice.Features And FEATURE_MATH_CHANEL) Then TxSer("#" & "29", 0) 'Math reg
        If (CurrentDevice.Features And FEATURE_MATH_CHANEL) Then TxSer("#" & "28", 0) 'M reg from plc
        If CurrentDevice.Features3 And FEATURE3_ENH_DIAG Then
            TxSer("#" & "2E", 0) 'Boosters
        End If

        If CurrentDevice.SuppOneW > 0 Then
            TxSer("#" & "36", 0) 'legge onewire
        End If

        errore = False
        Select Case CurrentDevice.ID
            Case 6, 7, 9, 11, 15, 17
                'ok
                If Not errore Then
                    ' Only a timeout sets errore. A reply with the wrong prefix is consumed and
                    ' ignored, and reading goes on.
                    If RxSer(TimeOut) Then
                        'RxBuf= #D015224211875812345S
                        If Mid$(RxBuf, 1, 3) = "#D0" Then
                            For B = 0 To 31 '8 moduli
                                'RxBuf2= #D01522421187584211875981187604211949132136900420900000042893300215547950000359245
                                RealTime.ModuleIn(B) = FormatRtVal(GetField(B + 2, ""))
                            Next B
                        End If
                    Else
                        errore = True
                    End If
                End If

                If Not errore Then
                    If RxSer(TimeOut) Then
                        If Mid$(RxBuf, 1, 3) = "#D0" Then
                            For B = 0 To 31 '8 moduli
                                ' The second reply has the same field layout as the first, shifted
                                ' by 32 entries in ModuleIn, so field 2 lands in ModuleIn(32).
                                RealTime.ModuleIn(B + 32) = FormatRtVal(GetField(B + 2, ""))
                            Next B
                        End If
                    Else
                        errore = True
                    End If
                End If

                If Not errore Then
                    If RxSer(TimeOut) Then
                        If Mid$(RxBuf, 1, 3) = "#D0" Then
                            For B = 0 To 31 '8 moduli
                                RealTime.ModuleIn(B + 64) = FormatRtVal(GetField(B + 2, ""))
                            Next B
                        End If
                    Else
                        errore = True
                    End If
                End If

                If CurrentDevice.SuppMB > 96 Then
                    If Not errore Then
                        If RxSer(TimeOut) Then
                            If Mid$(RxBuf, 1, 3) = "#D0" Then
                                For B = 0 To 31 '8 moduli
                                    RealTime.ModuleIn(B + 96) = FormatRtVal(GetField(B + 2, ""))
                                Next B
                            End If
                        Else
                            errore = True
                        End If
                    End If
                End If

            Case 2
                If Not errore Then
                    If RxSer(TimeOut) Then
                        'RxBuf= #D0152242[197]119138714[219]21496729[283]33024802[294]65518860131
                        If Mid$(RxBuf, 1, 3) = "#D2" Then
                            For B = 0 To CurrentDevice.SuppMB - 1 'TPCMAXMB-1
                                ' Each value is one field, starting at field 2, and there are
                                ' SuppMB values in all.
                                RealTime.MODBUSIn(B) = FormatRtVal(GetField(B + 2, ""))
                            Next B
                        End If
                    Else
                        errore = True
                    End If
                End If

            Case 10, 14, 16
                'ok
                If CurrentDevice.SuppMB > 0 Then
                    If Not errore Then
                        If RxSer(TimeOut) Then
                            'RxBuf= #D0152242[197]119138714[219]21496729[283]33024802[294]65518860131
                            If Mid$(RxBuf, 1, 3) = "#D2" Then
                                For B = 0 To CurrentDevice.SuppMB - 1 'TPCMAXMB-1
                                    RealTime.MODBUSIn(B) = FormatRtVal(GetField(B + 2, ""))
                                Next B
                            End If
                        Else
                            errore = True
                        End If
                    End If
                End If
        End Select

        If Not errore Then
            If RxSer(TimeOut) Then
                'RxBuf= #DEFFFFFF100080808080700000000000000000000000000000000000000000000000000000000
                If Mid$(RxBuf, 1, 3) = "#DF" Then
                    For B = 0 To 8
                        ' Nine counter values come from fields 2 to 10, converted with Val, so a
                        ' field that is empty or not numeric becomes 0.
                        RealTime.DIG_CNT(B) = Val(GetField(B + 2, ""))
                    Next B
                End If
            Else
                errore = True
            End If
        End If

        If Not errore Then
            If RxSer(TimeOut) Then
                'RxBuf= #DDFFFFFF100080808080700000000000000000000000000000000000000000000000000000000
                If Mid$(RxBuf, 1, 3) = "#DD" Then
                    For B = 0 To 8
                        RealTime.DIG_FLOW(B) = Val(GetField(B + 2, ""))
                    Next B
                End If
            Else
                errore = True
            End If
        End If

        'ok
        If Not errore Then
            If RxSer(TimeOut) Then
                ' Field 2 holds the digital inputs, field 3 the outputs and field 4 the flag word,
                ' with analog channels 0–3 in fields 5 to 8.
                If Mid$(RxBuf, 1, 3) = "#DC" Then
                    'RxBuf= #DC011123633521191941100022425446468618619011302860000000000000001100065535100002147
                    RealTime.DigitalIn = Val(GetField(2, ""))
                    RealTime.DigitalOut = Val(GetField(3, ""))
                    RealTime.Flag = Val(GetField(4, ""))
                    For j = 0 To 3
                        RealTime.AnalogIn(j) = FormatRtVal(GetField(j + 5, ""))
                        ' Each analog channel is kept twice: as formatted text (which may carry
                        ' the "!" marker) and as a plain number.
                        RealTime.AnalogInVal(j) = Val(GetField(j + 5, ""))
                    Next j
                    ' This is the only place that sets the result to True. A later timeout does
                    ' not reset it.
                    ReadRealTime = True
                End If
            Else
                errore = True
            End If
        End If

        'NEWFW-NO-NOTRANS
        If (CurrentDevice.Features And FEATURE_MATH_CHANEL) Then
            If Not errore Then
                If RxSer(TimeOut) Then
                    'RxBuf= #D61015253845563456290
                    If Mid$(RxBuf, 1, 3) = "#D6" Then
                        For j = 0 To CurrentDevice.SuppMath - 1
                            RealTime.MathIn(j) = Val(GetField(j + 2, ""))
                        Next j
                    End If
                Else
                    errore = True
                End If
            End If
        End If

        If (CurrentDevice.Features And FEATURE_MATH_CHANEL) Then
            If Not errore Then
                If RxSer(TimeOut) Then
                    'RxBuf= #D7135533|0
                    If Mid$(RxBuf, 1, 3) = "#D7" Then
                        For j = 0 To CurrentDevice.MaxMReg - 1
                            Temp = GetField(j + 2, "")
                            ' InStr returns a nonzero position when the field contains "|". Such a
                            ' field is stored as it came, while any other field is normalized by
                            ' FormatRtVal.
                            If InStr(Temp, "|") Then
                                RealTime.MReg(j) = Temp
                            Else
                                RealTime.MReg(j) = FormatRtVal(Temp)
                            End If
                        Next j
                    End If
                Else
                    errore = True
                End If
            End If
        End If

        If CurrentDevice.Features3 And FEATURE3_ENH_DIAG Then
            If Not errore Then
                If RxSer(TimeOut) Then
                    'RxBuf= #D1010002.3100000000000000000
                    If Mid$(RxBuf, 1, 3) = "#D1" Then
                        Dim col As Short
                        ' Field 2 gives how many output voltages follow. If it is 0 or less,
                        ' neither boostVoltage nor voltageOutput is changed.
                        col = Val(GetField(2, ""))
                        If col > 0 Then
                            RealTime.boostVoltage = Val(GetField(3, ""))
                            ' The voltages start at field 4. For example, col = 2 reads fields 4
                            ' and 5 into voltageOutput(0) and voltageOutput(1).
                            For j = 0 To col - 1
                                RealTime.voltageOutput(j) = Val(GetField(4 + j, ""))
                            Next
                        End If
                    End If
                Else
                    errore = True
                End If
            End If
        End If

        If CurrentDevice.SuppOneW > 0 Then
            If Not errore Then
                If RxSer(TimeOut) Then
                    'RxBuf= #C9023FF0161668030FF58095000777179500CA88002000834F0049PDI100000001700012000
                    'RxBuf= #C90161668030FF58095000777179500CA88002000834F0049PDI100000001700012000
                    If Mid$(RxBuf, 1, 3) = "#C9" Then
                        ' The reply always holds 16 one-wire values from fields 2 to 17, kept both
                        ' as formatted text and as numbers.
                        For j = 0 To 15
                            RealTime.OneWireIn(j) = FormatRtVal(GetField(j + 2, ""))
                            RealTime.OneWireInVal(j) = Val(GetField(j + 2, ""))
                        Next j
                    End If
                Else
                    errore = True
                End If
            End If
        End If

        ' The PLC monitor runs while CommsSem is still held, after every queued reply has been
        ' read. Its own exchanges are then not mixed with the batch above.
        ReadMonitorPlc()

        Me.CommsSem.ReleaseMutex()

    End Function

    ''' <summary>
    ''' Sends a pending monitor write, if any, then refreshes MovData from the 32 variable names in
    ''' MonVar. It does not take CommsSem itself.
    ''' </summary>
    Public Sub ReadMonitorPlc()
        Dim errore As Boolean

        If RealTime.MonWrite <> "" Then
            errore = False

            TxSer("#" & "104" & RealTime.MonWrite, 0)

            If RxSer(TimeOut) Then
                ' Only a reply that begins with "#EF41" gives "OK". A timeout or any other reply
                ' gives "NOK".
                If Mid$(RxBuf, 1, 5) = "#EF41" Then
                    errore = True
                End If
            End If

            If errore Then
                RealTime.MonWriteResult = "OK"
            Else
                RealTime.MonWriteResult = "NOK"
            End If
            ' Clearing MonWrite means each write is sent once, on the first poll after it is set.
            RealTime.MonWrite = ""
        End If

        'PLC MONITOR
        RealTime.MovData(0) = GetPlcVarEval(RealTime.MonVar(0))
        ' Slots 0 to 31 are polled in order, with one full request and reply for each. A slot
        ' whose MonVar is empty gets "" without any exchange.
        RealTime.MovData(1) = GetPlcVarEval(RealTime.MonVar(1))
        RealTime.MovData(2) = GetPlcVarEval(RealTime.MonVar(2))
        RealTime.MovData(3) = GetPlcVarEval(RealTime.MonVar(3))
        RealTime.MovData(4) = GetPlcVarEval(RealTime.MonVar(4))
        RealTime.MovData(5) = GetPlcVarEval(RealTime.MonVar(5))
        RealTime.MovData(6) = GetPlcVarEval(RealTime.MonVar(6))
        RealTime.MovData(7) = GetPlcVarEval(RealTime.MonVar(7))
        RealTime.MovData(8) = GetPlcVarEval(RealTime.MonVar(8))
        RealTime.MovData(9) = GetPlcVarEval(RealTime.MonVar(9))
        RealTime.MovData(10) = GetPlcVarEval(RealTime.MonVar(10))
        RealTime.MovData(11) = GetPlcVarEval(RealTime.MonVar(11))
        RealTime.MovData(12) = GetPlcVarEval(RealTime.MonVar(12))
        RealTime.MovData(13) = GetPlcVarEval(RealTime.MonVar(13))
        RealTime.MovData(14) = GetPlcVarEval(RealTime.MonVar(14))
        RealTime.MovData(15) = GetPlcVarEval(RealTime.MonVar(15))
        RealTime.MovData(16) = GetPlcVarEval(RealTime.MonVar(16))
        RealTime.MovData(17) = GetPlcVarEval(RealTime.MonVar(17))
        RealTime.MovData(18) = GetPlcVarEval(RealTime.MonVar(18))
        RealTime.MovData(19) = GetPlcVarEval(RealTime.MonVar(19))
        RealTime.MovData(20) = GetPlcVarEval(RealTime.MonVar(20))
        RealTime.MovData(21) = GetPlcVarEval(RealTime.MonVar(21))
        RealTime.MovData(22) = GetPlcVarEval(RealTime.MonVar(22))
        RealTime.MovData(23) = GetPlcVarEval(RealTime.MonVar(23))
        RealTime.MovData(24) = GetPlcVarEval(RealTime.MonVar(24))
        RealTime.MovData(25) = GetPlcVarEval(RealTime.MonVar(25))
        RealTime.MovData(26) = GetPlcVarEval(RealTime.MonVar(26))
        RealTime.MovData(27) = GetPlcVarEval(RealTime.MonVar(27))
        RealTime.MovData(28) = GetPlcVarEval(RealTime.MonVar(28))
        RealTime.MovData(29) = GetPlcVarEval(RealTime.MonVar(29))
        RealTime.MovData(30) = GetPlcVarEval(RealTime.MonVar(30))
        RealTime.MovData(31) = GetPlcVarEval(RealTime.MonVar(31))
    End Sub

    ''' <summary>
    ''' Asks the device for the value of one PLC variable. It returns the number as text with a dot
    ''' as the decimal mark, "?" for a reply that is not numeric, and "" for an empty name, a
    ''' timeout or a reply without the "#EF5" prefix.
    ''' </summary>
    Public Function GetPlcVarEval(ByVal Var As String) As String
        Dim ritorno As String

        GetPlcVarEval = ""

        If Var = "" Then Exit Function

        TxSer("#" & "105" & Var, 0)

        If RxSer(TimeOut) Then
            If Mid$(RxBuf, 1, 4) = "#EF5" Then
                ' The value starts at the sixth character. The prefix takes characters 1 to 4, and
                ' character 5 is skipped.
                ritorno = Mid$(RxBuf, 6)
                If IsNumeric(ritorno) Then
                    ' Val parses with a dot, but CStr may write a comma under some regional
                    ' settings. The Replace turns it back: "12.50" gives 12.5, which may become
                    ' "12,5" and is returned as "12.5".
                    GetPlcVarEval = CStr(Val(ritorno)).Replace(",", ".")
                Else
                    GetPlcVarEval = "?"
                End If
            End If
        End If

    End Function

    ''' <summary>
    ''' Turns a raw field into normalized number text and keeps a "!" marker at the end. An empty or
    ''' non-numeric input gives "0", because Val returns 0.
    ''' </summary>
    Public Function FormatRtVal(ByVal Input As String) As String
        Dim Flag As String = ""
        FormatRtVal = ""
        If Input.Contains("!") Then
            Flag = "!"
            Input = Input.Replace("!", "")
        End If
        ' Example: "0012.30!" has its flag removed, Val gives 12.3, and the result is "12.3!"
        ' whatever the regional decimal mark.
        FormatRtVal = CStr(Val(Input)).Replace(",", ".") & Flag
    End Function
End Class
End Namespace
