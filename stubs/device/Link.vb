' Stand-in of the controller: one line (pty or TCP stream) of the device stand-in. It splits the
' input into lines at CR or LF, checks and strips the "#HH;" frame of framed requests and hands
' them to Device.Dispatch; unframed lines (modem AT commands, raw streams) go to RawHandler when
' a handler has set one, else to Device.DispatchRaw.
Imports System.IO
Imports System.Text

Namespace DeviceStandIn
    Public Class Link
        Public ReadOnly Dev As Device
        Public ReadOnly Name As String
        Private ReadOnly io As Stream

        ' Per-line session state that handlers may use.
        Public Unlocked As Boolean
        Public Session As New Dictionary(Of String, Object)
        ''' <summary>When set, every unframed line goes here instead of Device.DispatchRaw.</summary>
        Public RawHandler As Action(Of Link, String)

        Public Sub New(dev As Device, io As Stream, name As String)
            Me.Dev = dev
            Me.io = io
            Me.Name = name
        End Sub

        ''' <summary>Checksum of a payload: sum of the first UTF-8 byte of each character, mod 256.</summary>
        Public Shared Function Checksum(payload As String) As Integer
            Dim s As Integer = 0
            For Each ch As Char In payload
                s += Encoding.UTF8.GetBytes(ch.ToString())(0)
            Next
            Return s And 255
        End Function

        Public Shared Function Frame(payload As String) As String
            Return "#" & Checksum(payload).ToString("X2") & ";" & payload & vbCr
        End Function

        ''' <summary>"#HH;payload" gives the payload, or Nothing when the checksum is wrong.</summary>
        Public Shared Function Unframe(line As String) As String
            If line.Length < 4 OrElse line(0) <> "#"c OrElse line(3) <> ";"c Then Return Nothing
            Dim hh As Integer
            If Not Integer.TryParse(line.Substring(1, 2), Globalization.NumberStyles.HexNumber, Nothing, hh) Then Return Nothing
            Dim p = line.Substring(4)
            If Checksum(p) <> hh Then Return Nothing
            Return p
        End Function

        ''' <summary>Sends one framed reply; payload is given without "#", e.g. "BF".</summary>
        Public Sub Reply(payload As String)
            Console.WriteLine(Name & " < " & payload)
            SendRaw(Frame(payload))
        End Sub

        ''' <summary>Sends text as it is, without a frame.</summary>
        Public Sub SendRaw(text As String)
            Dim b = Encoding.UTF8.GetBytes(text)
            SyncLock io
                io.Write(b, 0, b.Length)
                io.Flush()
            End SyncLock
        End Sub

        Public Sub Run()
            Dim buf(4095) As Byte
            Dim acc As New List(Of Byte)
            Do
                Dim n = io.Read(buf, 0, buf.Length)
                If n <= 0 Then Exit Do
                For k = 0 To n - 1
                    Dim b = buf(k)
                    If b = 13 OrElse b = 10 Then
                        If acc.Count > 0 Then
                            Dim text = Encoding.UTF8.GetString(acc.ToArray())
                            acc.Clear()
                            HandleLine(text)
                        End If
                    Else
                        acc.Add(b)
                    End If
                Next
            Loop
        End Sub

        Private Sub HandleLine(text As String)
            Dim start = text.IndexOf("#"c)
            If start >= 0 AndAlso text.Length >= start + 4 AndAlso text(start + 3) = ";"c Then
                Dim p = Unframe(text.Substring(start))
                If p Is Nothing Then
                    Console.WriteLine(Name & " > checksum error: " & text)
                    Return
                End If
                Console.WriteLine(Name & " > " & p)
                Dev.Dispatch(Me, p)
            Else
                Console.WriteLine(Name & " > (raw) " & text)
                If RawHandler IsNot Nothing Then
                    RawHandler(Me, text)
                Else
                    Dev.DispatchRaw(Me, text)
                End If
            End If
        End Sub
    End Class
End Namespace
