' Builds the device configuration text and runs the serial exchanges that write it, along with the
' MicroPLC pages, analog inputs, the ConfAutVoz phone list, cellular network settings, counters
' and clock. Each method that talks to the device holds CommsSem for its whole exchange. TxSer
' sends a frame, and RxSer (or TxSer given a timeout) leaves the reply in RxBuf, which is then
' matched by its prefix. Multi-line writes number every line, close with a count frame and retry
' on failure. Feature bits decide what is emitted, and unsupported options queue translated notes
' in fConfReview.
Imports Microsoft.VisualBasic.ApplicationServices
Imports System.Resources
Imports System.ComponentModel
Imports System.IO.Ports
Imports System.Text

Namespace UniversalConfigTool
Partial Public Class Comms
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Converts the And of the feature word and Mask to Boolean, so the result is True when any bit
    ''' of Mask is set, not only when all are; e.g. Features=&amp;H4 with Mask=&amp;H6 gives True.
    ''' </summary>
    Public Function Feature(ByVal Mask As Integer) As Boolean
        If (CurrentDevice.Features And Mask) Then
            Feature = True
        Else
            Feature = False
        End If
    End Function

    ''' <summary>
    ''' Same any-bit test as Feature, on Features2.
    ''' </summary>
    Public Function Feature2(ByVal Mask As Integer) As Boolean
        If (CurrentDevice.Features2 And Mask) Then
            Feature2 = True
        Else
            Feature2 = False
        End If
    End Function

    ''' <summary>
    ''' Same any-bit test as Feature, on Features3.
    ''' </summary>
    Public Function Feature3(ByVal Mask As Integer) As Boolean
        If (CurrentDevice.Features3 And Mask) Then
            Feature3 = True
        Else
            Feature3 = False
        End If
    End Function

    ''' <summary>
    ''' Returns Command only when the option is both enabled and supported. An enabled but
    ''' unsupported option returns an empty string and queues the translated ReviewMsg with
    ''' ReviewMsgPostFix appended untranslated, such as a ChannelConfString suffix. A disabled
    ''' option returns an empty string with no message.
    ''' </summary>
    Public Function FeatureHelper(Supported As Boolean, Enabled As Boolean, Command As String, ReviewMsg As String, ReviewMsgPostFix As String) As String
        Dim Tmp As String = ""

        If Enabled Then
            If Supported Then
                Tmp = Command
            Else
                fConfReview.Anadir(fLang.Translate(ReviewMsg, -1) + ReviewMsgPostFix)
            End If
        End If

        FeatureHelper = Tmp
    End Function

    Public Sub GenerateMicroPLC(ByVal Warn As Boolean, ByRef ConfString As StringBuilder)
        Dim Page() As String
        Dim PLC As Boolean
        Dim Index As Integer

        If (CurrentDevice.Features3 And FEATURE3_MICROPLC2) Then
            ConfString.AppendLine("PLCVER=" & ScriptConf.Ver)
        End If

        ' Split on "$" drops the separators, so each nonempty command is written back with its "$"
        ' inside braces; e.g. page "A$B$" gives "PGM={A$}" and "PGM={B$}", and the trailing empty
        ' piece is skipped. Each page is framed by PGMSTART<index> and PGMEND.
        If CurrentDevice.Features2 And FEATURES2_MICROPLC Then
            For Index = 0 To CurrentDevice.SuppPlcPage - 1
                Page = ScriptConf.Page(Index).Split("$")
                ConfString.AppendLine("PGMSTART" & Index)
                For Each Cmd As String In Page
                    If (Cmd <> "") Then ConfString.AppendLine("PGM={" & Cmd & "$}")
                Next
                ConfString.AppendLine("PGMEND")
            Next
        Else
            ' Without MicroPLC support nothing is emitted; the pages are only scanned so a warning
            ' can be queued when any of them holds a command.
            PLC = False
            For Index = 0 To CurrentDevice.SuppPlcPage - 1
                Page = ScriptConf.Page(Index).Split("$")
                For Each Cmd As String In Page
                    If (Cmd <> "") Then
                        PLC = True
                    End If
                Next
            Next

            If PLC And Warn Then
                fConfReview.Anadir(fLang.Translate("MicroPLC: El firmware en su dispositivo no soporta la función MicroPLC.", -1))
            End If
        End If

        ' Runs whether or not MicroPLC is supported. With SuppPlcPage=2 and MaxPlcPage=4, content
        ' in page 2 or 3 queues one warning naming pages 2 to 3.
        If CurrentDevice.MaxPlcPage > CurrentDevice.SuppPlcPage Then
            PLC = False
            For Index = CurrentDevice.SuppPlcPage To CurrentDevice.MaxPlcPage - 1
                If (ScriptConf.Page(Index).Length > 0) Then
                    PLC = True
                End If
            Next

            If PLC And Warn Then
                fConfReview.Anadir(fLang.Translate("MicroPLC: El firmware en su dispositivo no soporta las páginas " & CurrentDevice.SuppPlcPage & " a " & (CurrentDevice.MaxPlcPage - 1), -1))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reads exactly the first 8 entries, so ActList needs at least 8 elements. Positive codes are
    ''' appended space-separated, each checked by CheckActionCompatibility, whose result is ignored.
    ''' Modif is prefixed only when an action exists: "X=" with {3,0,5,0,...} gives "X= 3 5", and
    ''' all zeros give "".
    ''' </summary>
    Private Function GenerateAction(ByVal Modif As String, ByVal ActList() As Short) As String
        Dim Estado As String = ""
        Dim Act As Short
        Dim i As Short

        For i = 0 To 7
            Act = ActList(i)

            If Act > 0 Then
                CheckActionCompatibility(Act)
                Estado = Estado & " " & Act
            End If
        Next

        If (Estado <> "") Then Estado = Modif & Estado

        GenerateAction = Estado
    End Function

    ''' <summary>
    ''' Reads row Conf of the 2D list; unlike the 1D overload, Modif is returned even when no action
    ''' is set.
    ''' </summary>
    Private Function GenerateAction(ByVal Modif As String, ByVal ActList(,) As Short, ByVal Conf As Short) As String
        Dim Estado As String = ""
        Dim Act As Short
        Dim i As Short

        For i = 0 To 7
            Act = ActList(Conf, i)

            If Act > 0 Then
                CheckActionCompatibility(Act)
                Estado = Estado & " " & Act
            End If
        Next

        Estado = Modif & Estado

        GenerateAction = Estado
    End Function

    ''' <summary>
    ''' When the firmware lacks FEATURE3_FLAG_ACT, codes &amp;HA0 through &amp;HA7 return False and
    ''' queue a review message, once per offending action. Every other code, and every code on
    ''' firmware with the bit, returns True.
    ''' </summary>
    Private Function CheckActionCompatibility(ByVal Action As Short) As Boolean
        CheckActionCompatibility = True

        If ((CurrentDevice.Features3 And FEATURE3_FLAG_ACT) = 0) Then
            Select Case Action
                Case &HA0, &HA1, &HA2, &HA3, &HA4, &HA5, &HA6, &HA7
                    GoTo ActNotSupp
                Case Else
            End Select
        End If

        Exit Function

ActNotSupp:
        CheckActionCompatibility = False
        fConfReview.Anadir(fLang.Translate("Está haciendo uso de las acciones para activar/desactivar flags, pero el firmware en su dispositivo no lo soporta.", -1))
    End Function

    ''' <summary>
    ''' Builds the suffix for review messages; e.g. Channel 2 with Conf 1 gives " [Canal: 2
    ''' Configuración: 1]" in translated form, and a Conf of zero or less omits the configuration
    ''' part.
    ''' </summary>
    Private Function ChannelConfString(ByVal Channel As Integer, ByVal Conf As Integer) As String
        If (Conf > 0) Then
            ChannelConfString = " [" & fLang.Translate("Canal: ", -1) & Channel & " " & fLang.Translate("Configuración: ", -1) & Conf & "]"
        Else
            ChannelConfString = " [" & fLang.Translate("Canal: ", -1) & Channel & "]"
        End If
    End Function

    Public Function WriteConf(ByRef Progress As Integer) As Boolean
        Dim Success As Boolean = False
        Dim ConfString As StringBuilder
        Dim Data() As String
        Dim ln As String
        Dim n As Integer
        Dim nt As Integer
        Dim Res As Boolean

        'generamos el string de configuración
        ConfString = ConfGenerator()
        ' AppendLine ends lines with CR LF, so splitting on LF leaves a CR on each piece, stripped
        ' below. It also leaves a final empty piece, which is still sent as a numbered frame and
        ' counted in nt.
        Data = ConfString.ToString.Split(Chr(10))
        nt = Data.Length
        ' The mutex is held across all retries so no other exchange can interleave frames; if
        ' Retries is below 1 the loop never runs and False is returned.
        CommsSem.WaitOne()
        For Reintentos = 1 To Retries

            Res = False

            ' The three-digit #45/#46 framing covers indices 000 to 999, so up to 999 lines fit,
            ' including the closing count nt. Larger text switches to four-digit #55/#56 frames
            ' answered with #AA0/#A91.
            If (nt < 1000) Then 'suficiente con 3 dig
                'enviamos el primer comando
                For n = 0 To nt - 1
                    ln = Data(n).Replace(Chr(13), "")

                    TxSer("#45" & n.ToString("000") & ln, 0)

                    ' Progress is set before the reply arrives, so it peaks at (nt-1)*100/nt and
                    ' only reaches 100 on a confirmed close.
                    Progress = CInt((n * 100) / nt)

                    RxSer(10)

                    If InStr(RxBuf, "#BA0") <> 0 Then
                        Res = True
                        Exit For
                    End If
                Next

                If (Res = False) Then

                    ' After a completed For, n equals nt, so the close frame carries the line
                    ' count; e.g. three lines go out as 000, 001, 002 and close with #46003.
                    TxSer("#46" & n.ToString("000"), 0)
                    RxSer(TimeOut)

                    If Mid(RxBuf, 1, 4) = "#B91" Then

                        Progress = 100
                        Success = True

                        ' The 5 s wait happens before the mutex is released, so no other exchange
                        ' starts during it.
                        Delay(5000)

                        Exit For
                    End If
                End If
            Else
                'enviamos el primer comando
                For n = 0 To nt - 1
                    ln = Data(n).Replace(Chr(13), "")

                    TxSer("#55" & n.ToString("0000") & ln, 0)

                    Progress = CInt((n * 100) / nt)

                    RxSer(10)

                    ' Same abort rule as the three-digit form, signalled by #AA0.
                    If InStr(RxBuf, "#AA0") <> 0 Then
                        Res = True
                        Exit For
                    End If
                Next

                If (Res = False) Then

                    ' n equals nt here too, sent as four digits.
                    TxSer("#56" & n.ToString("0000"), 0)
                    RxSer(TimeOut)

                    If Mid(RxBuf, 1, 4) = "#A91" Then

                        Progress = 100
                        Success = True

                        Delay(5000)

                        Exit For
                    End If
                End If
            End If
        Next

        CommsSem.ReleaseMutex()

        WriteConf = Success
    End Function

    ''' <summary>
    ''' Sends only the MicroPLC lines, generated with Warn False so no review messages are queued.
    ''' It uses the same three-digit #45/#46 framing and retry rules as WriteConf, with no
    ''' four-digit path for longer text.
    ''' </summary>
    Public Function WriteMicroPLC(ByRef Progress As Integer) As Boolean
        Dim Success As Boolean = False
        Dim ConfString As New StringBuilder
        Dim Data() As String
        Dim ln As String
        Dim n As Integer
        Dim nt As Integer
        Dim Res As Boolean

        'generamos el string de configuración
        GenerateMicroPLC(False, ConfString)
        Data = ConfString.ToString.Split(Chr(10))
        nt = Data.Length
        CommsSem.WaitOne()
        For Reintentos = 1 To Retries

            Res = False

            'enviamos el primer comando
            For n = 0 To nt - 1
                ln = Data(n).Replace(Chr(13), "")

                TxSer("#45" & n.ToString("000") & ln, 0)

                Progress = CInt((n * 100) / nt)

                RxSer(10)

                If InStr(RxBuf, "#BA0") <> 0 Then
                    Res = True
                    Exit For
                End If
            Next

            If (Res = False) Then

                TxSer("#46" & n.ToString("000"), 0)
                RxSer(TimeOut)

                If Mid(RxBuf, 1, 4) = "#B91" Then

                    Progress = 100
                    Success = True

                    Delay(5000)

                    Exit For
                End If
            End If
        Next

        CommsSem.ReleaseMutex()

        WriteMicroPLC = Success
    End Function

    ''' <summary>
    ''' Builds one AICONF command for input Index, or DISAI when Interfaz is zero. CStr follows the
    ''' current culture, so decimal commas become dots; e.g. 12,5 is sent as 12.5. An Interfaz value
    ''' outside the listed cases adds no interface keyword.
    ''' </summary>
    Public Function WriteAIConf(ByVal Index As Integer) As Boolean
        Dim Estado As String
        Dim Res As Boolean = False

        If (AnalogConf(Index).Interfaz) Then
            Estado = "AICONF" & Index.ToString("0") & "=" & AnalogConf(Index).Nombre
            Estado = Estado & ",UNIT=" & AnalogConf(Index).Unidad

            Select Case AnalogConf(Index).Interfaz
                Case INT_4a20
                    Estado = Estado & ",CURRENT"
                Case INT_0a1
                    Estado = Estado & ",1V"
                Case INT_0a5
                    Estado = Estado & ",5V"
                Case INT_0a10
                    Estado = Estado & ",10V"
                Case INT_PRESSURE
                    Estado = Estado & ",PRESSURE"
            End Select

            Estado = Estado & ",BSVAL=" & CStr(AnalogConf(Index).IE).Replace(",", ".")
            Estado = Estado & ",FSVAL=" & CStr(AnalogConf(Index).FE).Replace(",", ".")
            Estado = Estado & ",BSUNIT=" & CStr(AnalogConf(Index).EqIE).Replace(",", ".")
            Estado = Estado & ",FSUNIT=" & CStr(AnalogConf(Index).EqFE).Replace(",", ".")
            Estado = Estado & ",GROUP=" & CStr(CInt(AnalogConf(Index).Grupo))

            ' With save support, LogOpt is raised to at least 1 and written back into AnalogConf,
            ' so the stored setting changes as a side effect of writing.
            If (CurrentDevice.Features2 And FEATURES2_MIN_MAX_MEAN_SAVE) Then
                AnalogConf(Index).LogOpt = Math.Max(AnalogConf(Index).LogOpt, 1)
                Estado = Estado & ",SAVE=" & CStr(AnalogConf(Index).LogOpt)
            End If
        Else
            Estado = "DISAI" & Index.ToString("0")
        End If

        CommsSem.WaitOne()
        ' Success needs a reply starting with #BE1, read from RxBuf as TxSer left it after waiting
        ' TimeOut.
        TxSer("#41" & Estado, TimeOut)

        If Mid(RxBuf, 1, 4) = "#BE1" Then
            Res = True
        End If
        CommsSem.ReleaseMutex()

        WriteAIConf = Res
    End Function

    ''' <summary>
    ''' Makes up to three attempts. Each one clears the device list, sends every nonempty entry as a
    ''' numbered frame, closes with the frame count, then compares the device CRC with
    ''' ConfAutVoz.CRC and sets or clears the macro. Any unexpected reply jumps to ContinueWhile and
    ''' starts a new attempt.
    ''' </summary>
    Public Function WriteAutVoz(ByVal W As System.ComponentModel.BackgroundWorker) As Boolean
        Dim j As Short
        Dim crcRx As Integer
        Dim Attempts As Short

        WriteAutVoz = False

        W.ReportProgress(0, "")

        Attempts = 0
        CommsSem.WaitOne()

        While Attempts < 3

            Attempts += 1

            ' TxConf numbers frames from FrameIndex and the close frame sends its value as the
            ' count, so it must restart at 0 on each attempt.
            FrameIndex = 0

            'Limpiamos
            TxSer("#41CLRTEL", TimeOut + 10000)
            ' CLRTEL is given TimeOut plus 10 s to answer; anything other than #BE1 retries.
            If Mid(RxBuf, 1, 4) <> "#BE1" Then
                GoTo ContinueWhile
            End If

            'enviamos la lista si no está vacía
            For j = 0 To ConfAutVoz.Size - 1

                ' Empty entries are skipped, so frame numbers stay contiguous and may total fewer
                ' than Size.
                If ConfAutVoz.PhoneList(j) <> "" Then
                    TxBuf = "+TEL=" & ConfAutVoz.PhoneList(j)
                    If Not TxConf(W) Then
                        GoTo ContinueWhile
                    End If
                    Delay(50)
                End If
            Next


            'cerramos la transmisión de la configuración
            TxSer("#46" & FrameIndex.ToString("000"), 0)
            RxSer(TimeOut)
            ' The close is confirmed by #B91, as in WriteConf.
            If Mid(RxBuf, 1, 4) <> "#B91" Then
                GoTo ContinueWhile
            End If

            'comprobamos CRC
            TxSer("#4E", 0)
            RxSer(TimeOut)

            ' The CRC reply is #B1 followed by four hex digits at characters 4 to 7; e.g.
            ' "#B11A2F" parses to &H1A2F = 6703.
            If Mid(RxBuf, 1, 3) <> "#B1" Then
                GoTo ContinueWhile
            End If

            If Not Integer.TryParse(Mid(RxBuf, 4, 4), Globalization.NumberStyles.HexNumber, Globalization.NumberFormatInfo.CurrentInfo, crcRx) Then
                GoTo ContinueWhile
            End If

            ' A mismatch is not an error of its own: the loop retries, and after three attempts
            ' the function returns False.
            If crcRx = ConfAutVoz.CRC Then

                'seleccionamos la macro si es necesario
                If (ConfAutVoz.Macro >= 0) Then
                    ' A Macro of 0 or more selects that macro; a negative value clears the
                    ' selection instead.
                    TxSer("#41VCAUTMACRO=" & ConfAutVoz.Macro, 0)
                    RxSer(TimeOut)
                    If Mid(RxBuf, 1, 4) <> "#BE1" Then
                        GoTo ContinueWhile
                    End If
                Else
                    TxSer("#41CLRVCAUTMACRO", 0)
                    RxSer(TimeOut)
                    If Mid(RxBuf, 1, 4) <> "#BE1" Then
                        GoTo ContinueWhile
                    End If
                End If

                'OK
                W.ReportProgress(ConfAutVoz.Size + 0, "")

                'finalizamos el envio de la configuración 
                WriteAutVoz = True
                Exit While
            End If

