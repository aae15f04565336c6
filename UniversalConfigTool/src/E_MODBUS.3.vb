' Copies one MODBUS channel record, MODBUSConf(Index), and its alarm set selected by ConfSelect
' into the form's controls, along with the serial and master/slave settings shared in GeneralConf,
' and writes them back. LoadData fills the controls and calls LoadGroup, which calls GroupPopulate
' to rebuild the group lists when the device type changes. SaveData reads the same controls in
' reverse. It writes the selected group's settings to MBGruposConf and recomputes the TCP server
' mode across all of the device's channels. Several combo boxes are mapped by position, so
' LoadData's index tables and SaveData's inverse tables must be changed together.
Imports System.Threading
Imports System.Net.Sockets

Namespace UniversalConfigTool
Partial Public Class E_MODBUS
    Inherits System.Windows.Forms.Form

    ' True while LoadData fills the controls.
    Private LoadingData As Boolean

    ''' <summary>
    ''' Steps are ordered: the group index is set before LoadGroup, which reads it. The TCP server
    ''' list is loaded before the mode is chosen. The server drop-down is refreshed before its text
    ''' is set. LoadingData stays True from the start until the last line.
    ''' </summary>
    Public Sub LoadData()

        Dim j As Short

        Dim res As UInt32 = 0
        Dim MyPos As Short

        Dim szBuffer As String

        szBuffer = ""
        LoadingData = True

        Nombre.Text = MODBUSConf(Index).Nombre
        Unidad.Text = MODBUSConf(Index).Unidad

        SlaveAddres.Text = CStr(MODBUSConf(Index).SlaveAddres)
        RegAddres.Text = CStr(MODBUSConf(Index).RegAddres)
        Multiplicador.Text = MyStr(MODBUSConf(Index).Multiplier)
        SetFlagCombo(FlagCombo, MODBUSConf(Index).Eq(ConfSelect))

        Try
            ' Setting an index outside the item range throws, so a stored group with no matching
            ' item shows group 0. A stored -1 clears the selection instead, and LoadGroup then
            ' exits early.
            Grupo.SelectedIndex = MODBUSConf(Index).Grupo
        Catch
            Grupo.SelectedIndex = 0
        End Try

        LoadGroup()

        AlarmaHabil.CheckState = If(MODBUSConf(Index).HabilAlarma(ConfSelect), CheckState.Checked, CheckState.Unchecked)
        RestHabil.CheckState = If(MODBUSConf(Index).HabilRest(ConfSelect), CheckState.Checked, CheckState.Unchecked)
        ReenvHabil.CheckState = If(MODBUSConf(Index).HabilRenv(ConfSelect), CheckState.Checked, CheckState.Unchecked)

        NotNone.Checked = True
        NotSMS.Checked = MODBUSConf(Index).HabilSMS(ConfSelect)
        NotVoz.Checked = MODBUSConf(Index).HabilCall(ConfSelect)
        NotGPRS.Checked = MODBUSConf(Index).HabilGPRS(ConfSelect)
        ' The combined GPRS+SMS and GPRS+call options are derived as the AND of the two stored
        ' flags. This mirrors SaveData, which sets both flags when one of these options is
        ' checked.
        NotGPRSSMS.Checked = MODBUSConf(Index).HabilGPRS(ConfSelect) And MODBUSConf(Index).HabilSMS(ConfSelect)
        NotGPRSVoz.Checked = MODBUSConf(Index).HabilGPRS(ConfSelect) And MODBUSConf(Index).HabilCall(ConfSelect)

        TextoAlarma.Text = MODBUSConf(Index).TextoAlarma(ConfSelect)
        Minimo.Text = MyStr(MODBUSConf(Index).Minimo(ConfSelect))
        Maximo.Text = MyStr(MODBUSConf(Index).Maximo(ConfSelect))
        Histeresis.Text = MyStr(MODBUSConf(Index).Histeresis(ConfSelect))
        Persist.Text = MyStr(MODBUSConf(Index).Persist(ConfSelect))

        HorarioHabil.CheckState = If(MODBUSConf(Index).Siempre(ConfSelect), CheckState.Checked, CheckState.Unchecked)

        Try
            ' Only the time of day matters; today's date is a carrier. Any exception while
            ' building or assigning the value falls back to midnight.
            HoraInicio.Value = New DateTime(Now.Year, Now.Month, Now.Day, MODBUSConf(Index).StartTime(ConfSelect).Hour, MODBUSConf(Index).StartTime(ConfSelect).Minute, MODBUSConf(Index).StartTime(ConfSelect).Second)
        Catch
            HoraInicio.Value = New DateTime(Now.Year, Now.Month, Now.Day, 0, 0, 0)
        End Try
        Try
            HoraFinal.Value = New DateTime(Now.Year, Now.Month, Now.Day, MODBUSConf(Index).StopTime(ConfSelect).Hour, MODBUSConf(Index).StopTime(ConfSelect).Minute, MODBUSConf(Index).StopTime(ConfSelect).Second)
        Catch
            HoraFinal.Value = New DateTime(Now.Year, Now.Month, Now.Day, 0, 0, 0)
        End Try
        SetWeek(MODBUSConf(Index).Week(ConfSelect))

        If MODBUSConf(Index).AnalogMode Then
            OptAnalog.Checked = True
        Else
            OptDigital.Checked = True
        End If
        Constante.Text = MyStr(MODBUSConf(Index).Constant)

        res = MODBUSConf(Index).Mask
        ' Finds the lowest set bit of Mask. For Mask = 8, res goes 8, 4, 2, 1, and the loop exits
        ' with j = 3. Only even values are halved, so the division is exact. With Mask = 0 the
        ' loop runs out and j ends at 32.
        For j = 0 To 31
            If (res And 1) Then
                Exit For
            End If
            res = res / 2
        Next

        ' Builds text such as "bit 3 = 1" (Negate False) or "bit 3 = 0" (Negate True). The text
        ' must match a ComboBit item exactly, or the selection is left as it was.
        szBuffer = "bit " & j & " = "
        If Not MODBUSConf(Index).Negate Then
            szBuffer = szBuffer & "1"
        Else
            szBuffer = szBuffer & "0"
        End If

        For MyPos = 0 To ComboBit.Items.Count - 1
            If (szBuffer = ComboBit.Items(MyPos)) Then
                ComboBit.SelectedIndex = MyPos
                Exit For
            End If
        Next

        ' Types 0, 1 and 6 each take two list positions, signed first and unsigned next. Types 2
        ' to 5 take positions 6 to 9. An unknown Type leaves the selection unchanged.
        Select Case MODBUSConf(Index).Type
            Case 0
                If MODBUSConf(Index).Unsigned Then
                    ComboTipo.SelectedIndex = 1
                Else
                    ComboTipo.SelectedIndex = 0
                End If
            Case 1
                If MODBUSConf(Index).Unsigned Then
                    ComboTipo.SelectedIndex = 3
                Else
                    ComboTipo.SelectedIndex = 2
                End If
            Case 6
                If MODBUSConf(Index).Unsigned Then
                    ComboTipo.SelectedIndex = 5
                Else
                    ComboTipo.SelectedIndex = 4
                End If
            Case 2
                ComboTipo.SelectedIndex = 6
            Case 3
                ComboTipo.SelectedIndex = 7
            Case 4
                ComboTipo.SelectedIndex = 8
            Case 5
                ComboTipo.SelectedIndex = 9
        End Select

        If MODBUSConf(Index).LittleEndian Then
            ComboEndian.SelectedIndex = 1
        Else
            ComboEndian.SelectedIndex = 0
        End If

        ' Stored values 1, 2 and 15 map to positions 0 to 2. Any other value shows position 0,
        ' which SaveData then writes back as 1.
        Select Case MODBUSConf(Index).LogOpt
            Case 1
                ComboLogOpt.SelectedIndex = 0
            Case 2
                ComboLogOpt.SelectedIndex = 1
            Case 15
                ComboLogOpt.SelectedIndex = 2
            Case Else
                ComboLogOpt.SelectedIndex = 0
        End Select

        ' A rate not in this table leaves the combo unchanged. SaveData takes Val of the item
        ' text, so each item must start with its numeric rate.
        Select Case GeneralConf.MODBUSBaud
            Case 1200
                ComboVelocidad.SelectedIndex = 0
            Case 2400
                ComboVelocidad.SelectedIndex = 1
            Case 4800
                ComboVelocidad.SelectedIndex = 2
            Case 9600
                ComboVelocidad.SelectedIndex = 3
            Case 19200
                ComboVelocidad.SelectedIndex = 4
            Case 38400
                ComboVelocidad.SelectedIndex = 5
            Case 57600
                ComboVelocidad.SelectedIndex = 6
            Case 115200
                ComboVelocidad.SelectedIndex = 7
        End Select

        ComboParidad.SelectedIndex = GeneralConf.MODBUSParity
        ' The index is the stop-bit count minus one; for example, 2 stop bits selects index 1.
        ' SaveData reads Val of the item text, so the item at index n must start with n+1.
        ComboStop.SelectedIndex = GeneralConf.MODBUSStopBits - 1

        If GeneralConf.MODBUSMaster Then
            MasterOpt.Checked = True
            SlaveOpt.Checked = False
        Else
            SlaveOpt.Checked = True
            MasterOpt.Checked = False
        End If
        MySlaveId.Text = CStr(GeneralConf.MODBUSSlaveAddress)
        ' The timeout is turned into a string here and converted back to Short by SetMBTO's
        ' parameter.
        SetMBTO(CStr(GeneralConf.MODBUSTimeout))

        LoadMBTCPServ()

        ' TCP channels choose between server and client. For a serial channel, master mode counts
        ' it as active when the slave address is nonzero, and slave mode counts it as active when
        ' it has a name. SaveData's disabled path sets the slave address to 0, so a disabled
        ' master channel reloads as disabled.
        If MODBUSConf(Index).TCP_RTU Then
            If MODBUSConf(Index).Server Then
                mbServTCP.Checked = True
            Else
                mbTCP.Checked = True
            End If
        Else
            If GeneralConf.MODBUSMaster Then

                If MODBUSConf(Index).SlaveAddres > 0 Then
                    mbRTU.Checked = True
                Else
                    mbDisable.Checked = True
                End If

            Else

                If MODBUSConf(Index).Nombre <> "" Then
                    mbRTU.Checked = True
                Else
                    mbDisable.Checked = True
                End If

            End If

        End If
        UpdateMBTCPServDD()
        ComboServIndex.Text = MODBUSConf(Index).mbtcpServerName

        comprobar_icono_engranaje_acciones_configuradas()
        comprobar_icono_campana_alarmas_configuradas()

        LoadingData = False

    End Sub
    ''' <summary>
    ''' Does nothing unless a group is selected and the device ID is 10, 14 or 16. The empty Case
    ''' branches let those three IDs fall through to the rest of the method.
    ''' </summary>
    Sub LoadGroup()

        Dim iItems As Integer

        If Grupo.SelectedIndex < 0 Then Exit Sub

        Select Case CurrentDevice.ID
            Case 10
            Case 14
            Case 16
            Case Else
                Exit Sub
        End Select

        ' GroupPopulate runs first because it may clear and rebuild the lists selected below.
        GroupPopulate()
        FrameConfigGrupoSeleccionado.Text = fLang.Translate("Configuración del grupo", -1) & " " & CStr(Grupo.SelectedIndex)
        ComboSalidaGrupoSeleccionado.SelectedIndex = MBGruposConf(Grupo.SelectedIndex).Salida
        Select Case CurrentDevice.ID
            Case 10
                Select Case (MBGruposConf(Grupo.SelectedIndex).Voltaje)
                    Case 0
                        ComboTensionGrupoSeleccionado.SelectedIndex = 0
                    Case 5 To 24
                        ' The list is "0" followed by "5" to "24", so a voltage V from 5 to 24
                        ' sits at index V-4. For example, 12 V selects index 8.
                        ComboTensionGrupoSeleccionado.SelectedIndex = MBGruposConf(Grupo.SelectedIndex).Voltaje - 4
                    Case Else
                        ComboTensionGrupoSeleccionado.SelectedIndex = 0
                End Select
            Case 14, 16
                Select Case (MBGruposConf(Grupo.SelectedIndex).Voltaje)
                    Case 0
                        ComboTensionGrupoSeleccionado.SelectedIndex = 0
                    Case 5 To 24
                        ComboTensionGrupoSeleccionado.SelectedIndex = MBGruposConf(Grupo.SelectedIndex).Voltaje - 4
                    Case 100
                        ' Index 21 is the "V_EXT" item that GroupPopulate adds only for IDs 14 and
                        ' 16. On those IDs, a voltage outside 0, 5–24 and 100 leaves the selection
                        ' unchanged.
                        ComboTensionGrupoSeleccionado.SelectedIndex = 21
                End Select
        End Select

        ' Selects the first period whose value times 100 is at least Tiempo. With Tiempo 250 and
        ' items reading 1 then 5, 100 fails and 500 is chosen. If none qualifies, the last item
        ' stays selected.
        For iItems = 0 To ComboPeriodoGrupoSeleccionado.Items.Count - 1
            ComboPeriodoGrupoSeleccionado.SelectedIndex = iItems
            If (MBGruposConf(Grupo.SelectedIndex).Tiempo <= (Val(ComboPeriodoGrupoSeleccionado.SelectedItem) * 100)) Then
                Exit For
            End If
        Next iItems

    End Sub
    ''' <summary>
    ''' The Static mySavedID means the lists are rebuilt only when CurrentDevice.ID changes, and the
    ''' ID is recorded even when MBGroupEn is False. A rebuild keeps the group LoadData just
    ''' selected when it is still in the list, and shows group 0 otherwise.
    ''' </summary>
    Private Sub GroupPopulate()

        Static mySavedID As Integer = -1
        Dim j As Short
        ' Captured before the lists change, because clearing Grupo's items resets its
        ' SelectedIndex to -1.
        Dim iPrevGrupo As Integer = Grupo.SelectedIndex

        If mySavedID <> CurrentDevice.ID Then
            mySavedID = CurrentDevice.ID

            If CurrentDevice.MBGroupEn Then
                Grupo.Items.Clear()
                ' Groups 0 to 3 are offered. This count bounds the MBGruposConf indexes that
                ' SaveData writes.
                For j = 0 To 3
                    Grupo.Items.Add(CStr(j))
                Next
                If iPrevGrupo >= 0 And iPrevGrupo < Grupo.Items.Count Then
                    Grupo.SelectedIndex = iPrevGrupo
                Else
                    Grupo.SelectedIndex = 0
                End If

                ComboSalidaGrupoSeleccionado.Items.Clear()
                For j = 0 To CurrentDevice.AnGroup - 1
                    ComboSalidaGrupoSeleccionado.Items.Add(CStr(j))
                Next

                ' Only IDs 14 and 16 get the "V_EXT" entry at index 21. ID 10's list ends at "24",
                ' index 20.
                Select Case CurrentDevice.ID
                    Case 14, 16
                        ComboTensionGrupoSeleccionado.Items.Clear()
                        ComboTensionGrupoSeleccionado.Items.Add("0")
                        For j = 5 To 24
                            ComboTensionGrupoSeleccionado.Items.Add(CStr(j))
                        Next
                        ComboTensionGrupoSeleccionado.Items.Add("V_EXT")
                    Case 10
                        ComboTensionGrupoSeleccionado.Items.Clear()
                        ComboTensionGrupoSeleccionado.Items.Add("0")
                        For j = 5 To 24
                            ComboTensionGrupoSeleccionado.Items.Add(CStr(j))
                        Next
                End Select

            End If


        End If

    End Sub
    Public Sub SaveData()
        ' Any failing statement is skipped and the next one runs. For example, with no FlagCombo
        ' selection, reading .Value fails and Eq keeps its old value.
        On Error Resume Next
        MODBUSConf(Index).Nombre = Nombre.Text
        MODBUSConf(Index).Unidad = Unidad.Text
        MODBUSConf(Index).Grupo = CShort(Grupo.SelectedIndex)
        ' Val parses the leading number of the text, and non-numeric text yields 0.
        MODBUSConf(Index).SlaveAddres = Val(SlaveAddres.Text)
        MODBUSConf(Index).RegAddres = Val(RegAddres.Text)
        MODBUSConf(Index).LittleEndian = ComboEndian.SelectedIndex <> 0
        MODBUSConf(Index).Multiplier = Val(Multiplicador.Text)

        MODBUSConf(Index).HabilAlarma(ConfSelect) = (AlarmaHabil.CheckState <> CheckState.Unchecked)
        MODBUSConf(Index).HabilRest(ConfSelect) = (RestHabil.CheckState <> CheckState.Unchecked)
        MODBUSConf(Index).HabilRenv(ConfSelect) = (ReenvHabil.CheckState <> CheckState.Unchecked)

        MODBUSConf(Index).HabilSMS(ConfSelect) = NotSMS.Checked
        MODBUSConf(Index).HabilCall(ConfSelect) = NotVoz.Checked
        MODBUSConf(Index).HabilGPRS(ConfSelect) = NotGPRS.Checked

        ' The combined options override the separate flags. GPRS+SMS clears the call flag, and
        ' GPRS+call clears the SMS flag. If both were checked, the second wins.
        If NotGPRSSMS.Checked Then
            MODBUSConf(Index).HabilSMS(ConfSelect) = True
            MODBUSConf(Index).HabilCall(ConfSelect) = False
            MODBUSConf(Index).HabilGPRS(ConfSelect) = True
        End If
        If NotGPRSVoz.Checked Then
            MODBUSConf(Index).HabilSMS(ConfSelect) = False
            MODBUSConf(Index).HabilCall(ConfSelect) = True
            MODBUSConf(Index).HabilGPRS(ConfSelect) = True
        End If

        MODBUSConf(Index).TextoAlarma(ConfSelect) = TextoAlarma.Text
        MODBUSConf(Index).Minimo(ConfSelect) = Val(Minimo.Text)
        MODBUSConf(Index).Maximo(ConfSelect) = Val(Maximo.Text)
        MODBUSConf(Index).Histeresis(ConfSelect) = Val(Histeresis.Text)
        MODBUSConf(Index).Persist(ConfSelect) = Val(Persist.Text)

        MODBUSConf(Index).Siempre(ConfSelect) = (HorarioHabil.CheckState <> CheckState.Unchecked)
        MODBUSConf(Index).StartTime(ConfSelect) = HoraInicio.Value
        MODBUSConf(Index).StopTime(ConfSelect) = HoraFinal.Value
        MODBUSConf(Index).Week(ConfSelect) = GetWeek()

        MODBUSConf(Index).Eq(ConfSelect) = FlagCombo.SelectedItem.Value
        MODBUSConf(Index).AnalogMode = OptAnalog.Checked
        MODBUSConf(Index).Constant = Val(Constante.Text)

        Dim b As Short
        ' Characters 5–6 follow "bit ": "bit 3 = 1" yields "3 ", so b = 3 and Mask = 8. "bit 12 =
        ' 0" yields "12", so Mask = 4096. This inverts the bit search in LoadData.
        b = Val(Mid(ComboBit.SelectedItem, 5, 2))
        MODBUSConf(Index).Mask = 2 ^ b
        If (ComboBit.SelectedIndex = -1) Then
            MODBUSConf(Index).Negate = (False)
        ElseIf (Mid(ComboBit.SelectedItem, ComboBit.SelectedItem.ToString.Length, 1) = "1") Then
            MODBUSConf(Index).Negate = (False)
        Else
            MODBUSConf(Index).Negate = (True)
        End If

        ' The inverse of LoadData's type table. Positions 6 to 9 always store Unsigned False.
        Select Case ComboTipo.SelectedIndex
            Case 0
                MODBUSConf(Index).Type = 0
                MODBUSConf(Index).Unsigned = False
            Case 1
                MODBUSConf(Index).Type = 0
                MODBUSConf(Index).Unsigned = True
            Case 2
                MODBUSConf(Index).Type = 1
                MODBUSConf(Index).Unsigned = False
            Case 3
                MODBUSConf(Index).Type = 1
                MODBUSConf(Index).Unsigned = True
            Case 4
                MODBUSConf(Index).Type = 6
                MODBUSConf(Index).Unsigned = False
            Case 5
                MODBUSConf(Index).Type = 6
                MODBUSConf(Index).Unsigned = True
            Case 6
                MODBUSConf(Index).Type = 2
                MODBUSConf(Index).Unsigned = False
            Case 7
                MODBUSConf(Index).Type = 3
                MODBUSConf(Index).Unsigned = False
            Case 8
                MODBUSConf(Index).Type = 4
                MODBUSConf(Index).Unsigned = False
            Case 9
                MODBUSConf(Index).Type = 5
                MODBUSConf(Index).Unsigned = False
        End Select
        Select Case ComboLogOpt.SelectedIndex
            Case 0
                MODBUSConf(Index).LogOpt = 1
            Case 1
                MODBUSConf(Index).LogOpt = 2
            Case 2
                MODBUSConf(Index).LogOpt = 15
            Case Else
                MODBUSConf(Index).LogOpt = 1
        End Select

        ' The rate, stop bits and timeout are parsed from item text. Parity and master/slave are
        ' taken from the control state.
        GeneralConf.MODBUSBaud = Val(ComboVelocidad.SelectedItem)
        GeneralConf.MODBUSParity = ComboParidad.SelectedIndex
        GeneralConf.MODBUSStopBits = Val(ComboStop.SelectedItem)
        If MasterOpt.Checked Then
            GeneralConf.MODBUSMaster = True
        Else
            GeneralConf.MODBUSMaster = False
        End If
        GeneralConf.MODBUSSlaveAddress = Val(MySlaveId.Text)
        GeneralConf.MODBUSTimeout = GetMBTO()

        ' Group settings are written only when a group is selected. "V_EXT" is stored as 100.
        ' Tiempo is the period item times 100, the same scale LoadGroup compares against.
        If Grupo.SelectedIndex >= 0 Then
            MBGruposConf(Grupo.SelectedIndex).Salida = Val(ComboSalidaGrupoSeleccionado.SelectedItem)
            If ComboTensionGrupoSeleccionado.SelectedItem = "V_EXT" Then
                MBGruposConf(Grupo.SelectedIndex).Voltaje = 100
            Else
                MBGruposConf(Grupo.SelectedIndex).Voltaje = Val(ComboTensionGrupoSeleccionado.SelectedItem)
            End If
            MBGruposConf(Grupo.SelectedIndex).Tiempo = Val(ComboPeriodoGrupoSeleccionado.SelectedItem) * 100
        End If

        ' Tcp Server
        SaveMBTCPServ()

        ' If none of the RTU, TCP or server options is checked, TCP_RTU and Server keep their
        ' previous values.
        If (mbRTU.Checked) Then
            MODBUSConf(Index).TCP_RTU = False
            MODBUSConf(Index).Server = False
        End If
        If (mbTCP.Checked Or mbServTCP.Checked) Then
            MODBUSConf(Index).TCP_RTU = True
            MODBUSConf(Index).Server = mbServTCP.Checked
        End If
        ' The server name is taken only from a real list selection; typed text alone is ignored.
        If (ComboServIndex.SelectedIndex <> -1) Then
            MODBUSConf(Index).mbtcpServerName = ComboServIndex.Text
        End If

        ' Actualizo el modo de TCP Server
        If (mbDisable.Checked) Then
            ' Disabling clears the slave address and forces serial mode, so LoadData in master
            ' mode shows it as disabled again.
            MODBUSConf(Index).SlaveAddres = 0
            MODBUSConf(Index).TCP_RTU = False
        End If

        Dim bTCPServer As Boolean = False
        Dim j As Integer
        ' Scans every channel of the device, MODBUSLoCh to MODBUSHiCh inclusive. The scan runs
        ' after this channel is updated, so its new mode counts. If any channel is a TCP server,
        ' server mode is set to mbSrvSocketNum; otherwise it is 0.
        For j = CurrentDevice.MODBUSLoCh To CurrentDevice.MODBUSHiCh
            If (MODBUSConf(j).TCP_RTU And MODBUSConf(j).Server) Then
                bTCPServer = True
            End If
        Next

        If (bTCPServer) Then
            GeneralConf.mbtcpSrvMode = mbSrvSocketNum
        Else
            GeneralConf.mbtcpSrvMode = 0
        End If

        Call BoxError(Multiplicador, "float")
        Call BoxError(Constante, "float")
        Call BoxError(Minimo, "float")
        Call BoxError(Maximo, "float")
        Call BoxError(Histeresis, "ufloat")
        Call BoxError(Persist, "uint")
        Call BoxError(MySlaveId, "uint")
    End Sub


    Private Function GetMBTO() As Short
        ' Val reads the leading number of the selected item, which is then narrowed to Short.
        GetMBTO = Val(ComboTO.SelectedItem)
    End Function
    ''' <summary>
    ''' Timeouts 0 to 5 map to positions 0 to 4, with 0 and 1 sharing position 0. The ranges 6–10,
    ''' 11–15 and 16–20 map to positions 5, 6 and 7. Anything else maps to 0. For example, a stored
    ''' 12 shows position 6, and GetMBTO then returns whatever that item reads.
    ''' </summary>
    Private Sub SetMBTO(ByVal Timeout As Short)
        Select Case Timeout
            Case 0, 1
                ComboTO.SelectedIndex = 0
            Case 2
                ComboTO.SelectedIndex = 1
            Case 3
                ComboTO.SelectedIndex = 2
            Case 4
                ComboTO.SelectedIndex = 3
            Case 5
                ComboTO.SelectedIndex = 4

            Case 6, 7, 8, 9, 10
                ComboTO.SelectedIndex = 5
            Case 11, 12, 13, 14, 15
                ComboTO.SelectedIndex = 6
            Case 16, 17, 18, 19, 20
                ComboTO.SelectedIndex = 7
            Case Else
                ComboTO.SelectedIndex = 0
        End Select
    End Sub

End Class
End Namespace
