' Refreshes a real-time status form from shared device data. UpdateDeviceInfo reads the
' CurrentDevice record and pushes its values into labels, image visibility and signal-bar colors.
' PrintExp copies one module's name, value and unit from the RealTime arrays into three controls.
' Most text writes first compare against the current text, so unchanged values are not reassigned.
' For some device IDs, UpdateDeviceInfo also writes batteryColor back into CurrentDevice before
' using it to choose a battery image. The navigation buttons switch TabControl1 pages and
' highlight the active button, and ButtonMAC shows the stored MAC addresses.
Imports System.Windows.Forms.DataVisualization.Charting

Namespace UniversalConfigTool
Partial Public Class T_Real
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The three control parameters are typed Object, so their text properties are resolved
    ''' late-bound at run time. Any control exposing a text member can be passed. Index picks the
    ''' same slot in the RealTime name, value and unit collections.
    ''' </summary>
    Private Sub PrintExp(Label As Object, Data As Object, Unit As Object, Index As Integer)
        ' The colon is appended before the comparison, so the label is compared against "Name:"
        ' and not the bare name.
        Dim Name As String = RealTime.ModuleName(Index) + ":"
        Dim Valor As String = RealTime.ModuleIn(Index)
        Dim Unidad As String = RealTime.ModuleUnit(Index)
        If Label.text <> Name Then
            Label.text = Name
        End If
        If Data.text <> Valor Then
            Data.text = Valor
        End If
        If Unit.text <> Unidad Then
            Unit.text = Unidad
        End If

    End Sub

    Private Sub UpdateDeviceInfo()
        'VBat
        Dim Str As String
        Dim FwVer As Double

        ' A VBat of zero or below counts as no reading. The voltage text is blanked, and
        ' batteryColor keeps whatever value it already had.
        If CurrentDevice.VBat > 0.0 Then
            ' "###0.0" keeps one decimal, so 3.648 becomes "3.6" and then "3.6V".
            Str = (Format(CurrentDevice.VBat, "###0.0") + "V")
            Str = Globales.CommaToDot(Str)
            ' Only IDs 3, 11 and 12 recompute batteryColor from voltage. Other IDs keep their
            ' existing value, including 4 (white image), which this method never assigns.
            Select Case CurrentDevice.ID
                Case 3, 11, 12
                    ' The comparisons are strict. 3.66 gives 0, 3.63 gives 1, exactly 3.62 gives
                    ' 2, and exactly 3.0 gives 3. The shown text is rounded, so 3.64 displays
                    ' "3.6V" yet maps to 1.
                    If CurrentDevice.VBat > 3.65 Then
                        CurrentDevice.batteryColor = 0
                    ElseIf CurrentDevice.VBat > 3.62 Then
                        CurrentDevice.batteryColor = 1
                    ElseIf CurrentDevice.VBat > 3 Then
                        CurrentDevice.batteryColor = 2
                    Else
                        CurrentDevice.batteryColor = 3
                    End If
            End Select
        Else
            Str = ""
        End If

        If VBatText.Text <> Str Then VBatText.Text = Str
        'FWVer
        If CurrentDevice.FW_Ver > 0 Then
            ' FW_Ver is stored in hundredths: 123 becomes 1.23 and is shown as "v1.23". Zero or
            ' below blanks the field.
            FwVer = CurrentDevice.FW_Ver / 100.0

            Str = FwVer.ToString("###0.00")
            Str = "v" + Globales.CommaToDot(Str)

        Else
            Str = ""
        End If

        If FirmText.Text <> Str Then FirmText.Text = Str

        ' In OP_TEST mode, the records label and field show the PIC version instead of log usage,
        ' and both are written without a change check.
        If OP_TEST Then
            LabelRecords.Text = "PIC:"
            UsedHText.Text = CurrentDevice.PIC_Ver
        Else
            If CurrentDevice.LogSize > 0 Then
                ' For example, LogUsed 120 and LogSize 1000 give "120 / 1000". A LogSize of zero
                ' blanks the field.
                Str = CurrentDevice.LogUsed & " / " & CurrentDevice.LogSize
            Else
                Str = ""
            End If
            If UsedHText.Text <> Str Then UsedHText.Text = Str
        End If

        'Serial
        If SerialText.Text <> CurrentDevice.Serial Then SerialText.Text = CurrentDevice.Serial

        'RTC
        RTCText.Text = CurrentDevice.RTC
        ' RTC and both IP texts are assigned on every call, with no comparison first.
        EthIpText.Text = CurrentDevice.ethIP
        WfIpText.Text = CurrentDevice.wifiIP

        ' Values 0 to 4 each show exactly one of the five battery images. Any other value leaves
        ' their visibility as it was.
        Select Case CurrentDevice.batteryColor
            Case 0
                ImagenBateriaVerde.Visible = True
                ImagenBateriaNaranja.Visible = False
                ImagenBateriaRojo.Visible = False
                ImagenBateriaBlanco.Visible = False
                ImagenBateriaAgotada.Visible = False
            Case 1
                ImagenBateriaVerde.Visible = False
                ImagenBateriaNaranja.Visible = True
                ImagenBateriaRojo.Visible = False
                ImagenBateriaBlanco.Visible = False
                ImagenBateriaAgotada.Visible = False
            Case 2
                ImagenBateriaVerde.Visible = False
                ImagenBateriaNaranja.Visible = False
                ImagenBateriaRojo.Visible = True
                ImagenBateriaBlanco.Visible = False
                ImagenBateriaAgotada.Visible = False
            Case 3
                ImagenBateriaVerde.Visible = False
                ImagenBateriaNaranja.Visible = False
                ImagenBateriaRojo.Visible = False
                ImagenBateriaBlanco.Visible = False
                ImagenBateriaAgotada.Visible = True
            Case 4
                ImagenBateriaVerde.Visible = False
                ImagenBateriaNaranja.Visible = False
                ImagenBateriaRojo.Visible = False
                ImagenBateriaBlanco.Visible = True
                ImagenBateriaAgotada.Visible = False
        End Select

        ' RSSI values outside 0 to 31 leave the GSM image, bars and RSSI label untouched. Inside
        ' that range, all five bars are reset to the off color first, and then lit from bar 0
        ' upward.
        If (CurrentDevice.RSSI >= 0 And CurrentDevice.RSSI <= 31) Then
            ImagenGSM.Visible = True
            BarraCobertura_0.BackColor = PatronBarraGSMApagada.BackColor
            BarraCobertura_1.BackColor = PatronBarraGSMApagada.BackColor
            BarraCobertura_2.BackColor = PatronBarraGSMApagada.BackColor
            BarraCobertura_3.BackColor = PatronBarraGSMApagada.BackColor
            BarraCobertura_4.BackColor = PatronBarraGSMApagada.BackColor

            Select Case CurrentDevice.RSSI
                ' RSSI 0 matches no case, so every bar stays off and the label is blanked below.
                ' As an example, RSSI 10 lights three yellow bars.
                Case 1 To 7
                    BarraCobertura_0.BackColor = PatronBarraGSMEncendidaRojo.BackColor

                Case 8 To 9
                    BarraCobertura_0.BackColor = PatronBarraGSMEncendidaAmarillo.BackColor
                    BarraCobertura_1.BackColor = PatronBarraGSMEncendidaAmarillo.BackColor

                Case 10 To 11
                    BarraCobertura_0.BackColor = PatronBarraGSMEncendidaAmarillo.BackColor
                    BarraCobertura_1.BackColor = PatronBarraGSMEncendidaAmarillo.BackColor
                    BarraCobertura_2.BackColor = PatronBarraGSMEncendidaAmarillo.BackColor


                Case 12 To 14
                    BarraCobertura_0.BackColor = PatronBarraGSMEncendida.BackColor
                    BarraCobertura_1.BackColor = PatronBarraGSMEncendida.BackColor
                    BarraCobertura_2.BackColor = PatronBarraGSMEncendida.BackColor
                    BarraCobertura_3.BackColor = PatronBarraGSMEncendida.BackColor


                ' Because of the outer guard, this range covers 15 to 31 and lights all five bars.
                Case 15 To CurrentDevice.RSSI
                    BarraCobertura_0.BackColor = PatronBarraGSMEncendida.BackColor
                    BarraCobertura_1.BackColor = PatronBarraGSMEncendida.BackColor
                    BarraCobertura_2.BackColor = PatronBarraGSMEncendida.BackColor
                    BarraCobertura_3.BackColor = PatronBarraGSMEncendida.BackColor
                    BarraCobertura_4.BackColor = PatronBarraGSMEncendida.BackColor

            End Select
            If CurrentDevice.RSSI >= 1 Then
                LabelRSSI.Text = CurrentDevice.RSSI
            Else
                LabelRSSI.Text = ""
            End If
        End If

        'Si la GSM está lista (Registered), mostramos el proveedor
        If CurrentDevice.gsmStatus = "GSM_READY" Then

            ' With gsmRat set, the result reads "Oper [gsmRat]". Otherwise it is the operator
            ' alone. The operator label is only updated while the status is GSM_READY.
            If (CurrentDevice.gsmRat <> "") Then
                Str = CurrentDevice.Oper & " [" & CurrentDevice.gsmRat & "]"
            Else
                Str = CurrentDevice.Oper
            End If
            If LabelOper.Text <> Str Then LabelOper.Text = Str
        End If

        ' Each known status code maps to a translated phrase. An unrecognised code yields an empty
        ' string.
        Select Case CurrentDevice.gsmStatus
            Case "GSM_INIT"
                Str = fLang.Translate("Inicializando", -1)
            Case "GSM_READY"
                Str = fLang.Translate("Registrado", -1)
            Case "GSM_PIN_LOCKED"
                Str = fLang.Translate("PIN bloqueado", -1)
            Case "GSM_PUK_LOCKED"
                Str = fLang.Translate("PUK bloqueado", -1)
            Case "GSM_NOT_REG"
                Str = fLang.Translate("No registrado", -1)
            Case "GSM_NOT_PRESENT"
                Str = fLang.Translate("Error de hardware", -1)
            Case "GSM_SIM_NOT_PRES"
                Str = fLang.Translate("SIM no insertada", -1)
            Case "GSM_INVALID_SIM"
                Str = fLang.Translate("SIM inválida", -1)
            Case "GSM_INVALID_PIN"
                Str = fLang.Translate("PIN incorrecto", -1)
            Case "GSM_OFF"
                Str = fLang.Translate("Apagado", -1)


            Case Else
                Str = ""
        End Select
        ' The color change and the clearing of the operator label happen only when the status text
        ' changes. Leaving GSM_READY clears the operator once and turns the status text red.
        If ModemStatusText.Text <> Str Then
            ModemStatusText.Text = Str
            If CurrentDevice.gsmStatus = "GSM_READY" Then
                ModemStatusText.ForeColor = Color.FromArgb(255, 255, 255)
            Else
                LabelOper.Text = ""
                ModemStatusText.ForeColor = Color.Red
            End If
        End If

        'Estado del GPRS
        Select Case CurrentDevice.gprsStatus
            ' GPRS codes other than these three leave both labels as they were.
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

        ' Features3 is a bit mask. The And result is nonzero only when the MicroPLC2 feature bit
        ' is set, and only then is the run or stop state shown.
        If (CurrentDevice.Features3 And FEATURE3_MICROPLC2) Then
            If CurrentDevice.plcRun Then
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

        ' WiFi indicators appear only when WiFi is supported and the IP text differs from the
        ' all-zero address string.
        If CurrentDevice.WifiSupport And CurrentDevice.wifiIP <> "000.000.000.000" Then
            LabelWifi.Text = CurrentDevice.wifiRSSI & "dBm"

            LabelWifi.Visible = True

            ' From -60 dBm upward, three bars are shown. From -70 to -61, two are shown, and
            ' anything lower shows one. ImagenWifi0 is hidden in every branch.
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
            ImagenWifi0.Visible = False
            ImagenWifi1.Visible = False
            ImagenWifi2.Visible = False
            ImagenWifi3.Visible = False
            LabelWifi.Visible = False
        End If

        ' The MAC button needs at least one network interface supported and at least one MAC
        ' string that is not empty.
        If CurrentDevice.WifiSupport Or CurrentDevice.EthernetSupport Then
            If CurrentDevice.ethMAC <> "" Or CurrentDevice.wifiMAC <> "" Then
                ButtonMAC.Visible = True
            Else
                ButtonMAC.Visible = False
            End If
        Else
            ButtonMAC.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Each navigation handler selects its tab, paints its own button with a hover color and resets
    ''' the others to dark gray (31,31,31). The tab mapping is General to TabPage1, Expansiones to
    ''' TabPage3, Expansiones2 to TabPage4 and MODBUS to TabPage2.
    ''' </summary>
    Public Sub BtnGeneral_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnGeneral.Click
        TabControl1.SelectedTab = TabPage1
        BtnGeneral.BackColor = BtnGeneral.FlatAppearance.MouseOverBackColor
        BtnExpansiones.BackColor = Drawing.Color.FromArgb(31, 31, 31)
        BtnExpansiones2.BackColor = Drawing.Color.FromArgb(31, 31, 31)
        BtnMODBUS.BackColor = Drawing.Color.FromArgb(31, 31, 31)
    End Sub
    Private Sub BtnExpansiones_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnExpansiones.Click
        TabControl1.SelectedTab = TabPage3
        BtnGeneral.BackColor = Drawing.Color.FromArgb(31, 31, 31)
        BtnExpansiones.BackColor = BtnExpansiones.FlatAppearance.MouseOverBackColor
        BtnExpansiones2.BackColor = Drawing.Color.FromArgb(31, 31, 31)
        BtnMODBUS.BackColor = Drawing.Color.FromArgb(31, 31, 31)
    End Sub
    Private Sub BtnExpansiones2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnExpansiones2.Click
        TabControl1.SelectedTab = TabPage4
        BtnGeneral.BackColor = Drawing.Color.FromArgb(31, 31, 31)
        BtnExpansiones.BackColor = Drawing.Color.FromArgb(31, 31, 31)
        BtnExpansiones2.BackColor = BtnExpansiones.FlatAppearance.MouseOverBackColor
        BtnMODBUS.BackColor = Drawing.Color.FromArgb(31, 31, 31)
    End Sub
    Private Sub BtnMODBUS_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnMODBUS.Click
        TabControl1.SelectedTab = TabPage2
        BtnGeneral.BackColor = Drawing.Color.FromArgb(31, 31, 31)
        BtnExpansiones.BackColor = Drawing.Color.FromArgb(31, 31, 31)
        BtnExpansiones2.BackColor = Drawing.Color.FromArgb(31, 31, 31)
        BtnMODBUS.BackColor = BtnExpansiones.FlatAppearance.MouseOverBackColor
    End Sub


    Private Sub ButtonMAC_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonMAC.Click
        ' Both addresses are always listed. A MAC that is empty appears as a bare label with
        ' nothing after it.
        MsgBox("ETHERNET MAC: " & Globales.CurrentDevice.ethMAC & vbNewLine & "WIFI MAC: " & Globales.CurrentDevice.wifiMAC, MsgBoxStyle.Information, "MAC")
    End Sub


End Class
End Namespace
