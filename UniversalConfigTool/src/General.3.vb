' Backs the general settings page of the configuration form. It loads a semicolon-delimited mobile
' operator table from resources into MobileOperatorsData, which is keyed by country and then by
' operator name. It resets the configuration structures to defaults and drives the connect, read
' and write buttons. Read and write do not talk to the device here: they set ReadConfFlag or
' WriteConfFlag and disable both buttons for other code to act on. Port search fills Puerto with
' serial names or filtered BLE device names, and COM_BLE tells IniCom_Click how to read the
' selection. The phone list editor converts between the input controls and ListView rows.
Imports System.Globalization.CultureInfo
Imports System.IO
Imports Task = System.Threading.Tasks.Task

Namespace UniversalConfigTool
Partial Public Class General
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each row is split on ";" into fields: 0 country, 1 operator name, 2 APN server, 4 user, 5
    ''' password, 6 stored as CMS. Field 3 is never read. A row that throws, such as one with fewer
    ''' than seven fields, is skipped silently by the Catch. A duplicate name within a country gets
    ''' a numeric suffix: a second row named "X" is stored as "X 2" and a third as "X 3".
    ''' </summary>
    Private Sub LoadMobileOperatorsData()
        Dim currentRow As String()

        ' The StringReader lets TextFieldParser read the resource text as if it were a file.
        Dim MobileOperatorsParser As New FileIO.TextFieldParser(New StringReader(My.Resources.mobileOperators))
        MobileOperatorsParser.TextFieldType = FileIO.FieldType.Delimited
        MobileOperatorsParser.SetDelimiters(";")
        While Not MobileOperatorsParser.EndOfData
            Try
                currentRow = MobileOperatorsParser.ReadFields()
                Dim CountryCode As String
                Dim OperatorName As String

                CountryCode = currentRow(0)
                OperatorName = currentRow(1)
                ' The inner dictionary is created the first time a country appears, so later rows
                ' for that country add to the same one.
                If Not MobileOperatorsData.ContainsKey(CountryCode) Then
                    MobileOperatorsData.Add(CountryCode, New Dictionary(Of String, MobileOperatorData))
                End If
                Dim Data As New MobileOperatorData
                Data.APNServer = currentRow(2)
                Data.APNUserName = currentRow(4)
                Data.APNPassword = currentRow(5)
                Data.CMS = currentRow(6)
                ' The counter starts at 2 because the unsuffixed name counts as the first entry.
                Dim i As Int16 = 2
                Dim OpNameBase As String = OperatorName

                ' The loop runs until it finds a free name, so if a real operator named "X 2"
                ' already exists, a duplicate "X" becomes "X 3".
                While MobileOperatorsData(CountryCode).ContainsKey(OperatorName)
                    OperatorName = OpNameBase + " " + CStr(i)
                    i = i + 1
                End While
                MobileOperatorsData(CountryCode).Add(OperatorName, Data)
            Catch ex As Exception
            End Try
        End While
        MobileOperatorsParser.Close()

    End Sub

    ''' <summary>
    ''' Copies the station name into the main form's title label and window caption on every
    ''' keystroke.
    ''' </summary>
    Private Sub NameBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles NameBox.TextChanged
        fPrincipal.LabelTituloEstacion.Text = NameBox.Text
        fPrincipal.Text = NameBox.Text
    End Sub

    ''' <summary>
    ''' Rebuilds the channel list in a fixed order: DI, AI, FL, MB, EX, PB, FG, MA. Each count comes
    ''' from CurrentDevice, and a zero count adds nothing. For example, MaxDI = 2 and all other
    ''' counts 0 gives DI0, DI1, then FG0 to FG15. Stored masks are matched by item text rather than
    ''' position, so ListaTlf_DoubleClick still finds entries if the order shifts.
    ''' </summary>
    Public Sub LoadMaskSelection()

        MaskSelection.Items.Clear()
        Dim i As Int16
        If CurrentDevice.MaxDI > 0 Then
            For i = 0 To CurrentDevice.MaxDI - 1
                MaskSelection.Items.Add("DI" + CStr(i) + ", Dig. In")
            Next

        End If
        If CurrentDevice.MaxAI > 0 Then
            For i = 0 To CurrentDevice.MaxAI - 1
                MaskSelection.Items.Add("AI" + CStr(i) + ", Analog. In")
            Next
        End If
        If CurrentDevice.MaxFlow > 0 Then
            For i = 0 To CurrentDevice.MaxFlow - 1
                MaskSelection.Items.Add("FL" + CStr(i) + ", QMeter")
            Next
        End If

        If CurrentDevice.MaxMB > 0 Then
            For i = 0 To CurrentDevice.MaxMB - 1
                MaskSelection.Items.Add("MB" + CStr(i) + ", MODBUS")
            Next
        End If

        If CurrentDevice.MaxExp > 0 Then
            For i = 0 To CurrentDevice.MaxExp - 1
                MaskSelection.Items.Add("EX" + CStr(i) + ", Expansion")
            Next
        End If

        If CurrentDevice.MaxOneW > 0 Then
            For i = 0 To CurrentDevice.MaxOneW - 1
                MaskSelection.Items.Add("PB" + CStr(i) + ", Temp/Hum")
            Next
        End If


        ' The sixteen flag entries are added whatever the device reports.
        For i = 0 To 15
            MaskSelection.Items.Add("FG" + CStr(i) + ", Flag")
        Next

        If CurrentDevice.MaxMath > 0 Then
            For i = 0 To CurrentDevice.MaxMath - 1
                MaskSelection.Items.Add("MA" + CStr(i) + ", Math")
            Next
        End If
    End Sub

    ''' <summary>
    ''' Resets GeneralConf, GPRSConf and LANConf to fixed defaults and takes DST rules and the time
    ''' zone from the computer. It then calls LoadData last, so the controls show the reset values.
    ''' </summary>
    Public Sub Clear()
        Dim cTZD As TimeZoneSettings = GetComputerTimeSettings()

        GeneralConf.Nombre = ""
        GeneralConf.ZID = ""
        GeneralConf.CSM = ""
        GeneralConf.ReenvTime = 10
        GeneralConf.ReenvNum = 3
        GeneralConf.PTLF = ""
        GeneralConf.RestText = ""
        GeneralConf.Latitude = 0.0
        GeneralConf.Longitude = 0.0

        ' Clears slots 0 to 20 inclusive, so Telefonos must hold at least 21 entries.
        For i As Short = 0 To 20
            GeneralConf.Telefonos(i) = ""
        Next

        GPRSConf.APNServer = ""
        GPRSConf.APNPassword = ""
        GPRSConf.APNUserName = ""
        GPRSConf.APNRetries = 10
        GPRSConf.APNRetryTime = 60
        GPRSConf.APNConTimeOut = 120
        GPRSConf.ServerIP = 0
        GPRSConf.ServerPort = 0
        GPRSConf.ServerTimeOut = 300
        GPRSConf.APNAlwaysCon = False
        GPRSConf.GPRSEnabled = False
        GPRSConf.TLSEnabled = False
        GPRSConf.FTP_IP = 0
        GPRSConf.FTP_Port = 21
        GPRSConf.FTP_Path = ""
        GPRSConf.FTP_User = ""
        GPRSConf.FTP_Pass = ""
        GPRSConf.FTPS_En = False
        GPRSConf.FTP_Retries = 10
        GPRSConf.FTP_RetryTime = 60

        LANConf.AutoDNS = True
        LANConf.DHCP = True
        LANConf.DNS1 = 0
        LANConf.DNS2 = 0
        LANConf.Gateway = 0
        LANConf.IP = 0
        LANConf.NetMask = 0
        LANConf.Pass = ""
        LANConf.SSID = ""
        LANConf.WifiOn = False

        ' When the computer has no DST, only DSTDisabled is set, and the week, day, month and hour
        ' fields keep their previous values.
        If cTZD.DSTEnabled Then
            AdvConf.DSTDisabled = False
            AdvConf.DSTSummerWeek = cTZD.DSTSummerWeek
            AdvConf.DSTSummerDay = cTZD.DSTSummerDay
            AdvConf.DSTSummerMonth = cTZD.DSTSummerMonth
            AdvConf.DSTSummerHour = cTZD.DSTSummerHour
            AdvConf.DSTWinterWeek = cTZD.DSTWinterWeek
            AdvConf.DSTWinterDay = cTZD.DSTWinterDay
            AdvConf.DSTWinterMonth = cTZD.DSTWinterMonth
            AdvConf.DSTWinterHour = cTZD.DSTWinterHour
        Else
            AdvConf.DSTDisabled = True
        End If
        ' Divides by 60 with floating division: a TZ of 120 gives 2, and 90 gives 1.5 before it is
        ' converted to GeneralConf.TZ's type.
        GeneralConf.TZ = cTZD.TZ / 60

        LoadData()

    End Sub

    ''' <summary>
    ''' Selects the first operator whose CMS equals GeneralConf.CSM with spaces removed, and whose
    ''' APN server, user and password match ignoring case. If nothing matches, it selects "OTHER"
    ''' and the first operator entry. The country is selected before the operator.
    ''' </summary>
    Public Sub MobileOperatorCheck()
        Dim OperatorFound As Boolean

        OperatorFound = False

        For Each KeyValueCountry In MobileOperatorsData
            Dim CountryCode As String

            CountryCode = KeyValueCountry.Key
            For Each KeyValueOperator In KeyValueCountry.Value
                Dim CountryOperator As String
                Dim MobileOpCode As String
                Dim MobileOpServer As String
                Dim MobileOpUserName As String
                Dim MobileOpPassword As String

                CountryOperator = KeyValueOperator.Key
                MobileOpCode = KeyValueOperator.Value.CMS
                MobileOpServer = KeyValueOperator.Value.APNServer
                MobileOpUserName = KeyValueOperator.Value.APNUserName
                MobileOpPassword = KeyValueOperator.Value.APNPassword
                If GeneralConf.CSM.Replace(" ", "") = MobileOpCode.Replace(" ", "") AndAlso
                    GPRSConf.APNServer.ToLowerInvariant() = MobileOpServer.ToLowerInvariant() AndAlso
                    GPRSConf.APNUserName.ToLowerInvariant() = MobileOpUserName.ToLowerInvariant() AndAlso
                    GPRSConf.APNPassword.ToLowerInvariant() = MobileOpPassword.ToLowerInvariant() Then
                    ComboBoxCountryOperators.SelectedItem = CountryCode
                    ComboBoxOperators.SelectedItem = CountryOperator
                    OperatorFound = True
                    ' Returning on the first match means the OperatorFound test below only runs
                    ' when no operator matched.
                    Return
                End If
            Next
        Next
        If Not OperatorFound Then
            ComboBoxCountryOperators.SelectedItem = "OTHER"
            ComboBoxOperators.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' BATRST is sent only after the user answers Yes to the confirmation.
    ''' </summary>
    Private Sub ButtonBatRst_Click(sender As System.Object, e As System.EventArgs) Handles ButtonBatRst.Click
        If MsgBox(fLang.Translate("ATENCIÓN: el reinicio de batería deberá realizarse únicamente tras la instalación de un nuevo paquete. De lo contrario, existe riesgo de pérdida de datos. ¿Desea proceder?", -1), MsgBoxStyle.YesNo + MsgBoxStyle.Exclamation, fLang.Translate("Reinicio batería", -1)) = MsgBoxResult.Yes Then
            fComms.SendCommand("BATRST")
        End If
    End Sub

    Private Sub ButtonUnlock_Click(sender As System.Object, e As System.EventArgs) Handles ButtonUnlock.Click
        fPinUnlock.ShowDialog()
    End Sub

    ''' <summary>
    ''' Sets ComPort and ModemAddress from the selected port, then calls StartStopComRequest. With
    ''' nothing selected, nothing happens.
    ''' </summary>
    Public Sub IniCom_Click(sender As System.Object, e As System.EventArgs) Handles IniCom.Click
        If Puerto.SelectedIndex <> -1 Then
            Cursor = System.Windows.Forms.Cursors.WaitCursor
            If COM_BLE Then
                Try
                    ' In BLE mode ComPort is the found-device index mapped from the combo index.
                    ' If the map lookup throws, the method returns without starting communication.
                    ComPort = RaltefenBleDev(Puerto.SelectedIndex)
                    ModemAddress = ""
                Catch ex As Exception
                    Return
                End Try
            Else
                ' Val reads up to three characters from position 4: "COM12" gives 12, and "COM7
                ' (x)" yields "7 (" and so 7.
                ComPort = Val(Mid(Puerto.SelectedItem, 4, 3))
                If ShowModem.Checked Then
                    ModemAddress = CallNum.Text
                Else
                    ModemAddress = ""
                End If
            End If
            StartStopComRequest()
        End If
    End Sub

    ''' <summary>
    ''' Clears the current configuration and raises ReadConfFlag. Both buttons stay disabled until
    ''' other code re-enables them.
    ''' </summary>
    Private Sub Leer_Click(sender As System.Object, e As System.EventArgs) Handles Leer.Click
        Cursor = System.Windows.Forms.Cursors.WaitCursor
        fPrincipal.PreNewConfClean()
        ReadConfFlag = True
        Leer.Enabled = False
        Escribir.Enabled = False
    End Sub

    ''' <summary>
    ''' Runs SaveData first so GeneralConf reflects the controls. It then validates the name,
    ''' reconciles ZID, settles ENPOF and shows a review. WriteConfFlag is raised only if none of
    ''' these steps vetoes the write.
    ''' </summary>
    Private Sub Escribir_Click(sender As System.Object, e As System.EventArgs) Handles Escribir.Click
        Dim WriteVerified As Boolean = True

        SaveData()
        ' OrElse keeps Chars(0) from running on an empty name. The name is rejected if it is
        ' empty, contains any of the listed characters, or starts with a space.
        If GeneralConf.Nombre = "" OrElse (GeneralConf.Nombre.Contains("\") Or GeneralConf.Nombre.Contains("/") Or GeneralConf.Nombre.Contains(":") Or GeneralConf.Nombre.Contains("*") Or GeneralConf.Nombre.Contains("?") Or GeneralConf.Nombre.Contains(Chr(34)) Or GeneralConf.Nombre.Contains("<") Or GeneralConf.Nombre.Contains(">") Or GeneralConf.Nombre.Contains("|") Or GeneralConf.Nombre.Contains("$") Or GeneralConf.Nombre.Chars(0) = " ") Then
            MsgBox(Lang.Translate("El nombre de la estación no es válido. Compruebe que no está vacío y que no contiene los caracteres \ / : * ? "" < > | y no comienza con espacio", -1))
            Exit Sub
        End If

        ' A nonzero And result enables the three ZID checks: config and device differ, only the
        ' device has a ZID, or only the config has one. The checks run in this order. When the
        ' second block copies the device ZID into GeneralConf, the third block's condition is
        ' false, so the user is never asked twice.
        If CurrentDevice.Features2 And FEATURES2_ZID_SUPPORT Then
            If GeneralConf.ZID <> "" And CurrentDevice.ZID <> "" Then
                If GeneralConf.ZID <> CurrentDevice.ZID Then
                    If MsgBox(fLang.Translate("El Zenrilin ID que se va a escribir es diferente del que tiene actualmente el dispositivo, ¿esta seguro de que desea modificarlo? Si modifica el Zenrilin ID el dispositivo será asignado a otra estación en Zenrilin.", -1), MsgBoxStyle.YesNo, CurrentDevice.ModelName) = MsgBoxResult.No Then
                        ZID.Text = CurrentDevice.ZID
                        GeneralConf.ZID = CurrentDevice.ZID
                    End If
                End If
            End If

            If GeneralConf.ZID = "" And CurrentDevice.ZID <> "" Then
                If MsgBox(fLang.Translate("El dispositivo tiene un Zenrilin ID previamente asignado, ¿desea conservarlo? Si no lo conserva el dispositivo será asignado a otra estación en Zenrilin.", -1), MsgBoxStyle.YesNo, CurrentDevice.ModelName) = MsgBoxResult.Yes Then
                    ZID.Text = CurrentDevice.ZID
                    GeneralConf.ZID = CurrentDevice.ZID
                End If
            End If

            If GeneralConf.ZID <> "" And CurrentDevice.ZID = "" Then
                If MsgBox(fLang.Translate("La configuración que va a escribir contiene un Zenrilin ID valido, ¿desea escribir este Zenrilin ID en la estación? Si escribe este Zenrilin ID en más de una estación será imposible distinguirlas en Zenrilin.", -1), MsgBoxStyle.YesNo, CurrentDevice.ModelName) = MsgBoxResult.No Then
                    ZID.Text = ""
                    GeneralConf.ZID = ""
                End If
            End If

        End If

        ' On battery devices ENPOF is True only when the device reports it off and the user
        ' accepts. In every other battery case it is written as False.
        If CurrentDevice.BatteryPowered Then
            GeneralConf.ENPOF = False
            If Not CurrentDevice.ENPOF Then
                If MsgBox(fLang.Translate("El modo de bajo consumo esta desactivado en el dispositivo, se recomienda que lo active.  Tras la actualización de firmware debe activarse de nuevo manualmente. ¿Activar?", -1), MsgBoxStyle.YesNo, CurrentDevice.ModelName) = MsgBoxResult.Yes Then
                    GeneralConf.ENPOF = True
                End If

            End If
        End If

        Cursor = System.Windows.Forms.Cursors.WaitCursor
        ' ConfGenerator runs before Counter is read. The review dialog appears only when Counter
        ' is above 0, and any result other than OK blocks the write.
        fComms.ConfGenerator()
        If fConfReview.Counter() > 0 Then
            If fConfReview.ShowDialog() = Windows.Forms.DialogResult.OK Then
                WriteVerified = True
            Else
                WriteVerified = False
            End If
        End If

        ' A device that is online but not ready still blocks the write, even after the review is
        ' accepted.
        If fComms.OnLine AndAlso Not fComms.ReadReadyForConf Then
            WriteVerified = False
            MsgBox(fLang.Translate("El equipo esta actualmente recibiendo una configuración por otro canal (Zenrilin o módem), por favor inténtelo de nuevo en unos instantes.", -1))

        End If

        If WriteVerified Then
            WriteConfFlag = True
            Leer.Enabled = False
            Escribir.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Does nothing while online. Both search buttons are disabled during the scan, and the BLE
    ''' button comes back only when RadioAvailable is true. Clearing COM_BLE makes IniCom_Click
    ''' parse serial names.
    ''' </summary>
    Private Sub SearchBut_Click(sender As System.Object, e As System.EventArgs) Handles SearchBut.Click

        If fComms.OnLine Then
            Exit Sub
        End If

        SearchBut.Enabled = False
        SearchBtButton.Enabled = False
        Puerto.Items.Clear()
        Dim COMPorts() As String = fComms.ScanPorts

        For Each PortName As String In COMPorts

            fGeneral.Puerto.Items.Add(PortName.ToString)
        Next

        If Puerto.Items.Count > 0 Then
            Puerto.SelectedIndex = 0
        End If

        SearchBut.Enabled = True
        SearchBtButton.Enabled = bt.btComStatus.RadioAvailable
        COM_BLE = False
    End Sub

    ''' <summary>
    ''' COM_BLE is set even when Discover returns False. Results arrive later through
    ''' BtDiscoveryCompleted.
    ''' </summary>
    Private Sub SearchBtButton_Click(sender As System.Object, e As System.EventArgs) Handles SearchBtButton.Click
        If bt.Discover Then
            BtDiscoverInProgress = True
        End If
        COM_BLE = True
    End Sub

    ''' <summary>
    ''' Clears Puerto and the index map together so combo positions and map keys stay aligned.
    ''' </summary>
    Private Sub BtDiscoveryCompleted()

        Puerto.Items.Clear()
        RaltefenBleDev.Clear()
        For i As Integer = 0 To (bt.BLEDevFound.Index - 1)
            ' Only names starting with "~" are listed, with the "~" removed. RaltefenBleDev maps
            ' combo index to found index. For found names "A", "~B", "~C", it maps combo 0 to 1
            ' and combo 1 to 2.
            If bt.BLEDevFound.Name(i).Substring(0, 1) = "~" Then
                Puerto.Items.Add(bt.BLEDevFound.Name(i).Substring(1))
                RaltefenBleDev.Add(Puerto.Items.Count - 1, i)
            End If
        Next

        If Puerto.Items.Count > 0 Then
            Puerto.SelectedIndex = 0
        End If
        ' Clearing this flag marks discovery as finished.
        BtDiscoverInProgress = False
    End Sub

    ''' <summary>
    ''' Strips spaces from the number and rejects non-empty text for which CheckInt returns 0. Empty
    ''' text adds nothing but still resets the inputs below.
    ''' </summary>
    Private Sub Anadir_Click(sender As System.Object, e As System.EventArgs) Handles Anadir.Click
        Dim Mask As String = ""
        Dim Mask_Idx As Short
        Dim MaskSts As Short

        Dim Telefono As String = ""
        Dim Prioridad As String = ""
        Dim NivelPri As String = ""
        Dim MaskIncExc As String = ""

        NewTlf.Text = NewTlf.Text.Replace(" ", "")
        If NewTlf.Text <> "" And CheckInt(NewTlf.Text) = 0 Then
            MsgBox(fLang.Translate("Error, no es un número de teléfono correcto", -1), MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, CurrentDevice.ModelName)
            NewTlf.Focus()
            Exit Sub
        End If
        If NewTlf.Text <> "" Then
            ' The list counts as full at 21 rows, matching the 21 Telefonos slots cleared in
            ' Clear.
            If (ListaTlf.Items.Count > 20) Then
                MsgBox(fLang.Translate("Lista llena", -1), MsgBoxStyle.Information, CurrentDevice.ModelName)
            Else
                Telefono = NewTlf.Text
                ' Indices 0 to 7 map to "1" to "8", and index 8 maps to "0". ListaTlf_DoubleClick
                ' reverses this mapping. Any other index leaves Prioridad empty.
                Select Case PrioBox.SelectedIndex
                    Case 0
                        Prioridad = "1"
                    Case 1
                        Prioridad = "2"
                    Case 2
                        Prioridad = "3"
                    Case 3
                        Prioridad = "4"
                    Case 4
                        Prioridad = "5"
                    Case 5
                        Prioridad = "6"
                    Case 6
                        Prioridad = "7"
                    Case 7
                        Prioridad = "8"
                    Case 8
                        Prioridad = "0"
                End Select
                ' The digit prefix lets Val in ListaTlf_DoubleClick recover 0, 1 or 2 from the
                ' translated text.
                Select Case Privilegios.SelectedIndex
                    Case 0
                        NivelPri = "0-" + fLang.Translate("Usuario", -1)
                    Case 1
                        NivelPri = "1-" + fLang.Translate("U. Avanzado", -1)
                    Case 2
                        NivelPri = "2-" + fLang.Translate("Administrador", -1)
                End Select

                ' Exclude is assigned after Include, so it wins if both are checked. Selecting no
                ' channel turns the mode back into "0-".
                If CheckMask.CheckState = CheckState.Checked Then
                    If MaskInclude.Checked Then
                        MaskIncExc = "1-" + fLang.Translate("Incluir", -1)
                    End If
                    If MaskExclude.Checked Then
                        MaskIncExc = "2-" + fLang.Translate("Excluir", -1)
                    End If

                    MaskSts = 0
                    Mask = ""
                    For Mask_Idx = 0 To (MaskSelection.Items.Count - 1)
                        If MaskSelection.GetSelected(CInt(Mask_Idx)) Then
                            ' Each selected item adds its field 1 followed by a comma, so the mask
                            ' always ends with a comma.
                            Mask = Mask + GetFieldInString(MaskSelection.Items(Mask_Idx), 1) + ","
                            MaskSts = MaskSts + 1
                        End If
                    Next
                    If Mask = "" Then
                        MaskIncExc = "0-" + fLang.Translate("No", -1)
                    End If
                Else
                    MaskIncExc = "0-" + fLang.Translate("No", -1)
                End If
                ' More than 16 selected channels aborts the add, which matches the 16 fields read
                ' back on double-click. MaskSts stays 0 when the mask box is unchecked.
                If MaskSts > 16 Then
                    MsgBox(fLang.Translate("No puede añadir más de 16 canales a la máscara", -1), MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, CurrentDevice.ModelName)
                    Exit Sub
                End If

                Dim NewItem As New System.Windows.Forms.ListViewItem(Telefono)
                With NewItem
                    .SubItems.Add(Prioridad)
                    .SubItems.Add(NivelPri)
                    .SubItems.Add(MaskIncExc)
                    .SubItems.Add(Mask)
                End With
                ListaTlf.Items.Add(NewItem)
            End If
        End If

        ' Resets the editors to priority index 0, privilege index 2 and an unchecked, empty mask.
        ' CheckMask_MouseClick is called directly because setting CheckState in code does not
        ' raise MouseClick.
        NewTlf.Text = ""
        NewTlf.Focus()
        PrioBox.SelectedIndex = 0
        Privilegios.SelectedIndex = 2
        CheckMask.CheckState = 0
        For Mask_Idx = 0 To (MaskSelection.Items.Count - 1)
            MaskSelection.SetSelected(CInt(Mask_Idx), False)
        Next
        CheckMask_MouseClick(CheckMask, Nothing)
    End Sub

    Private Sub Borrar_Click(sender As System.Object, e As System.EventArgs) Handles Borrar.Click
        ' When no row is focused, FocusedItem is Nothing and reading Index raises an error. On
        ' Error jumps to Out, so no row is removed.
        On Error GoTo Out
        If ListaTlf.FocusedItem.Index <> -1 Then
            ListaTlf.Items.RemoveAt(ListaTlf.FocusedItem.Index)
        End If
Out:
    End Sub


    ''' <summary>
    ''' Loads the focused row back into the editors. Val takes the leading digits, so
    ''' "2-Administrador" gives 2.
    ''' </summary>
    Private Sub ListaTlf_DoubleClick(sender As System.Object, e As System.EventArgs) Handles ListaTlf.DoubleClick

        Dim Phone As String = ListaTlf.FocusedItem.Text
        Dim Prio As Integer = Val(ListaTlf.FocusedItem.SubItems(1).Text)
        Dim Priv As Integer = Val(ListaTlf.FocusedItem.SubItems(2).Text)
        Dim MaskSts As Integer = Val(ListaTlf.FocusedItem.SubItems(3).Text)
        Dim Mask As String = ListaTlf.FocusedItem.SubItems(4).Text
        Dim PartMask As String
        Dim Mask_Idx As Short

        NewTlf.Text = Phone

        ' The inverse of the table in Anadir_Click, so "0" maps back to index 8.
        Select Case Prio
            Case 1
                PrioBox.SelectedIndex = 0
            Case 2
                PrioBox.SelectedIndex = 1
            Case 3
                PrioBox.SelectedIndex = 2
            Case 4
                PrioBox.SelectedIndex = 3
            Case 5
                PrioBox.SelectedIndex = 4
            Case 6
                PrioBox.SelectedIndex = 5
            Case 7
                PrioBox.SelectedIndex = 6
            Case 8
                PrioBox.SelectedIndex = 7
            Case 0
                PrioBox.SelectedIndex = 8
        End Select

        Select Case Priv
            Case 0
                Privilegios.SelectedIndex = 0
            Case 1
                Privilegios.SelectedIndex = 1
            Case 2
                Privilegios.SelectedIndex = 2
        End Select

        ' CheckState 1 is Checked. Mode 2 selects Exclude, and mode 1 selects Include.
        Select Case MaskSts
            Case 0
                CheckMask.CheckState = 0
            Case 1
                CheckMask.CheckState = 1
                MaskInclude.Checked = True
            Case 2
                CheckMask.CheckState = 1
                MaskExclude.Checked = True
        End Select

        ' All selections are cleared first so that only the row's channels end up selected.
        For Mask_Idx = 0 To (MaskSelection.Items.Count - 1)
            MaskSelection.SetSelected(CInt(Mask_Idx), False)
        Next

        Mask_Idx = 0
        ' Reads mask fields 0 to 15, and each non-empty field selects every list item whose field
        ' 1 equals it. Fields past 15 are ignored, matching Anadir_Click's limit of 16.
        Do
            If GetFieldInString(Mask, Mask_Idx) <> "" Then
                PartMask = GetFieldInString(Mask, Mask_Idx)
                For i As Short = 0 To (MaskSelection.Items.Count - 1)
                    If PartMask = GetFieldInString(MaskSelection.Items(i), 1) Then
                        MaskSelection.SetSelected(i, True)
                    End If
                Next

            End If
            Mask_Idx = Mask_Idx + 1
        Loop Until Mask_Idx >= 16
        ' Applies the enabled state that follows from the CheckState just set.
        CheckMask_MouseClick(CheckMask, Nothing)
    End Sub


    ''' <summary>
    ''' Unchecking disables the channel list and both radio buttons and resets the choice to
    ''' Include, so the next check starts from Include.
    ''' </summary>
    Private Sub CheckMask_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles CheckMask.MouseClick
        If CheckMask.CheckState = CheckState.Checked Then
            MaskSelection.Enabled = True
            MaskInclude.Enabled = True
            MaskExclude.Enabled = True
        Else
            MaskSelection.Enabled = False
            MaskInclude.Checked = True
            MaskInclude.Enabled = False
            MaskExclude.Enabled = False
        End If
    End Sub

End Class
End Namespace
