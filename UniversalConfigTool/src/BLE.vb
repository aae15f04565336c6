' Wraps a Bluetooth Low Energy GATT link so it can be used like a polled serial port. Init opens
' the manager and picks a radio, and Discover starts a scan whose manager events fill BLEDevFound
' and raise DiscoverCompleted. Connect(Index) retries a connection until Client_OnConnect finds
' the RaltefenServUuid service and RaltefenCharUuid characteristic, then starts a worker thread.
' The worker reads the characteristic into a receive buffer and writes queued transmit text to it.
' UartTxString, UartRxChar and UartKbHit share those two buffers with it under BtUartBuffLock, and
' DisconnectRequest and Close stop it through DisconnectFlag.
Imports wclBluetooth
Imports wclCommon
Imports System.Text


Namespace UniversalConfigTool
Public Class BLE
    Inherits wclThread

    ''' <summary>
    ''' Compared by exact string equality with LongUuid.ToString in Client_OnConnect, so case and
    ''' format here must match that output.
    ''' </summary>
    Private Const RaltefenServUuid As String = "2ab70e92-9274-4f7c-92b2-ea3adb40f59e"
    Private Const RaltefenCharUuid As String = "1f59bc24-0198-4943-b0c2-64625a1a8f78"

    Private WithEvents Manager As wclBluetoothManager
    Private WithEvents Client As wclGattClient

    Private btRadio As wclBluetoothRadio
    Private btConnectedDevice As New btConDevice
    ''' <summary>
    ''' Set by DisconnectRequest and Close on the caller's side, then read and cleared by btThread
    ''' on the worker thread.
    ''' </summary>
    Private DisconnectFlag As Boolean
    Public BLEDevFound As New DevFound

    ''' <summary>
    ''' Parallel arrays with 65 slots (0 to 64), where Name(i) belongs to Address(i) and Index is
    ''' both the count of filled entries and the next free slot.
    ''' </summary>
    Public Class DevFound
        Public Address(64) As Long
        Public Name(64) As String
        Public Index As Integer
        Sub Clear()
            Dim i As Integer
            For i = 0 To 64
                Address(i) = 0
                Name(i) = ""
            Next
            Index = 0
        End Sub
    End Class

    Public btComStatus As New btStatus
    ''' <summary>
    ''' Connected is set by Client_OnConnect and btThread and cleared on disconnect, while ComOpen
    ''' gates every Uart* method so they return instead of waiting once the link is gone.
    ''' </summary>
    Public Class btStatus
        Public RadioAvailable As Boolean
        Public Connected As Boolean
        Public ComOpen As Boolean
        Public RSSI As SByte
        Sub Clear()
            RadioAvailable = False
            Connected = False
            ComOpen = False
            RSSI = 0
        End Sub
    End Class

    ''' <summary>
    ''' Filled by Client_OnConnect, and UARTCharacteristic is what Connect hands to UartEmulStart.
    ''' </summary>
    Public Class btConDevice
        Public Index As Integer
        Public Services() As wclGattService
        Public Characteristics() As wclGattCharacteristic
        Public UARTCharacteristic As wclGattCharacteristic
    End Class

    Public Event DiscoverCompleted()

    Private UARTEmul As Threading.Thread

    Private UARTChr As wclGattCharacteristic
    ''' <summary>
    ''' Each buffer is an append-only string: the write pointer equals its length, and the read
    ''' pointer counts characters already consumed. When the two pointers meet, the buffer and both
    ''' pointers are reset to empty so the string does not grow without limit.
    ''' </summary>
    Private btUartTxBuff As String = ""
    Private btUartRxBuff As String = ""
    Private btUartTxRdP As Integer = 0
    Private BtUartTxWrP As Integer = 0
    Private btUartRxRdP As Integer = 0
    Private BtUartRxWrP As Integer = 0
    Private BtThreadClose As Boolean = False
    Private BtUartBuffLock As New Object


    ''' <summary>
    ''' If no usable radio is found, GetRadio returns Nothing, btRadio.Available throws, and the
    ''' catch leaves RadioAvailable False from the Clear above.
    ''' </summary>
    Public Sub Init()
        btComStatus.Clear()
        BLEDevFound.Clear()
        Try
            Me.Manager = New wclBluetooth.wclBluetoothManager
            Me.Client = New wclBluetooth.wclGattClient
            Me.Manager.Open()
            btRadio = GetRadio()
            btComStatus.RadioAvailable = btRadio.Available
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Reasserts DisconnectFlag every 10 ms until the worker thread has ended, because btThread
    ''' clears the flag when it acts on it; only then are the client and manager closed.
    ''' </summary>
    Public Sub Close()
        Try
            Do While UARTEmul IsNot Nothing AndAlso UARTEmul.IsAlive
                DisconnectFlag = True
                Delay(10)
            Loop
            Me.Client.Disconnect()
            Me.Manager.Close()
            Me.Client = Nothing
            Me.Manager = Nothing
            btRadio = Nothing
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Starts a 5-second LE scan and returns at once; results arrive later through the
    ''' OnDiscoveringStarted, OnDeviceFound and OnDiscoveringCompleted handlers.
    ''' </summary>
    Public Function Discover() As Boolean
        btRadio.Discover(5, wclBluetoothDiscoverKind.dkLowEnergy)
        Return True
    End Function

    ''' <summary>
    ''' Retries for up to 10 seconds. Each attempt calls Client.Connect and then waits 100 ms,
    ''' during which Delay keeps the message loop running so Client_OnConnect can set Connected;
    ''' success records the index and starts the UART worker.
    ''' </summary>
    Public Function Connect(Index As Integer) As Boolean
        Dim btConStopWatch As New Stopwatch
        Dim Retorno As Boolean

        fBT_Debug.Anadir("btConnect Start")
        Retorno = False
        btComStatus.Connected = False
        btComStatus.ComOpen = False
        btConStopWatch.Start()
        Do While btConStopWatch.ElapsedMilliseconds < 10000
            ' Index refers to a slot filled during the last discovery.
            Me.Client.Address = BLEDevFound.Address(Index)
            Me.Client.Connect(btRadio)
            Delay(100)
            If btComStatus.Connected = True Then
                fBT_Debug.Anadir("btConnect Success")
                Retorno = True
                btConnectedDevice.Index = Index
                UartEmulStart(btConnectedDevice.UARTCharacteristic)
                Exit Do
            End If
        Loop
        If Retorno = False Then
            fBT_Debug.Anadir("btConnect Fail")
            Client.Disconnect()
        End If
        fBT_Debug.Anadir("btConnect Exit")
        Return Retorno
    End Function

    ''' <summary>
    ''' Runs after each connect attempt. It reads the service list, reads the characteristics of the
    ''' matching service and stores the matching characteristic; Connected becomes True only when
    ''' both UUIDs are found, and Connect polls that flag.
    ''' </summary>
    Private Sub Client_OnConnect(Sender As Object, Error1 As Integer) Handles Client.OnConnect
        Dim i As Short
        Dim j As Short
        Dim Result As Integer
        Dim Services() As wclGattService = Nothing
        Dim Chars() As wclGattCharacteristic
        Result = Me.Client.ReadServices(wclGattOperationFlag.goReadFromDevice, Services)
        If Result = 0 Then
            If Services IsNot Nothing Then
                i = 0
                For Each Dev As wclGattService In Services
                    If Services(i).Uuid.LongUuid.ToString = RaltefenServUuid Then
                        Chars = GetCharacteristics(Services(i))
                        If Chars IsNot Nothing Then
                            j = 0
                            For Each Characteristic As wclGattCharacteristic In Chars
                                If Chars(j).Uuid.LongUuid.ToString = RaltefenCharUuid Then
                                    btConnectedDevice.Services = Services
                                    btConnectedDevice.Characteristics = Chars
                                    btConnectedDevice.UARTCharacteristic = Chars(j)
                                    btComStatus.Connected = True
                                    ' Leaves only the characteristic loop, so the outer service
                                    ' loop goes on to the remaining services.
                                    Exit For
                                End If
                                j += 1
                            Next
                        End If
                    End If
                    i += 1
                Next
            End If
        End If
    End Sub

    Private Function GetServices() As wclGattService()
        Dim Result As Integer
        Dim Services() As wclGattService = Nothing

        fBT_Debug.Anadir("btGetServices Start")
        If Me.Client IsNot Nothing Then
            Result = Me.Client.ReadServices(wclGattOperationFlag.goReadFromDevice, Services)
            If Result = 0 Then '  success
                If Services IsNot Nothing Then
                    fBT_Debug.Anadir("btGetServices Success")
                Else
                    fBT_Debug.Anadir("btGetServices Services = Nothing")
                End If
            Else
                Services = Nothing
                fBT_Debug.Anadir("btGetServices Error")
            End If
        Else
            fBT_Debug.Anadir("btGetServices Client = Nothing")
        End If
        GetServices = Services
        fBT_Debug.Anadir("btGetServices Exit")
    End Function


    ''' <summary>
    ''' Returns Nothing when the client is not connected or the read fails.
    ''' </summary>
    Private Function GetCharacteristics(Service As wclGattService) As wclGattCharacteristic()
        Dim Chars() As wclGattCharacteristic = Nothing
        Dim ChrCount As Integer
        fBT_Debug.Anadir("btGetCharacteristics Start")
        If Client.State = wclCommunication.wclClientState.csConnected Then
            ' The return value is a result code rather than a count: zero means success, and any
            ' other value discards the array.
            ChrCount = Client.ReadCharacteristics(Service, wclGattOperationFlag.goReadFromDevice, Chars)
            If ChrCount <> 0 Then
                Chars = Nothing
                fBT_Debug.Anadir("btGetCharacteristics Error")
            Else
                fBT_Debug.Anadir("btGetCharacteristics Success")
            End If
        End If
        fBT_Debug.Anadir("btGetCharacteristics Exit")

        Return Chars
    End Function

    ''' <summary>
    ''' Returns "" when not connected, when the read fails, or when the value is empty or starts
    ''' with a zero byte; btThread treats "" as nothing received.
    ''' </summary>
    Private Function GetCharValue(Characteristic As wclGattCharacteristic) As String
        Dim Result As Integer
        Dim Value() As Byte = Nothing
        Dim Retorno As String = ""
        If Me.Client.State = wclCommunication.wclClientState.csConnected Then '  check a client state
            Result = Me.Client.ReadCharacteristicValue(Characteristic, wclGattOperationFlag.goReadFromDevice, Value, wclGattProtectionLevel.plNone)
            If Result = 0 AndAlso Value IsNot Nothing AndAlso Value.Length > 0 AndAlso Value(0) <> 0 Then '  success
                Retorno = Encoding.Default.GetString(Value)
            End If
        End If
        Return Retorno
    End Function

    ''' <summary>
    ''' Returns True only when the client is connected and the write's result code is zero.
    ''' </summary>
    Private Function SetCharValue(Characteristic As wclGattCharacteristic, Value As String) As Boolean
        Dim Result As Integer
        Dim Retorno As Boolean = False
        If Me.Client.State = wclCommunication.wclClientState.csConnected Then
            Result = Me.Client.WriteCharacteristicValue(Characteristic, Encoding.Default.GetBytes(Value), wclGattProtectionLevel.plNone)
            If Result = 0 Then
                Retorno = True
            End If
        End If
        Return Retorno
    End Function

    Public Function GetRSSI() As SByte
        Dim Result As Integer
        Dim RSSI As SByte = 0


        ' Queries the signal strength of the address the client was last pointed at.
        Result = btRadio.GetRemoteRssi(Client.Address, RSSI)
        If Result = 0 Then
            GetRSSI = RSSI
        End If
    End Function

    ''' <summary>
    ''' Only sets the flag; btThread clears the status, disconnects and exits on its next loop pass.
    ''' </summary>
    Public Sub DisconnectRequest()
        DisconnectFlag = True
    End Sub

    Private Sub Manager_OnDiscoveringStarted(Sender As Object, Radio As wclBluetoothRadio) Handles Manager.OnDiscoveringStarted
        BLEDevFound.Clear()
        fBT_Debug.Anadir("DiscoveringStarted")
    End Sub

    ''' <summary>
    ''' Only addresses the radio reports as LE are kept, and extras beyond the 65 slots are dropped.
    ''' Names are filled in later by Manager_OnDiscoveringCompleted.
    ''' </summary>
    Private Sub Manager_OnDeviceFound(Sender As Object, Radio As wclBluetoothRadio, Address As Long) Handles Manager.OnDeviceFound
        Dim Result As Integer
        Dim DevType As wclBluetoothDeviceType = wclBluetoothDeviceType.dtLowEnergy
        fBT_Debug.Anadir("DeviceFound")
        Result = btRadio.GetRemoteDeviceType(Address, DevType)
        If Result = 0 Then
            fBT_Debug.Anadir("DeviceFound.GetRemoteDeviceType Success")
            If DevType = wclBluetoothDeviceType.dtLowEnergy Then
                If BLEDevFound.Index < BLEDevFound.Address.Length Then
                    BLEDevFound.Address(BLEDevFound.Index) = Address
                    BLEDevFound.Index += 1
                End If
                fBT_Debug.Anadir("DeviceFound: " + Address.ToString)
            Else
                fBT_Debug.Anadir("DeviceFound is not BLE. DeviceType = " + DevType.ToString)
            End If
        Else
            fBT_Debug.Anadir("GetRemoteDeviceType Error = " + Result.ToString)
        End If
    End Sub

    ''' <summary>
    ''' Looks up a name for each stored address. Failed lookups leave the Name slot as the "" set by
    ''' Clear, and DiscoverCompleted is then raised.
    ''' </summary>
    Private Sub Manager_OnDiscoveringCompleted(Sender As Object, Radio As wclBluetoothRadio, Error1 As Integer) Handles Manager.OnDiscoveringCompleted
        Dim DevName As String = ""
        Dim Result As Integer
        Dim i As Integer
        ' Makes any error carry on to the next statement, so DiscoverCompleted is still raised.
        On Error Resume Next
        fBT_Debug.Anadir("DiscoveringCompleted")
        For i = 0 To BLEDevFound.Index - 1
            Result = btRadio.GetRemoteName(BLEDevFound.Address(i), DevName)
            If Result = 0 Then
                BLEDevFound.Name(i) = DevName
                fBT_Debug.Anadir("DiscoveringCompleted.GetRemoteName = " + DevName)
            Else
                fBT_Debug.Anadir("DiscoveringCompleted.GetRemoteName Error")
            End If
        Next
        RaiseEvent DiscoverCompleted()
    End Sub

    Private Sub Client_OnDisconnect(Sender As Object, Reason As Integer) Handles Client.OnDisconnect
        btComStatus.Connected = False
        btComStatus.ComOpen = False
    End Sub


    ''' <summary>
    ''' A single radio is returned whatever its API; with several, the first one not using the
    ''' BlueSoleil API wins, and Nothing is returned if none qualifies.
    ''' </summary>
    Private Function GetRadio() As wclBluetoothRadio

        If Me.Manager.Count = 1 Then
            Return Me.Manager(0)
        End If

        For i As Integer = 0 To Me.Manager.Count - 1
            If Me.Manager(i).Api <> wclBluetoothApi.baBlueSoleil Then
                Return Me.Manager(i)
            End If
        Next

        Return Nothing
    End Function

    ''' <summary>
    ''' Waits at least TimeOut milliseconds, pumping window messages about every millisecond so UI
    ''' and event handlers keep running on the calling thread.
    ''' </summary>
    Private Sub Delay(ByRef TimeOut As Integer)
        Dim SW As New Stopwatch
        SW.Start()
        Do Until SW.ElapsedMilliseconds >= TimeOut
            Application.DoEvents()
            Threading.Thread.Sleep(1)
        Loop
    End Sub


    ''' <summary>
    ''' Opens the emulated port before the worker starts, so Uart* callers can queue data right
    ''' away.
    ''' </summary>
    Public Sub UartEmulStart(UARTCharacteristic As wclGattCharacteristic)
        UARTChr = UARTCharacteristic
        btComStatus.ComOpen = True
        UARTEmul = New Threading.Thread(AddressOf btThread)
        UARTEmul.Start()
    End Sub

    Public Sub UartTxString(Texto As String)
        ' Blocks the caller, in 10 ms steps, while more than 2048 characters are still queued, and
        ' gives up if the port closes meanwhile.
        While btUartTxBuff.Length > 2048
            If btComStatus.ComOpen = False Then Exit Sub
            Delay(10)
        End While
        If btComStatus.ComOpen = False Then Exit Sub
        SyncLock BtUartBuffLock
            btUartTxBuff += Texto
            BtUartTxWrP = btUartTxBuff.Length
        End SyncLock
    End Sub

    ''' <summary>
    ''' Blocks until one character is available and returns it. If the port closes first it returns
    ''' Nothing, which is Chr(0).
    ''' </summary>
    Public Function UartRxChar() As Char
        Dim RxChar As Char = Nothing
        Dim RxData As Boolean = False
        Do While btComStatus.ComOpen = True
            SyncLock BtUartBuffLock
                If BtUartRxWrP > btUartRxRdP Then
                    ' GetChar is 1-based, so with RdP 0 the first character read is position 1.
                    RxChar = GetChar(btUartRxBuff, btUartRxRdP + 1)
                    btUartRxRdP += 1
                    RxData = True
                End If
                If BtUartRxWrP = btUartRxRdP Then
                    btUartRxBuff = ""
                    btUartRxRdP = 0
                    BtUartRxWrP = 0
                End If
            End SyncLock
            If RxData Then Exit Do
            Delay(10)
        Loop
        Return RxChar
    End Function

    ''' <summary>
    ''' With Timeout above zero it checks about every 10 ms until data arrives, the timeout passes
    ''' or the port closes; with zero or less it checks once. It never consumes data and returns
    ''' False when the port is closed.
    ''' </summary>
    Public Function UartKbHit(Timeout As Integer) As Boolean
        Dim Retorno As Boolean = False
        Dim btUartTimeOut As New Stopwatch
        If btComStatus.ComOpen = False Then Exit Function
        btUartTimeOut.Start()

        If Timeout > 0 Then
            Do Until btUartTimeOut.ElapsedMilliseconds >= Timeout
                If btComStatus.ComOpen = False Then Exit Do
                SyncLock BtUartBuffLock
                    If BtUartRxWrP > btUartRxRdP Then
                        Retorno = True
                    End If
                End SyncLock
                If Retorno Then Exit Do
                Delay(10)
            Loop
        Else
            SyncLock BtUartBuffLock
                If BtUartRxWrP > btUartRxRdP Then
                    Retorno = True
                End If
            End SyncLock
        End If

        Return Retorno
    End Function

    ''' <summary>
    ''' The worker loop runs while the client reports csConnected. Each pass polls the
    ''' characteristic once for received text, then sends queued text in up to 5 writes of up to 200
    ''' characters, so at most 1000 characters go out per pass.
    ''' </summary>
    Private Sub btThread()
        Dim Rxd As String
        Dim Txd As String = ""
        Dim i, j As Integer
        btComStatus.Connected = True
        btComStatus.ComOpen = True
        DisconnectFlag = False
        Do While Client.State = wclCommunication.wclClientState.csConnected
            If DisconnectFlag = True Then
                DisconnectFlag = False
                btComStatus.Connected = False
                btComStatus.ComOpen = False
                Client.Disconnect()
                Exit Do
            End If

            Rxd = GetCharValue(UARTChr)
            If Rxd <> "" Then
                fPrincipal.LedRxOn()
                SyncLock BtUartBuffLock
                    btUartRxBuff += Rxd
                    BtUartRxWrP = btUartRxBuff.Length
                End SyncLock
            End If

            ' Example: with 450 characters queued, writes of 200, 200 and 50 are made. On the
            ' third write, the check after the 50th character finds the pointers equal and resets
            ' the buffer, and the last two passes find nothing to send.
            For i = 1 To 5
                Txd = ""
                SyncLock BtUartBuffLock
                    For j = 1 To 200
                        If BtUartTxWrP > btUartTxRdP Then
                            Txd += CStr(GetChar(btUartTxBuff, btUartTxRdP + 1))
                            btUartTxRdP += 1
                        Else
                            btUartTxBuff = ""
                            btUartTxRdP = 0
                            BtUartTxWrP = 0
                            Exit For
                        End If
                    Next
                End SyncLock
                If Txd <> "" Then
                    fPrincipal.LedTxOn()
                    SetCharValue(UARTChr, Txd)
                End If
            Next

            ' Yields for about a millisecond so the polling loop does not spin at full speed.
            Threading.Thread.Sleep(1)
        Loop
        btComStatus.Connected = False
        btComStatus.ComOpen = False
    End Sub

End Class
End Namespace
