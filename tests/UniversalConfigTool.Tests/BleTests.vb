Imports System.Net
Imports System.Net.Sockets
Imports System.Threading
Imports UniversalConfigTool.Globales

Namespace UniversalConfigTool.Tests

    ''' <summary>Issue 7: the Bluetooth LE link (BLE.vb) through the Bluetooth stand-in, whose UART
    ''' characteristic is piped to a small controller on a loopback port.</summary>
    Public Class BleTests

        Private Shared Main As Principal

        ''' <summary>The main window, loaded once as the program starts it (Principal_Load creates bt and runs bt.Init).</summary>
        Private Shared Function Program() As Principal
            If Main Is Nothing Then
                Main = New Principal
                Main.Show()
            End If
            ' Discovery events are posted to the UI thread's context, as in the program.
            SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
            Return Main
        End Function

        Private Shared Function WaitFor(cond As Func(Of Boolean), Optional ms As Integer = 10000) As Boolean
            Dim sw = Stopwatch.StartNew()
            Do Until cond() OrElse sw.ElapsedMilliseconds > ms
                Application.DoEvents()
                Thread.Sleep(5)
            Loop
            Return cond()
        End Function

        Private Shared Function Ctl(Of T As Control)(f As Form, name As String) As T
            Return CType(f.Controls.Find(name, True)(0), T)
        End Function

        ''' <summary>A controller on 127.0.0.1 that answers 40 and 42, or drops the link on 40.</summary>
        Private Class Controller
            Implements IDisposable
            Private ReadOnly Listener As New TcpListener(IPAddress.Loopback, 0)
            Public Closed As Boolean
            Public DropOnCheck As Boolean

            Public Sub New()
                Listener.Start()
                Environment.SetEnvironmentVariable("WCL_STANDIN_BLE", "127.0.0.1:" & CType(Listener.LocalEndpoint, IPEndPoint).Port)
                Dim t As New Thread(AddressOf Serve) With {.IsBackground = True}
                t.Start()
            End Sub

            Private Shared Function Frame(p As String) As Byte()
                Dim s = Text.Encoding.ASCII.GetBytes(p).Sum(Function(b) CInt(b)) And 255
                Return Text.Encoding.ASCII.GetBytes("#" & s.ToString("X2") & ";" & p & vbCr)
            End Function

            Private Sub Serve()
                Try
                    Using c = Listener.AcceptTcpClient(), s = c.GetStream()
                        Dim line = ""
                        Do
                            Dim b = s.ReadByte()
                            If b < 0 Then Exit Do
                            If b <> 13 Then line &= ChrW(b) : Continue Do
                            Dim p = line.Substring(line.IndexOf(";"c) + 1)
                            line = ""
                            Dim replies As String() = {}
                            If p = "40" AndAlso DropOnCheck Then Exit Do
                            If p = "40" Then replies = {"BF"}
                            If p = "42" Then replies = {"BD000DNAME,Pozo BT", "BD"}
                            For Each r In replies
                                s.Write(Frame(r), 0, Frame(r).Length)
                            Next
                        Loop
                    End Using
                Catch ex As Exception
                End Try
                Closed = True
            End Sub

            Public Sub Dispose() Implements IDisposable.Dispose
                Listener.Stop()
                Environment.SetEnvironmentVariable("WCL_STANDIN_BLE", Nothing)
            End Sub
        End Class

        <Fact>
        Public Sub SearchListsTheDeviceThenConnectReadAndDisconnectOverBluetooth()
            Program()
            Using dev As New Controller
                Dim puerto = Ctl(Of ComboBox)(fGeneral, "Puerto")
                Assert.True(bt.Discover())
                Assert.True(WaitFor(Function() puerto.Items.Contains("STAND-IN")))

                Assert.Equal("OK", fComms.StartBtComs(0))
                Assert.True(fComms.IsComOpen())
                Assert.True(fComms.ReadConf(0))
                Assert.Equal("Pozo BT", GeneralConf.Nombre)

                fComms.CloseComs()
                Assert.True(WaitFor(Function() dev.Closed AndAlso Not bt.btComStatus.ComOpen))
            End Using
        End Sub

        <Fact>
        Public Sub ALinkTheDeviceDropsDuringConnectFailsAndIsClosed()
            Program()
            Using dev As New Controller With {.DropOnCheck = True}
                Assert.True(bt.Discover())
                Assert.True(WaitFor(Function() bt.BLEDevFound.Index = 1))
                Assert.Equal("FAIL", fComms.StartBtComs(0))
                Assert.True(WaitFor(Function() Not bt.btComStatus.ComOpen))
            End Using
        End Sub

        <Fact>
        Public Sub BtDebugTypedAsStationNameOpensTheBluetoothLogWithTheLinksLog()
            Program()
            Dim nameBox = Ctl(Of TextBox)(fGeneral, "NameBox")
            nameBox.Text = "#BTDEBUG#"
            Assert.True(WaitFor(Function() fBT_Debug.Visible))
            Assert.Equal("", nameBox.Text)

            bt.Discover()
            Assert.True(WaitFor(Function() Ctl(Of RichTextBox)(fBT_Debug, "TextWin").Text.Contains("DiscoveringCompleted")))
        End Sub

    End Class
End Namespace
