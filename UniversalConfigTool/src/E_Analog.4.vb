' Keeps the analog-input settings form in step with a shared configuration store. GroupPopulate
' rebuilds the group, output and voltage lists, but only when the current device changes. SaveData
' copies the on-screen values for one input (Index) and one of its alarm configurations
' (ConfSelect) into AnalogConf. It also copies the selected group's settings into GruposConf,
' holding DataLock while it does so. SaveConf serialises all four inputs and four groups from
' those arrays into an IniFile, so on-screen edits reach the file only after SaveData has run.
Namespace UniversalConfigTool
Partial Public Class E_Analog
    Inherits System.Windows.Forms.Form

    Private Sub GroupPopulate()
        Dim i As Short

        ' The Static value survives between calls, and -1 ensures the first call always rebuilds.
        ' Later calls with the same device ID do nothing, so the user's list selections are kept.
        Static lastID As Integer = -1

        If lastID <> CurrentDevice.ID Then
            lastID = CurrentDevice.ID
            ' lastID is already updated here, so a device with no groups leaves the old lists in
            ' place and is not rechecked until the ID changes again.
            If CurrentDevice.AnGroup > 0 Then
                Grupo.Items.Clear()
                For i = 0 To CurrentDevice.AnGroup - 1
                    Grupo.Items.Add(CStr(i)) 'KGR
                Next
                ' Each rebuild resets the selection to group 0.
                Grupo.SelectedIndex = 0
                ComboSalidaGrupoSeleccionado.Items.Clear()
                For i = 0 To CurrentDevice.AnGroup - 1
                    ComboSalidaGrupoSeleccionado.Items.Add(CStr(i))
                Next
                ' The voltage choices depend on the device ID, and any ID not listed keeps the
                ' previous device's voltage items. For example, ID 14 gives "0", "5" to "24" and
                ' "V_EXT", which is 22 items.
                Select Case CurrentDevice.ID
                    Case 14, 16 ' #KGR
                        ComboTensionGrupoSeleccionado.Items.Clear()
                        ComboTensionGrupoSeleccionado.Items.Add("0")
                        For i = 5 To 24
                            ComboTensionGrupoSeleccionado.Items.Add(CStr(i))
                        Next
                        ComboTensionGrupoSeleccionado.Items.Add("V_EXT")
                    Case 10 'KHO
                        ComboTensionGrupoSeleccionado.Items.Clear()
                        ComboTensionGrupoSeleccionado.Items.Add("0")
                        For i = 5 To 24
                            ComboTensionGrupoSeleccionado.Items.Add(CStr(i))
                        Next
                    Case 1
                        ComboTensionGrupoSeleccionado.Items.Clear()
                        ComboTensionGrupoSeleccionado.Items.Add("0")
                        ComboTensionGrupoSeleccionado.Items.Add("12")
                        ComboTensionGrupoSeleccionado.Items.Add("24")
                    Case 18
                        ComboTensionGrupoSeleccionado.Items.Clear()
                        ComboTensionGrupoSeleccionado.Items.Add("0")
                        ComboTensionGrupoSeleccionado.Items.Add("15")
                        ComboTensionGrupoSeleccionado.Items.Add("20")
                End Select
            End If
        End If
    End Sub

    Public Sub SaveData()
        ' Any statement that raises is skipped and the remaining fields are still stored. One
        ' example is reading .Value when FlagCombo has no selection. End SyncLock still releases
        ' the lock.
        On Error Resume Next
        SyncLock DataLock

            AnalogConf(Index).Nombre = Nombre.Text
            AnalogConf(Index).Unidad = Unidad.Text
            AnalogConf(Index).Interfaz = IntSelect
            ' With the pressure frame shown, only EqFE is derived, from the two combo positions,
            ' and IE, FE and EqIE keep their earlier values. Otherwise Val parses the leading
            ' number of each text, and empty text gives 0.
            If FrameConversionP.Visible Then
                AnalogConf(Index).EqFE = CalcPressFE(ComboBoxFE_Press.SelectedIndex, ComboBoxUnitPress.SelectedIndex)
                AnalogConf(Index).TransientSensitivity = ComboSensitivity.SelectedIndex
            Else
                AnalogConf(Index).IE = Val(IE.Text)
                AnalogConf(Index).FE = Val(FE.Text)
                AnalogConf(Index).EqIE = Val(EqIE.Text)
                AnalogConf(Index).EqFE = Val(EqFE.Text)
            End If
            ' Maps the list position to the stored code: 0 gives 1, 1 gives 2 and 2 gives 15. No
            ' selection (-1) falls back to 1.
            Select Case ComboLogOpt.SelectedIndex
                Case 0
                    AnalogConf(Index).LogOpt = 1
                Case 1
                    AnalogConf(Index).LogOpt = 2
                Case 2
                    AnalogConf(Index).LogOpt = 15
                Case Else
                    AnalogConf(Index).LogOpt = 1
            End Select
            AnalogConf(Index).Grupo = Grupo.SelectedIndex
            ' Device-specific overrides replace the combo choice. For IDs 10, 14 and 18, inputs 2
            ' and 3 are forced into group 2, and ID 13 always uses group 0.
            Select Case CurrentDevice.ID
                Case 10, 14, 18
                    If Index > 1 Then AnalogConf(Index).Grupo = 2
                Case 13
                    AnalogConf(Index).Grupo = 0     'La BAT siempre pertenece al grupo 0
            End Select
            ' Fields indexed by ConfSelect belong to one alarm configuration of this input, and
            ' SaveConf writes configurations 0 to 3.
            AnalogConf(Index).Eq(ConfSelect) = FlagCombo.SelectedItem.Value
            AnalogConf(Index).HabilAlarma(ConfSelect) = CBool(AlarmaHabil.CheckState)
            AnalogConf(Index).HabilRest(ConfSelect) = CBool(RestHabil.CheckState)
            AnalogConf(Index).HabilRenv(ConfSelect) = CBool(ReenvHabil.CheckState)
            AnalogConf(Index).HabilSMS(ConfSelect) = NotSMS.Checked
            AnalogConf(Index).HabilCall(ConfSelect) = NotVoz.Checked
            AnalogConf(Index).HabilGPRS(ConfSelect) = NotGPRS.Checked
            ' The combined options run after the single checkboxes, so they override them. If both
            ' combined options are checked, the voice variant, applied last, wins.
            If NotGPRSSMS.Checked Then
                AnalogConf(Index).HabilSMS(ConfSelect) = True
                AnalogConf(Index).HabilCall(ConfSelect) = False
                AnalogConf(Index).HabilGPRS(ConfSelect) = True
            End If
            If NotGPRSVoz.Checked Then
                AnalogConf(Index).HabilSMS(ConfSelect) = False
                AnalogConf(Index).HabilCall(ConfSelect) = True
                AnalogConf(Index).HabilGPRS(ConfSelect) = True
            End If
            AnalogConf(Index).TextoAlarma(ConfSelect) = TextoAlarma.Text
            AnalogConf(Index).Minimo(ConfSelect) = Val(Minimo.Text)
            AnalogConf(Index).Maximo(ConfSelect) = Val(Maximo.Text)
            AnalogConf(Index).Histeresis(ConfSelect) = Val(Histeresis.Text)
            AnalogConf(Index).Persistencia(ConfSelect) = Val(Persist.Text)
            AnalogConf(Index).Siempre(ConfSelect) = CBool(HorarioHabil.CheckState)
            AnalogConf(Index).StartTime(ConfSelect) = HoraInicio.Value
            AnalogConf(Index).StopTime(ConfSelect) = HoraFinal.Value
            AnalogConf(Index).Week(ConfSelect) = GetWeek()
            ' Group settings are stored only while a group is selected, since -1 would not be a
            ' valid GruposConf index.
            If Grupo.SelectedIndex >= 0 Then   'KAG
                GruposConf(Grupo.SelectedIndex).Salida = Val(ComboSalidaGrupoSeleccionado.SelectedItem)
                ' The external-voltage choice is encoded as 100. Any other item is parsed, for
                ' example "12" becomes 12.
                If ComboTensionGrupoSeleccionado.SelectedItem = "V_EXT" Then
                    GruposConf(Grupo.SelectedIndex).Voltaje = 100
                Else
                    GruposConf(Grupo.SelectedIndex).Voltaje = Val(ComboTensionGrupoSeleccionado.SelectedItem)
                End If
                ' The period is stored multiplied by 100, for example "5" becomes 500.
                GruposConf(Grupo.SelectedIndex).Tiempo = Val(ComboPeriodoGrupoSeleccionado.SelectedItem) * 100
            End If
        End SyncLock
    End Sub

    ''' <summary>
    ''' Each SetKeyValue call passes the value, then the section ("ANALOG n" or "GRUPO n"), then the
    ''' key. All four inputs are written regardless of the device.
    ''' </summary>
    Public Sub SaveConf(ByRef ini As IniFile)
        Dim i, j As Short

        'ENTRADAS ANALOGICAS
        For i = 0 To 3
            ini.SetKeyValue(AnalogConf(i).Nombre, "ANALOG " & CStr(i), "NOMBRE")
            ini.SetKeyValue(AnalogConf(i).Unidad, "ANALOG " & CStr(i), "UNIDAD")
            ini.SetKeyValue(CStr(AnalogConf(i).Interfaz), "ANALOG " & CStr(i), "INTERFAZ")
            ' Commas become dots so that values formatted under a comma-decimal culture are
            ' written as, for example, "2.5" rather than "2,5".
            ini.SetKeyValue(CStr(AnalogConf(i).IE).Replace(",", "."), "ANALOG " & CStr(i), "IE")
            ini.SetKeyValue(CStr(AnalogConf(i).FE).Replace(",", "."), "ANALOG " & CStr(i), "FE")
            ini.SetKeyValue(CStr(AnalogConf(i).EqIE).Replace(",", "."), "ANALOG " & CStr(i), "EqIE")
            ini.SetKeyValue(CStr(AnalogConf(i).EqFE).Replace(",", "."), "ANALOG " & CStr(i), "EqFE")
            ini.SetKeyValue(CStr(AnalogConf(i).Grupo), "ANALOG " & CStr(i), "GRUPO")
            ini.SetKeyValue(CStr(AnalogConf(i).LogOpt), "ANALOG " & CStr(i), "LOG_OPT")
            ini.SetKeyValue(CStr(AnalogConf(i).TransientSensitivity), "ANALOG " & CStr(i), "TRANSIENT_SENS")
            For j = 0 To 3
                ' Keys carry a space after the opening parenthesis, as in "HABIL( 0)", so any
                ' reader must use exactly this spelling.
                ini.SetKeyValue(BoolToString(AnalogConf(i).HabilAlarma(j)), "ANALOG " & CStr(i), "HABIL( " & CStr(j) & ")")
                ini.SetKeyValue(BoolToString(AnalogConf(i).HabilRest(j)), "ANALOG " & CStr(i), "REST( " & CStr(j) & ")")
                ini.SetKeyValue(BoolToString(AnalogConf(i).HabilRenv(j)), "ANALOG " & CStr(i), "RENV( " & CStr(j) & ")")
                ini.SetKeyValue(BoolToString(AnalogConf(i).HabilSMS(j)), "ANALOG " & CStr(i), "SMS( " & CStr(j) & ")")
                ini.SetKeyValue(BoolToString(AnalogConf(i).HabilCall(j)), "ANALOG " & CStr(i), "VOZ( " & CStr(j) & ")")
                ini.SetKeyValue(BoolToString(AnalogConf(i).HabilGPRS(j)), "ANALOG " & CStr(i), "GPRS( " & CStr(j) & ")")
                ini.SetKeyValue(AnalogConf(i).TextoAlarma(j), "ANALOG " & CStr(i), "TEXTO( " & CStr(j) & ")")
                ini.SetKeyValue(CStr(AnalogConf(i).Minimo(j)).Replace(",", "."), "ANALOG " & CStr(i), "MINIMO( " & CStr(j) & ")")
                ini.SetKeyValue(CStr(AnalogConf(i).Maximo(j)).Replace(",", "."), "ANALOG " & CStr(i), "MAXIMO( " & CStr(j) & ")")
                ini.SetKeyValue(CStr(AnalogConf(i).Histeresis(j)).Replace(",", "."), "ANALOG " & CStr(i), "HISTERESIS( " & CStr(j) & ")")
                ini.SetKeyValue(CStr(AnalogConf(i).Persistencia(j)).Replace(",", "."), "ANALOG " & CStr(i), "PERSISTENCIA( " & CStr(j) & ")")
                ini.SetKeyValue(BoolToString(AnalogConf(i).Siempre(j)), "ANALOG " & CStr(i), "SIEMPRE( " & CStr(j) & ")")
                ' The escaped colons are written literally, giving 24-hour "HH:mm:ss" text
                ' whatever the culture's time separator is.
                ini.SetKeyValue(AnalogConf(i).StartTime(j).ToString("HH\:mm\:ss"), "ANALOG " & CStr(i), "INICIO( " & CStr(j) & ")")
                ini.SetKeyValue(AnalogConf(i).StopTime(j).ToString("HH\:mm\:ss"), "ANALOG " & CStr(i), "FINAL( " & CStr(j) & ")")
                ini.SetKeyValue(CStr(AnalogConf(i).Week(j)), "ANALOG " & CStr(i), "SEMANA( " & CStr(j) & ")")
                ini.SetKeyValue(CStr(AnalogConf(i).Eq(j)), "ANALOG " & CStr(i), "FLAG( " & CStr(j) & ")")
                ' Each alarm configuration has eight entries in each of ActHi, ActLo and ActNo.
                ' They are keyed with both indexes separated by a space, for example "ACTHI( 2
                ' 5)".
                For d As Short = 0 To 7
                    ini.SetKeyValue(CStr(AnalogConf(i).ActHi(j, d)), "ANALOG " & CStr(i), "ACTHI( " & CStr(j) & " " & CStr(d) & ")")
                    ini.SetKeyValue(CStr(AnalogConf(i).ActLo(j, d)), "ANALOG " & CStr(i), "ACTLO( " & CStr(j) & " " & CStr(d) & ")")
                    ini.SetKeyValue(CStr(AnalogConf(i).ActNo(j, d)), "ANALOG " & CStr(i), "ACTNO( " & CStr(j) & " " & CStr(d) & ")")
                Next
            Next
        Next

        'GRUPOS
        For i = 0 To 3
            ' All four groups are written even when the device reports fewer through AnGroup.
            ' Tiempo is already scaled by 100 in SaveData, so it is written unchanged.
            ini.SetKeyValue(CStr(GruposConf(i).Salida), "GRUPO " & CStr(i), "SALIDA")
            ini.SetKeyValue(CStr(GruposConf(i).Voltaje), "GRUPO " & CStr(i), "VOLTAJE")
            ini.SetKeyValue(CStr(GruposConf(i).Tiempo).Replace(",", "."), "GRUPO " & CStr(i), "PERIOD")
        Next
    End Sub
End Class
End Namespace
