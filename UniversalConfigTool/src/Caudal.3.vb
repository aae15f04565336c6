' Moves flowmeter settings between the form's controls, the shared CaudalConf array and an INI
' file. SaveData copies the controls into one flowmeter (Index) and one of its four alarm
' configurations (ConfSelect). SaveConf writes all nine flowmeters and the two general
' bidirectional flags to an IniFile. RestoreConf reads them back from CurrentInifile, then
' refreshes the controls. The section and key strings built in SaveConf and RestoreConf must match
' character for character, including the space after each opening parenthesis. A timer runs
' FormLogicMan only while the form is active.
Option Strict Off
Option Explicit On

Namespace UniversalConfigTool
Partial Public Class Caudal
    Inherits System.Windows.Forms.Form

    Public Sub SaveData()

        ' With errors resumed, a field that fails to convert or read is skipped and the previous
        ' stored value stays, while the remaining fields are still copied.
        On Error Resume Next

        CaudalConf(Index).Nombre = Nombre.Text
        CaudalConf(Index).Unidad = Unidad.Text
        CaudalConf(Index).Interfaz = IntSelect
        ' Val parses only a leading number with a dot decimal and ignores locale, so an empty or
        ' non-numeric selection gives 0.
        CaudalConf(Index).TimeBase = Val(ComboTimeBase.SelectedItem)
        CaudalConf(Index).Ratio = Val(Ratio.Text)
        ' The text is scaled by 1000 before storing, e.g. "2.5" becomes 2500; "2,5" stops at the
        ' comma and becomes 2000.
        CaudalConf(Index).PulseWeight = Val(TextPulsos.Text) * 1000
        ' These two flags belong to the general settings, not to the flowmeter at Index, so every
        ' flowmeter's save writes them.
        GeneralConf.Bidir0 = CheckBidir0.Checked
        GeneralConf.Bidir2 = CheckBidir2.Checked
        CaudalConf(Index).TotalRatio = Val(TotalRatio.Text)
        CaudalConf(Index).TotalNombre = TotalNombre.Text
        CaudalConf(Index).HabilAlarma(ConfSelect) = AlarmaHabil.CheckState
        CaudalConf(Index).HabilRest(ConfSelect) = RestHabil.CheckState
        CaudalConf(Index).HabilRenv(ConfSelect) = ReenvHabil.CheckState
        CaudalConf(Index).HabilSMS(ConfSelect) = NotSMS.Checked
        CaudalConf(Index).HabilCall(ConfSelect) = NotVoz.Checked
        CaudalConf(Index).HabilGPRS(ConfSelect) = NotGPRS.Checked


        ' The combined GPRS options run after the single flags above and overwrite them. If both
        ' combined boxes were checked, the voice variant would win because it runs last.
        If NotGPRSSMS.Checked = True Then
            CaudalConf(Index).HabilSMS(ConfSelect) = True
            CaudalConf(Index).HabilCall(ConfSelect) = False
            CaudalConf(Index).HabilGPRS(ConfSelect) = True
        End If
        If NotGPRSVoz.Checked = True Then
            CaudalConf(Index).HabilSMS(ConfSelect) = False
            CaudalConf(Index).HabilCall(ConfSelect) = True
            CaudalConf(Index).HabilGPRS(ConfSelect) = True
        End If

        CaudalConf(Index).TextoAlarma(ConfSelect) = TextoAlarma.Text
        CaudalConf(Index).Minimo(ConfSelect) = Val(Minimo.Text)
        CaudalConf(Index).Maximo(ConfSelect) = Val(Maximo.Text)
        CaudalConf(Index).Histeresis(ConfSelect) = Val(Histeresis.Text)
        CaudalConf(Index).Persistencia(ConfSelect) = Val(Persist.Text)
        CaudalConf(Index).Siempre(ConfSelect) = HorarioHabil.CheckState
        CaudalConf(Index).StartTime(ConfSelect) = HoraInicio.Value
        CaudalConf(Index).StopTime(ConfSelect) = HoraFinal.Value
        CaudalConf(Index).Week(ConfSelect) = GetWeek()
        ' Under Option Strict Off this member access is late-bound. If no item is selected, the
        ' resulting error is skipped and Eq keeps its old value.
        CaudalConf(Index).Eq(ConfSelect) = FlagCombo.SelectedItem.Value

    End Sub

    ''' <summary>
    ''' Writes every flowmeter from CaudalConf, not only the one being edited, so call SaveData
    ''' first if the form holds unsaved edits. With no error trap here, a failure in SetKeyValue
    ''' propagates to the caller.
    ''' </summary>
    Public Sub SaveConf(ByRef ini As IniFile)
        Dim i As Short
        Dim j As Short
        Dim k As Short

        ini.SetKeyValue(BoolToString(GeneralConf.Bidir0), "CAUDALG", "BIDIR0")
        ini.SetKeyValue(BoolToString(GeneralConf.Bidir2), "CAUDALG", "BIDIR2")

        ' There are 9 flowmeters (0 to 8), each with 4 alarm configurations (0 to 3), and each
        ' configuration has 8 action entries (0 to 7). These bounds must match RestoreConf.
        For i = 0 To 8
            ini.SetKeyValue(CaudalConf(i).Nombre, "CAUDAL " & i, "NOMBRE")
            ini.SetKeyValue(CaudalConf(i).Unidad, "CAUDAL " & i, "UNIDAD")
            ini.SetKeyValue(CaudalConf(i).Interfaz, "CAUDAL " & i, "INTERFAZ")
            ini.SetKeyValue(CaudalConf(i).TimeBase, "CAUDAL " & i, "TIMEBASE")
            ' CStr follows the current culture, so a comma decimal is turned into a dot. That lets
            ' Val in RestoreConf read it back, e.g. 1,5 is written as "1.5" and read back as 1.5.
            ini.SetKeyValue(CStr(CaudalConf(i).Ratio).Replace(",", "."), "CAUDAL " & i, "RATIO")
            ini.SetKeyValue(CaudalConf(i).PulseWeight, "CAUDAL " & i, "PULSEWEIGHT")
            ini.SetKeyValue(CStr(CaudalConf(i).TotalRatio).Replace(",", "."), "CAUDAL " & i, "TOTALRATIO")
            ini.SetKeyValue(CaudalConf(i).TotalNombre, "CAUDAL " & i, "TOTALNOMBRE")

            For j = 0 To 3
                ini.SetKeyValue(BoolToString(CaudalConf(i).HabilAlarma(j)), "CAUDAL " & i, "HABIL( " & j & ")")
                ini.SetKeyValue(BoolToString(CaudalConf(i).HabilRest(j)), "CAUDAL " & i, "REST( " & j & ")")
                ini.SetKeyValue(BoolToString(CaudalConf(i).HabilRenv(j)), "CAUDAL " & i, "RENV( " & j & ")")
                ini.SetKeyValue(BoolToString(CaudalConf(i).HabilSMS(j)), "CAUDAL " & i, "SMS( " & j & ")")
                ini.SetKeyValue(BoolToString(CaudalConf(i).HabilCall(j)), "CAUDAL " & i, "VOZ( " & j & ")")
                ini.SetKeyValue(BoolToString(CaudalConf(i).HabilGPRS(j)), "CAUDAL " & i, "GPRS( " & j & ")")
                ini.SetKeyValue(CaudalConf(i).TextoAlarma(j), "CAUDAL " & i, "TEXTO( " & j & ")")
                ini.SetKeyValue(CStr(CaudalConf(i).Minimo(j)).Replace(",", "."), "CAUDAL " & i, "MINIMO( " & j & ")")
                ini.SetKeyValue(CStr(CaudalConf(i).Maximo(j)).Replace(",", "."), "CAUDAL " & i, "MAXIMO( " & j & ")")
                ini.SetKeyValue(CStr(CaudalConf(i).Histeresis(j)).Replace(",", "."), "CAUDAL " & i, "HISTERESIS( " & j & ")")
                ini.SetKeyValue(CStr(CaudalConf(i).Persistencia(j)).Replace(",", "."), "CAUDAL " & i, "PERSISTENCIA( " & j & ")")
                ini.SetKeyValue(BoolToString(CaudalConf(i).Siempre(j)), "CAUDAL " & i, "SIEMPRE( " & j & ")")
                ' Times are written as two-digit HH:mm:ss, which RestoreConf parses with the
                ' looser "H:m:s" pattern.
                ini.SetKeyValue(CaudalConf(i).StartTime(j).ToString("HH\:mm\:ss"), "CAUDAL " & i, "INICIO( " & j & ")")
                ini.SetKeyValue(CaudalConf(i).StopTime(j).ToString("HH\:mm\:ss"), "CAUDAL " & i, "FINAL( " & j & ")")
                ini.SetKeyValue(CaudalConf(i).Week(j), "CAUDAL " & i, "SEMANA( " & j & ")")
                ini.SetKeyValue(CaudalConf(i).Eq(j), "CAUDAL " & i, "FLAG( " & j & ")")

                For k = 0 To 7
                    ini.SetKeyValue(CaudalConf(i).ActHi(j, k), "CAUDAL " & i, "ACTHI( " & j & " " & k & ")")
                    ini.SetKeyValue(CaudalConf(i).ActLo(j, k), "CAUDAL " & i, "ACTLO( " & j & " " & k & ")")
                    ini.SetKeyValue(CaudalConf(i).ActNo(j, k), "CAUDAL " & i, "ACTNO( " & j & " " & k & ")")
                Next

            Next


        Next

    End Sub

    ''' <summary>
    ''' Clear runs first so each field that fails to read keeps a default rather than leftover data.
    ''' For example, a missing or malformed INICIO value makes ParseExact fail, and the error is
    ''' resumed.
    ''' </summary>
    Public Sub RestoreConf()
        Dim i As Short
        Dim j As Short
        Dim k As Short

        On Error Resume Next

        Clear()

        GeneralConf.Bidir0 = StringToBool(CurrentInifile.GetKeyValue("CAUDALG", "BIDIR0"))
        GeneralConf.Bidir2 = StringToBool(CurrentInifile.GetKeyValue("CAUDALG", "BIDIR2"))

        For i = 0 To 8
            CaudalConf(i).Nombre = CurrentInifile.GetKeyValue("CAUDAL " & i, "NOMBRE")
            CaudalConf(i).Unidad = CurrentInifile.GetKeyValue("CAUDAL " & i, "UNIDAD")

            CaudalConf(i).Interfaz = Val(CurrentInifile.GetKeyValue("CAUDAL " & i, "INTERFAZ"))
            CaudalConf(i).TimeBase = Val(CurrentInifile.GetKeyValue("CAUDAL " & i, "TIMEBASE"))
            CaudalConf(i).Ratio = Val(CurrentInifile.GetKeyValue("CAUDAL " & i, "RATIO"))
            CaudalConf(i).PulseWeight = Val(CurrentInifile.GetKeyValue("CAUDAL " & i, "PULSEWEIGHT"))
            CaudalConf(i).TotalRatio = Val(CurrentInifile.GetKeyValue("CAUDAL " & i, "TOTALRATIO"))
            CaudalConf(i).TotalNombre = CurrentInifile.GetKeyValue("CAUDAL " & i, "TOTALNOMBRE")
            For j = 0 To 3
                CaudalConf(i).HabilAlarma(j) = StringToBool(CurrentInifile.GetKeyValue("CAUDAL " & i, "HABIL( " & j & ")"))
                CaudalConf(i).HabilRest(j) = StringToBool(CurrentInifile.GetKeyValue("CAUDAL " & i, "REST( " & j & ")"))
                CaudalConf(i).HabilRenv(j) = StringToBool(CurrentInifile.GetKeyValue("CAUDAL " & i, "RENV( " & j & ")"))
                CaudalConf(i).HabilSMS(j) = StringToBool(CurrentInifile.GetKeyValue("CAUDAL " & i, "SMS( " & j & ")"))
                CaudalConf(i).HabilCall(j) = StringToBool(CurrentInifile.GetKeyValue("CAUDAL " & i, "VOZ( " & j & ")"))
                CaudalConf(i).HabilGPRS(j) = StringToBool(CurrentInifile.GetKeyValue("CAUDAL " & i, "GPRS( " & j & ")"))
                CaudalConf(i).TextoAlarma(j) = CurrentInifile.GetKeyValue("CAUDAL " & i, "TEXTO( " & j & ")")
                CaudalConf(i).Minimo(j) = Val(CurrentInifile.GetKeyValue("CAUDAL " & i, "MINIMO( " & j & ")"))
                CaudalConf(i).Maximo(j) = Val(CurrentInifile.GetKeyValue("CAUDAL " & i, "MAXIMO( " & j & ")"))
                CaudalConf(i).Histeresis(j) = Val(CurrentInifile.GetKeyValue("CAUDAL " & i, "HISTERESIS( " & j & ")"))
                CaudalConf(i).Persistencia(j) = Val(CurrentInifile.GetKeyValue("CAUDAL " & i, "PERSISTENCIA( " & j & ")"))
                CaudalConf(i).Siempre(j) = StringToBool(CurrentInifile.GetKeyValue("CAUDAL " & i, "SIEMPRE( " & j & ")"))
                ' ParseExact with a null provider uses the current culture; "H:m:s" accepts both
                ' "7:5:0" and "07:05:00".
                CaudalConf(i).StartTime(j) = DateTime.ParseExact(CurrentInifile.GetKeyValue("CAUDAL " & i, "INICIO( " & j & ")").Trim, "H:m:s", Nothing)
                CaudalConf(i).StopTime(j) = DateTime.ParseExact(CurrentInifile.GetKeyValue("CAUDAL " & i, "FINAL( " & j & ")").Trim, "H:m:s", Nothing)
                CaudalConf(i).Week(j) = Val(CurrentInifile.GetKeyValue("CAUDAL " & i, "SEMANA( " & j & ")"))
                CaudalConf(i).Eq(j) = Val(CurrentInifile.GetKeyValue("CAUDAL " & i, "FLAG( " & j & ")"))

                For k = 0 To 7
                    CaudalConf(i).ActHi(j, k) = Val(CurrentInifile.GetKeyValue("CAUDAL " & i, "ACTHI( " & j & " " & k & ")"))
                    CaudalConf(i).ActLo(j, k) = Val(CurrentInifile.GetKeyValue("CAUDAL " & i, "ACTLO( " & j & " " & k & ")"))
                    CaudalConf(i).ActNo(j, k) = Val(CurrentInifile.GetKeyValue("CAUDAL " & i, "ACTNO( " & j & " " & k & ")"))
                Next


            Next

        Next

        ' LoadData shows the restored slot in the controls. SaveData then copies the controls back
        ' into CaudalConf(Index) for ConfSelect, so that slot ends up holding whatever the
        ' controls could represent.
        LoadData()
        SaveData()
        UpdateNavigationIndexName()

    End Sub

    Private Sub LoadButton_Click(sender As Object, e As EventArgs) Handles _LoadButton.Click

        Dim ButtonPressed As Button = CType(sender, Button)
        Dim IndexAux As Short

        ' Takes only the last character of the button's name as the index, e.g. a name ending in
        ' "3" gives 3. Names ending in a two-digit number would yield just the final digit.
        IndexAux = Val(Mid(ButtonPressed.Name, ButtonPressed.Name.Length, 1))

        ' The wait cursor and TotalEdit are set only when the link is online; offline the click
        ' does nothing.
        If fComms.OnLine = True Then
            Cursor.Current = Cursors.WaitCursor
            TotalEdit = True
        End If

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        FormLogicMan()
    End Sub

    ''' <summary>
    ''' Each activation resets the view to configuration 0 and restarts the timer that Deactivate
    ''' stops.
    ''' </summary>
    Private Sub Caudal_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        LoadText()
        Config0.Checked = True
        ConfSelect = 0
        Timer1.Enabled = True
    End Sub

    Private Sub Caudal_Deactivate(sender As Object, e As EventArgs) Handles MyBase.Deactivate
        Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' Puts every one of the flowmeters back to its defaults (see ClearConf) and shows them.
    ''' </summary>
    Public Sub Clear()
        For Each c In CaudalConf
            ClearConf(c)
        Next
        ' The bidirectional flags sit outside CaudalConf, so the loop above leaves them untouched
        ' and they are reset here.
        GeneralConf.Bidir0 = False
        GeneralConf.Bidir2 = False
        ' Refreshes the controls so they show the cleared values rather than stale ones.
        LoadData()
    End Sub

End Class
End Namespace
