' Stand-in of the controller: configuration read ("42" -> "BDnnn" frames from [conf]) and write
' ("45nnn"/"55nnnn" script lines, closed by "46nnn"/"56nnnn"). A written script is kept whole in
' the script file, and the lines that have a read-back frame are translated into [conf].

Namespace DeviceStandIn
    Partial Public Class Device

        <Request("42")>
        Private Sub ReadConf(ln As Link, p As String)
            Dim frames As New List(Of String) From {"DNAME," & GetValue("device", "name"), "ZID," & GetValue("device", "zid")}
            frames.AddRange(Lines("conf"))
            For n = 0 To frames.Count - 1
                ln.Reply("BD" & n.ToString("000") & frames(n))
            Next
            ln.Reply("BD")
        End Sub

        ' Lines are not answered: a late acknowledgement would be read in place of "B91".
        <Request("45")> <Request("55")>
        Private Sub ConfLine(ln As Link, p As String)
            Dim digits = If(p.StartsWith("45"), 3, 4)
            Dim n = CInt(Val(p.Substring(2, digits)))
            If n = 0 OrElse Not ln.Session.ContainsKey("script") Then ln.Session("script") = New List(Of String)
            Dim script = CType(ln.Session("script"), List(Of String))
            If n = script.Count Then script.Add(p.Substring(2 + digits))
        End Sub

        <Request("46")> <Request("56")>
        Private Sub ConfEnd(ln As Link, p As String)
            Dim ok = p.StartsWith("46")
            Dim script = If(ln.Session.ContainsKey("script"), CType(ln.Session("script"), List(Of String)), New List(Of String))
            ln.Session.Remove("script")
            If script.Count <> CInt(Val(p.Substring(2))) Then
                ln.Reply(If(ok, "B90", "A90"))
                Return
            End If
            IO.File.WriteAllText(ScriptPath, String.Join(vbLf, script))
            ApplyScript(script)
            ln.Reply(If(ok, "B91", "A91"))
        End Sub

        ' Script keys whose read-back frame is "KEY2,value".
        Private Shared ReadOnly SameValue As New Dictionary(Of String, String) From {
            {"CSM", "SMC"}, {"PTLF", "PTLF"}, {"REST", "REST"}, {"RETRYMAX", "RENVN"}, {"RETRYTIME", "RENVT"},
            {"SMSTXDEL", "SMSTXDEL"}, {"DTMFACKREQ", "DTMFACKREQ"}, {"NARETRIES", "NARETRIES"}, {"MAXSMSDAY", "MAXSMSDAY"},
            {"TZ", "TZ"}, {"NTPSERVER", "NTPSERVER"}, {"SAMPLERATE", "SRATE"}, {"OUTDEV", "OUTDEV"}, {"DIAF", "DIAF"},
            {"BDFL", "BDFL"}, {"EXPSPLIT", "EXPSPLIT"}, {"LATITUDE", "LATI"}, {"LONGITUDE", "LONG"}}

        Private Sub ApplyScript(script As List(Of String))
            Dim conf = Lines("conf")
            Dim slot = conf.FindAll(Function(l) l.StartsWith("TLF,")).Count
            For Each line In script
                Dim eq = line.IndexOf("="c)
                Dim key = If(eq > 0, line.Substring(0, eq), line)
                Dim value = If(eq > 0, line.Substring(eq + 1), "")
                If key = "ID" Then
                    SetValue("device", "name", value)
                ElseIf key = "ZID" Then
                    SetValue("device", "zid", value)
                ElseIf key = "CLRTLF" Then
                    conf.RemoveAll(Function(l) l.StartsWith("TLF,"))
                    slot = 0
                ElseIf key = "+TLF" Then
                    conf.Add(TlfFrame(slot, value))
                    slot += 1
                ElseIf key.StartsWith("DINAME") AndAlso IsNumeric(key.Substring(6)) Then
                    Dim i = key.Substring(6)
                    Dim parts = value.Split(","c)
                    Replace(conf, "DIGITAL," & i & ",", "DIGITAL," & i & "," & parts(0) & "," & If(parts.Contains("NC"), "1", "0"))
                ElseIf SameValue.ContainsKey(key) Then
                    Replace(conf, SameValue(key) & ",", SameValue(key) & "," & value)
                End If
            Next
            SetLines("conf", conf)
        End Sub

        Private Shared Sub Replace(conf As List(Of String), prefix As String, frame As String)
            Dim k = conf.FindIndex(Function(l) l.StartsWith(prefix))
            If k >= 0 Then conf(k) = frame Else conf.Add(frame)
        End Sub

        ' "+TLF=num,Prio=p,PRVv[,MASK= a b][,MASKMODEm]" or with ",D0,A1" channels ->
        ' "TLF,slot,num,prio,priv,bitmask,maskmode,id0..id15".
        Private Shared Function TlfFrame(slot As Integer, value As String) As String
            Dim parts = value.Split(","c)
            Dim prio = "0", priv = "0", mode = "0"
            Dim bits = 0
            Dim ids As New List(Of String)
            For Each part In parts.Skip(1)
                If part.StartsWith("Prio=") Then
                    prio = part.Substring(5)
                ElseIf part.StartsWith("PRV") Then
                    priv = part.Substring(3)
                ElseIf part.StartsWith("MASKMODE") Then
                    mode = part.Substring(8)
                ElseIf part.StartsWith("MASK=") Then
                    ids.AddRange(part.Substring(5).Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                ElseIf part.Length = 2 AndAlso (part(0) = "D"c OrElse part(0) = "A"c) Then
                    bits = bits Or (1 << (CInt(Val(part.Substring(1))) + If(part(0) = "A"c, 8, 0)))
                End If
            Next
            While ids.Count < 16
                ids.Add("255")
            End While
            Return "TLF," & slot & "," & parts(0) & "," & prio & "," & priv & "," & If(bits = 0, 65535, bits) & "," & mode & "," & String.Join(",", ids)
        End Function
    End Class
End Namespace
