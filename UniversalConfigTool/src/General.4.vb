' Moves the device configuration between the shared GeneralConf, GPRSConf and LANConf records, the
' controls of the General form, and an IniFile. LoadData fills the controls from those records.
' SaveData copies the controls back into the records. SaveConf writes the records, together with
' AdvConf and some GeneralConf fields this form never edits, into named INI sections. A typical
' sequence is LoadData when the form opens, SaveData after the user edits, then SaveConf to
' persist. SaveConf reads only the records, so anything not yet pushed through SaveData is not
' written.
Imports UniversalConfigTool

Namespace UniversalConfigTool
Partial Public Class General
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills every control from the in-memory records. The phone list is rebuilt from scratch, so
    ''' calling it again discards unsaved edits in ListaTlf.
    ''' </summary>
    Sub LoadData()
        Dim telefono As String = ""
        Dim Prioridad As String = ""
        Dim MaskMode As String = ""
        Dim Privilegios As String = ""
        Dim cmblen As Short
        Dim tmpval As String = ""

        NameBox.Text = GeneralConf.Nombre
        ZID.Text = GeneralConf.ZID
        SMSCBox.Text = GeneralConf.CSM
        PTLF.Text = GeneralConf.PTLF
        ' CStr follows the current culture and may produce a comma decimal separator. It is
        ' swapped for a dot so the boxes match what Val parses back in SaveData, for example 40,25
        ' becomes "40.25".
        TextLat.Text = CStr(GeneralConf.Latitude).Replace(",", ".")
        TextLon.Text = CStr(GeneralConf.Longitude).Replace(",", ".")

        Dim i As Short = 0
        ListaTlf.Items.Clear()
        ' There are 20 phone slots, indexed 0 to 19. Empty slots are skipped, so list rows are
        ' packed together and a row's position need not equal its original slot index.
        For i = 0 To 19
            If Len(GeneralConf.Telefonos(i)) > 0 Then

                telefono = GeneralConf.Telefonos(i)
                Prioridad = CStr(GeneralConf.Prioridades(i))
                tmpval = ""
                
                ' Each column text starts with the numeric code followed by a dash. SaveData
                ' relies on that prefix to recover the number. An unknown privilege code blanks
                ' telefono, so the whole entry is left out of the list.
                Select Case GeneralConf.Privilegios(i)
                    Case 0
                        Privilegios = "0-" & fLang.Translate("Usuario", -1)
                    Case 1
                        Privilegios = "1-" & fLang.Translate("U. Avanzado", -1)
                    Case 2
                        Privilegios = "2-" & fLang.Translate("Administrador", -1)
                    Case Else
                        telefono = ""
                End Select

                ' Same scheme for the mask mode. An out-of-range code also drops the entry.
                Select Case GeneralConf.MaskMode(i)
                    Case 0 'Todas
                        MaskMode = "0-" & fLang.Translate("No", -1)
                    Case 1 'Incluidas
                        MaskMode = "1-" & fLang.Translate("Incluir", -1)
                    Case 2 'Excluidas
                        MaskMode = "2-" & fLang.Translate("Excluir", -1)
                    Case Else
                        telefono = ""
                End Select

                ' Collects the names of up to 16 mask channels. Slots whose ChanelIdToMask result
                ' is empty are skipped. Each name is followed by a comma, so two channels give
                ' "X,Y," with a trailing separator.
                For cmblen = 0 To 15
                    If ChanelIdToMask(GeneralConf.Mascaras(i, cmblen)) <> "" Then
                        tmpval = tmpval & ChanelIdToMask(GeneralConf.Mascaras(i, cmblen)) & ","
                    End If
                Next cmblen

                ' The column order (phone, priority, privilege, mask mode, masks) must stay in
                ' step with the SubItems indexes 1 to 4 that SaveData reads.
                If telefono <> "" Then

                    Dim lvi As New ListViewItem(telefono)

                    With lvi
                        .SubItems.Add(Prioridad)
                        .SubItems.Add(Privilegios)
                        .SubItems.Add(MaskMode)
                        .SubItems.Add(tmpval)
                    End With

                    ListaTlf.Items.Add(lvi)
                End If

            End If
        Next


        '###############################################################
        '# GPRS
        '###############################################################

        TextAPNServer.Text = GPRSConf.APNServer
        TextAPNPassword.Text = GPRSConf.APNPassword
        TextAPNUserName.Text = GPRSConf.APNUserName
        TextIP.Text = GPRSConf.ServerIP
        TextPort.Text = CStr(GPRSConf.ServerPort)

        ' Only assigned when a value exists, so a Nothing FTP address leaves the box as it was.
        If GPRSConf.FTP_IP Is Nothing = False Then
            MaskedTextBoxIpFTP.Text = ""
            MaskedTextBoxIpFTP.Text = GPRSConf.FTP_IP
        End If
        FtpPort.Text = CStr(GPRSConf.FTP_Port)
        TextRuta.Text = GPRSConf.FTP_Path
        TextFTPUser.Text = GPRSConf.FTP_User
        TextFTPPass.Text = GPRSConf.FTP_Pass
        CheckFTPS.Checked = GPRSConf.FTPS_En

        If GPRSConf.APNAlwaysCon = True Then
            CheckMantener.CheckState = CheckState.Checked
        Else
            CheckMantener.CheckState = CheckState.Unchecked
        End If

        If GPRSConf.GPRSEnabled Then
            CheckHabilGPRS.CheckState = CheckState.Checked
        Else
            CheckHabilGPRS.CheckState = CheckState.Unchecked
        End If

        If GPRSConf.TLSEnabled Then
            CheckTLS.CheckState = CheckState.Checked
        Else
            CheckTLS.CheckState = CheckState.Unchecked
        End If


        '###############################################################
        '# LAN
        '###############################################################
        CheckHabilDHCP.Checked = LANConf.DHCP

        ' Each masked box is blanked before being given the formatted address from IPToString.
        BoxLanIp.Text = ""
        BoxLanIp.Text = IPToString(LANConf.IP)
        BoxLanMask.Text = ""
        BoxLanMask.Text = IPToString(LANConf.NetMask)
        BoxGateway.Text = ""
        BoxGateway.Text = IPToString(LANConf.Gateway)

        CheckHabilDNS.Checked = LANConf.AutoDNS
        BoxDNS1.Text = ""
        BoxDNS1.Text = IPToString(LANConf.DNS1)
        BoxDNS2.Text = ""
        BoxDNS2.Text = IPToString(LANConf.DNS2)

        CheckHabilWifi.Checked = LANConf.WifiOn

        ' SSID and password are only copied when present; Nothing leaves the current box text.
        If LANConf.SSID Is Nothing = False Then
            BoxWifiSSID.Text = ""
            BoxWifiSSID.Text = LANConf.SSID
        End If

        If LANConf.Pass Is Nothing = False Then
            BoxWifiPass.Text = ""
            BoxWifiPass.Text = LANConf.Pass
        End If

        ' Exactly one of the four radio buttons is selected. Any unrecognised stored value falls
        ' back to PrioGSM, the same default SaveData uses.
        Select Case GeneralConf.ComChannelPrio
            Case ComChannelPrioType.ONLY_GSM
                OnlyGSM.Checked = True
            Case ComChannelPrioType.ONLY_LAN
                OnlyLAN.Checked = True
            Case ComChannelPrioType.PRIO_GSM
                PrioGSM.Checked = True
            Case ComChannelPrioType.PRIO_LAN
                PrioLAN.Checked = True
            Case Else
                PrioGSM.Checked = True
        End Select

        ' Stored delays are grouped into four combo choices. For example, 10 falls in 6 to 15 and
        ' selects index 2. Negative or larger-than-60 values select index 1.
        Select Case GeneralConf.HandoverDelay
            Case 0
                ComboHandover.SelectedIndex = 0
            Case 1 To 5
                ComboHandover.SelectedIndex = 1
            Case 6 To 15
                ComboHandover.SelectedIndex = 2
            Case 16 To 60
                ComboHandover.SelectedIndex = 3
            Case Else
                ComboHandover.SelectedIndex = 1
        End Select
        ' Exact text comparison of the server box, so only that literal spelling sets ZenrilinGU.
        ' The same test is repeated at the end of SaveData.
        ZenrilinGU = (TextIP.Text = "203.000.113.117")
    End Sub

    ''' <summary>
    ''' Copies every control back into the records, reversing LoadData, and adds some fixed GPRS
    ''' values the form does not expose.
    ''' </summary>
    Sub SaveData()
        ' Any failing statement is skipped and execution carries on. For example, a port too large
        ' for CInt leaves ServerPort at its previous value instead of stopping the save.
        On Error Resume Next
        GeneralConf.Nombre = NameBox.Text.Trim
        GeneralConf.ZID = ZID.Text
        GeneralConf.CSM = SMSCBox.Text
        GeneralConf.PTLF = PTLF.Text
        ' Val reads only up to the first non-numeric character and always expects a dot. Commas
        ' are therefore converted first; otherwise "40,25" would become 40.
        GeneralConf.Latitude = Val(TextLat.Text.Replace(",", "."))
        GeneralConf.Longitude = Val(TextLon.Text.Replace(",", "."))

        Dim i As Short = 0
        Dim j As Short = 0
        Dim Telefono As String
        Dim MaskBuff As String
        Dim Mode As Integer = 0
        Dim Prio As Integer = 0
        Dim priv As Integer = 0

        ' Writes all 20 slots. List rows fill slots from 0 upward, and any slot beyond the row
        ' count is reset to empty.
        For i = 0 To 19
            If ListaTlf.Items.Count > i Then
                Telefono = ListaTlf.Items(i).Text
                ' Val stops at the dash, so a column text like "1-" plus the translated label
                ' yields 1. The priority column holds only the number.
                Prio = CInt(Val(ListaTlf.Items(i).SubItems(1).Text))
                priv = CInt(Val(ListaTlf.Items(i).SubItems(2).Text))
                Mode = CInt(Val(ListaTlf.Items(i).SubItems(3).Text))

                GeneralConf.Telefonos(i) = Telefono
                GeneralConf.Prioridades(i) = Prio
                GeneralConf.Privilegios(i) = priv
                GeneralConf.MaskMode(i) = Mode

                j = 0
                While (j < 16)
                    ' The comma list built in LoadData is split by field position 1 to 16. A field
                    ' that comes back empty, including the one after the trailing comma, is stored
                    ' as -1.
                    MaskBuff = ListaTlf.Items(i).SubItems(4).Text
                    If GetFieldInString(MaskBuff, j + 1) <> "" Then
                        GeneralConf.Mascaras(i, j) = MaskToChanelId(GetFieldInString(MaskBuff, j + 1))
                    Else
                        GeneralConf.Mascaras(i, j) = -1
                    End If
                    j = j + 1
                End While
            Else
                ' Cleared slots get an empty number, zeros, and -1 in all 16 mask positions, so no
                ' data from a removed entry remains.
                GeneralConf.Telefonos(i) = ""
                GeneralConf.Prioridades(i) = 0
                GeneralConf.Privilegios(i) = 0
                GeneralConf.MaskMode(i) = 0
                j = 0
                While (j < 16)
                    GeneralConf.Mascaras(i, j) = -1
                    j = j + 1
                End While
            End If

        Next

        '###############################################################
        '# GPRS
        '###############################################################
        GPRSConf.APNServer = TextAPNServer.Text
        GPRSConf.APNPassword = TextAPNPassword.Text
        GPRSConf.APNUserName = TextAPNUserName.Text
        ' Retry count, retry time and the two timeouts are fixed here. Any other values held in
        ' GPRSConf are replaced on every save.
        GPRSConf.APNRetries = 10
        GPRSConf.APNRetryTime = 60
        GPRSConf.APNConTimeOut = 60
        GPRSConf.ServerIP = TextIP.Text
        GPRSConf.ServerPort = CInt(Val(TextPort.Text))
        GPRSConf.ServerTimeOut = 60
        ' The masked box's display string, not Text, is stored as the FTP address.
        GPRSConf.FTP_IP = MaskedTextBoxIpFTP.MaskedTextProvider.ToDisplayString
        GPRSConf.FTP_Port = CInt(Val(FtpPort.Text))
        GPRSConf.FTP_Path = TextRuta.Text
        GPRSConf.FTP_User = TextFTPUser.Text
        GPRSConf.FTP_Pass = TextFTPPass.Text
        GPRSConf.FTPS_En = CheckFTPS.Checked

        If CheckMantener.CheckState = CheckState.Checked Then
            GPRSConf.APNAlwaysCon = True
        Else
            GPRSConf.APNAlwaysCon = False
        End If

        If CheckHabilGPRS.CheckState = CheckState.Checked Then
            GPRSConf.GPRSEnabled = True
        Else
            GPRSConf.GPRSEnabled = False
        End If

        If CheckTLS.CheckState = CheckState.Checked Then
            GPRSConf.TLSEnabled = True
        Else
            GPRSConf.TLSEnabled = False
        End If


        '###############################################################
        '# LAN
        '###############################################################


        LANConf.DHCP = CheckHabilDHCP.Checked
        ' StringToIP parses the display string and delivers the address through its second
        ' argument, filling the LANConf field directly.
        StringToIP(BoxLanIp.MaskedTextProvider.ToDisplayString, LANConf.IP)
        StringToIP(BoxLanMask.MaskedTextProvider.ToDisplayString, LANConf.NetMask)
        StringToIP(BoxGateway.MaskedTextProvider.ToDisplayString, LANConf.Gateway)

        LANConf.AutoDNS = CheckHabilDNS.Checked
        StringToIP(BoxDNS1.MaskedTextProvider.ToDisplayString, LANConf.DNS1)
        StringToIP(BoxDNS2.MaskedTextProvider.ToDisplayString, LANConf.DNS2)

        LANConf.WifiOn = CheckHabilWifi.Checked
        LANConf.SSID = BoxWifiSSID.Text
        LANConf.Pass = BoxWifiPass.Text

        ' Checked in a fixed order, with PRIO_GSM as the fallback when no button is selected.
        If PrioGSM.Checked Then
            GeneralConf.ComChannelPrio = ComChannelPrioType.PRIO_GSM
        ElseIf PrioLAN.Checked Then
            GeneralConf.ComChannelPrio = ComChannelPrioType.PRIO_LAN
        ElseIf OnlyGSM.Checked Then
            GeneralConf.ComChannelPrio = ComChannelPrioType.ONLY_GSM
        ElseIf OnlyLAN.Checked Then
            GeneralConf.ComChannelPrio = ComChannelPrioType.ONLY_LAN
        Else
            GeneralConf.ComChannelPrio = ComChannelPrioType.PRIO_GSM
        End If

        ' Maps each combo choice to the top of its range. A loaded 10 therefore comes back as 15,
        ' so only 0, 5, 15 and 60 survive a LoadData/SaveData round trip. No selection gives 0.
        Select Case ComboHandover.SelectedIndex
            Case 0
                GeneralConf.HandoverDelay = 0
            Case 1
                GeneralConf.HandoverDelay = 5
            Case 2
                GeneralConf.HandoverDelay = 15
            Case 3
                GeneralConf.HandoverDelay = 60
            Case Else
                GeneralConf.HandoverDelay = 0
        End Select

        ' Recomputed from the possibly edited server box, so the flag reflects the text just
        ' saved.
        ZenrilinGU = (TextIP.Text = "203.000.113.117")
    End Sub

    ''' <summary>
    ''' Writes the records into the INI under the GENERAL, GPRS, ADVCONF, NET_SET and LANCONF
    ''' sections. Key names are the contract with whatever reads the file, so renaming one loses
    ''' that setting.
    ''' </summary>
    Sub SaveConf(ByRef ini As IniFile)
        Dim conftext As String = ""

        '############ GENERAL #############################################3

        ini.SetKeyValue(GeneralConf.Nombre, "GENERAL", "NOMBRE")
        ini.SetKeyValue(GeneralConf.ZID, "GENERAL", "ZID")
        ini.SetKeyValue(GeneralConf.CSM, "GENERAL", "CSM")
        ini.SetKeyValue(CStr(GeneralConf.ReenvTime), "GENERAL", "RENVT")
        ini.SetKeyValue(CStr(GeneralConf.ReenvNum), "GENERAL", "RENVN")
        ini.SetKeyValue(GeneralConf.PTLF, "GENERAL", "PTLF")
        ini.SetKeyValue(GeneralConf.RestText, "GENERAL", "RESTORE")
        ' Decimal values are written with a dot whatever the culture, matching the dot-based
        ' parsing used elsewhere in this form.
        ini.SetKeyValue(CStr(GeneralConf.TZ).Replace(",", "."), "GENERAL", "TZ")
        ini.SetKeyValue(CStr(GeneralConf.Latitude).Replace(",", "."), "GENERAL", "LAT")
        ini.SetKeyValue(CStr(GeneralConf.Longitude).Replace(",", "."), "GENERAL", "LON")

        Dim i As Short = 0
        Dim ii As Short = 0

        ' All 20 keys, TLFM 0 to TLFM 19, are written even for empty slots. An empty string then
        ' overwrites an entry that may remain in the file from an earlier save.
        For i = 0 To 19
            conftext = GeneralConf.Telefonos(i)
            If conftext <> "" Then
                ' Builds one comma-separated line per phone. For example, number 5551234 with
                ' priority 3, privilege 1, mode 2 and no masks gives
                ' "5551234,Prio=3,PRV1,MASKMODE2". Mask names follow as extra fields, without a
                ' trailing comma.
                conftext = conftext & ",Prio=" & GeneralConf.Prioridades(i)
                conftext = conftext & ",PRV" & GeneralConf.Privilegios(i)
                conftext = conftext & ",MASKMODE" & GeneralConf.MaskMode(i)
                ii = 0
                While (ii < 16)
                    If ChanelIdToMask(GeneralConf.Mascaras(i, ii)) <> "" Then
                        conftext = conftext & "," & ChanelIdToMask(GeneralConf.Mascaras(i, ii))
                    End If
                    ii = ii + 1
                End While
            End If
            ' conftext is reassigned from the phone at the start of each pass, so nothing carries
            ' over between slots.
            ini.SetKeyValue(conftext, "GENERAL", "TLFM " & CStr(i))
        Next

        '############ GPRS #############################################3

        ini.SetKeyValue(GPRSConf.APNServer, "GPRS", "APN_SERVER")
        ini.SetKeyValue(GPRSConf.APNPassword, "GPRS", "APN_PASS")
        ini.SetKeyValue(GPRSConf.APNUserName, "GPRS", "APN_USER")
        ini.SetKeyValue(CStr(GPRSConf.APNRetries), "GPRS", "APN_RETRIES")
        ini.SetKeyValue(CStr(GPRSConf.APNRetryTime), "GPRS", "APN_RETIME")
        ini.SetKeyValue(CStr(GPRSConf.APNConTimeOut), "GPRS", "APN_TIMEOUT")
        ini.SetKeyValue(GPRSConf.ServerIP, "GPRS", "SERVER_IP")
        ini.SetKeyValue(CStr(GPRSConf.ServerPort), "GPRS", "SERVER_PORT")
        ini.SetKeyValue(CStr(GPRSConf.ServerTimeOut), "GPRS", "SERVER_TIMEOUT")
        ini.SetKeyValue(BoolToString(GPRSConf.APNAlwaysCon), "GPRS", "ALWAYS_CON")
        ini.SetKeyValue(BoolToString(GPRSConf.GPRSEnabled), "GPRS", "ENABLED")
        ini.SetKeyValue(BoolToString(GPRSConf.TLSEnabled), "GPRS", "TLS")


        '############ FTP #############################################3

        ini.SetKeyValue(GPRSConf.FTP_IP, "GPRS", "FTP_IP")
        ini.SetKeyValue(CStr(GPRSConf.FTP_Port), "GPRS", "FTP_PORT")
        ini.SetKeyValue(GPRSConf.FTP_Path, "GPRS", "FTP_PATH")
        ini.SetKeyValue(GPRSConf.FTP_User, "GPRS", "FTP_USER")
        ini.SetKeyValue(GPRSConf.FTP_Pass, "GPRS", "FTP_PASS")
        ini.SetKeyValue(BoolToString(GPRSConf.FTPS_En), "GPRS", "FTPS_EN")
        ini.SetKeyValue(CStr(GPRSConf.FTP_Retries), "GPRS", "FTP_RETRIES")
        ini.SetKeyValue(CStr(GPRSConf.FTP_RetryTime), "GPRS", "FTP_RETIME")

        '############ ADV CONFIG ##########################################

        ini.SetKeyValue(BoolToString(AdvConf.DSTDisabled), "ADVCONF", "DST_DISABLE")
        ini.SetKeyValue(CStr(AdvConf.DSTSummerWeek), "ADVCONF", "DST_SUMMER_WEEK")
        ini.SetKeyValue(CStr(AdvConf.DSTSummerDay), "ADVCONF", "DST_SUMMER_DAY")
        ini.SetKeyValue(CStr(AdvConf.DSTSummerMonth), "ADVCONF", "DST_SUMMER_MONTH")
        ini.SetKeyValue(CStr(AdvConf.DSTSummerHour), "ADVCONF", "DST_SUMMER_HOUR")
        ini.SetKeyValue(CStr(AdvConf.DSTWinterWeek), "ADVCONF", "DST_WINTER_WEEK")
        ini.SetKeyValue(CStr(AdvConf.DSTWinterDay), "ADVCONF", "DST_WINTER_DAY")
        ini.SetKeyValue(CStr(AdvConf.DSTWinterMonth), "ADVCONF", "DST_WINTER_MONTH")
        ini.SetKeyValue(CStr(AdvConf.DSTWinterHour), "ADVCONF", "DST_WINTER_HOUR")

        ini.SetKeyValue(CStr(GeneralConf.RAT(0)), "NET_SET", "RAT0")
        ini.SetKeyValue(CStr(GeneralConf.RAT(1)), "NET_SET", "RAT1")
        ini.SetKeyValue(CStr(GeneralConf.RAT(2)), "NET_SET", "RAT2")
        ini.SetKeyValue(CStr(GeneralConf.M1_Band1_32), "NET_SET", "M1_BAND_1_32")
        ini.SetKeyValue(CStr(GeneralConf.M1_Band33_64), "NET_SET", "M1_BAND_33_64")
        ini.SetKeyValue(CStr(GeneralConf.M1_Band65_96), "NET_SET", "M1_BAND_65_96")
        ini.SetKeyValue(CStr(GeneralConf.NB_Band1_32), "NET_SET", "NB_BAND_1_32")
        ini.SetKeyValue(CStr(GeneralConf.NB_Band33_64), "NET_SET", "NB_BAND_33_64")
        ini.SetKeyValue(CStr(GeneralConf.NB_Band65_96), "NET_SET", "NB_BAND_65_96")
        ini.SetKeyValue(CStr(GeneralConf.SVCDomain), "NET_SET", "SVCDOM")

        '############ LAN ##########################################

        ini.SetKeyValue(BoolToString(LANConf.DHCP), "LANCONF", "DHCP")
        ini.SetKeyValue(IPToString(LANConf.IP), "LANCONF", "IP")
        ini.SetKeyValue(IPToString(LANConf.NetMask), "LANCONF", "NETMASK")
        ini.SetKeyValue(IPToString(LANConf.Gateway), "LANCONF", "GATEWAY")
        ini.SetKeyValue(BoolToString(LANConf.AutoDNS), "LANCONF", "AUTODNS")
        ini.SetKeyValue(IPToString(LANConf.DNS1), "LANCONF", "DNS1")
        ini.SetKeyValue(IPToString(LANConf.DNS2), "LANCONF", "DNS2")
        ini.SetKeyValue(BoolToString(LANConf.WifiOn), "LANCONF", "WIFION")
        ini.SetKeyValue(LANConf.SSID, "LANCONF", "SSID")
        ini.SetKeyValue(LANConf.Pass, "LANCONF", "PASS")

        ' Channel priority and handover delay go to the GENERAL section even though their controls
        ' are grouped with the LAN settings.
        ini.SetKeyValue(CStr(GeneralConf.ComChannelPrio), "GENERAL", "COM_CH_PRIO")
        ini.SetKeyValue(CStr(GeneralConf.HandoverDelay), "GENERAL", "HANDOVER_DELAY")

    End Sub

End Class
End Namespace
