' Manages the configuration link to a device over a local serial cable, a dialled modem line or
' the bt channel, selected by ComChannel (0 serial, 1 modem, 2 bt, 3 while loading an HCFX text).
' StartComs or StartBtComs opens the link and runs the password handshake, setting the ComChannel,
' TimeOut and Retries values that CheckComs, ReadConf and CloseComs later rely on. Exchanges go
' through TxSer and RxSer, and replies are judged from the shared RxBuf. CheckComs and ReadConf
' hold CommsSem around their exchanges. LoadHCFX feeds the lines of a text through the same frame
' parsers instead of reading from a link.
Imports System.Threading
Imports System.IO.Ports

Namespace UniversalConfigTool
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Comms
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public WithEvents LocalCom As New SerialPort
    ''' <summary>
    ''' CommsSem is typed As Object, so WaitOne and ReleaseMutex are late-bound calls, which needs
    ''' Option Strict Off. As a Mutex, it must be released on the thread that acquired it.
    ''' </summary>
    Public CommsSem As Object = New Mutex         'Communications (Comms File) semaphore
    Public OnLine As Boolean            ' True when the Local Com Channel is active or a connection is done through GSM
    Public ComChannel As Integer        ' Identifies the Communication Channel (0..)
    Public RxBuf As String
    Public TxBuf As String
    Public PassWord As String
    Dim TimeOut As Integer
    Dim Retries As Integer
    ''' <summary>
    ''' ReadConf resets FrameCounter and RxCounter on every retry. LoadHCFX resets FrameCounter
    ''' whenever the three-character frame code changes.
    ''' </summary>
    Dim FrameCounter As Int16
    Dim FrameIndex As Int16                ' Config Frame does not start always in #B0
    Dim RxCounter As Integer

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'Comms
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(176, 70)
        Me.Name = "Comms"
        Me.Text = "Comms"
        Me.ResumeLayout(False)

    End Sub

    Private Sub Comms_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub

    Public Function ScanPorts() As String()
        'Used to Scan Available COM Ports
        Dim PortNames() As String
        PortNames = SerialPort.GetPortNames()
        Return PortNames
    End Function

    ''' <summary>
    ''' Returns "OK" or "FAIL", or for a failed dial "NO DIALTONE", "NO CARRIER" or "BUSY". An empty
    ''' Address means a direct link with a 5 s TimeOut; otherwise the modem dials Address and
    ''' TimeOut is 10 s. Any runtime error jumps to Comms_Error.
    ''' </summary>
    Public Function StartComs(ByRef Port As Int16, ByRef Address As String, ByRef PW As String) As String
        On Error GoTo Comms_Error
        Retries = 3                                 ' Assume 3 Tries for specific functions
        Dim i As Int16

        Dim Result As String = "FAIL"

        ComChannel = 0
        If LocalCom.IsOpen() Then LocalCom.Close()

        ' The number is appended to the name, so Port 3 opens "COM3".
        LocalCom.PortName = "COM" & Port
        LocalCom.BaudRate = 9600
        LocalCom.Parity = Parity.None
        LocalCom.DataBits = 8
        LocalCom.Encoding = System.Text.Encoding.Default
        LocalCom.StopBits = StopBits.One
        LocalCom.ReadBufferSize = 32768
        LocalCom.WriteTimeout = 5000
        LocalCom.Handshake = Handshake.RequestToSend
        LocalCom.RtsEnable = True
        LocalCom.DtrEnable = True

        LocalCom.Open()
        If Not (LocalCom.IsOpen()) Then
            Return Result
        End If


        If Address = "" Then            ' Direct Connection ( Cable or BT)
            TimeOut = 5000
        Else                            ' Modem Connection
            TimeOut = 10000


            ' Try to Clear the GSM line

            TxGsm("ATE0", 1000)                 ' Disable Echo of Host Commands
            TxGsm("AT", 1000)
            If Not (Mid(RxBuf, 1, 2) = "OK") Then LocalCom.Close()

            TxGsm("AT\Q3", 1000)
            ' The dial waits up to 60000 ms for a reply. A reply containing CONNECT switches to
            ' channel 1 and raises the write timeout to 10 s.
            TxGsm("ATD" & Address, 60000)
            If InStr(RxBuf, "CONNECT") Then
                Result = "OK"
                LocalCom.WriteTimeout = 10000
                ComChannel = 1
            Else
                ' The checks run in this order, so if several texts appear the last match wins.
                ' The port is then closed, so the handshake block is skipped and this result
                ' string is returned.
                If InStr(RxBuf, "NO DIALTONE") Then Result = "NO DIALTONE"
                If InStr(RxBuf, "NO CARRIER") Then Result = "NO CARRIER"
                If InStr(RxBuf, "BUSY") Then Result = "BUSY"
                LocalCom.Close()

            End If
        End If

        If LocalCom.IsOpen Then
            TxSer("#FF", 0)      ' To have a delay in the Modem Time
            TxSer("#40", TimeOut)                ' Dummy (To force A Device Info Req) To have a delay in the Modem Time
            ' A "#BF" reply means the device needs no password.
            If Mid(RxBuf, 1, 3) = "#BF" Then
                Return "OK"
            Else
                If Mid(RxBuf, 1, 10) = "#PASSWORD?" Then
                    ' Allows up to three attempts. A supplied PW is resent unchanged on each
                    ' attempt; with an empty PW, fPWForm is shown and is expected to fill
                    ' PassWord. If PassWord is still empty, Len gives 0 (False) and that attempt
                    ' sends nothing.
                    For i = 1 To 3
                        If PW <> "" Then
                            PassWord = PW
                        Else
                            PassWord = ""
                            fPWForm.ShowDialog(Me)
                            Application.DoEvents()
                        End If
                        If Len(PassWord) Then
                            TxSer("#11" & PassWord, TimeOut)
                            If RxBuf = "#PassWord=1" Then
                                Return "OK"
                            End If
                        End If
                    Next i
                    LocalCom.Close()
                    Return "FAIL"
                Else
                    LocalCom.Close()
                    Return "FAIL"
                End If
            End If
        End If
        Return Result

' Shows the error text under the current model name, closes the port and reports "FAIL".
Comms_Error:    ' In case of error do all necessary to clean up the Comm structures, etc,etc,etc

        Result = "FAIL"
        MsgBox(Err.Description, MsgBoxStyle.Exclamation, CurrentDevice.ModelName)
        LocalCom.Close()
        Return Result
    End Function

    ''' <summary>
    ''' Connects by bt index using channel 2, a 30 s TimeOut and one retry for ReadConf. Unlike
    ''' StartComs, it always prompts for the password, up to three times.
    ''' </summary>
    Public Function StartBtComs(ByVal Index As Int32) As String
        Dim i As Int16
        Dim Result As String = "FAIL"
        Dim ConfRead As Boolean = False

        ComChannel = 2
        TimeOut = 30000
        Retries = 1

        If bt.Connect(Index) Then
            FlushRxSer()
            TxSer("#40", TimeOut)                ' Dummy (To force A Device Info Req) th
            If Mid(RxBuf, 1, 3) = "#BF" Then
                Result = "OK"
            ElseIf Mid(RxBuf, 1, 10) = "#PASSWORD?" Then
                For i = 1 To 3
                    PassWord = ""
                    fPWForm.ShowDialog(Me)
                    Application.DoEvents()
                    If Len(PassWord) Then
                        TxSer("#11" & PassWord, TimeOut)
                        If RxBuf = "#PassWord=1" Then
                            Result = "OK"
                            Return Result
                        End If
                    End If
                Next i
                bt.DisconnectRequest()
                Result = "FAIL"
            Else
                bt.DisconnectRequest()
                Result = "FAIL"
            End If
        Else
            bt.DisconnectRequest()
        End If

        Return Result

    End Function

    ''' <summary>
    ''' On Error Resume Next lets the teardown carry on past failures. For a modem, three "+" are
    ''' sent 200 ms apart with 1 s quiet periods around them to reach command mode, then ATH hangs
    ''' up. Channel 3 only clears OnLine.
    ''' </summary>
    Public Sub CloseComs()
        On Error Resume Next
        Select Case ComChannel
            Case 0
                LocalCom.Close()
            Case 1
                Delay(1000)
                LocalCom.Write("+")
                Delay(200)
                LocalCom.Write("+")
                Delay(200)
                LocalCom.Write("+")
                Delay(1000)
                TxGsm("ATH", 10000)
                LocalCom.Close()
            Case 2
                bt.DisconnectRequest()

        End Select
        OnLine = False
    End Sub
    ''' <summary>
    ''' Sends "#40" once, then polls RxSer in 1000 ms slices until "#BF" arrives or TimeOut elapses,
    ''' so TimeOut 5000 gives about five polls. If the link is already closed, it returns False
    ''' without taking CommsSem.
    ''' </summary>
    Public Function CheckComs() As Boolean
        Dim Result As Boolean = False
        Dim t As New Stopwatch

        If Not IsComOpen() Then Exit Function
        CommsSem.WaitOne()
        FlushRxSer()
        TxSer("#40", 0)
        t.Start()
        Do While t.ElapsedMilliseconds < TimeOut
            If Not IsComOpen() Then Exit Do
            RxSer(1000)
            If RxBuf = "#BF" Then
                Result = True
                Exit Do
            End If
        Loop
        CommsSem.ReleaseMutex()

        Return Result
    End Function
    Public Function IsComOpen() As Boolean
        Dim Result As Boolean = False

        ' Channel 3, or any other value, reports the link as closed.
        Select Case ComChannel
            Case 0, 1
                Result = fComms.LocalCom.IsOpen()
            Case 2
                Result = bt.btComStatus.ComOpen
        End Select
        Return Result
    End Function
    ''' <summary>
    ''' Requests the configuration with "#42" and reads frames until a reply does not start with
    ''' "#BD". A bare "#BD" marks the end and means success. Frames carrying data go to
    ''' ParseConfFrame, which advances Progress. A failed parse or any other reply restarts the
    ''' whole transfer, up to Retries times.
    ''' </summary>
    Public Function ReadConf(ByRef Progress As Integer) As Boolean

        Dim i As Int16
        Dim Result As Boolean = False

        If Not (IsComOpen()) Then Exit Function
        Progress = 0
        MacrosConf.Index = 0
        CommsSem.WaitOne()
        For i = 1 To Retries
            RxCounter = 0
            FrameCounter = 0
            FlushRxSer()
            TxSer("#42", 0)
            Do
                RxSer(TimeOut)
                If Mid(RxBuf, 1, 3) <> "#BD" Then Exit Do
                If RxBuf = "#BD" Then
                    Result = True
                    Exit For
                Else
                    If Not (ParseConfFrame(Progress)) Then Exit Do
                End If
            Loop
        Next i

        CommsSem.ReleaseMutex()
        ' Progress is forced to 100 only on success; after a failure it keeps whatever value
        ' parsing reached.
        If Result Then Progress = 100
        Return Result
    End Function
    ''' <summary>
    ''' Splits the text on LF and routes each line by its first three characters: "#BB" info, "#BD"
    ''' configuration, "#9F" IO numbers. Other lines are ignored, and the function returns True
    ''' whatever the content.
    ''' </summary>
    Public Function LoadHCFX(HCFX As String) As Boolean
        Dim i As Int32
        Dim Lines() As String
        Dim Code As String
        ' Static keeps LastCode between calls. If a new text starts with the same code that ended
        ' the previous one, FrameCounter is not reset.
        Static LastCode As String
        Dim Result As Boolean = False
        Dim NewDeviceID As Int16

        ComChannel = 3

        NewDeviceID = CurrentDevice.ID

        Lines = HCFX.Split(ControlChars.Lf)
        For Each Line As String In Lines
            RxBuf = Line
            ' Strips any leftover LF, then the CR that precedes each LF in CRLF text, so "#BD12\r"
            ' becomes "#BD12".
            RxBuf = RxBuf.Trim(Chr(10))
            RxBuf = RxBuf.Trim(Chr(13))
            Code = Mid(RxBuf, 1, 3)
            If Code <> LastCode Then
                LastCode = Code
                FrameCounter = 0
            End If
            Select Case Code
                Case "#BB"
                    ParseInfoFrame()
                    ' TargetDeviceChange runs only when an info frame changes CurrentDevice.ID,
                    ' and once for each such change.
                    If NewDeviceID <> CurrentDevice.ID Then
                        NewDeviceID = CurrentDevice.ID
                        TargetDeviceChange(CurrentDevice.ID)
                    End If
                Case "#BD"
                    ParseConfFrame(0)
                Case "#9F"
                    ParseDeviceIONumberInfo()
            End Select
        Next

        Result = True
        Return Result
    End Function

End Class
End Namespace
