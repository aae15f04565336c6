' Windows form that flashes new firmware to the connected device over the serial link held by
' fComms. The start button checks that the link is online, that both paths are filled, that the
' loader path contains "CopyFlash" and that the firmware hex holds the device's firmware string,
' then runs SendFirmware on a background worker. SendFirmware holds the comms lock through two
' stages: erase and stream the firmware hex, then switch to RAM and stream the CopyFlash hex. The
' worker reports Spanish message keys that the UI thread translates, and it leaves its outcome in
' Success for the completion handler.
Namespace UniversalConfigTool
Public Class Firm
    ''' <summary>
    ''' Reply timeout passed to TxSer for the erase command. Its units are those fComms uses.
    ''' </summary>
    Private Const TimeOut As Int16 = 10000
    Private StartFlag As Boolean
    ''' <summary>
    ''' Written on the worker thread by DoWork and read in RunWorkerCompleted, which runs only after
    ''' DoWork has returned.
    ''' </summary>
    Private Success As Boolean


    Private Sub Firm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadText()
    End Sub

    ''' <summary>
    ''' Runs on Load and again on every Activated, so the captions follow a language change made
    ''' while the form was hidden.
    ''' </summary>
    Public Sub LoadText()
        T0.Text = fLang.Translate("·La actualización del firmware borrará todos los datos de histórico y la configuración del dispositivo. Asegúrese de leer y guardar la configuración en disco antes de proceder con la actualización.") & vbCrLf & vbCrLf & fLang.Translate("·No retire la alimentación al dispositivo mientras se actualiza el firmware.")
        LabelFirm.Text = fLang.Translate("Ruta del archivo de firmware:")
        LabelLoader.Text = fLang.Translate("Ruta del archivo CopyFlash:")
        FirmBut.Text = fLang.Translate("Buscar")
        LoaderBut.Text = fLang.Translate("Buscar")
        StarBut.Text = fLang.Translate("Iniciar")
    End Sub

    ''' <summary>
    ''' Both browse buttons share OpenFileDialog1, so each one sets the filter again. FilterIndex 1
    ''' preselects the .hex entry.
    ''' </summary>
    Private Sub FirmBut_Click(sender As Object, e As EventArgs) Handles FirmBut.Click
        OpenFileDialog1.Filter = fLang.Translate("Intel hex file (*.hex)|*.hex|Todos los ficheros (*.*)|*.*")
        OpenFileDialog1.FilterIndex = 1
        OpenFileDialog1.CheckFileExists = True
        OpenFileDialog1.CheckPathExists = True

        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            FirmPath.Text = OpenFileDialog1.FileName
        End If
    End Sub


    Private Sub LoaderBut_Click(sender As Object, e As EventArgs) Handles LoaderBut.Click
        OpenFileDialog1.Filter = fLang.Translate("Intel hex file (*.hex)|*.hex|Todos los ficheros (*.*)|*.*")
        OpenFileDialog1.FilterIndex = 1
        OpenFileDialog1.CheckFileExists = True
        OpenFileDialog1.CheckPathExists = True

        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            LoaderPath.Text = OpenFileDialog1.FileName
        End If
    End Sub

    Private Sub StarBut_Click(sender As Object, e As EventArgs) Handles StarBut.Click
        If fComms.OnLine Then
            ' The loader is accepted only if its path contains the text "CopyFlash". Any other
            ' name falls through to the same message as an empty path.
            If (Not (FirmPath.Text = "") And Not (LoaderPath.Text = "")) And InStr(LoaderPath.Text, "CopyFlash") Then ' Seleccionado ruta de firmware i coinciden loaders
                ' The firmware check runs on the UI thread before the worker starts. A parse
                ' failure inside SearchDeviceString returns False, so a malformed file gets the
                ' "invalid firmware" message.
                If SearchDeviceString(FirmPath.Text, CurrentDevice.FirmwareString) Then
                    Cursor.Current = Cursors.WaitCursor
                    StarBut.Text = fLang.Translate("Actualización en curso")
                    ' Navigation and the start button stay disabled until RunWorkerCompleted, so
                    ' no second update can start while the worker is busy.
                    fPrincipal.habilitar_deshabilitar_navegacion(False)
                    StarBut.Enabled = False
                    BackgroundWorkerFirmware.RunWorkerAsync()
                Else
                    MsgBox(fLang.Translate("Firmware invalido para el dispositivo conectado"), MsgBoxStyle.OkOnly, CurrentDevice.ModelName)
                End If
            Else
                MsgBox(fLang.Translate("Debe seleccionar la ruta de los dos archivos"), MsgBoxStyle.OkOnly, CurrentDevice.ModelName)
            End If
        Else
            MsgBox(fLang.Translate("Debe iniciar la comunicación primero"), MsgBoxStyle.OkOnly, CurrentDevice.ModelName)
        End If
    End Sub

    ''' <summary>
    ''' Returns True only when the CopyFlash stage replies OK. Any earlier failure leaves Res False
    ''' and puts its reason in the last progress message.
    ''' </summary>
    Public Function SendFirmware(ByRef Verbose As Boolean, W As System.ComponentModel.BackgroundWorker) As Boolean
        Dim Retorna As String = ""
        Dim Res As Boolean = False

        ' CommsSem is released with ReleaseMutex, and a mutex must be released by the thread that
        ' acquired it. Both calls therefore stay on the worker thread inside this method.
        fComms.CommsSem.WaitOne()
        Try
        W.ReportProgress(0, "Borrando flash...")
        ' The reply to the command is read from RxBuf straight after TxSer. "#DWLD_ERASING" means
        ' the device has begun erasing, and the long RxSer below waits for it to finish.
        fComms.TxSer("#F0", TimeOut)

        If fComms.RxBuf = "#DWLD_ERASING" Then
            fComms.RxSer(50000)
            If fComms.RxBuf = "#DWLD_READY" Then
                W.ReportProgress(0, "Cargando imagen...")
                Retorna = SendHexFile(FirmPath.Text, W)
                Select Case Retorna
                    Case "BAD_CRC"
                        W.ReportProgress(0, "Error, CRC incorrecto.")
                    Case "CHK_ERR"
                        W.ReportProgress(0, "Error, checksum incorrecto")
                    Case "BAD_REC"
                        W.ReportProgress(0, "Error, bad record")
                    Case "WR_ERR"
                        W.ReportProgress(0, "Error, imposible escribir flash")
                    Case "OK"
                        W.ReportProgress(0, "Cargando CopyFlash en RAM...")
                End Select
            Else
                W.ReportProgress(0, "Error en inicialización de flash")
            End If
        End If

        ' If the erase handshake fails, Retorna is still "", so the CopyFlash stage is skipped.
        If Retorna = "OK" Then
            W.ReportProgress(0, "Cargando CopyFlash en RAM...")
            ' "#F1" asks the device to take the loader into RAM. The loader is sent only if the
            ' device answers exactly "#DWLD_RAM_READY".
            fComms.TxSer("#F1", 20000)
            If fComms.RxBuf = "#DWLD_RAM_READY" Then
                W.ReportProgress(0, "Cargando CopyFlash...")
                Retorna = SendHexFile(LoaderPath.Text, W)
                Select Case Retorna
                    Case "BAD_CRC"
                        W.ReportProgress(0, "Error, CRC incorrecto")
                    Case "CHK_ERR"
                        W.ReportProgress(0, "Error, checksum incorrecto")
                    Case "BAD_REC"
                        W.ReportProgress(0, "Error, trama incorrecta")
                    Case "WR_ERR"
                        W.ReportProgress(0, "Error, imposible escribir flash")
                    Case "ERROR"
                        W.ReportProgress(0, "Error")
                    Case "OK"
                        W.ReportProgress(0, "Actualización cargada con éxito, espere a que el led de estado del dispositivo parpadee de nuevo. No retire la alimentación.")
                        Res = True
                        ' On success the link is closed right away, while the device finishes the
                        ' update on its own.
                        fComms.CloseComs()
                End Select
            End If
        End If

        Finally
            fComms.CommsSem.ReleaseMutex()
        End Try
        Return Res
    End Function

    Private Function SendHexFile(File As String, W As System.ComponentModel.BackgroundWorker) As String
        Dim tmp As String
        Dim Retorna As String = ""
        Dim flen As Integer
        Dim FileContent As String
        Dim pos As Integer
        Dim TrSz As Integer
        Dim wait_ack As Integer

        ' The whole hex file is sent as raw text, line breaks included. The device parses the
        ' records itself.
        FileContent = My.Computer.FileSystem.ReadAllText(File)
        flen = FileContent.Length
        pos = 1
        wait_ack = 0
        Do
            ' Mid is 1-based, so pos starts at 1. For flen = 2500 the chunks are 1024, 1024 and
            ' 452, leaving pos at 2049 and then 2501. The next pass gives TrSz = 0, which ends the
            ' loop.
            TrSz = Math.Min(flen - pos + 1, 1024)
            tmp = Mid(FileContent, pos, TrSz)
            pos += TrSz

            ' Each chunk gets a 20-unit pause, plus 100 more for devices below firmware version
            ' 400.
            fPrincipal.LedTxOn()
            fComms.TxString(tmp)
            Application.DoEvents()
            fComms.Delay(20)
            If CurrentDevice.FW_Ver < 400 Then fComms.Delay(100)

            ' The port is polled every 11th chunk: wait_ack counts 1 to 11 and then resets. A
            ' 2500-character file sends only three chunks and an empty pass, so it is never polled
            ' here and its result comes from the final read below.
            wait_ack += 1
            If wait_ack > 10 Then
                wait_ack = 0
                tmp = fComms.GetAllDataOnSerialCom(1)
                If InStr(tmp, "DWLD_CHK_ERR") Then
                    Retorna = "CHK_ERR"
                    Exit Do
                End If
                If InStr(tmp, "#DWLD_BAD_CRC") Then
                    Retorna = "BAD_CRC"
                    Exit Do
                End If
                If InStr(tmp, "DWLD_BAD_REC") Then
                    Retorna = "BAD_REC"
                    Exit Do
                End If
                If InStr(tmp, "DWLD_WR_ERR") Then
                    Retorna = "WR_ERR"
                    Exit Do
                End If
                ' This substring test also matches a "#DWLD_OK" reply, which ends streaming early
                ' with success.
                If InStr(tmp, "OK") Then
                    Retorna = "OK"
                    Exit Do
                End If
                'Comprobar fin.
                If InStr(tmp, "...") = 0 Then
                    Exit Do
                End If
                fPrincipal.LedRxOn()

            End If

            ' For flen = 2500 the first chunk leaves pos at 1025, which reports 41 percent.
            W.ReportProgress(CInt((pos * 100) / flen), "")

        Loop While TrSz > 0

        ' Unlike the substring tests above, the final reply must match a whole token exactly.
        ' Anything else becomes "ERROR", which only the CopyFlash stage turns into a message.
        If Retorna = "" Then
            fComms.RxSer(10000)
            Select Case fComms.RxBuf
                Case "#DWLD_BAD_CRC"
                    Retorna = "BAD_CRC"
                Case "#DWLD_CHK_ERR"
                    Retorna = "CHK_ERR"
                Case "#DWLD_BAD_REC"
                    Retorna = "BAD_REC"
                Case "#DWLD_WR_ERR"
                    Retorna = "WR_ERR"
                Case "#DWLD_OK"
                    Retorna = "OK"
                Case Else
                    Retorna = "ERROR"
            End Select
        End If

        Return Retorna
    End Function

    Private Sub BackgroundWorkerFirmware_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorkerFirmware.DoWork
        Dim worker As System.ComponentModel.BackgroundWorker = CType(sender, System.ComponentModel.BackgroundWorker)
        Success = False
        Success = Me.SendFirmware(True, worker)
    End Sub

    Private Sub BackgroundWorkerFirmware_ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorkerFirmware.ProgressChanged
        PCircle.Percentage = e.ProgressPercentage
        ' An empty UserState marks a percentage-only update, so the label keeps the last stage
        ' message. Text is translated here, which is why the worker passes Spanish keys.
        If e.UserState <> "" Then LabelInfo.Text = fLang.Translate(e.UserState)
    End Sub

    Private Sub BackgroundWorkerFirmware_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorkerFirmware.RunWorkerCompleted
        fPrincipal.habilitar_deshabilitar_navegacion(True)
        StarBut.Enabled = True
        StarBut.Text = fLang.Translate("Iniciar")
        Cursor.Current = Cursors.Default
        ' An exception thrown in DoWork arrives as e.Error and replaces the label text. If Success
        ' is simply False, the label still holds the last failure message the worker reported.
        If e.Error IsNot Nothing OrElse Not Success Then
            If e.Error IsNot Nothing Then LabelInfo.Text = fLang.Translate("Error") & ": " & e.Error.Message
            MsgBox(fLang.Translate("Error") & vbCrLf & LabelInfo.Text, MsgBoxStyle.OkOnly, CurrentDevice.ModelName)
        End If
    End Sub

    Private Sub Firm_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        LoadText()
        ' Every activation resets the status label, so an earlier result is cleared when the user
        ' returns to this form.
        LabelInfo.Text = fLang.Translate("Preparado")
    End Sub

    ''' <summary>
    ''' Any exception from reading or parsing is written to the console and swallowed, and the
    ''' method returns False.
    ''' </summary>
    Public Function SearchDeviceString(Path As String, DeviceString As String) As Boolean
        Dim Res As Boolean = False

        Try
            ' Convertir el archivo HEX a formato binario
            Dim binaryData As Byte() = ConvertHexFileToBinary(Path)

            ' Buscar la cadena en los datos binarios
            Res = SearchStringInBinary(binaryData, DeviceString)
        Catch ex As Exception
            Console.WriteLine("Error: " & ex.Message)
        End Try

        Return Res
    End Function

    ''' <summary>
    ''' For a record ":10010000" plus 32 data characters plus 2 checksum characters, the length is
    ''' 0x10 = 16 bytes, the address is 0x0100 and the type is 00. The data spans characters 9 to
    ''' 40, and the checksum sits at 41.
    ''' </summary>
    Private Function ConvertHexFileToBinary(hexFilePath As String) As Byte()
        Dim binaryData As New List(Of Byte)()

        For Each line As String In IO.File.ReadLines(hexFilePath)
            ' Ignorar líneas que no contienen datos de memoria
            If Not line.StartsWith(":") Then
                Continue For
            End If

            ' Extraer la longitud de los datos, la dirección y el tipo de registro
            Dim dataLength As Integer = Convert.ToInt32(line.Substring(1, 2), 16)
            Dim address As Integer = Convert.ToInt32(line.Substring(3, 4), 16)
            Dim recordType As Integer = Convert.ToInt32(line.Substring(7, 2), 16)

            ' Extraer los datos binarios en la línea
            Dim dataStart As Integer = 9
            Dim dataEnd As Integer = dataStart + dataLength * 2 - 1
            Dim data As String = line.Substring(dataStart, dataLength * 2)

            ' Extraer la suma de comprobación de la línea
            Dim checksumStart As Integer = dataEnd + 1
            Dim checksumEnd As Integer = checksumStart + 1
            Dim checksum As String = line.Substring(checksumStart, 2)


            ' Convertir la línea hexadecimal a bytes binarios y agregarlos a la lista
            If recordType = 0 Then
                ' Only type 00 data records add bytes. They are appended in the order they appear
                ' in the file.
                For i As Integer = 0 To dataLength - 1
                    Dim byteValue As Byte = Convert.ToByte(data.Substring(i * 2, 2), 16)
                    binaryData.Add(byteValue)
                Next
            End If
        Next

        Return binaryData.ToArray()
    End Function

    ''' <summary>
    ''' The string is searched as UTF-8 bytes, with a naive scan from every start offset. The first
    ''' acceptable match returns True.
    ''' </summary>
    Private Function SearchStringInBinary(binaryData As Byte(), searchString As String) As Boolean
        ' Convertir la cadena de búsqueda en un array de bytes
        Dim searchBytes As Byte() = System.Text.Encoding.UTF8.GetBytes(searchString)

        ' The upper bound keeps i + j inside the array. If the search bytes are longer than the
        ' data, the range is empty and the result is False.
        For i As Integer = 0 To binaryData.Length - searchBytes.Length
            Dim isMatch As Boolean = True

            ' Verificar si los bytes coinciden
            For j As Integer = 0 To searchBytes.Length - 1
                If binaryData(i + j) <> searchBytes(j) Then
                    isMatch = False
                    Exit For
                End If
            Next

            If isMatch Then
                ' Verificar si el siguiente carácter es continuación de la coincidencia
                If i + searchBytes.Length < binaryData.Length AndAlso IsContinuationOfMatch(binaryData, i + searchBytes.Length) Then
                    isMatch = False
                End If

                If isMatch Then
                    Return True ' Coincidencia exacta encontrada
                End If
            End If
        Next

        Return False ' No se encontró ninguna coincidencia exacta
    End Function

    Private Function IsContinuationOfMatch(binaryData As Byte(), startIndex As Integer) As Boolean
        ' Verificar si el siguiente carácter es continuación de la coincidencia

        If startIndex < binaryData.Length Then
            Dim nextByte As Byte = binaryData(startIndex)

            ' Comprobar si el siguiente carácter es imprimible o un byte extendido
            If (nextByte >= 32 And nextByte <= 126) Or (nextByte >= 128 And nextByte <= 255) Then
                Return True
            End If
        End If

        Return False
    End Function


End Class
End Namespace
