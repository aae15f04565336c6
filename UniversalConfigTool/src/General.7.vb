' Fills the device information panel of the main configuration form from the current device state,
' and shows help text when the pointer hovers over configuration controls. UpdateDeviceInfo reads
' CurrentDevice, fComms and the resource-use figures and writes labels, battery and signal images
' and Wi-Fi indicators. Most fields are written only when their text changes. StartStopComRequest
' only raises flags, and the connection is opened or closed where those flags are read. The link
' handlers open web pages or PDF manuals from the application directory and ignore any failure to
' launch them.
Namespace UniversalConfigTool
Partial Public Class General
    Inherits Form

    ''' <summary>
    ''' Groups the APN server, user name and password with the SMS centre number, which are the
    ''' values the help texts say are filled in when a country and operator are chosen.
    ''' </summary>
    Private Class MobileOperatorData
        Public APNServer As String
        Public APNUserName As String
        Public APNPassword As String
        Public CMS As String
    End Class

    ''' <summary>
    ''' Privilege levels from least to most access. The help text for Privilegios describes them:
    ''' User can only query, Advanced can also act on outputs, Admin can run any command.
    ''' </summary>
    Public Enum Priv
        User = 0
        Advanced = 1
        Admin = 2
    End Enum

    ''' <summary>
    ''' The numeric values are ordinal codes 0 to 3 and are not minute counts. The minute delay
    ''' appears only in each member's name.
    ''' </summary>
    Public Enum HandoverTime
        After0m = 0
        After5m = 1
        After15m = 2
        After60m = 3
    End Enum

    ''' <summary>
    ''' Refreshes every field of the information panel from CurrentDevice on each call. Most text
    ''' fields are compared before they are assigned, so repeated calls with unchanged data do not
    ''' rewrite them. Some indicators change only for recognised status strings or colours and
    ''' otherwise keep their previous state.
    ''' </summary>
    Private Sub UpdateDeviceInfo()
        Dim TextAux As String

        ' Either condition shows the group box. When it is hidden, the fields below are still
        ' refreshed.
        GroupBoxInfo.Visible = (fComms.OnLine) Or (fComms.ComChannel = 3)

        RegSettingsUpdate()

        If CurrentDevice.VBat > 0 Then
            ' The voltage is rounded to one decimal and the locale's decimal comma is turned into
            ' a dot; for example, 3.64 gives "3.6V".
            TextAux = Format(CurrentDevice.VBat, "###0.0") & "V"
            TextAux = CommaToDot(TextAux)
            ' BatteryColor is recalculated here only for device IDs 3, 11 and 12. Any other ID
            ' keeps whatever colour CurrentDevice already holds.
            Select Case CurrentDevice.ID
                Case 3, 11, 12
                    ' The thresholds use the unrounded voltage. For example, 3.64 is not above
                    ' 3.65 but is above 3.62, so it gives Naranja even though the text reads
                    ' "3.6V". At 3.0 or below the result is Vacio.
                    If CurrentDevice.VBat > 3.65 Then
                        CurrentDevice.BatteryColor = BatteryColor.Verde
                    ElseIf CurrentDevice.VBat > 3.62 Then
                        CurrentDevice.BatteryColor = BatteryColor.Naranja
                    ElseIf CurrentDevice.VBat > 3.0 Then
                        CurrentDevice.BatteryColor = BatteryColor.Rojo
                    Else
                        CurrentDevice.BatteryColor = BatteryColor.Vacio
                    End If

            End Select

        Else
            ' A voltage of zero or less only blanks the text and leaves BatteryColor untouched.
            TextAux = ""
        End If
        ' Each field is assigned only when its new text differs, so unchanged values don't
        ' reassign the Text property on every refresh.
        If VBatText.Text <> TextAux Then
            VBatText.Text = TextAux
        End If

        If CurrentDevice.FW_Ver > 0 Then
            ' The firmware value is stored as hundredths; for example, FW_Ver 926 is shown as
            ' "v9.26".
            TextAux = "v" & CommaToDot((CurrentDevice.FW_Ver / 100).ToString("###0.00"))
        Else
            TextAux = ""
        End If
        If FirmText.Text <> TextAux Then
            FirmText.Text = TextAux
        End If
        ' In OP_TEST mode the records field and its label show the PIC version instead of the log
        ' usage.
        If OP_TEST Then
            LabelRecords.Text = "PIC:"
            UsedHText.Text = CurrentDevice.PIC_Ver
        Else
            If CurrentDevice.LogSize > 0 Then
                ' Shown as used over total; for example, LogUsed 120 and LogSize 4096 give "120 /
                ' 4096". A log size of zero leaves the field empty.
                TextAux = CurrentDevice.LogUsed & " / " & CurrentDevice.LogSize
            Else
                TextAux = ""
            End If
            If UsedHText.Text <> TextAux Then
                UsedHText.Text = TextAux
            End If
        End If

        If SerialText.Text <> CurrentDevice.Serial Then
            SerialText.Text = CurrentDevice.Serial
        End If

        ' Unlike the other fields, the clock is assigned on every call without comparing first.
        RTCText.Text = CurrentDevice.RTC

        ' Must run before ResourceUse is read below, because BattLife1 and TotalData come from
        ' this calculation.
        CalcConfResourceUse()

        If CurrentDevice.BatteryPowered Then
            ' Battery life in days is shown only for battery-powered devices. For mains-powered
            ' devices the field is blanked and its label is hidden.
            TextAux = ResourceUse.BattLife1.ToString & fLang.Translate(" días", True)
            LabelPowerUse.Visible = True
        Else
            TextAux = ""
            LabelPowerUse.Visible = False
        End If
        If PowerUseText.Text <> TextAux Then
            PowerUseText.Text = TextAux
        End If

        ' Always shown with one decimal and an " MB" suffix, even when the value is zero.
        TextAux = ResourceUse.TotalData.ToString("0.0") & " MB"
        If DataUseText.Text <> TextAux Then
            DataUseText.Text = TextAux
        End If

        ' For each listed colour exactly one battery image is made visible. A colour value outside
        ' these cases leaves all images and the reset button as they were.
        Select Case CurrentDevice.BatteryColor
            Case BatteryColor.Verde
                ImagenBateriaVerde.Visible = True
                ImagenBateriaNaranja.Visible = False
                ImagenBateriaRojo.Visible = False
                ImagenBateriaBlanco.Visible = False
                ImagenBateriaAgotada.Visible = False
                ButtonBatRst.Visible = False
            Case BatteryColor.Naranja
                ImagenBateriaVerde.Visible = False
                ImagenBateriaNaranja.Visible = True
                ImagenBateriaRojo.Visible = False
                ImagenBateriaBlanco.Visible = False
                ImagenBateriaAgotada.Visible = False
                ' The battery reset button appears only for orange, red or empty readings, and
                ' only when FW_Ver is 926 or higher.
                ButtonBatRst.Visible = (CurrentDevice.FW_Ver >= 926)
            Case BatteryColor.Rojo
                ImagenBateriaVerde.Visible = False
                ImagenBateriaNaranja.Visible = False
                ImagenBateriaRojo.Visible = True
                ImagenBateriaBlanco.Visible = False
                ImagenBateriaAgotada.Visible = False
                ButtonBatRst.Visible = (CurrentDevice.FW_Ver >= 926)
            Case BatteryColor.Vacio
                ImagenBateriaVerde.Visible = False
                ImagenBateriaNaranja.Visible = False
                ImagenBateriaRojo.Visible = False
                ImagenBateriaBlanco.Visible = False
                ImagenBateriaAgotada.Visible = True
                ButtonBatRst.Visible = (CurrentDevice.FW_Ver >= 926)
            Case BatteryColor.Desconocido
                ImagenBateriaVerde.Visible = False
                ImagenBateriaNaranja.Visible = False
                ImagenBateriaRojo.Visible = False
                ImagenBateriaBlanco.Visible = True
                ImagenBateriaAgotada.Visible = False
                ButtonBatRst.Visible = False
        End Select

        ' Readings outside 0 to 31 skip this whole block, so the GSM image, bars and RSSI label
        ' keep their previous state.
        If CurrentDevice.RSSI >= 0 And CurrentDevice.RSSI <= 31 Then

            ImagenGSM.Visible = True

            ' All five bars are switched off first, so a weaker reading does not leave bars lit
            ' from an earlier stronger one.
            BarraCobertura_0.BackColor = PatronBarraGSMApagada.BackColor
            BarraCobertura_1.BackColor = PatronBarraGSMApagada.BackColor
            BarraCobertura_2.BackColor = PatronBarraGSMApagada.BackColor
            BarraCobertura_3.BackColor = PatronBarraGSMApagada.BackColor
            BarraCobertura_4.BackColor = PatronBarraGSMApagada.BackColor
            If CurrentDevice.RSSI >= 1 Then
                ' The reading sets how many bars are lit and in which colour. For example, 5
                ' lights one red bar, 10 lights three yellow bars and 20 lights all five bars in
                ' the normal colour.
                Select Case CurrentDevice.RSSI
                    Case 1, 2, 3, 4, 5, 6, 7
                        BarraCobertura_0.BackColor = PatronBarraGSMEncendidaRojo.BackColor
                    Case 8, 9
                        BarraCobertura_0.BackColor = PatronBarraGSMEncendidaAmarillo.BackColor
                        BarraCobertura_1.BackColor = PatronBarraGSMEncendidaAmarillo.BackColor
                    Case 10, 11
                        BarraCobertura_0.BackColor = PatronBarraGSMEncendidaAmarillo.BackColor
                        BarraCobertura_1.BackColor = PatronBarraGSMEncendidaAmarillo.BackColor
                        BarraCobertura_2.BackColor = PatronBarraGSMEncendidaAmarillo.BackColor
                    Case 12, 13, 14
                        BarraCobertura_0.BackColor = PatronBarraGSMEncendida.BackColor
                        BarraCobertura_1.BackColor = PatronBarraGSMEncendida.BackColor
                        BarraCobertura_2.BackColor = PatronBarraGSMEncendida.BackColor
                        BarraCobertura_3.BackColor = PatronBarraGSMEncendida.BackColor
                    Case Is >= 15
                        BarraCobertura_0.BackColor = PatronBarraGSMEncendida.BackColor
                        BarraCobertura_1.BackColor = PatronBarraGSMEncendida.BackColor
                        BarraCobertura_2.BackColor = PatronBarraGSMEncendida.BackColor
                        BarraCobertura_3.BackColor = PatronBarraGSMEncendida.BackColor
                        BarraCobertura_4.BackColor = PatronBarraGSMEncendida.BackColor
                End Select
                ' A reading of 0 shows the GSM image with no bars lit and an empty number.
                LabelRSSI.Text = CurrentDevice.RSSI
            Else
                LabelRSSI.Text = ""
            End If
        End If

        ' The operator name, with the radio technology in brackets when it is known, is written
        ' only while the modem reports GSM_READY. In any other state the label is cleared in the
        ' status block below.
        If CurrentDevice.GsmStatus = "GSM_READY" Then
            If CurrentDevice.GsmRat <> "" Then
                TextAux = CurrentDevice.Oper & " [" & CurrentDevice.GsmRat & "]"
            Else
                TextAux = CurrentDevice.Oper
            End If
            If LabelOper.Text <> TextAux Then
                LabelOper.Text = TextAux
            End If
        End If
        ' Uses a non-short-circuit And, so both sides are always evaluated. The unlock button
        ' needs both a PIN-locked modem and a live connection.
        ButtonUnlock.Visible = ((CurrentDevice.GsmStatus = "GSM_PIN_LOCKED") And fComms.OnLine)

        ' Maps each known modem status string to translated text. Any unrecognised status gives an
        ' empty string.
        Select Case CurrentDevice.GsmStatus
            Case "GSM_INIT"
                TextAux = fLang.Translate("Inicializando", True)
            Case "GSM_READY"
                TextAux = fLang.Translate("Registrado", True)
            Case "GSM_PIN_LOCKED"
                TextAux = fLang.Translate("PIN bloqueado", True)
            Case "GSM_PUK_LOCKED"
                TextAux = fLang.Translate("PUK bloqueado", True)
            Case "GSM_NOT_REG"
                TextAux = fLang.Translate("No registrado", True)
            Case "GSM_NOT_PRESENT"
                TextAux = fLang.Translate("Error de hardware", True)
            Case "GSM_SIM_NOT_PRES"
                TextAux = fLang.Translate("SIM no insertada", True)
            Case "GSM_INVALID_SIM"
                TextAux = fLang.Translate("SIM inválida", True)
            Case "GSM_INVALID_PIN"
                TextAux = fLang.Translate("PIN incorrecto", True)
            Case "GSM_OFF"
                TextAux = fLang.Translate("Apagado", True)
            Case Else
                TextAux = ""
        End Select
        ' The colour change and the clearing of the operator label happen only when the status
        ' text changes, not on every refresh.
        If ModemStatusText.Text <> TextAux Then
            ModemStatusText.Text = TextAux
            If CurrentDevice.GsmStatus = "GSM_READY" Then
                ModemStatusText.ForeColor = Color.FromArgb(255, 255, 255)
            Else
                ' Leaving the ready state clears the operator name, because the operator block
                ' above writes it only while the modem is ready.
                LabelOper.Text = ""
                ModemStatusText.ForeColor = Color.Red
            End If
        End If

        ' Each of the three known GPRS states shows at most one of the two labels. Any other
        ' string leaves both labels unchanged.
        Select Case CurrentDevice.GPRSStatus
            Case "GPRS_NOT_REG"
                LabelGPRS.Visible = False
                LabelDenied.Visible = False
            Case "GPRS_REGISTERED"
                LabelGPRS.Visible = True
                LabelDenied.Visible = False
            Case "GPRS_DENIED"
                LabelGPRS.Visible = False
                LabelDenied.Visible = True
        End Select

        LabelZenrilin.Visible = CurrentDevice.ZenrilinConnected

        ' This is a bitwise And on the feature mask. Any nonzero result counts as True, so the
        ' run/stop labels appear only when that feature bit is set.
        If CurrentDevice.Features3 And FEATURE3_MICROPLC2 Then
            If CurrentDevice.plcRun = True Then
                LabelRun.Visible = True
                LabelStop.Visible = False
            Else
                LabelRun.Visible = False
                LabelStop.Visible = True
            End If
        Else
            LabelRun.Visible = False
            LabelStop.Visible = False
        End If

        ' An all-zero address string counts as not connected. The Wi-Fi indicators also need Wi-Fi
        ' support and a live connection.
        If (CurrentDevice.WifiSupport) And
           (CurrentDevice.wifiIP <> "000.000.000.000") And
           (fComms.OnLine = True) Then
            LabelWifi.Text = CurrentDevice.wifiRSSI & "dBm"
            LabelWifi.Visible = True
            ' The reading is shown as three, two or one arcs. For example, -55 dBm gives three
            ' arcs, -65 gives two and -80 gives one. ImagenWifi0 is never shown by this method.
            If CurrentDevice.wifiRSSI >= -60 Then
                ImagenWifi3.Visible = True
                ImagenWifi2.Visible = False
                ImagenWifi1.Visible = False
                ImagenWifi0.Visible = False
            ElseIf CurrentDevice.wifiRSSI >= -70 Then
                ImagenWifi3.Visible = False
                ImagenWifi2.Visible = True
                ImagenWifi1.Visible = False
                ImagenWifi0.Visible = False
            Else
                ImagenWifi3.Visible = False
                ImagenWifi2.Visible = False
                ImagenWifi1.Visible = True
                ImagenWifi0.Visible = False
            End If
        Else
            ' When there is no Wi-Fi link, every Wi-Fi image and the dBm label are hidden.
            ImagenWifi0.Visible = False
            ImagenWifi1.Visible = False
            ImagenWifi2.Visible = False
            ImagenWifi3.Visible = False
            LabelWifi.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Does not open or close the connection itself. It sets the start flag when offline or the
    ''' close flag when online, and the real work happens where those flags are read.
    ''' </summary>
    Public Sub StartStopComRequest()
        If (fComms.OnLine = False) Then
            StartCommsFlag = True
        Else
            CloseCommsFlag = True
        End If
        ' Each start or stop request also clears DataSyncFlag, whichever way the connection is
        ' toggled.
        DataSyncFlag = False
    End Sub

    ''' <summary>
    ''' Each handler like this one writes a translated description of the hovered control into the
    ''' Help box. Several handlers cover more than one control through their Handles list.
    ''' </summary>
    Private Sub NameBox_Help(sender As Object, e As EventArgs) Handles NameBox.MouseHover
        Help.Text = fLang.Translate("Nombre de la estación. Todo SMS enviado desde el dispositivo incluirá este nombre para que se identifique fácilmente su origen. Este campo no admite más de 50 caracteres.", True)
    End Sub

    Private Sub Geo_Help(sender As Object, e As EventArgs) Handles GroupBoxGeo.MouseHover, TextLat.MouseHover, TextLon.MouseHover
        Help.Text = fLang.Translate("Coordenadas geográficas. Zenrilin Server utilizará estas coordenadas para situar la estación en el mapa.", True)
    End Sub

    Private Sub CountryOperators_Help(sender As Object, e As EventArgs) Handles LabelCountryAndOperator.MouseHover, ComboBoxCountryOperators.MouseHover, ComboBoxOperators.MouseHover
        Help.Text = fLang.Translate("Selección de país y operador de telefonía. Seleccione los correspondientes a la tarjeta SIM insertada en el dispositivo para configurar automáticamente los parámetros de APN y centro de servicio de mensajes cortos.", True)
    End Sub

    Private Sub PTLF_Help(sender As Object, e As EventArgs) Handles PTLF.MouseHover
        Help.Text = fLang.Translate("Número de teléfono propio. Debe contener el número de teléfono del dispositivo en formato internacional. Para contratos corporativos de numeración corta debe contener el número corto.", True)
    End Sub

    Private Sub HabilGPRS_Help(sender As Object, e As EventArgs) Handles CheckHabilGPRS.MouseHover
        Help.Text = fLang.Translate("Habilitación de uso de datos. Seleccione esta opción para permitir la comunicación con servidores Zenrilin o ftp.", True)
    End Sub

    Private Sub Mantener_Help(sender As Object, e As EventArgs) Handles CheckMantener.MouseHover
        Help.Text = fLang.Translate("Mantener canal de comunicación GPRS abierto con el servidor Zenrilin. En general se recomienda su activación, salvo en modelos alimentados a pilas en los que no debe seleccionarse pues impedirá la entrada en modo de bajo consumo.", True)
    End Sub

    Private Sub TLS_Help(sender As Object, e As EventArgs) Handles CheckTLS.MouseHover
        Help.Text = fLang.Translate("Habilita la capa de seguridad TLS en las comunicaciones con el servidor.", True)
    End Sub

    Private Sub NewTlf_Help(sender As Object, e As EventArgs) Handles NewTlf.MouseHover
        Help.Text = fLang.Translate("Número de teléfono. Debe escribirse en formato internacional, o bien, en caso de numeración corporativa, debe escribirse el número corto sin prefijo.", True)
    End Sub

    Private Sub PrioBox_Help(sender As Object, e As EventArgs) Handles PrioBox.MouseHover
        Help.Text = fLang.Translate("Prioridad. Especifica si este usuario debe recibir alarmas y en qué orden.\r\nPrio 1 a 8: Usuario recibirá alarmas en el orden indicado.\r\nNo Prio: Usuario no recibirá alarmas.", True)
    End Sub

    Private Sub Privilegios_Help(sender As Object, e As EventArgs) Handles Privilegios.MouseHover
        Help.Text = fLang.Translate("Privilegio del usuario.\r\nAdministrador: Puede ejecutar cualquier comando.\r\nU. Avanzado: Puede interrogar y actuar sobre salidas.\r\nUsuario: Solo puede interrogar.", True)
    End Sub

    Private Sub IpFTP_Help(sender As Object, e As EventArgs) Handles MaskedTextBoxIpFTP.MouseHover
        Help.Text = fLang.Translate("Dirección IP del servidor ftp. Puede dejarlo vacío si no realiza descargas de histórico por ftp.", True)
    End Sub

    Private Sub FTPUser_Help(sender As Object, e As EventArgs) Handles TextFTPUser.MouseHover
        Help.Text = fLang.Translate("Usuario para login en servidor ftp. Puede dejarlo vacío si no realiza descargas de histórico por ftp.", True)
    End Sub

    Private Sub FTPPass_Help(sender As Object, e As EventArgs) Handles TextFTPPass.MouseHover
        Help.Text = fLang.Translate("Contraseña para login en servidor ftp. Puede dejarlo vacío si no realiza descargas de histórico por ftp.", True)
    End Sub

    Private Sub Ruta_Help(sender As Object, e As EventArgs) Handles TextRuta.MouseHover
        Help.Text = fLang.Translate("Ruta donde dejar los archivos de histórico en el servidor FTP. Para dejar los archivos en el raíz la ruta debe contener '/'.", True)
    End Sub


    Private Sub Mask_Help(sender As Object, e As EventArgs) Handles CheckMask.MouseHover, MaskExclude.MouseHover, MaskInclude.MouseHover, MaskSelection.MouseHover
        Help.Text = fLang.Translate("Máscara de canales. Si la habilita, el usuario solo recibirá alarmas de los canales seleccionados (incluir) o de todos menos los seleccionados (excluir). Si no la habilita, el usuario recibirá alarma de todos los canales.", True)
    End Sub

    Private Sub ListaTlf_Help(sender As Object, e As EventArgs) Handles ListaTlf.MouseHover
        Help.Text = fLang.Translate("Lista de teléfonos autorizados. Todo SMS cuyo remite no esté incluido en esta lista será automáticamente descartado. Esta lista se compone de un máximo de 20 números.", True)
    End Sub

    Private Sub APNS_Help(sender As Object, e As EventArgs) Handles TextAPNUserName.MouseHover, TextAPNPassword.MouseHover, TextAPNServer.MouseHover
        Help.Text = fLang.Translate("Parámetros APN. Imprescindibles para conexión GPRS. Se cargarán automáticamente cuando seleccione su país y operador de telefonía.", True)
    End Sub

    Private Sub SMSC_Help(sender As Object, e As EventArgs) Handles SMSCBox.MouseHover
        Help.Text = fLang.Translate("Centro de servicio de SMS. Imprescindibles para envío y recepción de SMS. Se cargará automáticamente cuando seleccione su país y operador de telefonía.", True)
    End Sub

    Private Sub IpZenrilinServer_Help(sender As Object, e As EventArgs) Handles TextIP.MouseHover, TextPort.MouseHover
        Help.Text = fLang.Translate("Parámetros de conexión a servidor Zenrilin.", True)
    End Sub

    Private Sub TextCustomID_Help(sender As Object, e As EventArgs) Handles ZID.MouseHover
        Help.Text = fLang.Translate("Identificador único de la estación en Zenrilin. Será asignado automáticamente cuando realice el alta en Zenrilin.", True)
    End Sub

    Private Sub ButtonGsmSettings_Help(sender As Object, e As EventArgs) Handles ButtonGsmSettings.MouseHover
        Help.Text = fLang.Translate("Clique para configurar las redes y bandas de trabajo del modem GSM.", True)
    End Sub

    Private Sub ButtonAlta_Help(sender As Object, e As EventArgs) Handles ButtonAlta.MouseHover
        Help.Text = fLang.Translate("Clique para dar de alta su nuevo dispositivo en Zenrilin.", True)

    End Sub

    Private Sub BtnLoadRaltefenServerParams_Help(sender As Object, e As EventArgs) Handles BtnLoadRaltefenServerParams.MouseHover
        Help.Text = fLang.Translate("Clique para cargar los datos del servidor gratuito Zenrilin de Raltefen.", True)

    End Sub

    Private Sub PanelRedes_Help(sender As Object, e As EventArgs) Handles PanelRedes.MouseHover
        Help.Text = fLang.Translate("Selección actual de redes GSM.", True)
    End Sub

    Private Sub GsmProfileStatus2_Help(sender As Object, e As EventArgs) Handles GsmProfileStatus2.MouseHover
        Help.Text = fLang.Translate("Selección actual de bandas NB-IoT/Cat.M1.", True)
    End Sub

    Private Sub FTPS_Help(sender As Object, e As EventArgs) Handles CheckFTPS.MouseHover
        Help.Text = fLang.Translate("Habilita el protocolo FTPS implícito en las conexiones FTP.", True)
    End Sub

    ''' <summary>
    ''' Launching the link lets the system open its default handler. Any exception, such as having
    ''' no handler available, is swallowed so a click can never crash the form.
    ''' </summary>
    Private Sub LinkNS_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkNS.LinkClicked
        Try
            Process.Start("https://newsletter.example/signup")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub LinkYT_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkYT.LinkClicked
        Try
            Process.Start("https://videos.example/channel")
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Chooses the manual's file name by the selected interface language and builds the path from
    ''' the application's install directory. If the file is missing, Process.Start throws and the
    ''' click silently does nothing.
    ''' </summary>
    Private Sub LinkManual_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkManual.LinkClicked
        Select Case fLang.LangSel
            Case Lang.SPANISH
                Try
                    Process.Start(My.Application.Info.DirectoryPath() & "\Manual Configuración.pdf")

                Catch ex As Exception

                End Try
            Case Lang.ENGLISH
                Try
                    Process.Start(My.Application.Info.DirectoryPath() & "\Configuration manual.pdf")

                Catch ex As Exception

                End Try
            ' Any language other than Spanish and English falls back to the English manual.
            Case Else
                Try
                    Process.Start(My.Application.Info.DirectoryPath() & "\Configuration manual.pdf")

                Catch ex As Exception

                End Try
        End Select
    End Sub
    ''' <summary>
    ''' Uses the same language choice and silent-failure pattern as the configuration manual link,
    ''' but for the commands manual.
    ''' </summary>
    Private Sub LinkComandos_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkComandos.LinkClicked
        Select Case fLang.LangSel
            Case Lang.SPANISH
                Try
                    Process.Start(My.Application.Info.DirectoryPath() & "\Manual Comandos.pdf")

                Catch ex As Exception

                End Try
            Case Lang.ENGLISH
                Try
                    Process.Start(My.Application.Info.DirectoryPath() & "\Commands manual.pdf")

                Catch ex As Exception

                End Try
            Case Else
                Try
                    Process.Start(My.Application.Info.DirectoryPath() & "\Commands manual.pdf")

                Catch ex As Exception

                End Try
        End Select
    End Sub

    ''' <summary>
    ''' Uses the same pattern again for the FW9 document, with Spanish getting the _ES file and
    ''' every other language getting _EN.
    ''' </summary>
    Private Sub LinkFW9_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkFW9.LinkClicked
        Select Case fLang.LangSel
            Case Lang.SPANISH
                Try
                    Process.Start(My.Application.Info.DirectoryPath() & "\MicroConf_FW9_ES.pdf")

                Catch ex As Exception

                End Try
            Case Lang.ENGLISH
                Try
                    Process.Start(My.Application.Info.DirectoryPath() & "\MicroConf_FW9_EN.pdf")

                Catch ex As Exception

                End Try
            Case Else
                Try
                    Process.Start(My.Application.Info.DirectoryPath() & "\MicroConf_FW9_EN.pdf")

                Catch ex As Exception

                End Try
        End Select
    End Sub

End Class
End Namespace
