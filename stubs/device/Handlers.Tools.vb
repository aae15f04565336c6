' Stand-in of the controller: the device tools of the program (update requests, terminal traces
' and console, history download, firmware upload, GSM bands, cloud registration, SIM PIN),
' answered from the profile ([history], [device] simpin, [replies] 4A, [info]).
Imports System.Globalization
Imports System.Threading

Namespace DeviceStandIn
    Partial Public Class Device

        ''' <summary>Fresh readings of the analog inputs, 1-Wire probes or MODBUS: ack, then done.</summary>
        <Request("640")> <Request("641")> <Request("642")>
        Private Sub UpdateRequest(ln As Link, p As String)
            ln.Reply("9B0")
            Thread.Sleep(200)
            ln.Reply("9B1")
        End Sub

#Region "Terminal"
        ''' <summary>Traces on (041) / off (040): while on, one trace line a second, unframed.</summary>
        <Request("040")> <Request("041")>
        Private Sub Traces(ln As Link, p As String)
            Dim wasOn = ln.Session.ContainsKey("traces")
            If p = "040" Then
                ln.Session.Remove("traces")
                Return
            End If
            ln.Session("traces") = True
            If wasOn Then Return
            Dim t As New Thread(Sub()
                                    Try
                                        While ln.Session.ContainsKey("traces")
                                            ln.SendRaw(DeviceClock().ToString("HH:mm:ss", CultureInfo.InvariantCulture) & " GSM " & GetValue("device", "gsm") & vbCrLf)
                                            Thread.Sleep(1000)
                                        End While
                                    Catch ex As Exception
                                    End Try
                                End Sub) With {.IsBackground = True}
            t.Start()
        End Sub

        ''' <summary>Console command: the answer is plain text, as the device's console prints it.</summary>
        <Request("01")>
        Private Sub ConsoleCommand(ln As Link, p As String)
            Dim cmd = p.Substring(2).Trim().ToUpperInvariant()
            Dim answer As String
            Select Case cmd
                Case "SNTPSYNC"
                    SetValue("device", "drift", "0")
                    answer = "SNTP: " & DeviceClock().ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
                Case "TCPCONNECT"
                    ' Server and port are fields 9 and 10 of the GPRS frame of the configuration.
                    Dim gprs = If(Lines("conf").Find(Function(l) l.StartsWith("GPRS,")), "").Split(","c)
                    answer = If(gprs.Length > 9 AndAlso gprs(8) <> "", "TCP: connecting to " & gprs(8) & ":" & gprs(9), "TCP: no server configured")
                Case "RTC"
                    answer = "RTC: " & DeviceClock().ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
                Case Else
                    answer = "ERROR: " & cmd
            End Select
            ln.SendRaw("> " & cmd & vbCrLf & answer & vbCrLf)
        End Sub
#End Region

#Region "History"
        ' [history] lines: "yyMMdd,HHmmss,ECC,value[,value2]" (E event, CC channel, both hex).
        Private Function HistoryFrom(start As DateTime) As List(Of String)
            Dim res As New List(Of String)
            For Each l In Lines("history")
                Dim f = l.Split(","c)
                Dim t As DateTime
                If f.Length >= 4 AndAlso DateTime.TryParseExact(f(0) & f(1), "yyMMddHHmmss", CultureInfo.InvariantCulture, DateTimeStyles.None, t) AndAlso t >= start Then res.Add(l)
            Next
            res.Sort(StringComparer.Ordinal)
            Return res
        End Function

        ''' <summary>"30yyMMddHHmmss": the records from that time, counting down, then "19".</summary>
        <Request("30")>
        Private Sub LogDownload(ln As Link, p As String)
            StopLog(ln)
            Dim start As DateTime
            If Not DateTime.TryParseExact(p.Substring(2), "yyMMddHHmmss", CultureInfo.InvariantCulture, DateTimeStyles.None, start) Then start = DateTime.MinValue
            Dim recs = HistoryFrom(start)
            Dim stopFlag As New ManualResetEvent(False)
            Dim t As New Thread(Sub()
                                    Try
                                        For k = 0 To recs.Count - 1
                                            If stopFlag.WaitOne(20) Then Return
                                            ln.Reply("CF," & (recs.Count - k).ToString("X") & "," & recs(k))
                                        Next
                                        If Not stopFlag.WaitOne(0) Then ln.Reply("19")
                                    Catch ex As Exception
                                    End Try
                                End Sub) With {.IsBackground = True}
            ln.Session("log") = Tuple.Create(t, stopFlag)
            t.Start()
        End Sub

        Private Function StopLog(ln As Link) As Boolean
            If Not ln.Session.ContainsKey("log") Then Return False
            Dim s = CType(ln.Session("log"), Tuple(Of Thread, ManualResetEvent))
            ln.Session.Remove("log")
            s.Item2.Set()
            s.Item1.Join()
            Return True
        End Function

        ''' <summary>FF stops a running transfer ("1A"); otherwise it starts a new session.</summary>
        <Request("FF")>
        Private Sub Abort(ln As Link, p As String)
            Dim running = ln.Session.ContainsKey("log") AndAlso CType(ln.Session("log"), Tuple(Of Thread, ManualResetEvent)).Item1.IsAlive
            StopLog(ln)
            If running Then ln.Reply("1A") Else StartSession(ln)
        End Sub
#End Region

#Region "Firmware"
        ''' <summary>F0: erase, then take the firmware as Intel HEX lines.</summary>
        <Request("F0")>
        Private Sub FirmwareErase(ln As Link, p As String)
            ln.Reply("DWLD_ERASING")
            Thread.Sleep(300)
            ln.Reply("DWLD_READY")
            ReceiveHex(ln, "firmware")
        End Sub

        ''' <summary>F1: the CopyFlash loader into RAM, as Intel HEX lines.</summary>
        <Request("F1")>
        Private Sub FirmwareLoader(ln As Link, p As String)
            ln.Reply("DWLD_RAM_READY")
            ReceiveHex(ln, "loader")
        End Sub

        ' Each record is checked (":" start, length, checksum); a dot is printed per record, and the
        ' end-of-file record closes the transfer with DWLD_OK and its record count in [firmware].
        Private Sub ReceiveHex(ln As Link, what As String)
            Dim count = 0
            ln.RawHandler = Sub(l, text)
                                Dim line = text.Trim()
                                Dim bytes As New List(Of Integer)
                                Dim ok = line.StartsWith(":") AndAlso line.Length Mod 2 = 1 AndAlso line.Length >= 11
                                For k = 1 To line.Length - 2 Step 2
                                    Dim b As Integer
                                    If Not ok OrElse Not Integer.TryParse(line.Substring(k, 2), NumberStyles.HexNumber, Nothing, b) Then ok = False : Exit For
                                    bytes.Add(b)
                                Next
                                If Not ok OrElse bytes(0) + 5 <> bytes.Count Then
                                    l.RawHandler = Nothing
                                    l.Reply("DWLD_BAD_REC")
                                ElseIf (bytes.Sum() And 255) <> 0 Then
                                    l.RawHandler = Nothing
                                    l.Reply("DWLD_CHK_ERR")
                                ElseIf bytes(3) = 1 Then
                                    l.RawHandler = Nothing
                                    SetValue("firmware", what, count & " records")
                                    l.SendRaw(vbCrLf)
                                    l.Reply("DWLD_OK")
                                Else
                                    count += 1
                                    l.SendRaw(".")
                                End If
                            End Sub
        End Sub
#End Region

#Region "GSM"
        ''' <summary>"41MNOPROF=100;RAT=a b ;M1BANDMASK=h;NB1BANDMASK=h;SVCDOM=n" -> the "4A" reply.</summary>
        <Request("41MNOPROF")>
        Private Sub GsmNetSet(ln As Link, p As String)
            For Each c In p.Substring(2).Split(";"c)
                Dim eq = c.IndexOf("="c)
                If eq < 0 Then Continue For
                Dim value = c.Substring(eq + 1).Trim()
                Select Case c.Substring(0, eq)
                    Case "RAT"
                        Dim rats = value.Split({" "c}, StringSplitOptions.RemoveEmptyEntries)
                        For k = 0 To 2
                            SetReplyField("4A", k + 2, If(k < rats.Length, rats(k), "255"))
                        Next
                    Case "M1BANDMASK" : SetReplyField("4A", 5, value)
                    Case "NB1BANDMASK" : SetReplyField("4A", 6, value)
                    Case "SVCDOM" : SetReplyField("4A", 7, value)
                End Select
            Next
            ln.Reply("BE1")
        End Sub

        ''' <summary>SIM PIN: the right one ([device] simpin) makes the modem ready, a wrong one invalid.</summary>
        <Request("41PIN=")>
        Private Sub SimPin(ln As Link, p As String)
            Dim gsm = GetValue("device", "gsm", "11510")
            Dim good = p.Substring(6) = GetValue("device", "simpin", "0000")
            SetValue("device", "gsm", If(good, "1", "8") & gsm.Substring(1))
            ln.Reply("BE1")
        End Sub

        ''' <summary>
        ''' "660,uid,user,pass": the device registers itself and reports 9900..9903, or 9905 without
        ''' credentials. The new ZID is base 36 of (id &lt;&lt; 16) | CRC-16 of the id's 4 bytes, the id
        ''' being the last digits of the IMEI.
        ''' </summary>
        <Request("660")>
        Private Sub Register(ln As Link, p As String)
            Dim f = p.Split(","c)
            ln.Reply("9900")
            Thread.Sleep(300)
            ln.Reply("9901")
            Thread.Sleep(300)
            ln.Reply("9902")
            Thread.Sleep(300)
            If f.Length < 4 OrElse (f(1) = "" AndAlso (f(2) = "" OrElse f(3) = "")) Then
                ln.Reply("9905")
                Return
            End If
            Dim imei = Lines("info").Find(Function(l) l.StartsWith("IMEI,"))
            Dim digits = New String(If(imei, "").Where(Function(ch) Char.IsDigit(ch)).ToArray())
            Dim id = CLng(If(digits = "", "1", Right(digits, 9))) And &HFFFFFFFFL
            Dim crc = &HFFFF
            For k = 0 To 3
                crc = Crc16(crc, CInt((id >> (8 * k)) And 255))
            Next
            Dim num = (id << 16) Or crc
            Dim zid = ""
            Do
                zid = "0123456789ABCDEFGHIJKLMNOPQRSTUVWXYZ"(CInt(num Mod 36)) & zid
                num \= 36
            Loop While num > 0
            SetValue("device", "zid", zid)
            ln.Reply("9903")
        End Sub

        ''' <summary>CRC-16 (poly A001) step over one byte.</summary>
        Public Shared Function Crc16(crc As Integer, b As Integer) As Integer
            crc = crc Xor b
            For k = 0 To 7
                crc = If((crc And 1) <> 0, (crc >> 1) Xor &HA001, crc >> 1)
            Next
            Return crc
        End Function
#End Region
    End Class
End Namespace
