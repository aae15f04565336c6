' Stand-in of the controller: it is not the device's firmware. It answers the program's framed
' protocol from a profile file, on a pseudo-terminal line and optionally on a loopback TCP port.
'
' Usage: mono DeviceStandIn.exe [--profile FILE] [--script FILE] [--line PATH]... [--tcp PORT]
'   --line PATH   serial line to serve (the stand-in's end of a socat pty pair); may be repeated
'   --tcp PORT    also serve byte streams on 127.0.0.1:PORT (e.g. for the BLE stand-in)
'   --profile     profile the answers come from (default profile.ini in the working directory)
'   --script      file that keeps the last configuration script written (default script.txt)
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Namespace DeviceStandIn
    Public Module Program
        Public Sub Main(args As String())
            Dim profile As String = "profile.ini"
            Dim script As String = "script.txt"
            Dim lines As New List(Of String)
            Dim tcpPort As Integer = 0
            Dim i As Integer = 0
            While i < args.Length - 1
                Select Case args(i)
                    Case "--profile" : profile = args(i + 1)
                    Case "--script" : script = args(i + 1)
                    Case "--line" : lines.Add(args(i + 1))
                    Case "--tcp" : tcpPort = CInt(args(i + 1))
                End Select
                i += 2
            End While

            Dim dev As New Device(Path.GetFullPath(profile), Path.GetFullPath(script))
            For Each p In lines
                Dim name = p
                Dim t As New Thread(Sub() ServeLine(dev, name)) With {.IsBackground = True}
                t.Start()
            Next
            If tcpPort > 0 Then
                Dim listener As New TcpListener(IPAddress.Loopback, tcpPort)
                Try
                    listener.Start()
                    Console.WriteLine("stand-in: listening on 127.0.0.1:" & tcpPort)
                    Dim t As New Thread(Sub() AcceptLoop(dev, listener)) With {.IsBackground = True}
                    t.Start()
                Catch ex As SocketException
                    Console.WriteLine("stand-in: no TCP line, " & ex.Message)
                End Try
            End If
            Console.WriteLine("stand-in: ready")
            Thread.Sleep(Timeout.Infinite)
        End Sub

        ' A pty end reads EIO while nobody holds the other end open, so the line is reopened.
        Private Sub ServeLine(dev As Device, name As String)
            Do
                Try
                    Using fs As New FileStream(name, FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite, 1)
                        Console.WriteLine("stand-in: serving " & name)
                        Dim ln As New Link(dev, fs, name)
                        ln.Run()
                    End Using
                Catch ex As Exception
                    Console.WriteLine("stand-in: " & name & ": " & ex.Message)
                End Try
                Thread.Sleep(200)
            Loop
        End Sub

        Private Sub AcceptLoop(dev As Device, listener As TcpListener)
            Do
                Dim client = listener.AcceptTcpClient()
                Dim t As New Thread(Sub()
                                        Using client
                                            Dim ln As New Link(dev, client.GetStream(), "tcp")
                                            Try
                                                ln.Run()
                                            Catch ex As Exception
                                                Console.WriteLine("stand-in: tcp: " & ex.Message)
                                            End Try
                                        End Using
                                    End Sub) With {.IsBackground = True}
                t.Start()
            Loop
        End Sub
    End Module
End Namespace