ContinueWhile:
        End While

        CommsSem.ReleaseMutex()
    End Function

    ''' <summary>
    ''' Requests the list with #4F and expects #B00, then one #B01 reply per entry, a #B02 end
    ''' marker and a #B03 macro reply, followed by the same CRC check as WriteAutVoz. PhoneList,
    ''' Size and Macro are overwritten even on an attempt that later fails.
    ''' </summary>
    Public Function ReadAutVozList(ByVal W As System.ComponentModel.BackgroundWorker) As Boolean
        Dim j As Short
        Dim crcRx As Integer
        Dim Attempts As Short

        Dim macroRx As Short
        ReadAutVozList = False

        W.ReportProgress(0, "")

        Attempts = 0
        CommsSem.WaitOne()

        While (Attempts < 3)
            Attempts += 1

            TxSer("#4F", TimeOut)
            If Mid(RxBuf, 1, 4) <> "#B00" Then
                GoTo ContinueWhile
            End If

            j = 0
            ' Accepts indices 0 to 250, so up to 251 entries. A 252nd #B01 leaves it in RxBuf, the
            ' #B02 check below fails and the attempt is retried.
            While (j <= 250)
                W.ReportProgress(j, "")
                RxSer(TimeOut)

                If Mid(RxBuf, 1, 4) = "#B01" Then
                    ConfAutVoz.PhoneList(j) = Mid(RxBuf, 5)
                    j += 1
                Else
                    Exit While 'No more results
                End If
            End While
            ConfAutVoz.Size = j

            If Mid(RxBuf, 1, 4) <> "#B02" Then
                GoTo ContinueWhile
            End If

            RxSer(TimeOut)
            If Mid(RxBuf, 1, 4) <> "#B03" Then
                GoTo ContinueWhile
            End If
            ' A bare "#B03" stores -1 for no macro; otherwise the rest is parsed as hex, e.g.
            ' "#B030A" gives 10.
            If RxBuf = "#B03" Then
                'No macro selected
                ConfAutVoz.Macro = -1
            Else
                If Not Short.TryParse(Mid(RxBuf, 5), Globalization.NumberStyles.HexNumber, Globalization.NumberFormatInfo.CurrentInfo, macroRx) Then
                    GoTo ContinueWhile
                End If
                ConfAutVoz.Macro = macroRx
            End If

            ' CalcCRC runs after the list and macro are stored and before the device CRC is read
            ' for comparison.
            formulario_Aut_Voz.CalcCRC()

            'comprobamos CRC
            TxSer("#4E", 0)
            RxSer(TimeOut)
            If Mid(RxBuf, 1, 3) <> "#B1" Then
                GoTo ContinueWhile
            End If
            If Not Integer.TryParse(Mid(RxBuf, 4, 4), Globalization.NumberStyles.HexNumber, Globalization.NumberFormatInfo.CurrentInfo, crcRx) Then
                GoTo ContinueWhile
            End If

            If crcRx = ConfAutVoz.CRC Then
                W.ReportProgress(250, "")

                'finalizamos el envio de la configuración 
                ReadAutVozList = True
                Exit While
            End If


ContinueWhile:
        End While

        CommsSem.ReleaseMutex()
    End Function

    ''' <summary>
    ''' Sends TxBuf as frame FrameIndex and advances it. Progress is FrameIndex out of 400 as a
    ''' percentage, e.g. 100 frames give 25. Returns False only when the reply contains #BA0; a
    ''' missing or different reply counts as accepted.
    ''' </summary>
    Private Function TxConf(ByVal W As System.ComponentModel.BackgroundWorker) As Boolean
        TxSer("#45" & FrameIndex.ToString("000") & TxBuf, 0)
        FrameIndex += 1

        W.ReportProgress(CInt((FrameIndex / 400) * 100), "")

        ' The reply wait is 40 ms with this bit set and 200 ms otherwise.
        If (CurrentDevice.Features And FEATURE_FAST_WRITE) Then
            'Version muy antigua del produco
            RxSer(40)
        Else
            RxSer(200)
        End If

        If (InStr(RxBuf, "#BA0") = 0) Then
            TxConf = True
        Else
            TxConf = False
        End If
    End Function

    ''' <summary>
    ''' True when all seven day bits (mask &amp;H7F) are set and the window runs from second 0 to at
    ''' least 86399, the last second of a day. Bits above &amp;H7F are ignored, and the ByRef
    ''' arguments are never modified.
    ''' </summary>
    Public Function CheckSiempre(ByRef StartSOD As Integer, ByRef StopSOD As Integer, ByRef Week As Short) As Boolean
        If (Week And &H7F) = &H7F And StartSOD = 0 And StopSOD >= 86399 Then
            CheckSiempre = True
        Else
            CheckSiempre = False
        End If
    End Function

    Public Function ReadGsmNetSet() As Boolean
        ' On Error Resume Next skips any failing statement, so a bad field still lets Success
        ' become True and the ReleaseMutex call is still reached.
        On Error Resume Next
        Dim Success As Boolean = False

        CommsSem.WaitOne()

        TxSer("#4A", TimeOut)

        ' Fields 2 to 4 are the RAT entries, 5 and 6 the low 32-bit M1 and NB band masks in hex, 7
        ' the service domain and 8 the modem model. The higher band words are zeroed because this
        ' reply has no field for them, and Val("&H") of an empty field gives 0.
        If (Mid(RxBuf, 1, 3) = "#B5") Then
            GeneralConf.RAT(0) = Val(GetField(2, ""))
            GeneralConf.RAT(1) = Val(GetField(3, ""))
            GeneralConf.RAT(2) = Val(GetField(4, ""))
            GeneralConf.M1_Band1_32 = Val("&H" & GetField(5, ""))
            GeneralConf.M1_Band33_64 = 0
            GeneralConf.M1_Band65_96 = 0
            GeneralConf.NB_Band1_32 = Val("&H" & GetField(6, ""))
            GeneralConf.NB_Band33_64 = 0
            GeneralConf.NB_Band65_96 = 0
            GeneralConf.SVCDomain = Val(GetField(7, ""))
            CurrentDevice.ModemModel = GetField(8, "")

            Success = True
        Else
            CurrentDevice.ModemModel = ""
        End If

        CommsSem.ReleaseMutex()


        ReadGsmNetSet = Success
    End Function

    Public Function WriteGsmNetSet() As Boolean
        Dim Success As Boolean = False
        Dim i As Integer
        Dim RatCmd As String

        ' Returns False without contacting the device when network settings are not configurable.
        If CurrentDevice.NetSetConfig = False Then
            Exit Function
        End If

        ' RAT entries of 255 are left out, and each kept entry is followed by a space; e.g. {7, 9,
        ' 255} gives "RAT=7 9 ".
        RatCmd = "RAT="
        For i = 0 To 2
            If GeneralConf.RAT(i) <> 255 Then
                RatCmd = RatCmd & GeneralConf.RAT(i) & " "
            End If
        Next

        CommsSem.WaitOne()

        ' All settings go in one #41 command separated by semicolons; only the low 32-bit band
        ' masks are sent, as Hex text.
        TxSer("#41MNOPROF=100;" & RatCmd & _
              ";M1BANDMASK=" & Hex(GeneralConf.M1_Band1_32) & _
              ";NB1BANDMASK=" & Hex(GeneralConf.NB_Band1_32) & _
              ";SVCDOM=" & GeneralConf.SVCDomain, TimeOut)

        ' Unlike most checks here, this requires the reply to be exactly "#BE1", not merely to
        ' start with it.
        If (RxBuf = "#BE1") Then
            Success = True
        End If

        CommsSem.ReleaseMutex()

        WriteGsmNetSet = Success
    End Function

    Public Function ReadTotalCount() As Boolean
        Dim i As Short
        Dim Success As Boolean = False

        CommsSem.WaitOne()

        TxSer("#20", TimeOut)
        ' Fields 2 through 10 fill TotalCnt(0) to TotalCnt(8), nine counters in all.
        If Mid(RxBuf, 1, 3) = "#DF" Then
            i = 0
            Do
                CurrentDevice.TotalCnt(i) = Val(GetField(i + 2, ""))
                i += 1
            Loop While i <= 8

            Success = True
        End If

        CommsSem.ReleaseMutex()

        ReadTotalCount = Success
    End Function

    Public Function WriteDeviceRTC(ByVal rtcTime As DateTime) As Boolean
        Dim txData As String
        Dim Success As Boolean = False

        ' Escaping / and : keeps the separators literal in any culture, so the fixed positions
        ' read next stay correct.
        txData = rtcTime.ToString("yyyy\/MM\/dd HH\:mm\:ss")

        ' Mid takes characters 3-4, 6-7, 9-10, 12-13, 15-16 and 18-19, giving yyMMddHHmmss with
        ' the century dropped; e.g. a time of 09:05:07 ends the string with 090507.
        txData = Mid(txData, 3, 2) & Mid(txData, 6, 2) & Mid(txData, 9, 2) & Mid(txData, 12, 2) & Mid(txData, 15, 2) & Mid(txData, 18, 2)

        CommsSem.WaitOne()

        TxSer("#5C" & txData, TimeOut)
        ' Success requires the exact reply "#A3".
        If RxBuf = "#A3" Then
            Success = True
        End If

        CommsSem.ReleaseMutex()

        WriteDeviceRTC = Success
    End Function

    ''' <summary>
    ''' Reply layout: "#A2", yyMMddHHmmss, device UTC offset in minutes (empty when the device has
    ''' no zone). Any other reply leaves CurrentDevice unchanged.
    ''' </summary>
    Public Function ReadDeviceRTC() As Boolean
        Dim Success As Boolean = False

        CommsSem.WaitOne()

        TxSer("#5D", TimeOut)
        If Mid(RxBuf, 1, 3) = "#A2" Then
            ' TryParseExact writes straight into CurrentDevice.RTC and assigns DateTime.MinValue
            ' when the text does not match. A malformed #A2 reply therefore still overwrites RTC,
            ' while tzValid and TZ keep their old values.
            If DateTime.TryParseExact(GetField(2, ""), "yyMMddHHmmss", Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, CurrentDevice.RTC) Then
                ' tzValid records whether field 3 is present; TZ comes from Val, which yields 0
                ' for text that does not start with a number.
                CurrentDevice.tzValid = (GetField(3, "") <> "")
                CurrentDevice.TZ = Val(GetField(3, "0"))
                Success = True
            End If
        End If

        CommsSem.ReleaseMutex()

        ReadDeviceRTC = Success
    End Function



End Class
End Namespace
