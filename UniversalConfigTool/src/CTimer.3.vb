' Edits sixteen cyclic timer entries held in CTimerConf, showing four at a time in control rows 0
' to 3, starting at entry Index. LoadData copies those four entries into the controls and SaveData
' copies the controls back, with SetWeek and GetWeek converting between the day checkboxes and a
' seven-bit mask. SaveConf writes all sixteen entries to INI sections named "CTIMER j", and
' RestoreConf reads them back through Clear, LoadData and SaveData. Timer1 runs only while the
' form is active and keeps rechecking the four period boxes.
Namespace UniversalConfigTool
Partial Class CTimer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Bit 0 (&amp;H1) drives the _CheckLun_ box and each higher bit drives the next box, up to bit
    ''' 6 (&amp;H40) for _CheckDom_. Bit 7 is ignored. For example, Week = &amp;H41 (65) checks only
    ''' the Lun and Dom boxes of the row. An Index outside 0 to 3 matches no Case, so nothing
    ''' changes.
    ''' </summary>
    Private Sub SetWeek(ByRef Week As Byte, ByRef Index As Short)
        Select Case Index
            Case 0
                _CheckLun_0.CheckState = If((Week And &H1) = 0, 0, 1)
                _CheckMar_0.CheckState = If((Week And &H2) = 0, 0, 1)
                _CheckMie_0.CheckState = If((Week And &H4) = 0, 0, 1)
                _CheckJue_0.CheckState = If((Week And &H8) = 0, 0, 1)
                _CheckVie_0.CheckState = If((Week And &H10) = 0, 0, 1)
                _CheckSab_0.CheckState = If((Week And &H20) = 0, 0, 1)
                _CheckDom_0.CheckState = If((Week And &H40) = 0, 0, 1)
            Case 1
                _CheckLun_1.CheckState = If((Week And &H1) = 0, 0, 1)
                _CheckMar_1.CheckState = If((Week And &H2) = 0, 0, 1)
                _CheckMie_1.CheckState = If((Week And &H4) = 0, 0, 1)
                _CheckJue_1.CheckState = If((Week And &H8) = 0, 0, 1)
                _CheckVie_1.CheckState = If((Week And &H10) = 0, 0, 1)
                _CheckSab_1.CheckState = If((Week And &H20) = 0, 0, 1)
                _CheckDom_1.CheckState = If((Week And &H40) = 0, 0, 1)
            Case 2
                _CheckLun_2.CheckState = If((Week And &H1) = 0, 0, 1)
                _CheckMar_2.CheckState = If((Week And &H2) = 0, 0, 1)
                _CheckMie_2.CheckState = If((Week And &H4) = 0, 0, 1)
                _CheckJue_2.CheckState = If((Week And &H8) = 0, 0, 1)
                _CheckVie_2.CheckState = If((Week And &H10) = 0, 0, 1)
                _CheckSab_2.CheckState = If((Week And &H20) = 0, 0, 1)
                _CheckDom_2.CheckState = If((Week And &H40) = 0, 0, 1)
            Case 3
                _CheckLun_3.CheckState = If((Week And &H1) = 0, 0, 1)
                _CheckMar_3.CheckState = If((Week And &H2) = 0, 0, 1)
                _CheckMie_3.CheckState = If((Week And &H4) = 0, 0, 1)
                _CheckJue_3.CheckState = If((Week And &H8) = 0, 0, 1)
                _CheckVie_3.CheckState = If((Week And &H10) = 0, 0, 1)
                _CheckSab_3.CheckState = If((Week And &H20) = 0, 0, 1)
                _CheckDom_3.CheckState = If((Week And &H40) = 0, 0, 1)
        End Select

    End Sub

#Disable Warning IDE1006 ' Naming Styles
    ''' <summary>
    ''' Fills the four visible rows from entries Index to Index + 3, so Index + 3 must stay inside
    ''' CTimerConf. Each row is loaded with the same sequence of steps.
    ''' </summary>
    Public Sub LoadData()
