' Sends and receives checksummed text frames either through the bt object, when ComChannel is 2,
' or through the LocalCom serial port. Outgoing text becomes "#", two hex checksum digits, ";" and
' the payload, and replies pass FrameCheck before being left in the shared RxBuf without their
' checksum. GetField, GetField1 and Parse_CF then read fields from RxBuf, so a reply must be read
' before the next receive clears it. DownloadErrorLog and DownloadLog2G build request and reply
' sequences on these calls, and OnLine, TimeOut and Retries are shared with the rest of the class.
Imports System.ComponentModel
Imports System.IO.Ports
Imports System.Threading
Namespace UniversalConfigTool
Partial Public Class Comms
    Inherits Form
    ''' <summary>
    ''' Texto is ByRef, so the caller's string is replaced by the framed text; its first character
    ''' is dropped and only the rest is summed. With TimeOut above 0, pending input is flushed and
    ''' the frame is resent up to Retries times until RxSer accepts a reply; with 0 it is sent once
    ''' and the caller must read the reply.
    ''' </summary>
    Public Sub TxSer(ByRef Texto As String, ByRef TimeOut As Integer)

        If (ComChannel = 2) Then
            btTxSer(Texto, TimeOut)
        Else
            If (LocalCom.IsOpen = True) Then

                Dim Suma As Double
                Dim Index As Int16

                ' Starting at 256 keeps Hex(Suma) at least three digits long without changing its
                ' low byte. For "#650" the bytes of '6', '5' and '0' add 0x9B, giving 0x19B.
                Suma = 256
                For Index = 2 To Len(Texto)
                    Suma = Suma + System.Text.Encoding.Default.GetBytes(Mid(Texto, Index, 1))(0)
                Next

                ' The last two hex digits are the checksum, so 0x19B turns "#650" into "#9B;650".
                Texto = "#" + Mid(Hex(Suma), Hex(Suma).Length - 1, 2) + ";" + Mid(Texto, 2)

                If TimeOut > 0 Then
                    ' Flushing first keeps stale bytes from being taken as the reply to this
                    ' frame.
                    FlushRxSer()

                    For Index = 1 To Retries
                        fPrincipal.LedTxOn()
                        Console.WriteLine("TxSer: " + Texto)
                        ' A failed write is swallowed, so it only uses up one attempt.
                        Try
                            LocalCom.Write(Texto + vbCr)
                        Catch ex As Exception
                        End Try
                        If TimeOut = 0 Then Exit For
                        ' RxSer is True only for a frame whose checksum matches, so a timeout or a
                        ' bad checksum triggers a resend.
                        If RxSer(TimeOut) Then Exit For
                    Next Index

                Else
                    ' No flush here, because replies to timeout-0 frames are read by the caller's
                    ' own receive loop.
                    fPrincipal.LedTxOn()
                    Console.WriteLine("TxSer: " + Texto)
                    Try
                        LocalCom.Write(Texto + vbCr)
                    Catch ex As Exception
                    End Try
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Sends and waits for the reply with the link's default timeout.
    ''' </summary>
    Public Sub TxSer(ByRef Texto As String)
        TxSer(Texto, TimeOut)
    End Sub
    ''' <summary>
    ''' Clears RxBuf, skips bytes until '#' and reads up to CR. A matching checksum leaves "#" plus
    ''' the payload, so "#9B;650" becomes "#650". A timeout, a closed port or a bad checksum returns
    ''' False with RxBuf empty.
    ''' </summary>
    Public Function RxSer(ByRef TimeOut As Integer) As Boolean

        RxSer = False
        RxBuf = ""

        If (ComChannel = 2) Then
            RxSer = btRxSer(TimeOut)

        Else
            If (LocalCom.IsOpen) Then
                Try
                    ' ReadTimeout applies to each read, so a stream of bytes without '#' can keep
                    ' this loop waiting longer than TimeOut in total.
                    LocalCom.ReadTimeout = TimeOut
                    While (True)
                        If (LocalCom.ReadByte() = Convert.ToByte("#"c)) Then
                            ' ReadTo consumes the CR but does not return it.
                            RxBuf = "#" + LocalCom.ReadTo(vbCr)
                            fPrincipal.LedRxOn()
                            Console.WriteLine("RxSer: " + RxBuf)
                            If (FrameCheck(RxBuf)) Then
                                ' Position 5 is the first payload character after "#XX;".
                                RxBuf = "#" + Mid(RxBuf, 5)
                                Return True
                            Else
                                RxBuf = ""
                                Console.WriteLine("RxSer Checksum error!")
                                Return False
                            End If
                        End If
                    End While
                Catch ex As Exception
                End Try
            End If
        End If
    End Function
    ''' <summary>
    ''' An omitted TxTimeOut arrives as 0, like an explicit 0, so both become the shared TimeOut,
    ''' and being ByRef the caller's variable is overwritten. The result is True when RxBuf starts
    ''' with Resp, and always True for an empty Resp.
    ''' </summary>
    Public Function TxSerEx(ByRef TxString As String, ByRef Resp As String, Optional ByRef TxTimeOut As Integer = Nothing) As Boolean

        If (TxTimeOut = Nothing) Then TxTimeOut = TimeOut
        TxSer(TxString, TxTimeOut)
        TxSerEx = (Mid(RxBuf, 1, Resp.Length) = Resp)

    End Function
    ''' <summary>
    ''' Discards pending input. On the serial port, bytes are read until a 10 ms read timeout, or a
    ''' closed port, throws, and that exception ends the loop.
    ''' </summary>
    Public Sub FlushRxSer()

        If (ComChannel = 2) Then
            While (bt.UartKbHit(10))
                Dim Receive As Char = bt.UartRxChar()
            End While
        Else
            Try
                LocalCom.ReadTimeout = 10
                While (True)
                    LocalCom.ReadByte()
                End While
            Catch ex As Exception
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Frames like TxSer but also appends CR to Texto, so the caller's string ends with CR. With a
    ''' timeout it sends once, without retries, and calls bt.DisconnectRequest when no valid reply
    ''' arrives.
    ''' </summary>
    Public Sub btTxSer(ByRef Texto As String, ByRef TimeOut As Integer)

        Dim Suma As Double
        Dim Index As Int16

        Suma = 256
        For Index = 2 To Len(Texto)
            Suma = Suma + System.Text.Encoding.Default.GetBytes(Mid(Texto, Index, 1))(0)
        Next

        Texto = "#" + Mid(Hex(Suma), Hex(Suma).Length - 1, 2) + ";" + Mid(Texto, 2) + vbCr

        If TimeOut > 0 Then
            FlushRxSer()
            Console.WriteLine("btTxSer: " + Texto)
            bt.UartTxString(Texto) ' sending message
            If (btRxSer(TimeOut) = False) Then
                bt.DisconnectRequest()
            End If
        Else
            Console.WriteLine("btTxSer: " + Texto)
            bt.UartTxString(Texto) ' sending message
        End If

    End Sub
    ''' <summary>
    ''' Status 0 ignores characters until '#'; Status 1 adds characters until CR, which is not
    ''' stored, and then checks the frame. The result is False when bt.UartKbHit(TimeOut) gives
    ''' False before a CR arrives, and a '#' arriving in Status 1 is simply appended.
    ''' </summary>
    Public Function btRxSer(ByRef TimeOut As Integer) As Boolean

        btRxSer = False
        Dim receive As Char
        Dim Status As Integer
        Static RxStr As String = ""
        Static RxStep As Integer = 1

        Status = 0
        RxBuf = ""
        While bt.UartKbHit(TimeOut)
            receive = bt.UartRxChar()
            Select Case (Status)
                Case 0
                    If receive = "#" Then
                        RxBuf = receive
                        Status = 1
                    End If
                Case 1
                    If receive = ControlChars.Cr Then
                        Console.WriteLine("btRxSer: " + RxBuf)
                        If (FrameCheck(RxBuf)) Then
                            RxBuf = "#" + Mid(RxBuf, 5)
                            Return True
                        Else
                            RxBuf = ""
                            Console.WriteLine("btRxSer Checksum error!")
                            Return False
                        End If
                    Else
                        RxBuf = RxBuf & receive
                    End If
            End Select
        End While
    End Function
    ''' <summary>
    ''' The bt branch collects characters until a gap of TimeOut. The serial branch returns only
    ''' what is already buffered. On a serial error the port is closed and OnLine cleared, and "" is
    ''' returned.
    ''' </summary>
    Public Function GetAllDataOnSerialCom(ByRef TimeOut As Integer) As String

        Dim Buffer As String = ""

        If ComChannel = 2 Then
            While (bt.UartKbHit(TimeOut) = True)
                Buffer = String.Concat(Buffer, bt.UartRxChar())
            End While
        Else
            If LocalCom.IsOpen = False Then Return Buffer
            Try
                LocalCom.ReadTimeout = TimeOut
                ' Mono's ReadExisting waits and throws when nothing has arrived; .NET returns "".
                If LocalCom.BytesToRead > 0 Then Buffer = LocalCom.ReadExisting()
            Catch ex As Exception
                LocalCom.Close()
                OnLine = False
            End Try
        End If
        Return Buffer
    End Function
    ''' <summary>
    ''' Adds the bytes from position 5 onward modulo 256 and compares them with the hex pair at
    ''' positions 2 and 3. "#9B;650" passes because 0x9B matches. A short frame or non-hex digits
    ''' raise an error that returns False, and position 4 is never checked.
    ''' </summary>
    Private Function FrameCheck(ByRef Texto As String) As Boolean

        On Error GoTo L0
        Dim Suma As Double = 0
        Dim byteArray() As Byte
        Dim Index As Int16 = 5
        Do While Index <= Len(Texto)
            byteArray = System.Text.Encoding.Default.GetBytes(Mid(Texto, Index, 1))
            Suma = Suma + byteArray(0)
            Index = Index + 1
        Loop
        Suma = Suma Mod 256
        If Suma Mod 256 = Int32.Parse(Mid(Texto, 2, 2), Globalization.NumberStyles.HexNumber) Then
            FrameCheck = True
        Else
            FrameCheck = False
        End If
        Exit Function

L0:
        FrameCheck = False
    End Function
    ''' <summary>
    ''' Waits TimeOut milliseconds while Application.DoEvents keeps the form processing messages, so
    ''' other handlers can run during the wait.
    ''' </summary>
    Public Sub Delay(ByRef TimeOut As Integer)

        Dim StpW As New Stopwatch
        StpW.Start()

        While StpW.ElapsedMilliseconds < TimeOut
            Application.DoEvents()
            Thread.Sleep(1)
        End While

    End Sub
    ''' <summary>
    ''' Fields are comma-separated and 1-based, the first being the frame type. A Field below 1 is
    ''' set to 1 in the caller's variable, since it is ByRef. An empty or out-of-range field returns
    ''' DefVal.
    ''' </summary>
    Public Function GetField(ByRef Field As Short, Optional ByVal DefVal As String = "") As String

        Dim temp As String = ""
        Dim Text_Array() As String

        If Field < 1 Then Field = 1
        Try
            Text_Array = Split(RxBuf, ",")
            If Field <= Text_Array.Count Then
                temp = Text_Array(Field - 1)
            End If
        Catch ex As Exception
        End Try
        If temp = "" Then temp = DefVal
        Return temp

    End Function
    ''' <summary>
    ''' Splits the text between the first "{" and the last "}" at each "}{". For RxBuf "#X{ab}{cd}",
    ''' Mid takes "{ab}{cd}", which becomes "ab#Getfield1#cd", so field 2 is "cd". Without both
    ''' braces it returns "" and Field is left unchanged.
    ''' </summary>
    Public Function GetField1(ByRef Field As Short) As String

        Dim temp As String = ""
        Dim Text_Array() As String
        Dim RxBuf1 As String

        If RxBuf.Contains("{") = True AndAlso RxBuf.Contains("}") = True Then

            ' IndexOf is 0-based and Mid is 1-based, so the start lands on the "{" itself and the
            ' length runs through the last "}".
            RxBuf1 = Mid(RxBuf, RxBuf.IndexOf("{") + 1, RxBuf.LastIndexOf("}") - RxBuf.IndexOf("{") + 1)

            If Field < 1 Then Field = 1

            RxBuf1 = RxBuf1.Replace("}{", "#Getfield1#")
            RxBuf1 = RxBuf1.Replace("{", "")
            RxBuf1 = RxBuf1.Replace("}", "")

            Try
                Text_Array = Split(RxBuf1, "#Getfield1#")
                If Field <= Text_Array.Count Then
                    temp = Text_Array(Field - 1)
                End If
            Catch ex As Exception
            End Try
        End If
        Return temp

    End Function
    ''' <summary>
    ''' Trims the text and turns ";" and "," into ".", so " 1,5 " becomes "1.5".
    ''' </summary>
    Private Function RaltefenTrim(ByVal Input As String) As String

        Input = Input.Trim()
        Input = Input.Replace(";", ".")
        Input = Input.Replace(",", ".")
        Return Input

    End Function
    Private Sub LocalCom_OnComm(ByVal eventSender As System.Object, ByVal eventArgs As System.IO.Ports.SerialPinChangedEventArgs) Handles LocalCom.PinChanged

        Dim TipoEvento As SerialPinChange

        TipoEvento = eventArgs.EventType

        ' Only a drop of carrier detect closes the port; a rise is ignored.
        If (TipoEvento = SerialPinChange.CDChanged) AndAlso (LocalCom.CDHolding = False) Then
            OnLine = 0
            LocalCom.Close()
        End If

    End Sub
    Private Sub LocalCom_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles LocalCom.Disposed
        OnLine = 0
    End Sub
    ''' <summary>
    ''' Returns the Limite values of the error log entries, or Nothing when the port is not open or
    ''' no attempt reaches the end frame. The array has at least eleven elements, and an attempt
    ''' keeps values left by an earlier, longer attempt.
    ''' </summary>
    Public Function DownloadErrorLog() As Integer()

        Dim RxCount As Int16
        Dim FechaH As String
        Dim Limite As String
        Dim ParamNom As String
        ' The array starts with eleven entries, indices 0 to 10, and grows when more arrive.
        Dim Error_Flags_num(10) As Integer
        Dim ErrIndex As Integer = 0

        DownloadErrorLog = Nothing

        ' Returns before CommsSem.WaitOne, so this exit needs no release.
        If (IsComOpen() = False) Then Exit Function
        ' Exit For also leads to ReleaseMutex, so every path that takes CommsSem releases it.
        CommsSem.WaitOne()

        For RxCount = 1 To Retries

            FlushRxSer()
            ' With timeout 0, replies are read by the loop below. A bare "#9A00" ends the log with
            ' success, and longer "#9A00" frames are entries. Anything else, including a timeout,
            ' restarts the request, which resends the log from its first entry.
            TxSer("#650", 0)
            ' Each attempt writes its entries from index 0 again.
            ErrIndex = 0

            While True
                ' A failed read leaves RxBuf empty, which fails the "#9A00" test and restarts the
                ' request.
                RxSer(TimeOut)
                If (Mid(RxBuf, 1, 5) = "#9A00") Then

                    If RxBuf = "#9A00" Then
                        DownloadErrorLog = Error_Flags_num
                        Exit For
                    Else

                        ' After the five-character "#9A00", the entry carries fields at characters
                        ' 6 to 11, 13 to 17 and 19 to 21, and only Limite, the middle one, is
                        ' stored, through Val.
                        FechaH = Mid(RxBuf, 6, 6)
                        Limite = Mid(RxBuf, 13, 5)
                        ParamNom = Mid(RxBuf, 19, 3)

                        ' Past index 10 the array grows one element at a time, so the twelfth
                        ' entry, ErrIndex 11, makes it 0 to 11.
                        If ErrIndex > UBound(Error_Flags_num) Then ReDim Preserve Error_Flags_num(ErrIndex)
                        Error_Flags_num(ErrIndex) = Val(Limite)
                        ErrIndex = ErrIndex + 1
                    End If
                Else
                    Exit While
                End If

            End While

        Next RxCount

        CommsSem.ReleaseMutex()
    End Function
    ''' <summary>
    ''' Downloads records through a state machine held in Senalizacion. State 0 sends "#30" with
    ''' Fecha, "#CF" replies carry the expected remaining count and then records, and records are
    ''' copied into the returned list in blocks. Busy marks a lost or unexpected reply and starts a
    ''' resync with "#FF", and the sixth Busy event of the whole download ends it, since Comm_fails
    ''' is never reset. Cancel returns Nothing and drops the records already collected.
    ''' </summary>
    Private Function DownloadLog2G(ByRef Estacion As String, ByRef Modelo As String, ByRef Fecha As Date, ByRef Succes As Boolean, ByVal NombreUsuario As String, ByRef FechaInicioLeidos As DateTime, ByRef FechaFinLeidos As DateTime, W As System.ComponentModel.BackgroundWorker, ByRef Cancel As Boolean) As List(Of TPHistor)

        ' Any runtime error, such as ParseExact rejecting a bad date, resumes at the next
        ' statement, so the download continues with that value unset, and its end is then not
        ' reported as a success.
        On Error GoTo L1

        Dim Historico_Bloque_array() As TPHistor
        Dim Num_Registros_a_Descargar As Long
        Dim Historico_Bloque As List(Of TPHistor) = New List(Of TPHistor)
        Dim StringResp As String
        Dim Historico_Bloque_Final() As TPHistor
        Dim ErrorComServidor As Boolean
        Dim Step1 As Integer
        Dim NumReg As Long
        Dim Total_Registros As Long
        Dim PrevNumReg As Long
        Dim StepMode As Boolean
        Dim Numbytes As Long
        Dim Busy As Boolean
        Dim TxTimeOutSer As Integer
        Dim RxIndex As Integer
        Dim AliveCnt As Integer
        Dim Progress As Double
        Dim Fecha_Centralita As String
        Dim Time_Centralita As String
        Dim RegCount As Long
        Dim Event_Centralita As Integer
        Dim Channel_Centralita As Integer
        Dim FechaHistorico As DateTime
        Dim NumNuevos As Long
        Dim SerialTimer As New Stopwatch
        Dim Senalizacion As Integer = 0
        Dim Comm_fails As Integer

        Fecha_Centralita = ""
        Time_Centralita = ""
        ' Indices 0 to 1000 leave room for the paired record added when NumReg is 999, before the
        ' block of 1000 is flushed.
        Historico_Bloque_array = Array.CreateInstance(GetType(TPHistor), 1001) 'Bloque de descarga de Registros de 1000 Registros
        StringResp = ""

        StepMode = True
        RxIndex = 0

        ' These extremes let the first record set both bounds; with no records they stay as they
        ' are.
        FechaInicioLeidos = Date.MaxValue
        FechaFinLeidos = Date.MinValue

        NumNuevos = 0
        NumReg = 0
        Numbytes = 0
        ErrorComServidor = False
        Busy = False
        ErrorComServidor = False
        Succes = False

        Fecha_Centralita = ""
        Time_Centralita = ""

        Do
            '----------------------------------------------------------

            W.ReportProgress(0, "Descargando histórico")

            Do
                ' Busy is handled at the start of the next pass, after the record that set it has
                ' been flushed below.
                If Busy = True Then
                    Busy = False
                    Comm_fails = Comm_fails + 1
                    If Comm_fails > 5 Then
                        Exit Do
                    End If
                    ' SerialTimer is restarted before each read, so this measures the time since
                    ' the previous read began.
                    If (SerialTimer.ElapsedMilliseconds > 30000) Then 'Timeout de 30 seg
                        Senalizacion = 3
                    Else
                        Senalizacion = 2
                        AliveCnt = 0
                        ' The three "#FF" frames are sent without waiting; their reply, "#19" or
                        ' "#1A", is read below and moves state 2 to state 3.
                        TxSer("#FF", 0)
                        TxSer("#FF", 0)
                        TxSer("#FF", 0)
                    End If
                End If

                Select Case Senalizacion
                    Case 0 ' Sin registros en centralita, fecha mayor que la almacenada
                        ' The date goes out as twelve digits, two each for year, month, day, hour,
                        ' minute and second.
                        Fecha_Centralita = Fecha.ToString("yyMMddHHmmss")
                        FechaHistorico = Fecha
                        FlushRxSer()
                        TxSer("#30" & Fecha_Centralita, 0)
                        Senalizacion = 1
                    Case 1
                    Case 2
                        AliveCnt = AliveCnt + 1
                        ' While waiting in state 2, another "#FF" goes out every 101 passes.
                        If AliveCnt > 100 Then
                            AliveCnt = 0
                            TxSer("#FF", 0)
                        End If
                    Case 3
                        PrevNumReg = NumReg
                        ' The request resumes from the last record date read, and never earlier
                        ' than Fecha.
                        If FechaHistorico < Fecha Then
                            FechaHistorico = Fecha
                        End If
                        Fecha_Centralita = FechaHistorico.ToString("yyMMddHHmmss")
                        TxSer("#30" & Fecha_Centralita, 0)
                        Senalizacion = 4
                    Case 4
                    Case 5 ''' Descargar todos los registros de la centralita
                        If Cancel = True Then
                            DownloadLog2G = Nothing
                            TxSer("#FF", 0)
                            ' Replies are drained until the device answers "#1A" or "#19" or the
                            ' reads time out; either way Nothing is returned.
                            While RxSer(TimeOut)
                                If RxBuf = "#1A" Or RxBuf = "#19" Then
                                    Exit Function
                                End If
                            End While
                            Exit Function
                        End If

                    Case 6
                        DownloadLog2G = Historico_Bloque
                        Exit Function
                End Select

                SerialTimer.Reset()
                SerialTimer.Start()
                RxSer(3000)

                Select Case Microsoft.VisualBasic.Left(RxBuf, 3)
                    Case "#CF"
                        ' Parse_CF wraps the hex field as "&H..&", so Val turns "1A" into 26.
                        RegCount = Val(Parse_CF("RegCount", RxBuf))
                        ' The first "#CF" after a "#30" request sets the expected count, and the
                        ' total only when no records are pending in the block.
                        If Senalizacion = 1 Or Senalizacion = 4 Then
                            Num_Registros_a_Descargar = RegCount
                            Progress = RegCount
                            If NumReg = 0 Then Total_Registros = Num_Registros_a_Descargar
                            Senalizacion = 5
                        End If
                        If Senalizacion = 5 Then
                            ' With a total of 200 and 150 left this gives 25.
                            Progress = ((Total_Registros - Num_Registros_a_Descargar) * 100) / Total_Registros
                            ' A record is taken only when its count equals the expected remaining
                            ' count; any other count sets Busy to resync.
                            If (RegCount = Num_Registros_a_Descargar) Then
                                W.ReportProgress(Progress, "")
                                If Parse_CF("Date", RxBuf) <> "" Then
                                    Fecha_Centralita = Parse_CF("Date", RxBuf)
                                    ' FormatDate turns yyMMdd into dd/MM/20yy, which ParseExact
                                    ' reads back.
                                    FechaHistorico = Date.ParseExact(Me.FormatDate(Fecha_Centralita), "dd\/MM\/yyyy", Nothing)
                                    PrevNumReg = NumReg
                                End If
                                If Fecha_Centralita = "" Then
                                    Busy = True
                                    Continue Do
                                End If
                                If Parse_CF("Time", RxBuf) <> "" Then
                                    If Parse_CF("Time", RxBuf).Length = 4 Then
                                        ' A four-character time keeps the first six characters of
                                        ' the previous time and appends the new four.
                                        Time_Centralita = Mid(Time_Centralita, 1, 6) & Parse_CF("Time", RxBuf)
                                    Else
                                        Time_Centralita = Parse_CF("Time", RxBuf)
                                    End If
                                    FechaHistorico = Date.ParseExact(Me.FormatDate(Fecha_Centralita) + " " + Me.FormatTime(Time_Centralita), "dd\/MM\/yyyy HH\:mm\:ss.FFF", Nothing)
                                    PrevNumReg = NumReg
                                End If
                                Event_Centralita = Val(Parse_CF("Event", RxBuf))
                                Channel_Centralita = Val(Parse_CF("Channel", RxBuf))

                                Dim data As Double
                                data = ValorDatoHistorico(Parse_CF("Data", RxBuf))

                                Historico_Bloque_array(NumReg).RegTime = Date.ParseExact(Me.FormatDate(Fecha_Centralita) + " " + Me.FormatTime(Time_Centralita), "dd\/MM\/yyyy HH\:mm\:ss.FFF", Nothing)
                                Historico_Bloque_array(NumReg).Reason = Event_Centralita
                                Historico_Bloque_array(NumReg).Channel = Channel_Centralita

                                ' Values beyond plus or minus 10^17 are stored as 0.
                                If data > 1 * (10 ^ 17) Or data < -1 * (10 ^ 17) Then
                                    data = 0
                                End If

                                Historico_Bloque_array(NumReg).Data = data
                                If Historico_Bloque_array(NumReg).RegTime > FechaFinLeidos Then
                                    FechaFinLeidos = Historico_Bloque_array(NumReg).RegTime
                                End If
                                If Historico_Bloque_array(NumReg).RegTime < FechaInicioLeidos Then
                                    FechaInicioLeidos = Historico_Bloque_array(NumReg).RegTime
                                End If
                                ' For channels 12, 14, 16 and 18, a non-empty field 7 adds a
                                ' second record with the same time and event on the next channel,
                                ' so channel 12 with field 7 also yields a channel 13 record.
                                Select Case (Channel_Centralita)
                                    Case 12
                                        If GetField(7) <> "" Then
                                            NumReg = NumReg + 1
                                            Historico_Bloque_array(NumReg).RegTime = Date.ParseExact(Me.FormatDate(Fecha_Centralita) + " " + Me.FormatTime(Time_Centralita), "dd\/MM\/yyyy HH\:mm\:ss.FFF", Nothing)
                                            Historico_Bloque_array(NumReg).Reason = Event_Centralita
                                            Historico_Bloque_array(NumReg).Channel = 13
                                            Historico_Bloque_array(NumReg).Data = Val(GetField(7))
                                        End If
                                    Case 14
                                        If GetField(7) <> "" Then
                                            NumReg = NumReg + 1
                                            Historico_Bloque_array(NumReg).RegTime = Date.ParseExact(Me.FormatDate(Fecha_Centralita) + " " + Me.FormatTime(Time_Centralita), "dd\/MM\/yyyy HH\:mm\:ss.FFF", Nothing)
                                            Historico_Bloque_array(NumReg).Reason = Event_Centralita
                                            Historico_Bloque_array(NumReg).Channel = 15
                                            Historico_Bloque_array(NumReg).Data = Val(GetField(7))
                                        End If
                                    Case 16
                                        If GetField(7) <> "" Then
                                            NumReg = NumReg + 1
                                            Historico_Bloque_array(NumReg).RegTime = Date.ParseExact(Me.FormatDate(Fecha_Centralita) + " " + Me.FormatTime(Time_Centralita), "dd\/MM\/yyyy HH\:mm\:ss.FFF", Nothing)
                                            Historico_Bloque_array(NumReg).Reason = Event_Centralita
                                            Historico_Bloque_array(NumReg).Channel = 17
                                            Historico_Bloque_array(NumReg).Data = Val(GetField(7))
                                        End If
                                    Case 18
                                        If GetField(7) <> "" Then
                                            NumReg = NumReg + 1
                                            Historico_Bloque_array(NumReg).RegTime = Date.ParseExact(Me.FormatDate(Fecha_Centralita) + " " + Me.FormatTime(Time_Centralita), "dd\/MM\/yyyy HH\:mm\:ss.FFF", Nothing)
                                            Historico_Bloque_array(NumReg).Reason = Event_Centralita
                                            Historico_Bloque_array(NumReg).Channel = 19
                                            Historico_Bloque_array(NumReg).Data = Val(GetField(7))
                                        End If
                                End Select
                                ' The first record after the start only sets Busy, so NumReg and
                                ' the remaining count do not advance and its slot is overwritten
                                ' later; the resync that follows resumes from that record's date.
                                If StepMode = True Then
                                    StepMode = False
                                    Busy = True
                                Else
                                    NumReg = NumReg + 1
                                    Num_Registros_a_Descargar = Num_Registros_a_Descargar - 1
                                End If
                            Else
                                Busy = True
                            End If
                        End If
                    Case "#19"
                        ' "#19" outside state 2 ends the download, a success if no error was skipped, and
                        ' state 6 returns the list on the next pass.
                        If Senalizacion = 2 Then
                            Senalizacion = 3
                        Else
                            Succes = Not ErrorComServidor
                            Num_Registros_a_Descargar = 0
                            Senalizacion = 6
                        End If
                    Case "#1A"
                        If Senalizacion = 2 Then
                            Senalizacion = 3
                        End If
                    Case "#1B" ' no hay ninguno nuevo
                        ' A "#1B" counts down the remaining records without storing one.
                        Num_Registros_a_Descargar = Num_Registros_a_Descargar - 1
                        If Step1 Then
                            Step1 = 0
                        End If
                    Case Else
                        Busy = True
                End Select
                ' A block is copied out when it reaches 1000 records, when no records remain, or
                ' when Busy is set, and only if it holds at least one record.
                If (NumReg > 0) And ((NumReg >= 1000) Or (Num_Registros_a_Descargar = 0 And NumReg > 0) Or Busy = True) Then
                    ReDim Historico_Bloque_Final(NumReg - 1)

                    Array.Copy(Historico_Bloque_array, Historico_Bloque_Final, NumReg)
                    ' Only the first record of each block gets the station.
                    Historico_Bloque_Final(0).Station = Estacion
                    For Each item In Historico_Bloque_Final
                        Historico_Bloque.Add(item)
                    Next
                    NumNuevos = NumNuevos + NumReg
                    NumReg = 0
                    PrevNumReg = 0
                End If

                '------------------------------------------------------------------------------------------------
            Loop While (OnLine)
            Exit Do

        Loop While (OnLine)
        DownloadLog2G = Historico_Bloque
        Erase Historico_Bloque_array
        Exit Function

L1:
        ErrorComServidor = True
        Resume Next
    End Function
    ''' <summary>
    ''' Val gives 0 for text without a leading number, and any exception also gives 0.
    ''' </summary>
    Private Function ValorDatoHistorico(ByRef valor_historico As String) As Double
        Dim data As Double
        data = 0
        Try
            data = Val(valor_historico)
        Catch ex As Exception
        End Try
        Return data

    End Function
    Public Function FormatDate(ByRef InDate As String) As String
        ' "yyMMdd" becomes "dd/MM/20yy".
        Return Mid(InDate, 5, 2) + "/" + Mid(InDate, 3, 2) + "/" + "20" + Mid(InDate, 1, 2)
    End Function
    Public Function FormatTime(ByRef InTime As String) As String
        ' Only the first six characters are used, so any extra digits are dropped.
        Return Mid(InTime, 1, 2) + ":" + Mid(InTime, 3, 2) + ":" + Mid(InTime, 5, 2)
    End Function
    ''' <summary>
    ''' Maps a named field of a "#CF" frame to its text and returns "" for other frame types. The
    ''' type check reads the RxBuf parameter, while GetField reads the class's RxBuf, which is what
    ''' the callers pass.
    ''' </summary>
    Public Function Parse_CF(ByVal Field As String, ByRef RxBuf As String) As String

        Parse_CF = ""
        Dim FrameType As String
        FrameType = Microsoft.VisualBasic.Left(RxBuf, 3)
        If FrameType = "#CF" Then
            Select Case Field
                Case "RegCount"
                    If GetField(2, "") <> "" Then
                        Parse_CF = "&H" + GetField(2) + "&"
                    End If
                Case "Date"
                    If GetField(3, "") <> "" Then
                        Parse_CF = GetField(3)
                    End If
                Case "Time"
                    If GetField(4, "") <> "" Then
                        Parse_CF = GetField(4)
                    End If
                Case "Event"
                    ' Field 5 holds the event as one hex digit and the channel as the next two, so
                    ' "10C" gives event 1 and channel 12; an empty field gives "&H", which Val
                    ' reads as 0.
                    Parse_CF = "&H" + Mid(GetField(5), 1, 1)
                Case "Channel"
                    Parse_CF = "&H" + Mid(GetField(5), 2, 2)
                Case "Data"
                    Parse_CF = GetField(6)
                Case "Flow_Odd"
                    Parse_CF = GetField(7)
            End Select
        End If
    End Function

End Class
End Namespace
