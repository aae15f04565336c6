' Loads a saved configuration into the form's settings structures and drives the open and save
' dialogs around it, along with a few control handlers that fill or sync related fields. Abrir
' picks a file and runs fPrincipal's PreNewConfClean, RestoreConf and PostNewConfChecks in that
' order. RestoreConf clears state, reads every key through CurrentInifile into GeneralConf,
' GPRSConf, AdvConf and LANConf, then calls LoadData and SaveData. Guardar picks the target file
' and calls SaveData before fPrincipal.SaveConf. The operator combo handlers chain together:
' picking a country refills the operator list, and selecting an operator copies its SMSC and APN
' values into the text boxes.
Namespace UniversalConfigTool
Partial Public Class General
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Clear runs first, so any key this routine reads as empty yields a default: 0 from Val, the
    ''' result of StringToBool on an empty string, or an empty string for text fields.
    ''' </summary>
    Sub RestoreConf()
        Dim i As Short
        Dim j As Short
        Dim AuxString As String
        Dim HasTelMask As Boolean

        'Rutina de recuperacion de un fichero de configuracion ya existente.
        Clear()

        ' Set as soon as any "TLFM n" key is found; it decides whether the older "TLF n" keys are
        ' read at all.
        HasTelMask = False

        'Carga General
        GeneralConf.Nombre = CurrentInifile.GetKeyValue("GENERAL", "NOMBRE")
        GeneralConf.ZID = CurrentInifile.GetKeyValue("GENERAL", "ZID")


        GeneralConf.CSM = CurrentInifile.GetKeyValue("GENERAL", "CSM")


        ' Val parses leading digits and returns 0 for an empty or non-numeric value, so a missing
        ' RENVT gives 0, and "30s" would give 30.
        GeneralConf.ReenvTime = Val(CurrentInifile.GetKeyValue("GENERAL", "RENVT"))
        GeneralConf.ReenvNum = Val(CurrentInifile.GetKeyValue("GENERAL", "RENVN"))

        GeneralConf.PTLF = CurrentInifile.GetKeyValue("GENERAL", "PTLF")

        GeneralConf.RestText = CurrentInifile.GetKeyValue("GENERAL", "RESTORE")


        'Si no hay valor guardado para el TZ, cargar el de la zona horaria del
        'sistema operativo actual.
        If CurrentInifile.GetKeyValue("GENERAL", "TZ") = "" Then
            ' Used only when the TZ key is absent or empty, so an explicit "0" in the file is kept
            ' rather than replaced by the system offset.
            GeneralConf.TZ = System.TimeZone.CurrentTimeZone.GetUtcOffset(New DateTime).Hours
        Else
            GeneralConf.TZ = Val(CurrentInifile.GetKeyValue("GENERAL", "TZ"))
        End If

        GeneralConf.Latitude = Val(CurrentInifile.GetKeyValue("GENERAL", "LAT"))
        GeneralConf.Longitude = Val(CurrentInifile.GetKeyValue("GENERAL", "LON"))

        'Carga Telefono y Mascaras
        For i = 0 To 19
            ' Twenty phone slots, 0 to 19, are probed. Each value holds positional fields: 1
            ' phone, 2 priority, 3 privilege, 4 mask mode, and 5 to 20 the sixteen masks.
            AuxString = CurrentInifile.GetKeyValue("GENERAL", "TLFM " & i)

            If AuxString <> "" Then
                HasTelMask = True

                'Extrae el telefono guardandolo en el array de telefonos.
                GeneralConf.Telefonos(i) = GetFieldInString(AuxString, 1)

                'Extrae la prioridad.
                Dim PrioAux As String = GetFieldInString(AuxString, 2)
                ' Only the exact tokens "Prio=0" to "Prio=8" are recognised; any other text leaves
                ' Prioridades(i) as Clear left it.
                If PrioAux = "Prio=0" Then
                    GeneralConf.Prioridades(i) = 0
                ElseIf PrioAux = "Prio=1" Then
                    GeneralConf.Prioridades(i) = 1
                ElseIf PrioAux = "Prio=2" Then
                    GeneralConf.Prioridades(i) = 2
                ElseIf PrioAux = "Prio=3" Then
                    GeneralConf.Prioridades(i) = 3
                ElseIf PrioAux = "Prio=4" Then
                    GeneralConf.Prioridades(i) = 4
                ElseIf PrioAux = "Prio=5" Then
                    GeneralConf.Prioridades(i) = 5
                ElseIf PrioAux = "Prio=6" Then
                    GeneralConf.Prioridades(i) = 6
                ElseIf PrioAux = "Prio=7" Then
                    GeneralConf.Prioridades(i) = 7
                ElseIf PrioAux = "Prio=8" Then
                    GeneralConf.Prioridades(i) = 8
                End If

                'Extrae el privilegio.
                Dim PrivAux As String = GetFieldInString(AuxString, 3)
                ' PRV0 to PRV3 map to 0 to 3; an unknown token leaves Privilegios(i) unchanged.
                If PrivAux = "PRV0" Then
                    GeneralConf.Privilegios(i) = 0
                ElseIf PrivAux = "PRV1" Then
                    GeneralConf.Privilegios(i) = 1
                ElseIf PrivAux = "PRV2" Then
                    GeneralConf.Privilegios(i) = 2
                ElseIf PrivAux = "PRV3" Then
                    GeneralConf.Privilegios(i) = 3
                End If

                Dim MaskModeAux As String = GetFieldInString(AuxString, 4)

                ' MASKMODE0 to MASKMODE2 map to 0 to 2; an unknown token leaves MaskMode(i)
                ' unchanged.
                If (MaskModeAux = "MASKMODE0") Then
                    GeneralConf.MaskMode(i) = 0
                ElseIf (MaskModeAux = "MASKMODE1") Then
                    GeneralConf.MaskMode(i) = 1
                ElseIf (MaskModeAux = "MASKMODE2") Then
                    GeneralConf.MaskMode(i) = 2
                End If

                ' Mask j comes from field j+5, so mask 0 is field 5 and mask 15 is field 20. Each
                ' mask text is converted with MaskToChanelId.
                For j = 0 To 15
                    If (GetFieldInString(AuxString, j + 5) <> "") Then
                        GeneralConf.Mascaras(i, j) = MaskToChanelId(GetFieldInString(AuxString, j + 5))
                    Else
                        ' -1 marks an unused mask slot, so every one of the sixteen slots gets a
                        ' defined value for a present phone.
                        GeneralConf.Mascaras(i, j) = -1
                    End If
                Next
            End If
        Next

        ' The older "TLF n" layout is read only if no "TLFM n" key exists at all. A single TLFM
        ' entry therefore causes every TLF entry to be ignored.
        If (Not HasTelMask) Then
            For i = 0 To 19
                ' In this layout there is no mask-mode field, so the masks start one field
                ' earlier, at field 4.
                AuxString = CurrentInifile.GetKeyValue("GENERAL", "TLF " & i)

                If AuxString <> "" Then
                    'Extrae el telefono guardandolo en el array de telefonos.
                    GeneralConf.Telefonos(i) = GetFieldInString(AuxString, 1)
                    GeneralConf.MaskMode(i) = 0 'Por defecto el modo sera en siglario


                    'Extrae la prioridad.
                    Dim PrioAux As String = GetFieldInString(AuxString, 2)
                    If PrioAux = "Prio=0" Then
                        GeneralConf.Prioridades(i) = 0
                    ElseIf PrioAux = "Prio=1" Then
                        GeneralConf.Prioridades(i) = 1
                    ElseIf PrioAux = "Prio=2" Then
                        GeneralConf.Prioridades(i) = 2
                    ElseIf PrioAux = "Prio=3" Then
                        GeneralConf.Prioridades(i) = 3
                    ElseIf PrioAux = "Prio=4" Then
                        GeneralConf.Prioridades(i) = 4
                    ElseIf PrioAux = "Prio=5" Then
                        GeneralConf.Prioridades(i) = 5
                    ElseIf PrioAux = "Prio=6" Then
                        GeneralConf.Prioridades(i) = 6
                    ElseIf PrioAux = "Prio=7" Then
                        GeneralConf.Prioridades(i) = 7
                    ElseIf PrioAux = "Prio=8" Then
                        GeneralConf.Prioridades(i) = 8
                    End If

                    'Extrae el privilegio.
                    Dim PrivAux As String = GetFieldInString(AuxString, 3)
                    If PrivAux = "PRV0" Then
                        GeneralConf.Privilegios(i) = 0
                    ElseIf PrivAux = "PRV1" Then
                        GeneralConf.Privilegios(i) = 1
                    ElseIf PrivAux = "PRV2" Then
                        GeneralConf.Privilegios(i) = 2
                    ElseIf PrivAux = "PRV3" Then
                        GeneralConf.Privilegios(i) = 3
                    End If

                    ' Mask j comes from field j+4, covering fields 4 to 19. Short codes are
                    ' widened before conversion: "D0" to "D7" become "DI0" to "DI7", and "A0" to
                    ' "A3" become "AI0" to "AI3". For example, "A2" in field 6 stores
                    ' MaskToChanelId("AI2") in Mascaras(i, 2).
                    For j = 0 To 15
                        If (GetFieldInString(AuxString, j + 4) <> "") Then
                            ' Any non-empty mask field switches the slot to mode 1. This happens
                            ' even when the code matches no Case below, which leaves Mascaras(i,
                            ' j) as it was.
                            GeneralConf.MaskMode(i) = 1 'Como existe mascara en modo lista conmutaciones

                            Select Case (GetFieldInString(AuxString, j + 4))
                                Case "D0"
                                    GeneralConf.Mascaras(i, j) = MaskToChanelId("DI0")
                                Case "D1"
                                    GeneralConf.Mascaras(i, j) = MaskToChanelId("DI1")
                                Case "D2"
                                    GeneralConf.Mascaras(i, j) = MaskToChanelId("DI2")
                                Case "D3"
                                    GeneralConf.Mascaras(i, j) = MaskToChanelId("DI3")
                                Case "D4"
                                    GeneralConf.Mascaras(i, j) = MaskToChanelId("DI4")
                                Case "D5"
                                    GeneralConf.Mascaras(i, j) = MaskToChanelId("DI5")
                                Case "D6"
                                    GeneralConf.Mascaras(i, j) = MaskToChanelId("DI6")
                                Case "D7"
                                    GeneralConf.Mascaras(i, j) = MaskToChanelId("DI7")

                                Case "A0"
                                    GeneralConf.Mascaras(i, j) = MaskToChanelId("AI0")
                                Case "A1"
                                    GeneralConf.Mascaras(i, j) = MaskToChanelId("AI1")
                                Case "A2"
                                    GeneralConf.Mascaras(i, j) = MaskToChanelId("AI2")
                                Case "A3"
                                    GeneralConf.Mascaras(i, j) = MaskToChanelId("AI3")
                            End Select
                        Else
                            GeneralConf.Mascaras(i, j) = -1
                        End If
                    Next
                End If
            Next
        End If

        'Cargar conf de GPRS
        GPRSConf.APNServer = CurrentInifile.GetKeyValue("GPRS", "APN_SERVER")
        GPRSConf.APNPassword = CurrentInifile.GetKeyValue("GPRS", "APN_PASS")
        GPRSConf.APNUserName = CurrentInifile.GetKeyValue("GPRS", "APN_USER")
        GPRSConf.APNRetries = Val(CurrentInifile.GetKeyValue("GPRS", "APN_RETRIES"))
        GPRSConf.APNRetryTime = Val(CurrentInifile.GetKeyValue("GPRS", "APN_RETIME"))
        GPRSConf.APNConTimeOut = Val(CurrentInifile.GetKeyValue("GPRS", "APN_TIMEOUT"))

        GPRSConf.ServerIP = CurrentInifile.GetKeyValue("GPRS", "SERVER_IP")
        GPRSConf.ServerPort = Val(CurrentInifile.GetKeyValue("GPRS", "SERVER_PORT"))
        GPRSConf.ServerTimeOut = Val(CurrentInifile.GetKeyValue("GPRS", "SERVER_TIMEOUT"))
        GPRSConf.APNAlwaysCon = StringToBool(CurrentInifile.GetKeyValue("GPRS", "ALWAYS_CON"))
        GPRSConf.GPRSEnabled = StringToBool(CurrentInifile.GetKeyValue("GPRS", "ENABLED"))
        GPRSConf.TLSEnabled = StringToBool(CurrentInifile.GetKeyValue("GPRS", "TLS"))


        GPRSConf.FTP_IP = CurrentInifile.GetKeyValue("GPRS", "FTP_IP")
        ' An empty FTP_PORT is replaced by "21" before Val. Without this step a missing key would
        ' give port 0.
        AuxString = CurrentInifile.GetKeyValue("GPRS", "FTP_PORT")
        If AuxString = "" Then
            AuxString = "21"
        End If

        GPRSConf.FTP_Port = Val(AuxString)
        GPRSConf.FTP_Path = CurrentInifile.GetKeyValue("GPRS", "FTP_PATH")
        GPRSConf.FTP_User = CurrentInifile.GetKeyValue("GPRS", "FTP_USER")
        GPRSConf.FTP_Pass = CurrentInifile.GetKeyValue("GPRS", "FTP_PASS")
        GPRSConf.FTPS_En = StringToBool(CurrentInifile.GetKeyValue("GPRS", "FTPS_EN"))
        GPRSConf.FTP_Retries = Val(CurrentInifile.GetKeyValue("GPRS", "FTP_RETRIES"))
        GPRSConf.FTP_RetryTime = Val(CurrentInifile.GetKeyValue("GPRS", "FTP_RETIME"))

        ' ADV CONF
        If (Len(CurrentInifile.GetKeyValue("ADVCONF", "DST_DISABLE")) > 0) Then
            AdvConf.DSTDisabled = StringToBool(CurrentInifile.GetKeyValue("ADVCONF", "DST_DISABLE"))
            AdvConf.DSTSummerWeek = Val(CurrentInifile.GetKeyValue("ADVCONF", "DST_SUMMER_WEEK"))
            AdvConf.DSTSummerDay = Val(CurrentInifile.GetKeyValue("ADVCONF", "DST_SUMMER_DAY"))
            AdvConf.DSTSummerMonth = Val(CurrentInifile.GetKeyValue("ADVCONF", "DST_SUMMER_MONTH"))
            AdvConf.DSTSummerHour = Val(CurrentInifile.GetKeyValue("ADVCONF", "DST_SUMMER_HOUR"))
            AdvConf.DSTWinterWeek = Val(CurrentInifile.GetKeyValue("ADVCONF", "DST_WINTER_WEEK"))
            AdvConf.DSTWinterDay = Val(CurrentInifile.GetKeyValue("ADVCONF", "DST_WINTER_DAY"))
            AdvConf.DSTWinterMonth = Val(CurrentInifile.GetKeyValue("ADVCONF", "DST_WINTER_MONTH"))
            AdvConf.DSTWinterHour = Val(CurrentInifile.GetKeyValue("ADVCONF", "DST_WINTER_HOUR"))
        End If

        'Retrieve Advanced conf
        GeneralConf.RAT(0) = Val(CurrentInifile.GetKeyValue("NET_SET", "RAT0"))
        GeneralConf.RAT(1) = Val(CurrentInifile.GetKeyValue("NET_SET", "RAT1"))
        GeneralConf.RAT(2) = Val(CurrentInifile.GetKeyValue("NET_SET", "RAT2"))
        GeneralConf.M1_Band1_32 = Val(CurrentInifile.GetKeyValue("NET_SET", "M1_BAND_1_32"))
        GeneralConf.M1_Band33_64 = Val(CurrentInifile.GetKeyValue("NET_SET", "M1_BAND_33_64"))
        GeneralConf.M1_Band65_96 = Val(CurrentInifile.GetKeyValue("NET_SET", "M1_BAND_65_96"))
        GeneralConf.NB_Band1_32 = Val(CurrentInifile.GetKeyValue("NET_SET", "NB_BAND_1_32"))
        GeneralConf.NB_Band33_64 = Val(CurrentInifile.GetKeyValue("NET_SET", "NB_BAND_33_64"))
        GeneralConf.NB_Band65_96 = Val(CurrentInifile.GetKeyValue("NET_SET", "NB_BAND_65_96"))
        GeneralConf.SVCDomain = Val(CurrentInifile.GetKeyValue("NET_SET", "SVCDOM"))

        LANConf.DHCP = StringToBool(CurrentInifile.GetKeyValue("LANCONF", "DHCP"))
        ' StringToIP is given the LANConf field as its target rather than assigning a return
        ' value; DNS1 and DNS2 below use the same pattern.
        StringToIP(CurrentInifile.GetKeyValue("LANCONF", "IP"), LANConf.IP)
        StringToIP(CurrentInifile.GetKeyValue("LANCONF", "NETMASK"), LANConf.NetMask)
        StringToIP(CurrentInifile.GetKeyValue("LANCONF", "GATEWAY"), LANConf.Gateway)
        LANConf.AutoDNS = StringToBool(CurrentInifile.GetKeyValue("LANCONF", "AUTODNS"))
        StringToIP(CurrentInifile.GetKeyValue("LANCONF", "DNS1"), LANConf.DNS1)
        StringToIP(CurrentInifile.GetKeyValue("LANCONF", "DNS2"), LANConf.DNS2)

        LANConf.WifiOn = StringToBool(CurrentInifile.GetKeyValue("LANCONF", "WIFION"))
        LANConf.SSID = CurrentInifile.GetKeyValue("LANCONF", "SSID")
        LANConf.Pass = CurrentInifile.GetKeyValue("LANCONF", "PASS")

        GeneralConf.ComChannelPrio = Val(CurrentInifile.GetKeyValue("GENERAL", "COM_CH_PRIO"))
        GeneralConf.HandoverDelay = Val(CurrentInifile.GetKeyValue("GENERAL", "HANDOVER_DELAY"))


        LoadData() 'carga la configuracion en pantalla
        SaveData()

    End Sub

    ''' <summary>
    ''' Cancelling the dialog changes nothing. Any runtime error jumps to EndAbrir, which restores the
    ''' cursor and shows the error message.
    ''' </summary>
    Sub Abrir()
        ' Any runtime error jumps straight to EndAbrir. This skips the rest of the restore
        ' sequence, but the cursor is still reset and the error text is shown.
        On Error GoTo EndAbrir
        ' FreeFile returns the next available file number, which is kept in CurrentFile.
        CurrentFile = FreeFile()
        OpenFileDialog1.Filter = fLang.Translate("Archivo de configuración HCF (*.hcf)|*.hcf|Todos los ficheros (*.*)|*.*", -1)
        ' Both dialogs get the same translated filter, with the configuration file type at index 1
        ' as the default.
        SaveFileDialog1.Filter = fLang.Translate("Archivo de configuración HCF (*.hcf)|*.hcf|Todos los ficheros (*.*)|*.*", -1)
        OpenFileDialog1.FilterIndex = 1
        SaveFileDialog1.FilterIndex = 1

        If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then

            ' Keeps the save dialog on the file just opened and records it in CurrentFileName
            ' before the restore runs.
            SaveFileDialog1.FileName = OpenFileDialog1.FileName 'Establece el mismo fichero de salida.
            CurrentFileName = OpenFileDialog1.FileName
            fPrincipal.Cursor = Cursors.WaitCursor
            Cursor.Current = Cursors.WaitCursor 'Pone al cursor en modo de espera.
            ' The order matters: clean before RestoreConf reads the file, and run checks only
            ' after every value is loaded.
            fPrincipal.PreNewConfClean()
            fPrincipal.RestoreConf()
            fPrincipal.PostNewConfChecks()
            fPrincipal.Cursor = Cursors.Default
            Cursor.Current = Cursors.Default
        End If

