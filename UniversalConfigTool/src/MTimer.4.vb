' Connects a form that shows four timers at a time to a sixteen-entry MTimerConf table and to an
' INI file. RestoreConf reads every timer from CurrentInifile into MTimerConf. LoadData copies
' entries Index to Index + 3 into the controls, and SaveData copies the controls back. SaveConf
' writes the whole table to an IniFile. Each timer's day mask Mes is a number whose low 32 bits
' drive a row of 32 check boxes through Dec2Bin, and Timer1 runs only while the form is active,
' refreshing the navigation name on each tick.
Namespace UniversalConfigTool
Partial Public Class MTimer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows one timer's day mask on row Index (0 to 3) of the form. Character N of the Dec2Bin
    ''' text sets box N of that row. For example, Mes = 5 gives "101" followed by zeros, so boxes 1
    ''' and 3 are checked and the other 30 are cleared. Every box of the row is written, so ticks
    ''' left from a previous timer never survive a page change.
    ''' </summary>
    Private Sub SetMonth(ByRef Mes As Double, ByRef Index As Short)
        Dim Mes1 As String
        Mes1 = Dec2Bin(Mes)
        ' An Index outside 0 to 3 matches no Case, so no box changes.
        Select Case Index
            Case 0
                ' CheckState 1 is Checked and 0 is Unchecked, so a "1" at this position ticks the
                ' box.
                _Check1_0.CheckState = IIf(Mid(Mes1, 1, 1) = "1", 1, 0)
                _Check2_0.CheckState = IIf(Mid(Mes1, 2, 1) = "1", 1, 0)
                _Check3_0.CheckState = IIf(Mid(Mes1, 3, 1) = "1", 1, 0)
                _Check4_0.CheckState = IIf(Mid(Mes1, 4, 1) = "1", 1, 0)
                _Check5_0.CheckState = IIf(Mid(Mes1, 5, 1) = "1", 1, 0)
                _Check6_0.CheckState = IIf(Mid(Mes1, 6, 1) = "1", 1, 0)
                _Check7_0.CheckState = IIf(Mid(Mes1, 7, 1) = "1", 1, 0)
                _Check8_0.CheckState = IIf(Mid(Mes1, 8, 1) = "1", 1, 0)
                _Check9_0.CheckState = IIf(Mid(Mes1, 9, 1) = "1", 1, 0)
                _Check10_0.CheckState = IIf(Mid(Mes1, 10, 1) = "1", 1, 0)
                _Check11_0.CheckState = IIf(Mid(Mes1, 11, 1) = "1", 1, 0)
                _Check12_0.CheckState = IIf(Mid(Mes1, 12, 1) = "1", 1, 0)
                _Check13_0.CheckState = IIf(Mid(Mes1, 13, 1) = "1", 1, 0)
                _Check14_0.CheckState = IIf(Mid(Mes1, 14, 1) = "1", 1, 0)
                _Check15_0.CheckState = IIf(Mid(Mes1, 15, 1) = "1", 1, 0)
                _Check16_0.CheckState = IIf(Mid(Mes1, 16, 1) = "1", 1, 0)
                _Check17_0.CheckState = IIf(Mid(Mes1, 17, 1) = "1", 1, 0)
                _Check18_0.CheckState = IIf(Mid(Mes1, 18, 1) = "1", 1, 0)
                _Check19_0.CheckState = IIf(Mid(Mes1, 19, 1) = "1", 1, 0)
                _Check20_0.CheckState = IIf(Mid(Mes1, 20, 1) = "1", 1, 0)
                _Check21_0.CheckState = IIf(Mid(Mes1, 21, 1) = "1", 1, 0)
                _Check22_0.CheckState = IIf(Mid(Mes1, 22, 1) = "1", 1, 0)
                _Check23_0.CheckState = IIf(Mid(Mes1, 23, 1) = "1", 1, 0)
                _Check24_0.CheckState = IIf(Mid(Mes1, 24, 1) = "1", 1, 0)
                _Check25_0.CheckState = IIf(Mid(Mes1, 25, 1) = "1", 1, 0)
                _Check26_0.CheckState = IIf(Mid(Mes1, 26, 1) = "1", 1, 0)
                _Check27_0.CheckState = IIf(Mid(Mes1, 27, 1) = "1", 1, 0)
                _Check28_0.CheckState = IIf(Mid(Mes1, 28, 1) = "1", 1, 0)
                _Check29_0.CheckState = IIf(Mid(Mes1, 29, 1) = "1", 1, 0)
                _Check30_0.CheckState = IIf(Mid(Mes1, 30, 1) = "1", 1, 0)
                _Check31_0.CheckState = IIf(Mid(Mes1, 31, 1) = "1", 1, 0)
                _Check32_0.CheckState = IIf(Mid(Mes1, 32, 1) = "1", 1, 0)
            ' Row 1 repeats the same mapping with the _1 boxes, as rows 2 and 3 do with _2 and _3.
            Case 1
                _Check1_1.CheckState = IIf(Mid(Mes1, 1, 1) = "1", 1, 0)
                _Check2_1.CheckState = IIf(Mid(Mes1, 2, 1) = "1", 1, 0)
                _Check3_1.CheckState = IIf(Mid(Mes1, 3, 1) = "1", 1, 0)
                _Check4_1.CheckState = IIf(Mid(Mes1, 4, 1) = "1", 1, 0)
                _Check5_1.CheckState = IIf(Mid(Mes1, 5, 1) = "1", 1, 0)
                _Check6_1.CheckState = IIf(Mid(Mes1, 6, 1) = "1", 1, 0)
                _Check7_1.CheckState = IIf(Mid(Mes1, 7, 1) = "1", 1, 0)
                _Check8_1.CheckState = IIf(Mid(Mes1, 8, 1) = "1", 1, 0)
                _Check9_1.CheckState = IIf(Mid(Mes1, 9, 1) = "1", 1, 0)
                _Check10_1.CheckState = IIf(Mid(Mes1, 10, 1) = "1", 1, 0)
                _Check11_1.CheckState = IIf(Mid(Mes1, 11, 1) = "1", 1, 0)
                _Check12_1.CheckState = IIf(Mid(Mes1, 12, 1) = "1", 1, 0)
                _Check13_1.CheckState = IIf(Mid(Mes1, 13, 1) = "1", 1, 0)
                _Check14_1.CheckState = IIf(Mid(Mes1, 14, 1) = "1", 1, 0)
                _Check15_1.CheckState = IIf(Mid(Mes1, 15, 1) = "1", 1, 0)
                _Check16_1.CheckState = IIf(Mid(Mes1, 16, 1) = "1", 1, 0)
                _Check17_1.CheckState = IIf(Mid(Mes1, 17, 1) = "1", 1, 0)
                _Check18_1.CheckState = IIf(Mid(Mes1, 18, 1) = "1", 1, 0)
                _Check19_1.CheckState = IIf(Mid(Mes1, 19, 1) = "1", 1, 0)
                _Check20_1.CheckState = IIf(Mid(Mes1, 20, 1) = "1", 1, 0)
                _Check21_1.CheckState = IIf(Mid(Mes1, 21, 1) = "1", 1, 0)
                _Check22_1.CheckState = IIf(Mid(Mes1, 22, 1) = "1", 1, 0)
                _Check23_1.CheckState = IIf(Mid(Mes1, 23, 1) = "1", 1, 0)
                _Check24_1.CheckState = IIf(Mid(Mes1, 24, 1) = "1", 1, 0)
                _Check25_1.CheckState = IIf(Mid(Mes1, 25, 1) = "1", 1, 0)
                _Check26_1.CheckState = IIf(Mid(Mes1, 26, 1) = "1", 1, 0)
                _Check27_1.CheckState = IIf(Mid(Mes1, 27, 1) = "1", 1, 0)
                _Check28_1.CheckState = IIf(Mid(Mes1, 28, 1) = "1", 1, 0)
                _Check29_1.CheckState = IIf(Mid(Mes1, 29, 1) = "1", 1, 0)
                _Check30_1.CheckState = IIf(Mid(Mes1, 30, 1) = "1", 1, 0)
                _Check31_1.CheckState = IIf(Mid(Mes1, 31, 1) = "1", 1, 0)
                _Check32_1.CheckState = IIf(Mid(Mes1, 32, 1) = "1", 1, 0)
            Case 2
                _Check1_2.CheckState = IIf(Mid(Mes1, 1, 1) = "1", 1, 0)
                _Check2_2.CheckState = IIf(Mid(Mes1, 2, 1) = "1", 1, 0)
                _Check3_2.CheckState = IIf(Mid(Mes1, 3, 1) = "1", 1, 0)
                _Check4_2.CheckState = IIf(Mid(Mes1, 4, 1) = "1", 1, 0)
                _Check5_2.CheckState = IIf(Mid(Mes1, 5, 1) = "1", 1, 0)
                _Check6_2.CheckState = IIf(Mid(Mes1, 6, 1) = "1", 1, 0)
                _Check7_2.CheckState = IIf(Mid(Mes1, 7, 1) = "1", 1, 0)
                _Check8_2.CheckState = IIf(Mid(Mes1, 8, 1) = "1", 1, 0)
                _Check9_2.CheckState = IIf(Mid(Mes1, 9, 1) = "1", 1, 0)
                _Check10_2.CheckState = IIf(Mid(Mes1, 10, 1) = "1", 1, 0)
                _Check11_2.CheckState = IIf(Mid(Mes1, 11, 1) = "1", 1, 0)
                _Check12_2.CheckState = IIf(Mid(Mes1, 12, 1) = "1", 1, 0)
                _Check13_2.CheckState = IIf(Mid(Mes1, 13, 1) = "1", 1, 0)
                _Check14_2.CheckState = IIf(Mid(Mes1, 14, 1) = "1", 1, 0)
                _Check15_2.CheckState = IIf(Mid(Mes1, 15, 1) = "1", 1, 0)
                _Check16_2.CheckState = IIf(Mid(Mes1, 16, 1) = "1", 1, 0)
                _Check17_2.CheckState = IIf(Mid(Mes1, 17, 1) = "1", 1, 0)
                _Check18_2.CheckState = IIf(Mid(Mes1, 18, 1) = "1", 1, 0)
                _Check19_2.CheckState = IIf(Mid(Mes1, 19, 1) = "1", 1, 0)
                _Check20_2.CheckState = IIf(Mid(Mes1, 20, 1) = "1", 1, 0)
                _Check21_2.CheckState = IIf(Mid(Mes1, 21, 1) = "1", 1, 0)
                _Check22_2.CheckState = IIf(Mid(Mes1, 22, 1) = "1", 1, 0)
                _Check23_2.CheckState = IIf(Mid(Mes1, 23, 1) = "1", 1, 0)
                _Check24_2.CheckState = IIf(Mid(Mes1, 24, 1) = "1", 1, 0)
                _Check25_2.CheckState = IIf(Mid(Mes1, 25, 1) = "1", 1, 0)
                _Check26_2.CheckState = IIf(Mid(Mes1, 26, 1) = "1", 1, 0)
                _Check27_2.CheckState = IIf(Mid(Mes1, 27, 1) = "1", 1, 0)
                _Check28_2.CheckState = IIf(Mid(Mes1, 28, 1) = "1", 1, 0)
                _Check29_2.CheckState = IIf(Mid(Mes1, 29, 1) = "1", 1, 0)
                _Check30_2.CheckState = IIf(Mid(Mes1, 30, 1) = "1", 1, 0)
                _Check31_2.CheckState = IIf(Mid(Mes1, 31, 1) = "1", 1, 0)
                _Check32_2.CheckState = IIf(Mid(Mes1, 32, 1) = "1", 1, 0)

            Case 3
                _Check1_3.CheckState = IIf(Mid(Mes1, 1, 1) = "1", 1, 0)
                _Check2_3.CheckState = IIf(Mid(Mes1, 2, 1) = "1", 1, 0)
                _Check3_3.CheckState = IIf(Mid(Mes1, 3, 1) = "1", 1, 0)
                _Check4_3.CheckState = IIf(Mid(Mes1, 4, 1) = "1", 1, 0)
                _Check5_3.CheckState = IIf(Mid(Mes1, 5, 1) = "1", 1, 0)
                _Check6_3.CheckState = IIf(Mid(Mes1, 6, 1) = "1", 1, 0)
                _Check7_3.CheckState = IIf(Mid(Mes1, 7, 1) = "1", 1, 0)
                _Check8_3.CheckState = IIf(Mid(Mes1, 8, 1) = "1", 1, 0)
                _Check9_3.CheckState = IIf(Mid(Mes1, 9, 1) = "1", 1, 0)
                _Check10_3.CheckState = IIf(Mid(Mes1, 10, 1) = "1", 1, 0)
                _Check11_3.CheckState = IIf(Mid(Mes1, 11, 1) = "1", 1, 0)
                _Check12_3.CheckState = IIf(Mid(Mes1, 12, 1) = "1", 1, 0)
                _Check13_3.CheckState = IIf(Mid(Mes1, 13, 1) = "1", 1, 0)
                _Check14_3.CheckState = IIf(Mid(Mes1, 14, 1) = "1", 1, 0)
                _Check15_3.CheckState = IIf(Mid(Mes1, 15, 1) = "1", 1, 0)
                _Check16_3.CheckState = IIf(Mid(Mes1, 16, 1) = "1", 1, 0)
                _Check17_3.CheckState = IIf(Mid(Mes1, 17, 1) = "1", 1, 0)
                _Check18_3.CheckState = IIf(Mid(Mes1, 18, 1) = "1", 1, 0)
                _Check19_3.CheckState = IIf(Mid(Mes1, 19, 1) = "1", 1, 0)
                _Check20_3.CheckState = IIf(Mid(Mes1, 20, 1) = "1", 1, 0)
                _Check21_3.CheckState = IIf(Mid(Mes1, 21, 1) = "1", 1, 0)
                _Check22_3.CheckState = IIf(Mid(Mes1, 22, 1) = "1", 1, 0)
                _Check23_3.CheckState = IIf(Mid(Mes1, 23, 1) = "1", 1, 0)
                _Check24_3.CheckState = IIf(Mid(Mes1, 24, 1) = "1", 1, 0)
                _Check25_3.CheckState = IIf(Mid(Mes1, 25, 1) = "1", 1, 0)
                _Check26_3.CheckState = IIf(Mid(Mes1, 26, 1) = "1", 1, 0)
                _Check27_3.CheckState = IIf(Mid(Mes1, 27, 1) = "1", 1, 0)
                _Check28_3.CheckState = IIf(Mid(Mes1, 28, 1) = "1", 1, 0)
                _Check29_3.CheckState = IIf(Mid(Mes1, 29, 1) = "1", 1, 0)
                _Check30_3.CheckState = IIf(Mid(Mes1, 30, 1) = "1", 1, 0)
                _Check31_3.CheckState = IIf(Mid(Mes1, 31, 1) = "1", 1, 0)
                _Check32_3.CheckState = IIf(Mid(Mes1, 32, 1) = "1", 1, 0)

        End Select


    End Sub

    ''' <summary>
    ''' The day mask as text, lowest bit first: character N is "1" when bit N-1 is set (box N of a
    ''' row, see GetMonth). Always 32 characters.
    ''' </summary>
    Private Function Dec2Bin(ByVal Value As Double) As String
        ' CLng rounds to the nearest whole number, with halves going to the even one, so 2.5
        ' becomes 2. A value outside the Long range throws OverflowException. A negative value
        ' keeps its two's-complement low bits, so -1 gives 32 "1" characters.
        Dim Bits As Long = CLng(Value)
        Dim Text As String = ""
        For i As Integer = 0 To 31
            ' Bit i becomes character i + 1. For Bits = 5 (binary 101), i = 0 gives "1", i = 1
            ' gives "0", i = 2 gives "1", and i = 3 to 31 give "0". Bits above 31 are ignored.
            Text &= If(((Bits >> i) And 1) = 1, "1", "0")
        Next
        Return Text
    End Function

    ''' <summary>
    ''' Shows the four timers of the current page (Index to Index + 3).
    ''' </summary>
    Public Sub LoadData()
        ' The page shown is MTimerConf(Index) to MTimerConf(Index + 3), so Index + 3 must stay
        ' within the table.
        _TimerHabil_0.CheckState = If(MTimerConf(Index + 0).HabilTimer, CheckState.Checked, CheckState.Unchecked)
        ' The click handler is called directly so that whatever it does for the enable box's new
        ' state also happens when a timer is loaded, not only when the user clicks.
        TimerHabil_MouseClick(_TimerHabil_0, New System.EventArgs)
        Try
            ' Only the hour, minute and second of StartTime are kept, and the date is replaced by
            ' today's. For example, a stored 07:05:09 shows as today at 07:05:09.
            _HoraInicio_0.Value = New Date(Now.Year, Now.Month, Now.Day, MTimerConf(Index + 0).StartTime.Hour, MTimerConf(Index + 0).StartTime.Minute, MTimerConf(Index + 0).StartTime.Second)
        Catch ex As Exception
            ' If building the date or assigning it to the picker throws, the picker shows midnight
            ' today instead, and loading continues.
            _HoraInicio_0.Value = New Date(Now.Year, Now.Month, Now.Day, 0, 0, 0)
        End Try
        ' The row number passed here must match the controls above, so entry Index + 0 goes to row
        ' 0.
        SetMonth(MTimerConf(Index + 0).Mes, 0)
        _TimerHabil_1.CheckState = If(MTimerConf(Index + 1).HabilTimer, CheckState.Checked, CheckState.Unchecked)
        TimerHabil_MouseClick(_TimerHabil_1, New System.EventArgs)
        Try
            _HoraInicio_1.Value = New Date(Now.Year, Now.Month, Now.Day, MTimerConf(Index + 1).StartTime.Hour, MTimerConf(Index + 1).StartTime.Minute, MTimerConf(Index + 1).StartTime.Second)
        Catch ex As Exception
            _HoraInicio_1.Value = New Date(Now.Year, Now.Month, Now.Day, 0, 0, 0)
        End Try
        SetMonth(MTimerConf(Index + 1).Mes, 1)
        _TimerHabil_2.CheckState = If(MTimerConf(Index + 2).HabilTimer, CheckState.Checked, CheckState.Unchecked)
        TimerHabil_MouseClick(_TimerHabil_2, New System.EventArgs)
        Try
            _HoraInicio_2.Value = New Date(Now.Year, Now.Month, Now.Day, MTimerConf(Index + 2).StartTime.Hour, MTimerConf(Index + 2).StartTime.Minute, MTimerConf(Index + 2).StartTime.Second)
        Catch ex As Exception
            _HoraInicio_2.Value = New Date(Now.Year, Now.Month, Now.Day, 0, 0, 0)
        End Try
        SetMonth(MTimerConf(Index + 2).Mes, 2)
        _TimerHabil_3.CheckState = If(MTimerConf(Index + 3).HabilTimer, CheckState.Checked, CheckState.Unchecked)
        TimerHabil_MouseClick(_TimerHabil_3, New System.EventArgs)
        Try
            _HoraInicio_3.Value = New Date(Now.Year, Now.Month, Now.Day, MTimerConf(Index + 3).StartTime.Hour, MTimerConf(Index + 3).StartTime.Minute, MTimerConf(Index + 3).StartTime.Second)
        Catch ex As Exception
            _HoraInicio_3.Value = New Date(Now.Year, Now.Month, Now.Day, 0, 0, 0)
        End Try
        SetMonth(MTimerConf(Index + 3).Mes, 3)
    End Sub

    ''' <summary>
    ''' Stores the four timers shown into MTimerConf.
    ''' </summary>
    Public Sub SaveData()
        ' Any statement that fails is skipped and the next one runs, so an error on one row does
        ' not stop the other rows from being stored.
        On Error Resume Next
        MTimerConf(Index + 0).HabilTimer = _TimerHabil_0.Checked
        ' The picker value also carries today's date. SaveConf later writes only the HH:mm:ss
        ' part.
        MTimerConf(Index + 0).StartTime = _HoraInicio_0.Value
        ' GetMonth builds the mask back from the boxes of row 0, the reverse of SetMonth.
        MTimerConf(Index + 0).Mes = GetMonth(0)
        MTimerConf(Index + 1).HabilTimer = _TimerHabil_1.Checked
        MTimerConf(Index + 1).StartTime = _HoraInicio_1.Value
        MTimerConf(Index + 1).Mes = GetMonth(1)
        MTimerConf(Index + 2).HabilTimer = _TimerHabil_2.Checked
        MTimerConf(Index + 2).StartTime = _HoraInicio_2.Value
        MTimerConf(Index + 2).Mes = GetMonth(2)
        MTimerConf(Index + 3).HabilTimer = _TimerHabil_3.Checked
        MTimerConf(Index + 3).StartTime = _HoraInicio_3.Value
        MTimerConf(Index + 3).Mes = GetMonth(3)
    End Sub

    ''' <summary>
    ''' Resets the sixteen timers (disabled, 00:00, no days, no actions) and shows them.
    ''' </summary>
    Public Sub Clear()
        ' All sixteen entries are reset, whatever page is shown, so MTimerConf needs at least 16
        ' entries, each with an Act array of at least 8 items.
        For i As Short = 0 To 15
            MTimerConf(i).HabilTimer = False
            ' Today is midnight of the current date, which SaveConf writes as "00:00:00".
            MTimerConf(i).StartTime = Today
            MTimerConf(i).Mes = 0
            For k As Short = 0 To 7
                MTimerConf(i).Act(k) = 0
            Next
        Next
        ' Only the current page is refreshed on screen. The other twelve entries are reset in the
        ' table alone.
        LoadData()
    End Sub

    ''' <summary>
    ''' Writes all sixteen timers, section "MTIMER n", with the keys of the weekly timers and MES.
    ''' </summary>
    Public Sub SaveConf(ByRef ini As IniFile)
        ' The section name is "MTIMER " followed by the number, giving "MTIMER 0" to "MTIMER 15".
        ' RestoreConf must build the same names.
        For i As Short = 0 To 15
            ini.SetKeyValue(BoolToString(MTimerConf(i).HabilTimer), "MTIMER " & i, "HABIL")
            ' The escaped colons are written as literal colons whatever the culture's time
            ' separator is. HH is the 24-hour clock, so 7:05:09 in the afternoon becomes
            ' "19:05:09".
            ini.SetKeyValue(MTimerConf(i).StartTime.ToString("HH\:mm\:ss"), "MTIMER " & i, "INICIO")
            ini.SetKeyValue(MTimerConf(i).Mes, "MTIMER " & i, "MES")
            For k As Short = 0 To 7
                ' The key has a space after the opening bracket, as in "ACT( 0)". RestoreConf
                ' builds exactly the same string, so both must change together.
                ini.SetKeyValue(MTimerConf(i).Act(k), "MTIMER " & i, "ACT( " & k & ")")
            Next
        Next
    End Sub

    ''' <summary>
    ''' Reads the sixteen timers from CurrentInifile; a missing key keeps the value of Clear.
    ''' </summary>
    Public Sub RestoreConf()
        ' A statement that throws, such as a failed time parse, is skipped, so that field keeps
        ' the value Clear gave it.
        On Error Resume Next
        ' Clearing first sets the defaults that any unread or unparsable key falls back to.
        Clear()
        For i As Short = 0 To 15
            MTimerConf(i).HabilTimer = StringToBool(CurrentInifile.GetKeyValue("MTIMER " & i, "HABIL"))
            ' The format "H:m:s" accepts both "07:05:09", as SaveConf writes it, and "7:5:9". Trim
            ' removes surrounding spaces that would make the exact parse fail.
            MTimerConf(i).StartTime = DateTime.ParseExact(CurrentInifile.GetKeyValue("MTIMER " & i, "INICIO").Trim, "H:m:s", Nothing)
            ' Val reads only a leading number, so "12abc" gives 12 and an empty or non-numeric
            ' text gives 0.
            MTimerConf(i).Mes = Val(CurrentInifile.GetKeyValue("MTIMER " & i, "MES"))
            For k As Short = 0 To 7
                MTimerConf(i).Act(k) = Val(CurrentInifile.GetKeyValue("MTIMER " & i, "ACT( " & k & ")"))
            Next
        Next
        ' The shown page is loaded into the controls and then saved straight back. As a result,
        ' those four entries take the form's representation: StartTime carries today's date and
        ' Mes is rebuilt from the boxes by GetMonth.
        LoadData()
        SaveData()
        ' The navigation name is refreshed only after the table and the controls agree.
        UpdateNavigationIndexName()
    End Sub

    ''' <summary>
    ''' The timer is stopped during the refresh and started again afterwards, which also starts a
    ''' fresh interval count, so the next tick comes a full interval after the refresh ends.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        UpdateNavigationIndexName()
        Timer1.Enabled = True
    End Sub

    Private Sub MTimer_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' The periodic refresh runs only while this form is the active window.
        Timer1.Enabled = True
    End Sub

    Private Sub MTimer_Deactivate(sender As Object, e As EventArgs) Handles Me.Deactivate
        ' Stopping the timer here means no ticks arrive while another window is active. The single
        ' refresh that follows leaves the navigation name up to date at the moment the form loses
        ' focus.
        Timer1.Enabled = False
        UpdateNavigationIndexName()
    End Sub

End Class
End Namespace