#Enable Warning IDE1006 ' Naming Styles

        'Load Conf
        _TimerHabil_0.CheckState = If(CTimerConf(Index + 0).HabilTimer, 1, 0)
        _Period_0.Text = CTimerConf(Index + 0).Period

        _HorarioHabil_0.CheckState = If(CTimerConf(Index + 0).Siempre, 1, 0)
        ' The click handlers are replayed after the check states are set, so anything they derive
        ' from the checkboxes follows the loaded values. No real click happens here. The schedule
        ' handler runs before the timer handler.
        _HorarioHabil_MouseClick(_HorarioHabil_0, New System.EventArgs())
        TimerHabil_MouseClick(_TimerHabil_0, New System.EventArgs())

        ' Only the hour, minute and second of the stored time are kept, and they are placed on
        ' today's date for the picker. If building the date or assigning it throws, the picker
        ' falls back to midnight.
        Try
            _HoraInicio_0.Value = New DateTime(Now.Year, Now.Month, Now.Day, CTimerConf(Index + 0).StartTime.Hour, CTimerConf(Index + 0).StartTime.Minute, CTimerConf(Index + 0).StartTime.Second)
        Catch ex As Exception
            _HoraInicio_0.Value = New DateTime(Now.Year, Now.Month, Now.Day, 0, 0, 0)
        End Try

        Try
            _HoraFinal_0.Value = New DateTime(Now.Year, Now.Month, Now.Day, CTimerConf(Index + 0).StopTime.Hour, CTimerConf(Index + 0).StopTime.Minute, CTimerConf(Index + 0).StopTime.Second)
        Catch ex As Exception
            _HoraFinal_0.Value = New DateTime(Now.Year, Now.Month, Now.Day, 0, 0, 0)
        End Try

        ' The row number passed here selects which set of day checkboxes SetWeek updates.
        SetWeek(CTimerConf(Index + 0).Week, 0)

        SetFlagCombo(_FlagCombo_0, CTimerConf(Index + 0).Eq)

        'Load Conf
        _TimerHabil_1.CheckState = If(CTimerConf(Index + 1).HabilTimer, 1, 0)
        _Period_1.Text = CTimerConf(Index + 1).Period

        _HorarioHabil_1.CheckState = If(CTimerConf(Index + 1).Siempre, 1, 0)
        _HorarioHabil_MouseClick(_HorarioHabil_1, New System.EventArgs())
        TimerHabil_MouseClick(_TimerHabil_1, New System.EventArgs())

        Try
            _HoraInicio_1.Value = New DateTime(Now.Year, Now.Month, Now.Day, CTimerConf(Index + 1).StartTime.Hour, CTimerConf(Index + 1).StartTime.Minute, CTimerConf(Index + 1).StartTime.Second)
        Catch ex As Exception
            _HoraInicio_1.Value = New DateTime(Now.Year, Now.Month, Now.Day, 0, 0, 0)
        End Try

        Try
            _HoraFinal_1.Value = New DateTime(Now.Year, Now.Month, Now.Day, CTimerConf(Index + 1).StopTime.Hour, CTimerConf(Index + 1).StopTime.Minute, CTimerConf(Index + 1).StopTime.Second)
        Catch ex As Exception
            _HoraFinal_1.Value = New DateTime(Now.Year, Now.Month, Now.Day, 0, 0, 0)
        End Try

        SetWeek(CTimerConf(Index + 1).Week, 1)

        SetFlagCombo(_FlagCombo_1, CTimerConf(Index + 1).Eq)

        'Load Conf
        _TimerHabil_2.CheckState = If(CTimerConf(Index + 2).HabilTimer, 1, 0)
        _Period_2.Text = CTimerConf(Index + 2).Period

        _HorarioHabil_2.CheckState = If(CTimerConf(Index + 2).Siempre, 1, 0)
        _HorarioHabil_MouseClick(_HorarioHabil_2, New System.EventArgs())
        TimerHabil_MouseClick(_TimerHabil_2, New System.EventArgs())

        Try
            _HoraInicio_2.Value = New DateTime(Now.Year, Now.Month, Now.Day, CTimerConf(Index + 2).StartTime.Hour, CTimerConf(Index + 2).StartTime.Minute, CTimerConf(Index + 2).StartTime.Second)
        Catch ex As Exception
            _HoraInicio_2.Value = New DateTime(Now.Year, Now.Month, Now.Day, 0, 0, 0)
        End Try

        Try
            _HoraFinal_2.Value = New DateTime(Now.Year, Now.Month, Now.Day, CTimerConf(Index + 2).StopTime.Hour, CTimerConf(Index + 2).StopTime.Minute, CTimerConf(Index + 2).StopTime.Second)
        Catch ex As Exception
            _HoraFinal_2.Value = New DateTime(Now.Year, Now.Month, Now.Day, 0, 0, 0)
        End Try
        SetWeek(CTimerConf(Index + 2).Week, 2)

        SetFlagCombo(_FlagCombo_2, CTimerConf(Index + 2).Eq)

        'Load Conf
        _TimerHabil_3.CheckState = If(CTimerConf(Index + 3).HabilTimer, 1, 0)
        _Period_3.Text = CTimerConf(Index + 3).Period

        _HorarioHabil_3.CheckState = If(CTimerConf(Index + 3).Siempre, 1, 0)
        _HorarioHabil_MouseClick(_HorarioHabil_3, New System.EventArgs())
        TimerHabil_MouseClick(_TimerHabil_3, New System.EventArgs())

        Try
            _HoraInicio_3.Value = New DateTime(Now.Year, Now.Month, Now.Day, CTimerConf(Index + 3).StartTime.Hour, CTimerConf(Index + 3).StartTime.Minute, CTimerConf(Index + 3).StartTime.Second)
        Catch ex As Exception
            _HoraInicio_3.Value = New DateTime(Now.Year, Now.Month, Now.Day, 0, 0, 0)
        End Try

        Try
            _HoraFinal_3.Value = New DateTime(Now.Year, Now.Month, Now.Day, CTimerConf(Index + 3).StopTime.Hour, CTimerConf(Index + 3).StopTime.Minute, CTimerConf(Index + 3).StopTime.Second)
        Catch ex As Exception
            _HoraFinal_3.Value = New DateTime(Now.Year, Now.Month, Now.Day, 0, 0, 0)
        End Try

        SetWeek(CTimerConf(Index + 3).Week, 3)

        SetFlagCombo(_FlagCombo_3, CTimerConf(Index + 3).Eq)
    End Sub

