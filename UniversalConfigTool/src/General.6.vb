' Shows and manages a device's connection state, its network, security and cloud-registration
' settings, and the reads and writes of its configuration. A background loop in ComThread does the
' blocking link work. It takes requests through shared flags (StartCommsFlag, ReadConfFlag,
' WriteConfFlag, CloseCommsFlag) and reports back through ComStatText, ComStatProgress and
' UpdateForm. Two UI timers poll that shared state: TimerComms opens the link and copies status
' into controls, and Timer1 keeps buttons, panels and fields consistent with the flags and
' checkboxes. When ComChannel is 3, direct link work is skipped and a write sends the generated
' configuration through fPrincipal with the current session's URL, station name and credentials.
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading
Imports System.Resources


Namespace UniversalConfigTool
Partial Public Class General
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs a series of gates before the registration dialog opens: the device must be online and
    ''' its Features2 must carry FEATURES2_ZID_SUPPORT. The GSM and GPRS checks apply only when no
    ''' LAN link is present, and they only show a warning without stopping the flow. If ZID already
    ''' passes CheckZID, the user must confirm before a new registration.
    ''' </summary>
    Private Sub ButtonAlta_Click(sender As System.Object, e As System.EventArgs) Handles ButtonAlta.Click


        If (fComms.OnLine = False) Then Exit Sub

        If (CurrentDevice.Features2 And FEATURES2_ZID_SUPPORT) = 0 Then
            MsgBox(fLang.Translate("El firmware de su dispositivo no soporta esta función."), vbExclamation, CurrentDevice.ModelName)
            Exit Sub
        End If


        'Asegurarse de que los datos de GSM son correctos
        If isLanConnected() = False Then
            If CurrentDevice.GsmStatus <> "GSM_READY" Then
                MsgBox(fLang.Translate("El dispositivo no está registrado en la red GSM."), vbExclamation, CurrentDevice.ModelName)
            End If
            If CurrentDevice.GPRSStatus <> "GPRS_REGISTERED" Then
                MsgBox(fLang.Translate("Conexión de datos GPRS no disponible."), vbExclamation, CurrentDevice.ModelName)
            End If
        End If

        If ZID.Text <> "" Then
            If CheckZID(ZID.Text) Then

                If MsgBox(fLang.Translate("Esta estación ya cuenta con un identificador Zenrilin válido. ¿Está seguro de que desea proceder con un alta nueva?"), vbYesNo, CurrentDevice.ModelName) = MsgBoxResult.No Then Exit Sub
            End If
        End If

        MsgBox(fLang.Translate("Antes de proceder al alta en Zenrilin compruebe estos puntos:\r\n\r\n1. La configuración de APN es adecuada para la tarjeta SIM insertada.\r\n2. La configuración de dirección y puerto de Zenrilin son correctas.\r\n3. La tarjeta SIM insertada tiene un contrato en vigor para el uso de datos.\r\n4. La configuración se ha escrito en el dispositivo."), vbInformation, CurrentDevice.ModelName)

        ' Owning the dialog with the main form keeps it in front of that form while ShowDialog
        ' blocks.
        fRegister.Owner = My.Forms.Principal
        fRegister.ShowDialog()

    End Sub

    Private Sub CheckTLS_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckTLS.CheckedChanged

        ' The port is swapped only for the Raltefen host, so ports typed for other hosts are kept.
        If TextIP.Text = IP_ZenrilinWebRaltefen Then
            ' The TLS and plain ports differ for this host, so toggling the box swaps TextPort
            ' between the two constants.
            If CheckTLS.Checked Then
                TextPort.Text = Port_TLS_ZenrilinWebRaltefen
            Else
                TextPort.Text = Port_NoTLS_ZenrilinWebRaltefen
            End If
        End If


        If TextIP.Text = IP_ZenrilinWebCymeto Then
            ' TLS is forced off for this host. If the box was checked, this assignment raises
            ' CheckedChanged once more; that second pass changes nothing, because the host does
            ' not match the first branch and the box is already unchecked.
            CheckTLS.Checked = False
        End If

    End Sub


    Private Sub ButtonInfoResUse_Click(sender As System.Object, e As System.EventArgs) Handles ButtonInfoResUse.Click

        fResUsePieChart.ShowDialog()

    End Sub


    Private Sub ButtonGsmSettings_Click(sender As System.Object, e As System.EventArgs) Handles ButtonGsmSettings.Click

        ' The wait cursor is set before the modal dialog opens; Timer1_Tick sets it back to
        ' Default on its next tick when no operation flag is active.
        Me.Cursor = Cursors.WaitCursor
        fGsmNetSet.ShowDialog()

    End Sub


    ''' <summary>
    ''' Builds a mask from the configured access technologies in GeneralConf.RAT(0..2) and uses it
    ''' for the labels. CurrentDevice.RAT_Mask (what the modem reports) decides which labels are
    ''' visible; the configured mask decides which are enabled. Example: RAT = {9, 7, 0} gives 1 Or
    ''' 4 = 5, so Label2G and LabelM1 are enabled, while code 0 matches no case and adds nothing.
    ''' </summary>
    Private Sub RegSettingsUpdate()

        Dim i As Integer

        Dim RAT_Mask As Integer = &H0

        For i = 0 To 2 Step 1
            Select Case GeneralConf.RAT(i)
                Case 9

                    RAT_Mask = RAT_Mask Or 1
                Case 1

                    RAT_Mask = RAT_Mask Or 8
                Case 2

                    RAT_Mask = RAT_Mask Or 16
                Case 8

                    RAT_Mask = RAT_Mask Or &H2

                Case 7

                    RAT_Mask = RAT_Mask Or &H4

            End Select
        Next i

        If CurrentDevice.NetSetConfig = True Then


            ' A named region profile is shown only when the NB and M1 band masks are equal and
            ' match one of the listed values; every other combination is labelled as custom.
            If (GeneralConf.NB_Band1_32 = GeneralConf.M1_Band1_32) Then

                Select Case GeneralConf.NB_Band1_32
                    Case 134217732
                        GsmProfileStatus2.Text = fLang.Translate("Australia")
                    Case 33554485
                        GsmProfileStatus2.Text = fLang.Translate("China")
                    Case 524420
                        GsmProfileStatus2.Text = fLang.Translate("Europa")
                    Case 393345
                        GsmProfileStatus2.Text = fLang.Translate("Japón")
                    Case 20
                        GsmProfileStatus2.Text = fLang.Translate("Korea")
                    Case 134217860
                        GsmProfileStatus2.Text = fLang.Translate("Oriente Medio")
                    Case 6154
                        GsmProfileStatus2.Text = fLang.Translate("USA")
                    Case 134217750
                        GsmProfileStatus2.Text = fLang.Translate("Latinoamérica")
                    Case Else
                        GsmProfileStatus2.Text = fLang.Translate("Personalizado")
                End Select

            Else
                GsmProfileStatus2.Text = fLang.Translate("Personalizado")
            End If
            GsmProfileStatus2.Visible = True
        Else
            ' Without network-set configuration all mask bits are set, so every technology the
            ' modem reports shows as enabled.
            RAT_Mask = UInt16.MaxValue
            GsmProfileStatus2.Visible = False
        End If

        PanelRedes.Visible = (CurrentDevice.RAT_Mask <> 0)
        ' The Integer result of And converts to Boolean, so any nonzero bit gives True.
        Label2G.Visible = CurrentDevice.RAT_Mask And &H1
        Label3G.Visible = CurrentDevice.RAT_Mask And &H8
        Label4G.Visible = CurrentDevice.RAT_Mask And &H10
        LabelM1.Visible = CurrentDevice.RAT_Mask And &H4
        LabelNB.Visible = CurrentDevice.RAT_Mask And &H2

        Label2G.Enabled = RAT_Mask And &H1
        Label3G.Enabled = RAT_Mask And &H8
        Label4G.Enabled = RAT_Mask And &H10
        LabelM1.Enabled = RAT_Mask And &H4
        LabelNB.Enabled = RAT_Mask And &H2


        LabelNetworks.Visible = Label2G.Visible Or Label3G.Visible Or Label4G.Visible Or LabelM1.Visible Or LabelNB.Visible
        LabelProfile.Visible = GsmProfileStatus2.Visible

    End Sub

    ''' <summary>
    ''' The password shows only while the mouse button is held on the image; MouseUp masks it again.
    ''' </summary>
    Private Sub imgShowPass_MouseDown(sender As Object, e As EventArgs) Handles imgShowPass.MouseDown
        BoxWifiPass.PasswordChar = vbNullChar
    End Sub

    Private Sub imgShowPass_MouseUp(sender As Object, e As EventArgs) Handles imgShowPass.MouseUp
        BoxWifiPass.PasswordChar = "*"
    End Sub

    ''' <summary>
    ''' Resets every cached device field to its offline default, so that values from a previously
    ''' connected device cannot survive into the next session. TimerComms calls it before each
    ''' connection attempt.
    ''' </summary>
    Private Sub DeviceInfoClear()
        'Borrar toda la informacion de la estacion
        CurrentDevice.ID = 0
        CurrentDevice.FW_Ver = 0
        CurrentDevice.PIC_Ver = 0
        CurrentDevice.Features = 0
        CurrentDevice.Features2 = 0
        CurrentDevice.Features3 = 0
        CurrentDevice.HW_Features = 0
        CurrentDevice.HW_Errors = 0
        CurrentDevice.ZID = ""
        CurrentDevice.Serial = ""
        CurrentDevice.IMEI = ""
        CurrentDevice.ModemModel = ""
        CurrentDevice.RAT_Mask = 0
        CurrentDevice.NB_Band1_32 = 0
        CurrentDevice.NB_Band33_64 = 0
        CurrentDevice.NB_Band65_96 = 0
        CurrentDevice.M1_Band1_32 = 0
        CurrentDevice.M1_Band33_64 = 0
        CurrentDevice.M1_Band65_96 = 0
        CurrentDevice.NetSetConfig = False
        CurrentDevice.VBat = 0
        CurrentDevice.BatteryColor = 4
        CurrentDevice.ENPOF = True
        CurrentDevice.RSSI = 0
        CurrentDevice.Oper = 0
        CurrentDevice.LogSize = 0
        CurrentDevice.LogUsed = 0
        CurrentDevice.GsmStatus = ""
        CurrentDevice.GPRSStatus = ""
        CurrentDevice.ENPOF = True
        CurrentDevice.ZenrilinConnected = False
        CurrentDevice.plcRun = False
        CurrentDevice.EthernetSupport = False
        CurrentDevice.WifiSupport = False
        CurrentDevice.ethIP = ""
        CurrentDevice.ethMAC = ""
        CurrentDevice.wifiIP = ""
        CurrentDevice.wifiMAC = ""

    End Sub

    ''' <summary>
    ''' Re-derives control states from shared flags and checkbox states on every tick, instead of at
    ''' each change, so state set by ComThread also reaches the UI.
    ''' </summary>
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick

        Dim IsVisible As Boolean = True

        ' The wait cursor is switched only when it differs, so a cursor set elsewhere is not
        ' reassigned on every tick.
        If ReadConfFlag Or WriteConfFlag Or StartCommsFlag Or CloseCommsFlag Or BtDiscoverInProgress = True Then
            If Me.Cursor = Cursors.Default Then
                Me.Cursor = Cursors.WaitCursor
            End If
        Else
            If Me.Cursor = Cursors.WaitCursor Then
                Me.Cursor = Cursors.Default
            End If
        End If


        ' On channel 3 only writing is offered, because reads go through the direct link, which
        ' this channel does not use.
        If fComms.ComChannel = 3 Then
            Leer.Enabled = False
            Escribir.Enabled = True
        ElseIf (ReadConfFlag Or WriteConfFlag Or StartCommsFlag Or CloseCommsFlag) Then
            Leer.Enabled = False
            Escribir.Enabled = False
        Else
            Leer.Enabled = fComms.OnLine
            Escribir.Enabled = fComms.OnLine
        End If

        PanelZenrilin.Visible = ShowZenrilin.Checked
        PanelFTP.Visible = ShowFTP.Checked

        ZenrilinLink.Visible = ShowZenrilin.Checked And IsVisible

        SearchBtButton.Visible = ShowLocal.Checked
        CallNum.Visible = ShowModem.Checked

        ' Registration is offered only while the typed ZID fails CheckZID.
        If CheckZID(ZID.Text) Then
            ButtonAlta.Enabled = False
        Else
            ButtonAlta.Enabled = True
        End If

        If CurrentDevice.EthernetSupport Then
            ShowGsm.Enabled = True
            ShowLan.Enabled = True
            ShowPrio.Enabled = True
        Else
            ShowGsm.Checked = True
            ShowGsm.Enabled = False
            ShowLan.Enabled = False
            ShowPrio.Enabled = False
        End If

        ' At least one of the three panels must stay selected; if all are cleared, GSM is selected
        ' again.
        If (ShowGsm.Checked = False And ShowLan.Checked = False And ShowPrio.Checked = False) Then
            ShowGsm.Checked = True
        End If

        PanelGsm.Visible = ShowGsm.Checked
        PanelLan.Visible = ShowLan.Checked
        PanelPrio.Visible = ShowPrio.Checked

        ' With DHCP on, the address, mask and gateway come from the network, so the manual fields
        ' are disabled; the DNS fields follow their own checkbox.
        LabelIpAddr.Enabled = CheckHabilDHCP.Checked = False
        BoxLanIp.Enabled = CheckHabilDHCP.Checked = False

        LabelNetMask.Enabled = CheckHabilDHCP.Checked = False
        BoxLanMask.Enabled = CheckHabilDHCP.Checked = False

        LabelGateway.Enabled = CheckHabilDHCP.Checked = False
        BoxGateway.Enabled = CheckHabilDHCP.Checked = False

        LabelDNS1.Enabled = CheckHabilDNS.Checked = False
        BoxDNS1.Enabled = CheckHabilDNS.Checked = False

        LabelDNS2.Enabled = CheckHabilDNS.Checked = False
        BoxDNS2.Enabled = CheckHabilDNS.Checked = False

        LabelSSID.Enabled = CheckHabilWifi.Checked = True
        BoxWifiSSID.Enabled = CheckHabilWifi.Checked = True

        LabelWifiPass.Enabled = CheckHabilWifi.Checked = True
        BoxWifiPass.Enabled = CheckHabilWifi.Checked = True
        imgShowPass.Enabled = CheckHabilWifi.Checked = True

        ' The handover setting is enabled only when GSM or LAN is chosen as the priority link.
        If PrioGSM.Checked Or PrioLAN.Checked Then
            LabelHandover.Enabled = True
            ComboHandover.Enabled = True
        Else
            LabelHandover.Enabled = False
            ComboHandover.Enabled = False
        End If


    End Sub

    ''' <summary>
    ''' Starts connections and mirrors background status into the UI. Status text is copied only
    ''' when ComStatText is not empty, so an error written directly to ComStat on this thread stays
    ''' visible after ComThread clears ComStatText.
    ''' </summary>
    Private Sub TimerComms_Tick(sender As System.Object, e As System.EventArgs) Handles TimerComms.Tick

        Dim result As Boolean
        Dim ComStatusStr As String
        Dim BTstatus As String
        Dim COMstatus As Short
        Dim XML_Str As StringBuilder
        ' Kept between ticks, so the reason of a failed connection stays shown until the next try.
        Static ConnectFailed As Boolean

        If ComStatText <> "" Then
            ComStat.Text = ComStatText
        End If

        If PCircle.Percentage <> ComStatProgress Then
            PCircle.Percentage = ComStatProgress
        End If


        ' On channel 3 the local port, search and call controls stay locked, and NameBox is usable
        ' only once a ZID is present.
        If fComms.ComChannel = 3 Then
            UpdateDeviceInfo()

            Puerto.Enabled = False
            SearchBut.Enabled = False
            SearchBtButton.Enabled = False
            ShowLocal.Enabled = False
            ShowModem.Enabled = False
            CallNum.Enabled = False
            IniCom.Enabled = False
            fPrincipal.habilitar_deshabilitar_cambio_de_modelo(False)

            If ZID.Text = "" Then
                NameBox.Enabled = False
            Else
                NameBox.Enabled = True
            End If

            ' The flag is cleared before the upload so that a later tick cannot send the same
            ' configuration twice; the method returns right after, skipping the rest of the tick.
            If WriteConfFlag = True Then
                WriteConfFlag = False
                XML_Str = fComms.ConfGenerator()


                result = fPrincipal.enviar_archivo_hcfx_a_ZenrilinWeb(XML_Str.ToString, CurrentZenrilinSession.URL, CurrentZenrilinSession.StationName, CurrentZenrilinSession.User, CurrentZenrilinSession.Pass)
                If result = True Then
                    ComStat.Text = fLang.Translate("Configuración escrita con éxito")
                    PCircle.Percentage = 100
                Else
                    ComStat.Text = fLang.Translate("¡Error!")
                End If

                Exit Sub
            End If

        Else
            'Comunicaciones directas con el equipo
            TimerComms.Enabled = False

            If StartCommsFlag = True Then
                CurrentDevice.Features = 0
                CurrentDevice.Features2 = 0
                CurrentDevice.Features3 = 0

                DeviceInfoClear()

                ComStat.Text = fLang.Translate("Iniciando comunicación...")

                If COM_BLE Then
                    BTstatus = fComms.StartBtComs(ComPort)
                    If BTstatus = "OK" Then
                        fComms.OnLine = True
                    ElseIf BTstatus = "UNKNOWN" Then
                        ComStat.Text = fLang.Translate("Dispositivo desconocido")
                        fComms.OnLine = False
                    ElseIf BTstatus = "FAIL" Then
                        ComStat.Text = fLang.Translate("Error")
                        fComms.OnLine = False
                    Else
                        ComStat.Text = fLang.Translate("Error")
                        fComms.OnLine = False
                    End If


                Else
                    ' The port is passed as a Short and copied back into ComPort after the call.
                    COMstatus = ComPort
                    ComStatusStr = fComms.StartComs(COMstatus, ModemAddress, "")
                    ComPort = CType(COMstatus, Byte)

                    If ComStatusStr = "OK" Then
                        fComms.OnLine = True
                    ElseIf (ComStatusStr = "NO CARRIER") Then
                        ComStat.Text = fLang.Translate("Sin portadora")
                        fComms.OnLine = False
                    ElseIf (ComStatusStr = "NO DIALTONE") Then
                        ComStat.Text = fLang.Translate("No hay tono de llamada")
                        fComms.OnLine = False
                    ElseIf (ComStatusStr = "BUSY") Then
                        ComStat.Text = fLang.Translate("Comunica")
                        fComms.OnLine = False
                    ElseIf (ComStatusStr = "FAIL") Then
                        ComStat.Text = fLang.Translate("Error")
                        fComms.OnLine = False
                    Else
                        ComStat.Text = fLang.Translate("Error")
                        fComms.OnLine = False
                    End If

                End If

                If fComms.OnLine = True Then

                    ComStat.Text = fLang.Translate("Descargando información del dispositivo...")

                    ' Order matters here: ReadInfo fills CurrentDevice.ID, which DeviceInfoClear
                    ' had set to 0, and TargetDeviceChange needs that ID before the IO reads.
                    ' GetGsmModelFeatures runs after the GSM status and network-set reads.
                    fComms.ReadNameAndZid(CurrentDevice.Name, CurrentDevice.ZID)
                    fComms.ReadInfo()

                    TargetDeviceChange(CurrentDevice.ID)
                    fComms.ReadDeviceIONumberInfo()
                    fComms.ReadIOParameter()
                    fComms.ReadGsmStatus()
                    fComms.ReadDeviceRTC()
                    fComms.ReadGsmNetSet()
                    GetGsmModelFeatures()

                    ' The clock check and the offer to set the clock are skipped once OP_TEST has
                    ' been turned on through NameBox.
                    If OP_TEST = False Then
                        If DeviceClockIsOnTime() = False Then
                            If MsgBox(fLang.Translate("Parece que la hora del dispositivo no es correcta, ¿desea sincronizarlo con la hora del PC?"), vbYesNo, CurrentDevice.ModelName) = vbYes Then

                                SetDeviceClock()
                            End If
                        End If
                    End If

                    ComStat.Text = fLang.Translate("Conectado")

                    fPrincipal.habilitar_deshabilitar_cambio_de_modelo(False)
                End If
                ' Stores the outcome of this attempt for later ticks; the start flag is cleared
                ' whether the connection succeeded or failed.
                ConnectFailed = Not fComms.OnLine
                StartCommsFlag = False
            End If

            ' ComThread sets UpdateForm after a successful read, so PostNewConfChecks runs on the
            ' UI thread, not on the background thread.
            If UpdateForm = True Then
                UpdateForm = False
                fPrincipal.PostNewConfChecks()
            End If


            If fComms.OnLine = True Then
                IniCom.Text = fLang.Translate("Desconectar")
                Puerto.Enabled = False
                SearchBut.Enabled = False
                SearchBtButton.Enabled = False
                ShowModem.Enabled = False
                ShowLocal.Enabled = False
                CallNum.Enabled = False
                ButtonGsmSettings.Enabled = CurrentDevice.NetSetConfig
            Else
                If Not ConnectFailed Then
                    ComStat.Text = fLang.Translate("No conectado")
                End If
                IniCom.Text = fLang.Translate("Conectar")
                Puerto.Enabled = True
                SearchBut.Enabled = True
                ' Bluetooth search needs an available radio, and the search and connect buttons
                ' stay disabled while a discovery is in progress.
                SearchBtButton.Enabled = bt.btComStatus.RadioAvailable And Not BtDiscoverInProgress
                SearchBut.Enabled = Not BtDiscoverInProgress
                IniCom.Enabled = Not BtDiscoverInProgress
                ShowLocal.Enabled = True
                ShowModem.Enabled = True
                CallNum.Enabled = True
                ButtonGsmSettings.Enabled = False

                ' Closes any Bluetooth link still open after the device has gone offline.
                If bt.btComStatus.ComOpen Then
                    bt.DisconnectRequest()
                End If
            End If

            UpdateDeviceInfo()

            ' Specific texts typed into NameBox act as commands: each one is cleared at once and
            ' then turns on test mode, stores NewTlf.Text as a setting, or opens the Bluetooth
            ' debug window.
            If NameBox.Text = "#TEST#" Then
                NameBox.Text = ""
                OP_TEST = True
            End If
            If NameBox.Text = "#SETSTATIONID#" Then
                NameBox.Text = ""
                SaveSetting("TestHermes", "STATION_ID", "STATION_ID", NewTlf.Text)
            End If
            If NameBox.Text = "#BTDEBUG#" Then
                NameBox.Text = ""
                fBT_Debug.Show()
            End If


            ' The port boxes are checked against the "uint" kind on every tick, so feedback
            ' follows each edit.
            BoxError(TextPort, "uint")
            BoxError(FtpPort, "uint")


            TimerComms.Enabled = True

        End If


    End Sub


    ''' <summary>
    ''' The device clock counts as on time when it is within 10 minutes of the PC clock, after
    ''' correcting for the time-zone difference when the device reports a valid zone. Example: PC
    ''' offset 60, device TZ 0, device RTC 11:00, PC time 12:00 gives -60 + 60 = 0, so the clock is
    ''' on time. A total of exactly 10 also passes, because the test is strictly greater than 10.
    ''' </summary>
    Private Function DeviceClockIsOnTime() As Boolean

        Dim TZ As TimeZoneSettings = Nothing
        Dim tzDiff As Integer

        TZ = GetComputerTimeSettings()

        If CurrentDevice.tzValid Then
            tzDiff = TZ.CurrentUtcOffset - CurrentDevice.TZ
        Else
            tzDiff = 0
        End If

        If Math.Abs((CurrentDevice.RTC - Now()).TotalMinutes + tzDiff) > 10 Then
            DeviceClockIsOnTime = False
        Else
            DeviceClockIsOnTime = True
        End If
    End Function

    ''' <summary>
    ''' Writes the PC time shifted into the device's zone, with tzDiff using the opposite sign from
    ''' the check above. With PC offset 60 and device TZ 0, tzDiff is -60, so 12:00 on the PC is
    ''' written as 11:00, which DeviceClockIsOnTime then accepts.
    ''' </summary>
    Private Function SetDeviceClock() As Boolean

        Dim TZ As TimeZoneSettings = Nothing
        Dim currentTime As Date = Nothing
        Dim result As Boolean
        Dim tzDiff As Integer

        TZ = GetComputerTimeSettings()

        If CurrentDevice.tzValid Then
            tzDiff = CurrentDevice.TZ - TZ.CurrentUtcOffset
        Else
            tzDiff = 0
        End If
        result = fComms.WriteDeviceRTC(Now.AddMinutes(tzDiff))

        SetDeviceClock = result
    End Function

    Private Sub ZenrilinLink_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ZenrilinLink.LinkClicked

        ' Any failure to open the browser is ignored, and the click does nothing.
        Try
            System.Diagnostics.Process.Start("https://zenrilin.example")
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' The background worker polls every 100 ms until ComThreadClose is set. On each pass it
    ''' handles a close request first, then a pending write, then a pending read, then a liveness
    ''' check with status refreshes. It never touches controls; it reports only through ComStatText,
    ''' ComStatProgress and flags, which TimerComms later shows.
    ''' </summary>
    Private Sub ComThread()

        Do While ComThreadClose = False

            Thread.Sleep(100)

            If CloseCommsFlag = True Then
                ComStatText = fLang.Translate("Cerrando comunicación...")
                ' Closing runs while holding CommsSem, so that other holders of that object cannot
                ' use the link in the middle of the close.
                fComms.CommsSem.WaitOne()
                fComms.CloseComs()
                fComms.CommsSem.ReleaseMutex()
                ComStatText = fLang.Translate("No conectado")
                CloseCommsFlag = False
            End If

            If fComms.OnLine = True Then
                If WriteConfFlag Then

                    ComStatText = fLang.Translate("Escribiendo configuración...")
                    fPrincipal.habilitar_deshabilitar_navegacion(False)

                    ' ComStatProgress is handed to the transfer, and TimerComms copies it into
                    ' PCircle on its ticks; it is set to 100 only after success.
                    If fComms.WriteConf(ComStatProgress) Then

                        ComStatText = fLang.Translate("Configuración escrita con éxito")

                        ComStatProgress = 100

                        fComms.ReadIOParameter()
                        DataSyncFlag = True
                    Else
                        ComStatText = fLang.Translate("¡Error!")
                    End If

                    ' Navigation is re-enabled and the request flag is cleared whether the
                    ' transfer succeeded or failed, so a failed write is not retried by itself.
                    fPrincipal.habilitar_deshabilitar_navegacion(True)
                    WriteConfFlag = False
                End If


                If ReadConfFlag = True Then


                    ComStatText = fLang.Translate("Descargando configuración...")
                    fPrincipal.habilitar_deshabilitar_navegacion(False)

                    If fComms.ReadConf(ComStatProgress) Then

                        ComStatText = fLang.Translate("Configuración descargada con éxito")

                        ComStatProgress = 100

                        fComms.ReadIOParameter()
                        UpdateForm = True
                        DataSyncFlag = True

                    Else
                        ComStatText = fLang.Translate("¡Error!")
                    End If

                    fPrincipal.habilitar_deshabilitar_navegacion(True)
                    ReadConfFlag = False
                End If

                ' Each refresh read re-checks CloseCommsFlag, so a disconnect requested during the
                ' sequence skips the remaining reads.
                If fComms.CheckComs = True Then
                    If CloseCommsFlag = False Then

                        fComms.ReadDeviceRTC()
                    End If

                    If CloseCommsFlag = False Then

                        fComms.ReadInfo()
                    End If

                    If CloseCommsFlag = False Then

                        fComms.ReadGsmStatus()
                    End If

                    If CloseCommsFlag = False Then
                        fComms.ReadRealTime()
                    End If

                    If CloseCommsFlag = False Then
                        fComms.ReadNameAndZid(CurrentDevice.Name, CurrentDevice.ZID)
                    End If

                    fPrincipal.RefreshCount = 0

                Else
                    ' A failed liveness check marks the device offline; TimerComms then switches
                    ' the controls back to the disconnected state.
                    fComms.OnLine = False

                    ComStatText = fLang.Translate("No conectado")
                End If

            Else
                ' While offline, the status text and progress are cleared, so TimerComms stops
                ' overwriting ComStat, and the model can be changed again.
                fPrincipal.habilitar_deshabilitar_cambio_de_modelo(True)
                ComStatText = ""
                ComStatProgress = 0


            End If

        Loop

    End Sub

End Class

End Namespace