' Reached both after an error and by falling through on success, so the cursor is reset on every
' path. The message appears only when Err.Number is non-zero.
EndAbrir:
        fPrincipal.Cursor = Cursors.Default
        Cursor.Current = Cursors.Default
        If Err.Number <> 0 Then
            MsgBox(Err.Description, MsgBoxStyle.Critical)
        End If
    End Sub

    Sub Guardar()
        CurrentFile = FreeFile()
        ' Both dialogs start from the name typed in NameBox; the user can still change it in the
        ' save dialog.
        OpenFileDialog1.FileName = NameBox.Text
        SaveFileDialog1.FileName = NameBox.Text

        OpenFileDialog1.Filter = fLang.Translate("Archivo de configuración HCF (*.hcf)|*.hcf|Todos los ficheros (*.*)|*.*", -1)
        SaveFileDialog1.Filter = fLang.Translate("Archivo de configuración HCF (*.hcf)|*.hcf|Todos los ficheros (*.*)|*.*", -1)
        OpenFileDialog1.FilterIndex = 1
        SaveFileDialog1.FilterIndex = 1
        SaveFileDialog1.OverwritePrompt = True

        ' Cancelling the dialog skips everything below, so nothing is saved and CurrentFileName is
        ' left unchanged.
        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then

            OpenFileDialog1.FileName = SaveFileDialog1.FileName 'Establece el mismo fichero de entrada.
            CurrentFileName = OpenFileDialog1.FileName

            ' Guards against an empty file name. SaveData runs before fPrincipal.SaveConf, keeping
            ' that order.
            If (CurrentFileName <> "") Then
                SaveData()
                fPrincipal.SaveConf()
            End If
        End If
    End Sub

    Private Sub CheckHabilGPRS_MouseClick(sender As Object, e As MouseEventArgs) Handles CheckHabilGPRS.MouseClick
        If Not (CurrentDevice.BatteryPowered) Then 'Los ME910 siempre tienen desactivados el estado mantener
            ' The keep-connected box follows the GPRS box's new state on every click.
            ' Battery-powered devices are excluded.
            CheckMantener.CheckState = CheckHabilGPRS.CheckState
        End If
    End Sub

    Private Sub ModemCheck_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        CallNum.Enabled = ShowModem.Checked
    End Sub

    Private Sub CallNum_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CallNum.MouseClick
        ' The placeholder is compared in its translated form, so the field is cleared in any UI
        ' language. Text the user typed is kept.
        If CallNum.Text = fLang.Translate("Núm. telf. remoto", -1) Then  'Si aun tiene el valor por defecto
            CallNum.Text = ""
        End If
    End Sub

    Private Sub ComboBoxCountryOperators_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxCountryOperators.SelectedIndexChanged
        ComboBoxOperators.Items.Clear()
        ' MobileOperatorsData is indexed by the selected country, and each entry's Key is an
        ' operator name added to the list.
        For Each element In MobileOperatorsData(ComboBoxCountryOperators.SelectedItem)
            ComboBoxOperators.Items.Add(element.Key)
        Next
        ' Selecting index 0 fires ComboBoxOperators_SelectedIndexChanged, which fills the SMSC and
        ' APN boxes. If the country has no operators, the out-of-range error is swallowed and the
        ' list stays empty.
        Try
            ComboBoxOperators.SelectedIndex = 0
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ComboBoxOperators_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxOperators.SelectedIndexChanged
        ' For "OTHER" no preset is applied, so the SMSC and APN fields keep whatever the user
        ' entered.
        If (ComboBoxCountryOperators.SelectedItem <> "OTHER") Then

            ' Two-level lookup, by country name and then operator name, both taken from the
            ' current combo selections.
            Dim MobileOperator As MobileOperatorData = MobileOperatorsData(ComboBoxCountryOperators.SelectedItem)(ComboBoxOperators.SelectedItem)
            SMSCBox.Text = MobileOperator.CMS
            TextAPNServer.Text = MobileOperator.APNServer
            TextAPNUserName.Text = MobileOperator.APNUserName
            TextAPNPassword.Text = MobileOperator.APNPassword
        End If
    End Sub

    Private Sub BtnLoadRaltefenServerParams_Click(sender As Object, e As EventArgs) Handles BtnLoadRaltefenServerParams.Click
        ' Fills the server fields with preset constants, using the TLS port so it matches the TLS
        ' check box set just above.
        CheckTLS.Checked = True
        TextIP.Text = IP_ZenrilinWebRaltefen
        TextPort.Text = Port_TLS_ZenrilinWebRaltefen

        ' Setting Checked from code does not raise MouseClick, so the keep-connected sync from
        ' CheckHabilGPRS_MouseClick is repeated here by hand.
        CheckHabilGPRS.Checked = True
        If Not (CurrentDevice.BatteryPowered) Then 'Los ME910 siempre tienen desactivados el estado mantener
            CheckMantener.CheckState = CheckHabilGPRS.CheckState
        End If
    End Sub
End Class
End Namespace
