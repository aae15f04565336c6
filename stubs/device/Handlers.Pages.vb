' Stand-in of the controller: device actions of the program's pages (pressure calibration,
' expansion counters, voice-authorised list, MicroPLC, variable monitor, 1-Wire ID, analog
' calibration, production test), answered from the profile ([presscal], [voice], [plc], [plcvars],
' [onewire], [bench], [info], [replies], [conf]).
Imports System.Globalization

Namespace DeviceStandIn
    Partial Public Class Device

#Region "Pressure calibration"
        ' [presscal]: sensors, points (table depth), bsadc, fsadc, adc<s> (live raw reading of sensor
        ' s) and the table rows s<s>r<t>=raw,press,range (thousandths),yyMMdd.
        <Request("FC0")>
        Private Sub PressCalStart(ln As Link, p As String)
            ln.Reply("0301")
        End Sub

        <Request("FC4")>
        Private Sub PressCalEnd(ln As Link, p As String)
            ln.Reply("0341")
        End Sub

        ''' <summary>Min, max and average of a short burst of readings of the sensor.</summary>
        <Request("FC1")>
        Private Sub PressCalRead(ln As Link, p As String)
            Dim raw = CInt(Val(GetValue("presscal", "adc" & p.Substring(3, 1), "0")))
            Dim lo = Math.Max(raw - 2, 0), hi = If(raw > 0, raw + 2, 0)
            ln.Reply("0311" & lo.ToString("00000") & hi.ToString("00000") & raw.ToString("00000"))
        End Sub

        <Request("FC5")>
        Private Sub PressCalChar(ln As Link, p As String)
            ln.Reply("035" & GetValue("presscal", "sensors", "1") & CInt(Val(GetValue("presscal", "points", "5"))).ToString("00") & "," & GetValue("presscal", "bsadc", "0") & "," & GetValue("presscal", "fsadc", "0"))
        End Sub

        <Request("FC2")>
        Private Sub PressCalWrite(ln As Link, p As String)
            SetValue("presscal", "s" & p.Substring(3, 1) & "r" & p.Substring(4, 1), CInt(p.Substring(5, 5)) & "," & CInt(p.Substring(10, 5)) & "," & CInt(p.Substring(15, 5)) & "," & DeviceClock().ToString("yyMMdd", CultureInfo.InvariantCulture))
            ln.Reply("0321")
        End Sub

        <Request("FC3")>
        Private Sub PressCalTableRead(ln As Link, p As String)
            Dim f = GetValue("presscal", "s" & p.Substring(3, 1) & "r" & p.Substring(4, 1), "0,0,0,000000").Split(","c)
            ln.Reply("0331" & CInt(f(0)).ToString("00000") & CInt(f(1)).ToString("00000") & CInt(f(2)).ToString("00000") & f(3))
        End Sub
#End Region

        ''' <summary>"41EXP&lt;i&gt;=v": expansion value i is field i mod 32 + 2 of the module block it belongs to.</summary>
        <Request("41EXP")>
        Private Sub SetExpansion(ln As Link, p As String)
            Dim eq = p.IndexOf("="c)
            Dim i = CInt(p.Substring(5, eq - 5))
            SetReplyField({"2F1D3D", "2F7595", "2F95B5", "2FB5D5"}(i \ 32), i Mod 32 + 2, p.Substring(eq + 1))
            ln.Reply("BE1")
        End Sub

#Region "Voice-authorised list"
        ' [voice]: one number a line; [device] vcautmacro: macro run on a missed call, empty = none.
        <Request("41CLRTEL")>
        Private Sub VoiceClear(ln As Link, p As String)
            SetLines("voice", New List(Of String))
            ln.Session("voice") = True
            ln.Reply("BE1")
        End Sub

        <Request("41VCAUTMACRO=")> <Request("41CLRVCAUTMACRO")>
        Private Sub VoiceMacro(ln As Link, p As String)
            SetValue("device", "vcautmacro", If(p.StartsWith("41CLR"), "", p.Substring(13)))
            ln.Reply("BE1")
        End Sub

        ''' <summary>CRC-16 of the list; after a CLRTEL the "+TEL=" lines just written make the new list.</summary>
        <Request("4E")>
        Private Sub VoiceCrc(ln As Link, p As String)
            If ln.Session.Remove("voice") AndAlso IO.File.Exists(ScriptPath) Then
                SetLines("voice", IO.File.ReadAllLines(ScriptPath).Where(Function(l) l.StartsWith("+TEL=")).Select(Function(l) l.Substring(5)))
            End If
            Dim crc = &HFFFF
            For Each n In Lines("voice")
                For Each ch In n
                    crc = Crc16(crc, AscW(ch) And 255)
                Next
            Next
            ln.Reply("B1" & crc.ToString("X4"))
        End Sub

        <Request("4F")>
        Private Sub VoiceRead(ln As Link, p As String)
            ln.Reply("B00")
            For Each n In Lines("voice")
                ln.Reply("B01" & n)
            Next
            ln.Reply("B02")
            Dim m = GetValue("device", "vcautmacro")
            ln.Reply("B03" & If(m = "", "", CInt(m).ToString("X")))
        End Sub
#End Region

#Region "MicroPLC"
        ' [info] STATUS bit 2 = running; [info] PLC,<version>,<pages>.
        <Request("41PLCRUN")> <Request("41PLCSTOP")>
        Private Sub PlcRunStop(ln As Link, p As String)
            SetInfoField("STATUS", 2, Function(v) CStr(If(p = "41PLCRUN", CInt(Val(v)) Or 2, CInt(Val(v)) And Not 2)))
            ln.Reply("BE1")
        End Sub

        <Request("41PLCVER=")>
        Private Sub PlcVersion(ln As Link, p As String)
            SetInfoField("PLC", 2, Function(v) p.Substring(9))
            ln.Reply("BE1")
        End Sub

        Private Sub SetInfoField(key As String, field As Integer, change As Func(Of String, String))
            Dim info = Lines("info")
            Dim k = info.FindIndex(Function(l) l.StartsWith(key & ","))
            If k < 0 Then info.Add(key) : k = info.Count - 1
            Dim f = New List(Of String)(info(k).Split(","c))
            While f.Count < field
                f.Add("0")
            End While
            f(field - 1) = change(f(field - 1))
            info(k) = String.Join(",", f)
            SetLines("info", info)
        End Sub

        ''' <summary>
        ''' The program's pages: the PGMSTART/PGM/PGMEND lines of the last script written, kept in
        ''' [plc] as "page,line text".
        ''' </summary>
        Private Function PlcProgram() As List(Of String)
            If IO.File.Exists(ScriptPath) Then
                Dim prog As New List(Of String)
                Dim page = -1
                For Each l In IO.File.ReadAllLines(ScriptPath)
                    If l.StartsWith("PGMSTART") Then
                        page = CInt(Val(l.Substring(8)))
                    ElseIf l.StartsWith("PGM={") AndAlso page >= 0 Then
                        prog.Add(page & "," & l.Substring(5).TrimEnd("}"c).TrimEnd("$"c))
                    End If
                Next
                If page >= 0 Then SetLines("plc", prog)
            End If
            Return Lines("plc")
        End Function

        ''' <summary>
        ''' Verify: a line whose brackets do not pair up, or that ends in an operator, is a syntax
        ''' error (type 1) at that column: "EF21,type,page,line,col" each, then "EF20".
        ''' </summary>
        <Request("102")>
        Private Sub PlcVerify(ln As Link, p As String)
            Dim lineNo As New Dictionary(Of String, Integer)
            For Each l In PlcProgram()
                Dim page = l.Substring(0, l.IndexOf(","c))
                Dim text = l.Substring(page.Length + 1)
                Dim n = If(lineNo.ContainsKey(page), lineNo(page), 0)
                lineNo(page) = n + 1
                Dim depth = 0, col = -1
                For c = 0 To text.Length - 1
                    If text(c) = "("c Then depth += 1
                    If text(c) = ")"c Then depth -= 1
                    If depth < 0 Then col = c : Exit For
                Next
                If col < 0 AndAlso depth <> 0 Then col = text.Length
                If col < 0 AndAlso text.TrimEnd().Length > 0 AndAlso "=+-*/<>&|".IndexOf(text.TrimEnd().Last()) >= 0 Then col = text.TrimEnd().Length - 1
                If col >= 0 Then ln.Reply("EF21,1," & page & "," & n & "," & col)
            Next
            ln.Reply("EF20")
        End Sub

        ''' <summary>Monitor write "104var = value": [plcvars] var=value, "EF41"; anything else "EF40".</summary>
        <Request("104")>
        Private Sub PlcSetVar(ln As Link, p As String)
            Dim parts = p.Substring(3).Split("="c)
            If parts.Length = 2 AndAlso IsPlcVar(parts(0).Trim()) AndAlso IsNumeric(parts(1).Trim()) Then
                SetValue("plcvars", parts(0).Trim().ToUpperInvariant(), parts(1).Trim())
                ln.Reply("EF41")
            Else
                ln.Reply("EF40")
            End If
        End Sub

        ''' <summary>Monitor read "105var": "EF51value", or "EF50" for a variable the device lacks.</summary>
        <Request("105")>
        Private Sub PlcGetVar(ln As Link, p As String)
            Dim name = p.Substring(3).Trim().ToUpperInvariant()
            ln.Reply(If(IsPlcVar(name), "EF51" & GetValue("plcvars", name, "0"), "EF50"))
        End Sub

        ' M registers, and any other variable listed in [plcvars].
        Private Function IsPlcVar(name As String) As Boolean
            name = name.ToUpperInvariant()
            Return (name.Length > 1 AndAlso name(0) = "M"c AndAlso name.Substring(1).All(Function(c) Char.IsDigit(c))) OrElse GetValue("plcvars", name) <> ""
        End Function
#End Region

        ''' <summary>1-Wire scan: the ID of the one probe on the bus ([onewire] id, eight groups).</summary>
        <Request("FA")>
        Private Sub OneWireId(ln As Link, p As String)
            Dim g = GetValue("onewire", "id", "0.0.0.0.0.0.0.0").Split("."c)
            ln.Reply("05" & CInt(g(0)).ToString("000") & "," & String.Join(",", g.Skip(1)))
        End Sub

        ''' <summary>
        ''' "41AICONF&lt;i&gt;=name,UNIT=u,&lt;interface&gt;,BSVAL=,FSVAL=,BSUNIT=,FSUNIT=,GROUP=[,SAVE=]" or
        ''' "41DISAI&lt;i&gt;" -> the ANALOG frame of [conf].
        ''' </summary>
        <Request("41AICONF")> <Request("41DISAI")>
        Private Sub AnalogConf(ln As Link, p As String)
            Dim frame As String
            If p.StartsWith("41DISAI") Then
                frame = "ANALOG," & p.Substring(7) & ",,,0,0,0,0,0,0,1"
            Else
                Dim eq = p.IndexOf("="c)
                Dim parts = p.Substring(eq + 1).Split(","c)
                Dim kv As New Dictionary(Of String, String)
                Dim code = "0"
                For Each part In parts.Skip(1)
                    Dim e = part.IndexOf("="c)
                    If e > 0 Then
                        kv(part.Substring(0, e)) = part.Substring(e + 1)
                    Else
                        code = CStr(Array.IndexOf({"", "CURRENT", "5V", "10V", "PRESSURE", "1V"}, part))
                    End If
                Next
                Dim v = Function(k As String, d As String) If(kv.ContainsKey(k), kv(k), d)
                frame = "ANALOG," & p.Substring(8, eq - 8) & "," & parts(0) & "," & v("UNIT", "") & "," & code & "," & v("GROUP", "0") & "," &
                        v("BSVAL", "0") & "," & v("BSUNIT", "0") & "," & v("FSVAL", "0") & "," & v("FSUNIT", "0") & "," & v("SAVE", "1")
            End If
            Dim conf = Lines("conf")
            Replace(conf, frame.Substring(0, frame.IndexOf(","c, 7) + 1), frame)
            SetLines("conf", conf)
            ln.Reply("BE1")
        End Sub

#Region "Production test"
        ' [bench]: the test bench the device sits on. out<k>=DI mask with output k on/off, and
        ' ai<k>=analog inputs fed (with output k on/off) and their reading; expbus / modbus = what
        ' the expansion-bus and MODBUS loopback probes answer; mains=1 while mains is applied.
        ' [device] out: the outputs state set by "41OUTk=v"; errors: the application log codes.

        <Request("41OUT")>
        Private Sub BenchOutputs(ln As Link, p As String)
            Dim mask = CInt(Val(GetValue("device", "out", "0")))
            For Each c In p.Substring(2).Split(";"c)
                Dim eq = c.IndexOf("="c)
                If eq < 4 OrElse Not IsNumeric(c.Substring(3, eq - 3)) Then Continue For
                Dim k = CInt(Val(c.Substring(3, eq - 3)))
                mask = If(Val(c.Substring(eq + 1)) <> 0, mask Or (1 << k), mask And Not (1 << k))
            Next
            SetValue("device", "out", CStr(mask))
            ln.Reply("BE1")
        End Sub

        ''' <summary>Diagnostics "F4"/"F40"/"F41": "0B,din,dout,adc0..3,flag,vin,gsm,rssi" from the bench.</summary>
        <Request("F4")>
        Private Sub Diagnostics(ln As Link, p As String)
            Dim outs = CInt(Val(GetValue("device", "out", "0")))
            Dim din = 0
            Dim adc = {0.0, 0.0, 0.0, 0.0}
            For Each l In Lines("bench")
                Dim eq = l.IndexOf("="c)
                Dim key = l.Substring(0, eq).Trim()
                Dim sides = l.Substring(eq + 1).Split("/"c)
                If key.StartsWith("out") Then
                    din = din Or CInt(sides(If((outs And (1 << CInt(key.Substring(3)))) <> 0, 0, 1)))
                ElseIf key.StartsWith("ai") Then
                    ' ai<k>=inputs when on:inputs when off:reading, e.g. ai1=0 2:1 3:20.1
                    Dim f = sides(0).Split(":"c)
                    For Each i In f(If((outs And (1 << CInt(key.Substring(2)))) <> 0, 0, 1)).Split(" "c)
                        If i <> "" Then adc(CInt(i)) = Val(f(2))
                    Next
                ElseIf key = "mains" AndAlso sides(0) = "0" Then
                    din = din Or 256
                End If
            Next
            Dim vbat = Lines("info").Find(Function(l) l.StartsWith("VBAT,"))
            Dim gsm = GetValue("device", "gsm", "11510")
            ln.Reply("0B," & din & "," & outs & "," & String.Join(",", adc.Select(Function(a) a.ToString(CultureInfo.InvariantCulture))) & ",0," &
                     If(vbat, "VBAT,0").Split(","c)(1) & "," & gsm.Substring(0, 1) & "," & gsm.Substring(1, 2))
        End Sub

        <Request("F9")>
        Private Sub ExpansionBusProbe(ln As Link, p As String)
            ln.Reply("06" & GetValue("bench", "expbus", "000000"))
        End Sub

        <Request("F7")>
        Private Sub ModbusProbe(ln As Link, p As String)
            ln.Reply("08" & GetValue("bench", "modbus", "00000"))
        End Sub

        ''' <summary>Serial number write, kept in [info] SERIAL.</summary>
        <Request("F6")>
        Private Sub WriteSerial(ln As Link, p As String)
            SetInfoField("SERIAL", 2, Function(v) p.Substring(2))
            ln.Reply("09")
        End Sub

        ''' <summary>"651" resets the software configuration: the written script and [conf] go.</summary>
        <Request("651")>
        Private Sub ResetConfiguration(ln As Link, p As String)
            SetLines("conf", New List(Of String))
            If IO.File.Exists(ScriptPath) Then IO.File.Delete(ScriptPath)
            ln.Reply("9A1")
        End Sub

        ''' <summary>Application error log "650": one "9A00yyMMdd,ccccc,ppp" per code in [device] errors, then "9A00".</summary>
        <Request("650")>
        Private Sub ErrorLog(ln As Link, p As String)
            For Each c In GetValue("device", "errors").Split({" "c}, StringSplitOptions.RemoveEmptyEntries)
                ln.Reply("9A00" & DeviceClock().ToString("yyMMdd", CultureInfo.InvariantCulture) & "," & CInt(c).ToString("00000") & ",000")
            Next
            ln.Reply("9A00")
        End Sub
#End Region
    End Class
End Namespace
