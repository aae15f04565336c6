' Methods that talk to the connected device through a text command protocol: each one builds a
' "#"-prefixed command, sends it with TxSer and reads the reply that is left in the shared RxBuf.
' The public exchange methods hold CommsSem from send to last reply, so exchanges from different
' callers don't overwrite each other's RxBuf. Replies are decoded by fixed character positions
' (Mid$) or by GetField, and the results go into CurrentDevice or ByRef arguments. Most methods
' report success as a Boolean. TxGsm and RxGsm run line-based exchanges on LocalCom without taking
' CommsSem, and TxString picks the output channel from ComChannel.
Imports wclCommon
Imports wclCommunication
Imports System.IO.Ports
Imports System.Threading

Namespace UniversalConfigTool
Partial Public Class Comms
    Inherits Form

    ''' <summary>
    ''' Sends "#51" and decodes an "#AE" reply by position: char 4 is the GSM state, chars 5-6 the
    ''' RSSI, char 7 the GPRS state and char 8 the radio technology. For example, "#AE11512" gives
    ''' GSM_READY, RSSI 15, GPRS_REGISTERED and 4G. Any other reply leaves CurrentDevice unchanged.
    ''' </summary>
    Public Sub ReadGsmStatus()
        CommsSem.WaitOne()

        TxSer("#51", TimeOut)
        If Mid$(RxBuf, 1, 3) = "#AE" Then
            Select Case Mid$(RxBuf, 4, 1)
                ' An unlisted digit clears the status to "" instead of keeping the previous value.
                Case "0" : CurrentDevice.GsmStatus = "GSM_INIT"
                Case "1" : CurrentDevice.GsmStatus = "GSM_READY"
                Case "2" : CurrentDevice.GsmStatus = "GSM_PIN_LOCKED"
                Case "3" : CurrentDevice.GsmStatus = "GSM_PUK_LOCKED"
                Case "4" : CurrentDevice.GsmStatus = "GSM_NOT_REG"
                Case "5" : CurrentDevice.GsmStatus = "GSM_NOT_PRESENT"
                Case "6" : CurrentDevice.GsmStatus = "GSM_SIM_NOT_PRES"
                Case "7" : CurrentDevice.GsmStatus = "GSM_INVALID_SIM"
                Case "8" : CurrentDevice.GsmStatus = "GSM_INVALID_PIN"
                Case "9" : CurrentDevice.GsmStatus = "GSM_OFF"
                Case Else : CurrentDevice.GsmStatus = ""
            End Select
            ' Val stops at the first non-numeric character, so "1x" gives 1 and a missing field
            ' gives 0.
            CurrentDevice.RSSI = CShort(Val(Mid$(RxBuf, 5, 2)))
            ' This Select has no Case Else, so an unlisted digit keeps the previous GPRSStatus,
            ' unlike the GSM and technology selects.
            Select Case Mid$(RxBuf, 7, 1)
                Case "0", "2", "4"
                    CurrentDevice.GPRSStatus = "GPRS_NOT_REG"
                Case "1", "5"
                    CurrentDevice.GPRSStatus = "GPRS_REGISTERED"
                Case "3"
                    CurrentDevice.GPRSStatus = "GPRS_DENIED"
            End Select
            Select Case Mid$(RxBuf, 8, 1)
                Case "0" : CurrentDevice.GsmRat = "2G"
                Case "1" : CurrentDevice.GsmRat = "3G"
                Case "2" : CurrentDevice.GsmRat = "4G"
                Case "3" : CurrentDevice.GsmRat = "CAT-M1"
                Case "4" : CurrentDevice.GsmRat = "NB-IoT"
                Case Else : CurrentDevice.GsmRat = ""
            End Select
        End If

        CommsSem.ReleaseMutex()
    End Sub

    Public Function ReadReadyForConf() As Boolean
        Dim Answer As Boolean

        CommsSem.WaitOne()

        TxSer("#39", TimeOut)
        ' Only a reply starting with "#C60" means not ready; any other reply, including an empty
        ' one, returns True.
        If Mid$(RxBuf, 1, 4) = "#C60" Then
            Answer = False
        Else
            Answer = True
        End If

        CommsSem.ReleaseMutex()

        ReadReadyForConf = Answer
    End Function

    ''' <summary>
    ''' Output is a bitmask: for each output index i, a set bit sends "#47"+i and a clear bit sends
    ''' "#48"+i. With OutputNum 3 and Output 5, it sends "#470", "#481" and "#472". Devices with ID
    ''' 10 or 14 get 5000 ms extra per command.
    ''' </summary>
    Public Function SetOutput(ByRef Output As Short) As Boolean
        Dim i As Short
        Dim TimeAdd As Integer

        TimeAdd = 0
        SetOutput = False
        Select Case CurrentDevice.ID
            Case 10
                TimeAdd = 5000
            Case 14
                TimeAdd = 5000
        End Select

        CommsSem.WaitOne()

        For i = 0 To CurrentDevice.OutputNum - 1
            ' 2 ^ i is a Double, so CLng converts it to a mask; a nonzero And result counts as
            ' True.
            If Output And CLng(2 ^ i) Then
                TxSer("#47" & i, TimeOut + TimeAdd)
            Else
                TxSer("#48" & i, TimeOut + TimeAdd)
            End If
        Next i
        ' Returns True once every command has gone out; the replies are not examined.
        SetOutput = True

        CommsSem.ReleaseMutex()

        Exit Function
    End Function

    ''' <summary>
    ''' Sends the same "#47"/"#48" command as SetOutput, but for one index chosen by Value, with the
    ''' same extra wait for IDs 10 and 14. It returns True after sending without checking the reply.
    ''' </summary>
    Public Function SetSingleOutput(ByRef Output As Short, ByRef Value As Boolean) As Boolean
        Dim TimeAdd As Integer

        TimeAdd = 0
        SetSingleOutput = False
        Select Case CurrentDevice.ID
            Case 10
                TimeAdd = 5000
            Case 14
                TimeAdd = 5000
        End Select

        CommsSem.WaitOne()

        If Value Then
            TxSer("#47" & Output, TimeOut + TimeAdd)
        Else
            TxSer("#48" & Output, TimeOut + TimeAdd)
        End If
        SetSingleOutput = True

        CommsSem.ReleaseMutex()

        Exit Function
    End Function

    ''' <summary>
    ''' Builds "#41CNT&lt;index&gt;=&lt;value&gt;". CStr follows the current culture's decimal
    ''' separator, and CommaToDot is applied to that text before it is sent. Only an exact "#BE1"
    ''' reply counts as success.
    ''' </summary>
    Public Function SetTotalCNT(ByRef Index As Short, ByRef NewVal As Double) As Boolean
        SetTotalCNT = False

        CommsSem.WaitOne()
        TxSer("#41" & "CNT" & CStr(Index) & "=" & CommaToDot(CStr(NewVal)), TimeOut)
        If RxBuf = "#BE1" Then
            SetTotalCNT = True
        End If
        CommsSem.ReleaseMutex()

        Exit Function
    End Function

    ''' <summary>
    ''' Same form and success test as SetTotalCNT, using the "EXP" key.
    ''' </summary>
    Public Function SetExpValue(ByRef Index As Short, ByRef NewVal As Double) As Boolean
        SetExpValue = False

        CommsSem.WaitOne()
        TxSer("#41" & "EXP" & CStr(Index) & "=" & CommaToDot(CStr(NewVal)), TimeOut)
        If RxBuf = "#BE1" Then
            SetExpValue = True
        End If
        CommsSem.ReleaseMutex()

        Exit Function
    End Function

    ''' <summary>
    ''' Same "#41" key=value form; the text is appended unchanged.
    ''' </summary>
    Public Function SetPassword(ByRef NewVal As String) As Boolean
        SetPassword = False

        CommsSem.WaitOne()
        TxSer("#41" & "PASSWORD=" & NewVal, TimeOut)
        If RxBuf = "#BE1" Then
            SetPassword = True
        End If
        CommsSem.ReleaseMutex()

        Exit Function
    End Function

    ''' <summary>
    ''' SetPlcVer, SetPlcRun and SetPlcStop all go through SendCommand, so they share its "#41"
    ''' prefix and its "#BE1" success test.
    ''' </summary>
    Public Function SetPlcVer(ByVal Ver As Integer) As Boolean
        SetPlcVer = SendCommand("PLCVER=" & Ver)
    End Function

    Public Function SetPlcRun() As Boolean
        SetPlcRun = SendCommand("PLCRUN")
    End Function

    Public Function SetPlcStop() As Boolean
        SetPlcStop = SendCommand("PLCSTOP")
    End Function

    ''' <summary>
    ''' Returns -1 unless "#EF20" arrives; otherwise it returns the number of "#EF21" error records
    ''' stored. The ReDim gives each array indexes 0 to 100, but Counter stops at 100, so any
    ''' records past 100 are read and then dropped. "#EF22", or an RxSer that fails, ends the loop
    ''' with -1.
    ''' </summary>
    Public Function plcVerify(ByRef ErrorType() As Integer, ByRef Page() As Integer, ByRef Line() As Integer, ByRef Col() As Integer) As Integer
        Dim Counter As Integer

        Counter = 0
        plcVerify = -1
        ReDim ErrorType(100)
        ReDim Page(100)
        ReDim Line(100)
        ReDim Col(100)

        CommsSem.WaitOne()

        ' Passes 0 as the timeout; the replies are collected by the RxSer loop below.
        TxSer("#102", 0)

        While RxSer(TimeOut)
            If RxBuf = "#EF20" Then
                plcVerify = Counter
                Exit While
            End If
            If RxBuf.StartsWith("#EF21") Then
                If Counter < 100 Then
                    ErrorType(Counter) = CInt(Val(GetField(2, "")))
                    Page(Counter) = CInt(Val(GetField(3, "")))
                    Line(Counter) = CInt(Val(GetField(4, "")))
                    Col(Counter) = CInt(Val(GetField(5, "")))
                    Counter = Counter + 1
                End If
            ElseIf RxBuf.StartsWith("#EF22") Then
                Exit While
            End If
        End While

        CommsSem.ReleaseMutex()
    End Function

    ''' <summary>
    ''' Mask must be at most &amp;HF, so Hex gives one digit: Mask 5 sends "#6405" and Mask 10 sends
    ''' "#640A". Larger masks return False without sending. "#9B0" acknowledges the request, then up
    ''' to TimeOut+30000 ms are allowed for the "#9B1" completion.
    ''' </summary>
    Public Function UpdateAnalogRequest(Mask As Integer) As Boolean
        Dim Ans As Boolean

        Ans = False
        If Mask <= &HF Then
            CommsSem.WaitOne()
            TxSer("#640" & Hex(Mask), TimeOut)
            If RxBuf = "#9B0" Then
                RxSer(TimeOut + 30000)
                If RxBuf = "#9B1" Then
                    Ans = True
                End If
            End If
            CommsSem.ReleaseMutex()
        End If

        UpdateAnalogRequest = Ans
    End Function

    ''' <summary>
    ''' Same two-stage "#9B0"/"#9B1" handshake with the fixed command "#641F" and 10 s extra.
    ''' </summary>
    Public Function Update1WRequest() As Boolean
        Dim Ans As Boolean

        Ans = False
        CommsSem.WaitOne()
        TxSer("#641F", TimeOut)
        If RxBuf = "#9B0" Then
            RxSer(TimeOut + 10000)
            If RxBuf = "#9B1" Then
                Ans = True
            End If
        End If
        CommsSem.ReleaseMutex()

        Update1WRequest = Ans
    End Function

    ''' <summary>
    ''' Same handshake as Update1WRequest, using "#642".
    ''' </summary>
    Public Function UpdateMBRequest() As Boolean
        Dim Ans As Boolean

        Ans = False
        CommsSem.WaitOne()
        TxSer("#642", TimeOut)
        If RxBuf = "#9B0" Then
            RxSer(TimeOut + 10000)
            If RxBuf = "#9B1" Then
                Ans = True
            End If
        End If
        CommsSem.ReleaseMutex()

        UpdateMBRequest = Ans
    End Function

    ''' <summary>
    ''' SensorIndex is appended as decimal text, so an index of 10 or more makes the command longer.
    ''' Success is only an exact "#0301".
    ''' </summary>
    Public Function PressCalStart(SensorIndex As Integer) As Boolean
        Dim Ans As Boolean

        Ans = False
        CommsSem.WaitOne()
        TxSer("#FC0" & SensorIndex, TimeOut)
        If RxBuf = "#0301" Then
            Ans = True
        End If
        CommsSem.ReleaseMutex()

        PressCalStart = Ans
    End Function

    ''' <summary>
    ''' Same pattern as PressCalStart, using "#FC4" and "#0341".
    ''' </summary>
    Public Function PressCalEnd(SensorIndex As Integer) As Boolean
        Dim Ans As Boolean

        Ans = False
        CommsSem.WaitOne()
        TxSer("#FC4" & SensorIndex, TimeOut)
        If RxBuf = "#0341" Then
            Ans = True
        End If
        CommsSem.ReleaseMutex()

        PressCalEnd = Ans
    End Function

    ''' <summary>
    ''' A "#0311" reply holds min, max and average as three five-character fields starting at 6, 11
    ''' and 16. On any other reply the ByRef values are left untouched.
    ''' </summary>
    Public Function PressCalRead(SensorIndex As Integer, ByRef Min As Integer, ByRef Max As Integer, ByRef Average As Integer) As Boolean
        Dim Ans As Boolean

        Ans = False
        CommsSem.WaitOne()
        TxSer("#FC1" & SensorIndex, TimeOut)
        If Mid$(RxBuf, 1, 5) = "#0311" Then
            Ans = True
            Min = CInt(Val(Mid$(RxBuf, 6, 5)))
            Max = CInt(Val(Mid$(RxBuf, 11, 5)))
            Average = CInt(Val(Mid$(RxBuf, 16, 5)))
        End If
        CommsSem.ReleaseMutex()

        PressCalRead = Ans
    End Function

    ''' <summary>
    ''' A "#035" reply has the input count at char 5 and the point count at chars 6-7.
    ''' Comma-separated fields 2 and 3, read with GetField, hold the two ADC values as decimals.
    ''' </summary>
    Public Function PressCalCharRead(ByRef PressInputNum As Integer, ByRef PressCalPoints As Integer, ByRef BSADC As Single, ByRef FSADC As Single) As Boolean
        Dim Ans As Boolean

        Ans = False
        CommsSem.WaitOne()
        TxSer("#FC5", TimeOut)
        If Mid$(RxBuf, 1, 4) = "#035" Then
            Ans = True
            PressInputNum = CInt(Val(Mid$(RxBuf, 5, 1)))
            PressCalPoints = CInt(Val(Mid$(RxBuf, 6, 2)))
            BSADC = CSng(Val(GetField(2, "")))
            FSADC = CSng(Val(GetField(3, "")))
        End If
        CommsSem.ReleaseMutex()

        PressCalCharRead = Ans
    End Function

    ''' <summary>
    ''' Pressures are sent in thousandths, zero-padded to five digits. SensorIndex 1, TableIndex 3,
    ''' Raw 812, Press 2.5 and SensorRange 10 give "#FC213008120250010000". Format$ pads but does
    ''' not cut, so a value of 100 or more takes six digits and shifts the fields after it.
    ''' </summary>
    Public Function PressCalTableWrite(SensorIndex As Integer, TableIndex As Integer, Raw As Integer, Press As Single, SensorRange As Single) As Boolean
        Dim R, E As Integer
        Dim Ans As Boolean

        Ans = False
        R = CInt(Press * 1000)
        E = CInt(SensorRange * 1000)
        CommsSem.WaitOne()
        TxSer("#FC2" & SensorIndex & TableIndex & Format$(Raw, "00000") & Format$(R, "00000") & Format$(E, "00000"), TimeOut)
        If Mid$(RxBuf, 1, 5) = "#0321" Then
            Ans = True
        End If
        CommsSem.ReleaseMutex()

        PressCalTableWrite = Ans
    End Function

    ''' <summary>
    ''' Reads one stored row: "#FC3" + sensor + row gives "#0331" + raw, press and range (five
    ''' digits each, pressures in thousandths as PressCalTableWrite sends them) + yyMMdd date.
    ''' </summary>
    Public Function PressCalTableRead(SensorIndex As Integer, TableIndex As Integer, ByRef Raw As Integer, ByRef Press As Single, ByRef CalDate As Date, ByRef SensorRange As Single) As Boolean
        Dim Ans As Boolean

        Ans = False
        CommsSem.WaitOne()
        TxSer("#FC3" & SensorIndex & TableIndex, TimeOut)
        If Mid$(RxBuf, 1, 5) = "#0331" Then
            Ans = True
            Raw = CInt(Val(Mid$(RxBuf, 6, 5)))
            ' Dividing by 1000 undoes the write scaling, so "02500" reads back as 2.5.
            Press = CSng(Val(Mid$(RxBuf, 11, 5)) / 1000)
            SensorRange = CSng(Val(Mid$(RxBuf, 16, 5)) / 1000)
            ' On a parse failure, CalDate is set to Date.MinValue and the function still returns
            ' True.
            Date.TryParseExact(Mid$(RxBuf, 21, 6), "yyMMdd", Nothing, Globalization.DateTimeStyles.None, CalDate)
        End If
        CommsSem.ReleaseMutex()

        PressCalTableRead = Ans
    End Function

    Public Function SendCommand(Command As String) As Boolean
        SendCommand = False
        CommsSem.WaitOne()
        TxSer("#41" & Command, TimeOut)
        ' Only an exact "#BE1" reply counts as success; otherwise the False set earlier stands.
        If RxBuf = "#BE1" Then
            SendCommand = True
        End If
        CommsSem.ReleaseMutex()
    End Function

    Public Function RegisterNewDevice(UserID As String, User As String, Password As String, ByRef Progress As Label) As Boolean
        RegisterNewDevice = False

        CommsSem.WaitOne()
        ' The fields are joined with commas after "#660", and the password goes through
        ' EncryptUserPass. Nothing further happens unless "#9900" comes back first. After that,
        ' progress codes update the label, and only "#9903" returns True.
        TxSer("#660," & UserID & "," & User & "," & EncryptUserPass(Password), TimeOut)
        If RxBuf = "#9900" Then
            Progress.Text = fLang.Translate("Iniciando...", -1)
            ' Each RxSer may wait up to 60000 ms, so the loop ends on a final code or when a read
            ' fails.
            While RxSer(60000)
                Select Case RxBuf
                    Case "#9900"
                        Progress.Text = fLang.Translate("Iniciando...", -1)
                    Case "#9901"
                        Progress.Text = fLang.Translate("Conexión a Zenrilin con éxito, enviando credenciales...", -1)
                    Case "#9902"
                        Progress.Text = fLang.Translate("Credenciales enviadas, esperando respuesta...", -1)
                    Case "#9903"
                        Progress.Text = fLang.Translate("Alta realizada con éxito. Se recomienda que lea y salve la configuración con el nuevo identificador Zenrilin asignado.", -1)
                        RegisterNewDevice = True
                        Exit While
                    Case "#9904"
                        Progress.Text = fLang.Translate("Error, fue imposible conectar al servidor Zenrilin", -1)
                        Exit While
                    Case "#9905"
                        Progress.Text = fLang.Translate("Error, las credenciales proporcionadas no son correctas", -1)
                        Exit While
                    Case "#9906"
                        Progress.Text = fLang.Translate("Error, la estación ya existe", -1)
                        Exit While
                    Case "#9907"
                        Progress.Text = fLang.Translate("Error no especificado", -1)
                        Exit While
                    ' Any reply outside the known codes ends the wait as an error.
                    Case Else
                        Progress.Text = "Error, unexpected response"
                        Exit While
                End Select
            End While
            ' An empty RxBuf after the loop is reported as a timeout.
            If RxBuf = "" Then Progress.Text = "Error, timeout"
        End If
        CommsSem.ReleaseMutex()
    End Function

#Region "Local com"
#Region "Fields"
#End Region
#End Region

#Region "GSM COM"

    ''' <summary>
    ''' Does nothing unless LocalCom is open. It drains pending input, writes Texto plus CR, and
    ''' resends up to three times only while the reply is exactly "+CME ERROR: 515". With TimeOut 0
    ''' it sends once and reads nothing.
    ''' </summary>
    Sub TxGsm(ByRef Texto As String, ByRef TimeOut As Integer)
        If LocalCom.IsOpen Then
            'Limpio la buffer de entrada
            Dim UartNum As Short
            ' RxGsm returns True for each line read, so this empty loop discards lines until 100
            ' ms pass with none.
            While RxGsm(100)
            End While

            'Enviao el comando al puerto
            For UartNum = 1 To 3 ' Tres intentos
                fPrincipal.LedTxOn()
                Console.WriteLine("TxGsm: " & Texto)
                LocalCom.Write(Texto & vbCr)
                If TimeOut = 0 Then Exit For
                If RxGsm(TimeOut) = False Then Exit For
                ' Any other reply, including other errors, ends the retries.
                If Me.RxBuf <> "+CME ERROR: 515" Then Exit For
            Next
        End If
    End Sub

    ''' <summary>
    ''' Reads up to CR, strips leading CR/LF and skips blank lines. For input "\r\nOK\r", the first
    ''' ReadTo gives "" and the second gives "\nOK", which trims to "OK". Any exception, including a
    ''' timeout, returns False with RxBuf still "". ReadTimeout applies to each ReadTo call, so
    ''' blank lines can stretch the total wait.
    ''' </summary>
    Function RxGsm(ByRef TimeOut As Integer) As Boolean
        'Hace la lectura de lo que hay en la entrada durante TimeOut, si no recibe nada devuelve error
        Dim ErrorHandler As Exception
        RxGsm = False
        RxBuf = ""
        If LocalCom.IsOpen Then
            LocalCom.ReadTimeout = TimeOut  'milisegundos
            Try
                Me.RxBuf = LocalCom.ReadTo(vbCr).TrimStart(New Char() {vbCr, vbLf})
                While RxBuf.Length = 0
                    Me.RxBuf = LocalCom.ReadTo(vbCr).TrimStart(New Char() {vbCr, vbLf})
                End While
                fPrincipal.LedRxOn()
                Console.WriteLine("RxGsm: " & RxBuf)
                RxGsm = True
            Catch ErrorHandler
                Exit Function
            End Try
        End If
    End Function
#End Region

#Region "Function TxString"
    Sub TxString(ByVal Text As String)
        ' ComChannel 2 sends through bt.UartTxString and any other value writes to LocalCom.
        ' Unlike TxGsm, no CR is appended.
        If ComChannel = 2 Then
            bt.UartTxString(Text)
        Else
            Try
                LocalCom.Write(Text)
            Catch ex As Exception
                ' A bare Throw passes the exception to the caller with its original stack trace.
                Throw
            End Try
        End If
    End Sub
#End Region
End Class
End Namespace
