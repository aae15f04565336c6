Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading
Imports UniversalConfigTool.Globales

Namespace UniversalConfigTool.Tests

    ''' <summary>
    ''' The Bluetooth LE link (BLE.vb) through the Bluetooth stand-in (stubs/wclBluetooth),
    ''' whose UART characteristic is piped to the device stand-in on a loopback TCP port.
    ''' </summary>
    <Collection("UI")>
    Public Class BleTests
        Implements IClassFixture(Of StandIn), IDisposable

        Private ReadOnly overTcp As Process

        Public Sub New(dev As StandIn)
            If fPrincipal Is Nothing OrElse fPrincipal.IsDisposed Then StartTests.StartPrincipal("1", "")
            Dim free As New TcpListener(IPAddress.Loopback, 0)
            free.Start()
            Dim port = CType(free.LocalEndpoint, IPEndPoint).Port
            free.Stop()
            ' The same controller (profile) also served on the port the Bluetooth stand-in is pointed at.
            overTcp = Process.Start(New ProcessStartInfo("mono", $"{dev.Dir}/standin/DeviceStandIn.exe --profile {dev.Dir}/profile.ini --script {dev.Dir}/script.txt --tcp {port}") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            overTcp.BeginOutputReadLine()
            StandIn.Wait(Function() Listening(port), 30)
            ' Set only after the port answers, so a search never targets a port that nobody serves
            ' yet.
            Environment.SetEnvironmentVariable("WCL_STANDIN_BLE", "127.0.0.1:" & port)
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            ' Cleared before the kill so later tests do not inherit the address of a dead port.
            Environment.SetEnvironmentVariable("WCL_STANDIN_BLE", Nothing)
            overTcp.Kill()
        End Sub

        ''' <summary>
        ''' True when a TCP connection succeeds; the connection is closed at once. A refused
        ''' connection raises SocketException and gives False, which makes this usable as a polling
        ''' condition for StandIn.Wait.
        ''' </summary>
        Private Shared Function Listening(port As Integer) As Boolean
            Try
                Using c As New TcpClient("127.0.0.1", port)
                End Using
                Return True
            Catch ex As SocketException
                Return False
            End Try
        End Function

        Private Shared Function SearchBluetooth() As Boolean
            ' Discovery events are posted to the UI thread's context, as under Application.Run.
            SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
            ' The search button can be disabled while an earlier search or link is still active,
            ' so the test waits for it first.
            If Not StandIn.Wait(Function() fGeneral.SearchBtButton.Enabled) Then Return False
            fGeneral.SearchBtButton.PerformClick()
            Return StandIn.Wait(Function() fGeneral.Puerto.Items.Contains("STAND-IN") AndAlso fGeneral.IniCom.Enabled)
        End Function

        <Fact>
        Public Sub SearchListsTheDeviceWhichConnectsReadsAndDisconnectsOverBluetooth()
            Assert.True(SearchBluetooth())
            fGeneral.IniCom.PerformClick()
            Assert.True(StandIn.Wait(Function() fComms.OnLine AndAlso fGeneral.ComStat.Text = fLang.Translate("Conectado") AndAlso fGeneral.Leer.Enabled))
            ' Channel 2 is the Bluetooth link; the cable tests expect 0 and the modem test expects
            ' 1.
            Assert.Equal(2, fComms.ComChannel)
            Try
                fGeneral.Leer.PerformClick()
                Assert.True(StandIn.Wait(Function() fGeneral.NameBox.Text = "Pozo 1" AndAlso fGeneral.ComStat.Text = fLang.Translate("Configuración descargada con éxito")))
                Assert.Equal("Nivel", DigitalConf(1).Nombre)
            Finally
                ' The same button toggles the link, so this click disconnects. It sits in Finally
                ' so a failed read still leaves the link closed for the next test.
                fGeneral.IniCom.PerformClick()
            End Try
            ' Checks that the link, the port and the Bluetooth object all report closed, not just
            ' the on-line flag.
            Assert.True(StandIn.Wait(Function() Not fComms.OnLine AndAlso Not fComms.IsComOpen() AndAlso Not bt.btComStatus.Connected))
        End Sub

        <Fact>
        Public Sub BtDebugTypedAsStationNameOpensTheBluetoothLogWithTheLinksLog()
            ' Typing this name acts as a command: the debug window opens and the name box is
            ' cleared again.
            fGeneral.NameBox.Text = "#BTDEBUG#"
            Try
                Assert.True(StandIn.Wait(Function() fBT_Debug.Visible))
                Assert.Equal("", fGeneral.NameBox.Text)
                Assert.True(SearchBluetooth())
                ' The debug window collects the discovery log, including the remote name read
                ' during the search.
                Assert.Contains("DiscoveringCompleted.GetRemoteName = ~STAND-IN", fBT_Debug.TextWin.Text)
            Finally
                fBT_Debug.Hide()
            End Try
        End Sub

    End Class
End Namespace