#Disable Warning IDE1006 ' Naming Styles
    ''' <summary>
    ''' With On Error Resume Next, a statement that fails is skipped and the remaining fields are
    ''' still saved. For example, if a combo has no selected item, its Eq keeps its old value.
    ''' </summary>
    Public Sub SaveData()
#Enable Warning IDE1006 ' Naming Styles

        On Error Resume Next
        'Save Conf

        CTimerConf(Index + 0).HabilTimer = _TimerHabil_0.Checked
        ' Val reads the leading number of the text. "12abc" gives 12, and an empty box gives 0.
        CTimerConf(Index + 0).Period = Val(_Period_0.Text)

        CTimerConf(Index + 0).Siempre = _HorarioHabil_0.Checked
        ' The picker value is stored with its date part. SaveConf writes only the time of day, so
        ' the date does not survive a save to the INI file.
        CTimerConf(Index + 0).StartTime = _HoraInicio_0.Value
        CTimerConf(Index + 0).StopTime = _HoraFinal_0.Value
        CTimerConf(Index + 0).Week = GetWeek(0)

        CTimerConf(Index + 0).Eq = _FlagCombo_0.SelectedItem.Value

        'Save Conf
        CTimerConf(Index + 1).HabilTimer = _TimerHabil_1.Checked
        CTimerConf(Index + 1).Period = Val(_Period_1.Text)

        CTimerConf(Index + 1).Siempre = _HorarioHabil_1.Checked
        CTimerConf(Index + 1).StartTime = _HoraInicio_1.Value
        CTimerConf(Index + 1).StopTime = _HoraFinal_1.Value
        CTimerConf(Index + 1).Week = GetWeek(1)

        CTimerConf(Index + 1).Eq = _FlagCombo_1.SelectedItem.Value

        'Save Conf
        CTimerConf(Index + 2).HabilTimer = _TimerHabil_2.Checked
        CTimerConf(Index + 2).Period = Val(_Period_2.Text)

        CTimerConf(Index + 2).Siempre = _HorarioHabil_2.Checked
        CTimerConf(Index + 2).StartTime = _HoraInicio_2.Value
        CTimerConf(Index + 2).StopTime = _HoraFinal_2.Value
        CTimerConf(Index + 2).Week = GetWeek(2)

        CTimerConf(Index + 2).Eq = _FlagCombo_2.SelectedItem.Value

        'Save Conf
        CTimerConf(Index + 3).HabilTimer = _TimerHabil_3.Checked
        CTimerConf(Index + 3).Period = Val(_Period_3.Text)

        CTimerConf(Index + 3).Siempre = _HorarioHabil_3.Checked
        CTimerConf(Index + 3).StartTime = _HoraInicio_3.Value
        CTimerConf(Index + 3).StopTime = _HoraFinal_3.Value
        CTimerConf(Index + 3).Week = GetWeek(3)

        CTimerConf(Index + 3).Eq = _FlagCombo_3.SelectedItem.Value

    End Sub

    ''' <summary>
    ''' Writes all sixteen entries, not only the four on screen, one INI section per entry. The key
    ''' names, including the odd "ACT( k)" spacing, must match RestoreConf exactly or the values
    ''' will not be read back.
    ''' </summary>
    Sub SaveConf(ByRef ini As IniFile)
        For j As Short = 0 To 15
            ini.SetKeyValue(BoolToString(CTimerConf(j).HabilTimer), "CTIMER " & j, "HABIL")
            ini.SetKeyValue(CTimerConf(j).Period, "CTIMER " & j, "PERIOD")
            ini.SetKeyValue(BoolToString(CTimerConf(j).Siempre), "CTIMER " & j, "SIEMPRE")
            ' The backslash escapes make each colon a literal character instead of the culture's
            ' time separator. For example, 7:05:00 is written as "07:05:00", which the "H:m:s"
            ' pattern in RestoreConf parses back.
            ini.SetKeyValue(CTimerConf(j).StartTime.ToString("HH\:mm\:ss"), "CTIMER " & j, "INICIO")
            ini.SetKeyValue(CTimerConf(j).StopTime.ToString("HH\:mm\:ss"), "CTIMER " & j, "FINAL")
            ini.SetKeyValue(CTimerConf(j).Week, "CTIMER " & j, "SEMANA")
            ini.SetKeyValue(CTimerConf(j).Eq, "CTIMER " & j, "EQ")
            For k As Short = 0 To 7
                ' Act has eight slots per entry, indexes 0 to 7. They are saved and restored here
                ' but are not edited by LoadData or SaveData.
                ini.SetKeyValue(CTimerConf(j).Act(k), "CTIMER " & j, "ACT( " & k & ")")
            Next
        Next
    End Sub

    ''' <summary>
    ''' Clear runs first, so any key that is missing or fails to parse leaves that field at its
    ''' default. On Error Resume Next then moves on to the next statement.
    ''' </summary>
    Sub RestoreConf()
        On Error Resume Next
        Clear()
        For j As Short = 0 To 15
            CTimerConf(j).HabilTimer = StringToBool(CurrentInifile.GetKeyValue("CTIMER " & j, "HABIL"))
            CTimerConf(j).Period = Val(CurrentInifile.GetKeyValue("CTIMER " & j, "PERIOD"))
            CTimerConf(j).Siempre = StringToBool(CurrentInifile.GetKeyValue("CTIMER " & j, "SIEMPRE"))
            ' "H:m:s" accepts both one-digit and two-digit parts, so "7:5:0" and "07:05:00" both
            ' parse. Passing Nothing as the provider uses the current culture. Trim removes spaces
            ' around the stored value.
            CTimerConf(j).StartTime = Date.ParseExact(CurrentInifile.GetKeyValue("CTIMER " & j, "INICIO").Trim, "H:m:s", Nothing)
            CTimerConf(j).StopTime = Date.ParseExact(CurrentInifile.GetKeyValue("CTIMER " & j, "FINAL").Trim, "H:m:s", Nothing)
            ' Val turns a missing key into 0, so a timer with no SEMANA key ends up with no days
            ' selected.
            CTimerConf(j).Week = Val(CurrentInifile.GetKeyValue("CTIMER " & j, "SEMANA"))
            CTimerConf(j).Eq = Val(CurrentInifile.GetKeyValue("CTIMER " & j, "EQ"))
            For k As Short = 0 To 7
                CTimerConf(j).Act(k) = Val(CurrentInifile.GetKeyValue("CTIMER " & j, "ACT( " & k & ")"))
            Next
        Next

        ' After the entries are loaded, the visible four are pushed through the controls and read
        ' back. Those entries then hold exactly what the controls can represent, such as a period
        ' as parsed by Val and times dated today.
        LoadData()
        SaveData()
        UpdateNavigationIndexName()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' The timer is paused while the checks run and restarted afterwards, so a slow pass does
        ' not overlap with the next tick.
        Timer1.Enabled = False

        ' Each period box is checked against the "uint" rule on every tick, so the feedback
        ' follows typing without needing a separate event.
        BoxError(_Period_0, "uint")
        BoxError(_Period_1, "uint")
        BoxError(_Period_2, "uint")
        BoxError(_Period_3, "uint")
        UpdateNavigationIndexName()
        Timer1.Enabled = True
    End Sub

    Private Sub CTimer_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Timer1 runs only while this form is active. Deactivate stops it and refreshes the
        ' navigation name one last time.
        LoadText()
        Timer1.Enabled = True
    End Sub

    Private Sub CTimer_Deactivate(sender As Object, e As EventArgs) Handles Me.Deactivate
        Timer1.Enabled = False
        UpdateNavigationIndexName()
    End Sub

    ''' <summary>
    ''' Puts every one of the cyclic timers back to its defaults (see ClearConf) and shows them.
    ''' </summary>
    Public Sub Clear()
        For Each c In CTimerConf
            ClearConf(c)
        Next
        ' Without this reload the controls would keep showing the old values even though the
        ' entries had been reset.
        LoadData()
    End Sub

End Class
End Namespace
