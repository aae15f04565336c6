' Rebuilds the 128-entry ModulosConf table from the INI data held in CurrentInifile, then hands
' the finished table to the form's other routines. RestoreConf first calls Clear. For each slot it
' reads the shared keys from the section "MINPUT n". The stored mode then selects one
' type-specific section ("MINPUT.D n", ".Q", ".C", ".A", ".DO", ".T" or ".AO"), which supplies the
' remaining fields. Errors are ignored statement by statement, so a bad value only skips its own
' assignment. LoadData, SaveData and UpdateNavigationIndexName run after every slot has been read.
Namespace UniversalConfigTool
Partial Public Class E_Modular
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads every module slot from CurrentInifile into ModulosConf. The slot number n is the
    ''' numeric suffix of the section names, so slot 5 is read from "MINPUT 5" and, for example,
    ''' "MINPUT.Q 5".
    ''' </summary>
    Sub RestoreConf()
        ' With this in place, any exception skips only the statement that raised it, and reading
        ' continues. For example, a time value that does not match H:m:s leaves that one field
        ' unassigned by this routine, while the rest of the slot still loads.
        On Error Resume Next

        ' Clear runs before any reads. Only fields that this routine assigns without error are
        ' replaced afterwards.
        Clear()

        ' i and j are shared by every case below. i indexes the alarm entries of a slot, and j
        ' indexes the eight entries of each two-dimensional action array.
        Dim i As Short, j As Short

        ' The loop runs from 0 to 127, so it covers 128 slots, and ModulosConf must have at least
        ' 128 elements.
        For n As Short = 0 To 127
            ' Val takes the leading numeric part of the text. For example, "3" gives 3, "2x" gives
            ' 2 and non-numeric text gives 0. Mode decides which type-specific section is read
            ' below.
            ModulosConf(n).Mode = Val(CurrentInifile.GetKeyValue("MINPUT " & n, "MODO"))
            ModulosConf(n).Address = Val(CurrentInifile.GetKeyValue("MINPUT " & n, "DIR"))
            ModulosConf(n).InputIndex = Val(CurrentInifile.GetKeyValue("MINPUT " & n, "ENTRADA"))
            ModulosConf(n).Group = Val(CurrentInifile.GetKeyValue("MINPUT " & n, "GRUPO"))

            ' Modes 1 to 7 each read their own section. Mode 0, and any value outside 0–7, loads
            ' only the four shared fields read above.
            Select Case ModulosConf(n).Mode
                Case 0
                Case 1
                    ' In the indexed key names, a space follows the opening parenthesis, for
                    ' example "HABIL( 0)" or "ACTHI( 0 3)". Keys in the file must match that exact
                    ' spacing to be found.
                    ModulosConf(n).D_Nombre = CurrentInifile.GetKeyValue("MINPUT.D " & n, "NOMBRE")
                    ModulosConf(n).D_NC = StringToBool(CurrentInifile.GetKeyValue("MINPUT.D " & n, "NC"))
                    ' Digital modules have a single alarm entry, index 0. The Q section has four
                    ' entries.
                    For i = 0 To 0
                        ModulosConf(n).D_HabilAlarma(i) = StringToBool(CurrentInifile.GetKeyValue("MINPUT.D " & n, "HABIL( " & i & ")"))
                        ModulosConf(n).D_HabilRest(i) = StringToBool(CurrentInifile.GetKeyValue("MINPUT.D " & n, "REST( " & i & ")"))
                        ModulosConf(n).D_HabilRenv(i) = StringToBool(CurrentInifile.GetKeyValue("MINPUT.D " & n, "RENV( " & i & ")"))
                        ModulosConf(n).D_HabilSMS(i) = StringToBool(CurrentInifile.GetKeyValue("MINPUT.D " & n, "SMS( " & i & ")"))
                        ModulosConf(n).D_HabilCall(i) = StringToBool(CurrentInifile.GetKeyValue("MINPUT.D " & n, "VOZ( " & i & ")"))
                        ModulosConf(n).D_HabilGPRS(i) = StringToBool(CurrentInifile.GetKeyValue("MINPUT.D " & n, "GPRS( " & i & ")"))
                        ModulosConf(n).D_TextoAlarma(i) = CurrentInifile.GetKeyValue("MINPUT.D " & n, "TEXTO( " & i & ")")
                        ModulosConf(n).D_Persist(i) = Val(CurrentInifile.GetKeyValue("MINPUT.D " & n, "PERSIST( " & i & ")"))
                        ModulosConf(n).D_Rearm(i) = Val(CurrentInifile.GetKeyValue("MINPUT.D " & n, "REARM( " & i & ")"))
                        ModulosConf(n).D_Siempre(i) = StringToBool(CurrentInifile.GetKeyValue("MINPUT.D " & n, "SIEMPRE( " & i & ")"))
                        ' ParseExact with "H:m:s" accepts hours, minutes and seconds with one or
                        ' two digits, so both "7:5:0" and "07:05:00" give 07:05:00. Trim removes
                        ' surrounding spaces first. Because the format has no date part, the
                        ' resulting DateTime carries the current date. Nothing as the provider
                        ' means the current culture is used.
                        ModulosConf(n).D_StartTime(i) = DateTime.ParseExact(CurrentInifile.GetKeyValue("MINPUT.D " & n, "INICIO( " & i & ")").Trim, "H:m:s", Nothing)
                        ModulosConf(n).D_StopTime(i) = DateTime.ParseExact(CurrentInifile.GetKeyValue("MINPUT.D " & n, "FINAL( " & i & ")").Trim, "H:m:s", Nothing)
                        ModulosConf(n).D_Week(i) = Val(CurrentInifile.GetKeyValue("MINPUT.D " & n, "SEMANA( " & i & ")"))
                        ModulosConf(n).D_Eq(i) = Val(CurrentInifile.GetKeyValue("MINPUT.D " & n, "FLAG( " & i & ")"))
                        ' Each alarm has eight action entries. For example, i = 0 and j = 3 read
                        ' "ACTHI( 0 3)" and "ACTLO( 0 3)". Digital modules have no ACTNO array,
                        ' unlike Q, A and T.
                        For j = 0 To 7
                            ModulosConf(n).D_ActHi(i, j) = Val(CurrentInifile.GetKeyValue("MINPUT.D " & n, "ACTHI( " & i & " " & j & ")"))
                            ModulosConf(n).D_ActLo(i, j) = Val(CurrentInifile.GetKeyValue("MINPUT.D " & n, "ACTLO( " & i & " " & j & ")"))
                        Next
                    Next

                Case 2
                    ModulosConf(n).Q_Nombre = CurrentInifile.GetKeyValue("MINPUT.Q " & n, "NOMBRE")
                    ModulosConf(n).Q_Unidad = CurrentInifile.GetKeyValue("MINPUT.Q " & n, "UNIDAD")
                    ' These numeric Q parameters go through Val. A missing or non-numeric value
                    ' therefore becomes 0 rather than raising an error.
                    ModulosConf(n).Q_TimeBase = Val(CurrentInifile.GetKeyValue("MINPUT.Q " & n, "TIMEBASE"))
                    ModulosConf(n).Q_Ratio = Val(CurrentInifile.GetKeyValue("MINPUT.Q " & n, "RATIO"))
                    ModulosConf(n).Q_PulseWeight = Val(CurrentInifile.GetKeyValue("MINPUT.Q " & n, "PULSEWEIGHT"))

                    ' Q modules carry four alarm entries, 0 to 3. Each entry has its own minimum,
                    ' maximum, hysteresis, persistence, schedule and eight-by-three action values.
                    ' That gives 4 × 8 = 32 ACTHI keys per Q slot.
                    For i = 0 To 3
                        ModulosConf(n).Q_HabilAlarma(i) = StringToBool(CurrentInifile.GetKeyValue("MINPUT.Q " & n, "HABIL( " & i & ")"))
                        ModulosConf(n).Q_HabilRest(i) = StringToBool(CurrentInifile.GetKeyValue("MINPUT.Q " & n, "REST( " & i & ")"))
                        ModulosConf(n).Q_HabilRenv(i) = StringToBool(CurrentInifile.GetKeyValue("MINPUT.Q " & n, "RENV( " & i & ")"))
                        ModulosConf(n).Q_HabilSMS(i) = StringToBool(CurrentInifile.GetKeyValue("MINPUT.Q " & n, "SMS( " & i & ")"))
                        ModulosConf(n).Q_HabilCall(i) = StringToBool(CurrentInifile.GetKeyValue("MINPUT.Q " & n, "VOZ( " & i & ")"))
                        ModulosConf(n).Q_HabilGPRS(i) = StringToBool(CurrentInifile.GetKeyValue("MINPUT.Q " & n, "GPRS( " & i & ")"))
                        ModulosConf(n).Q_TextoAlarma(i) = CurrentInifile.GetKeyValue("MINPUT.Q " & n, "TEXTO( " & i & ")")
                        ModulosConf(n).Q_Minimo(i) = Val(CurrentInifile.GetKeyValue("MINPUT.Q " & n, "MINIMO( " & i & ")"))
                        ModulosConf(n).Q_Maximo(i) = Val(CurrentInifile.GetKeyValue("MINPUT.Q " & n, "MAXIMO( " & i & ")"))
                        ModulosConf(n).Q_Histeresis(i) = Val(CurrentInifile.GetKeyValue("MINPUT.Q " & n, "HISTERESIS( " & i & ")"))
                        ModulosConf(n).Q_Persistencia(i) = Val(CurrentInifile.GetKeyValue("MINPUT.Q " & n, "PERSISTENCIA( " & i & ")"))
                        ModulosConf(n).Q_Siempre(i) = StringToBool(CurrentInifile.GetKeyValue("MINPUT.Q " & n, "SIEMPRE( " & i & ")"))
                        ' The schedule start and end are parsed the same way as for digital
                        ' modules. A malformed value here skips only this assignment.
                        ModulosConf(n).Q_StartTime(i) = DateTime.ParseExact(CurrentInifile.GetKeyValue("MINPUT.Q " & n, "INICIO( " & i & ")").Trim, "H:m:s", Nothing)
                        ModulosConf(n).Q_StopTime(i) = DateTime.ParseExact(CurrentInifile.GetKeyValue("MINPUT.Q " & n, "FINAL( " & i & ")").Trim, "H:m:s", Nothing)
                        ModulosConf(n).Q_Week(i) = Val(CurrentInifile.GetKeyValue("MINPUT.Q " & n, "SEMANA( " & i & ")"))
                        ModulosConf(n).Q_Eq(i) = Val(CurrentInifile.GetKeyValue("MINPUT.Q " & n, "FLAG( " & i & ")"))
                        For j = 0 To 7
                            ModulosConf(n).Q_ActHi(i, j) = Val(CurrentInifile.GetKeyValue("MINPUT.Q " & n, "ACTHI( " & i & " " & j & ")"))
                            ModulosConf(n).Q_ActLo(i, j) = Val(CurrentInifile.GetKeyValue("MINPUT.Q " & n, "ACTLO( " & i & " " & j & ")"))
                            ' ACTNO is read alongside ACTHI and ACTLO for Q, A and T modules, so
                            ' those arrays need a second dimension of at least 8.
                            ModulosConf(n).Q_ActNo(i, j) = Val(CurrentInifile.GetKeyValue("MINPUT.Q " & n, "ACTNO( " & i & " " & j & ")"))
                        Next
                    Next
                Case 3
                    ' The C section supplies only a name, a unit and RATIO. It has no alarm
                    ' entries.
                    ModulosConf(n).C_Nombre = CurrentInifile.GetKeyValue("MINPUT.C " & n, "NOMBRE")
                    ModulosConf(n).C_Unidad = CurrentInifile.GetKeyValue("MINPUT.C " & n, "UNIDAD")
                    ModulosConf(n).C_Ratio = Val(CurrentInifile.GetKeyValue("MINPUT.C " & n, "RATIO"))
                Case 4
                    ModulosConf(n).A_Nombre = CurrentInifile.GetKeyValue("MINPUT.A " & n, "NOMBRE")
                    ModulosConf(n).A_Unidad = CurrentInifile.GetKeyValue("MINPUT.A " & n, "UNIDAD")
                    ' Only an INTERFAZ value of exactly 3 is kept. Any other value, including 0 or
                    ' 2, is stored as 1, so A_Interface ends up as either 1 or 3.
                    If Val(CurrentInifile.GetKeyValue("MINPUT.A " & n, "INTERFAZ")) = 3 Then
                        ModulosConf(n).A_Interface = 3
                    Else
                        ModulosConf(n).A_Interface = 1
                    End If
                    ModulosConf(n).A_IE = Val(CurrentInifile.GetKeyValue("MINPUT.A " & n, "IE"))
                    ModulosConf(n).A_FE = Val(CurrentInifile.GetKeyValue("MINPUT.A " & n, "FE"))
                    ModulosConf(n).A_EqIE = Val(CurrentInifile.GetKeyValue("MINPUT.A " & n, "EqIE"))
                    ModulosConf(n).A_EqFE = Val(CurrentInifile.GetKeyValue("MINPUT.A " & n, "EqFE"))
                    ' For analog modules, GRUPO from the "MINPUT.A n" section overwrites the Group
                    ' value already read from "MINPUT n".
                    ModulosConf(n).Group = Val(CurrentInifile.GetKeyValue("MINPUT.A " & n, "GRUPO"))
                    ' LOG_OPT is given a floor of 1. A value of 0, a negative number or
                    ' non-numeric text becomes 1, while "4" stays 4.
                    ModulosConf(n).LogOpt = Math.Max(Val(CurrentInifile.GetKeyValue("MINPUT.A " & n, "LOG_OPT")), 1)
                    ' Analog modules have one alarm entry, index 0. The keys are the same as the Q
                    ' entries, read from the ".A" section.
                    For i = 0 To 0
                        ModulosConf(n).A_HabilAlarma(i) = StringToBool(CurrentInifile.GetKeyValue("MINPUT.A " & n, "HABIL( " & i & ")"))
                        ModulosConf(n).A_HabilRest(i) = StringToBool(CurrentInifile.GetKeyValue("MINPUT.A " & n, "REST( " & i & ")"))
                        ModulosConf(n).A_HabilRenv(i) = StringToBool(CurrentInifile.GetKeyValue("MINPUT.A " & n, "RENV( " & i & ")"))
                        ModulosConf(n).A_HabilSMS(i) = StringToBool(CurrentInifile.GetKeyValue("MINPUT.A " & n, "SMS( " & i & ")"))
                        ModulosConf(n).A_HabilGPRS(i) = StringToBool(CurrentInifile.GetKeyValue("MINPUT.A " & n, "GPRS( " & i & ")"))
                        ModulosConf(n).A_HabilCall(i) = StringToBool(CurrentInifile.GetKeyValue("MINPUT.A " & n, "VOZ( " & i & ")"))
                        ModulosConf(n).A_TextoAlarma(i) = CurrentInifile.GetKeyValue("MINPUT.A " & n, "TEXTO( " & i & ")")
                        ModulosConf(n).A_Minimo(i) = Val(CurrentInifile.GetKeyValue("MINPUT.A " & n, "MINIMO( " & i & ")"))
                        ModulosConf(n).A_Maximo(i) = Val(CurrentInifile.GetKeyValue("MINPUT.A " & n, "MAXIMO( " & i & ")"))
                        ModulosConf(n).A_Histeresis(i) = Val(CurrentInifile.GetKeyValue("MINPUT.A " & n, "HISTERESIS( " & i & ")"))
                        ModulosConf(n).A_Persistencia(i) = Val(CurrentInifile.GetKeyValue("MINPUT.A " & n, "PERSISTENCIA( " & i & ")"))
                        ModulosConf(n).A_Siempre(i) = StringToBool(CurrentInifile.GetKeyValue("MINPUT.A " & n, "SIEMPRE( " & i & ")"))
                        ' A start and end time that fail to parse leave this slot's schedule times
                        ' as they were after Clear. The other analog fields still load.
                        ModulosConf(n).A_StartTime(i) = DateTime.ParseExact(CurrentInifile.GetKeyValue("MINPUT.A " & n, "INICIO( " & i & ")").Trim, "H:m:s", Nothing)
                        ModulosConf(n).A_StopTime(i) = DateTime.ParseExact(CurrentInifile.GetKeyValue("MINPUT.A " & n, "FINAL( " & i & ")").Trim, "H:m:s", Nothing)
                        ModulosConf(n).A_Week(i) = Val(CurrentInifile.GetKeyValue("MINPUT.A " & n, "SEMANA( " & i & ")"))
                        ModulosConf(n).A_Eq(i) = Val(CurrentInifile.GetKeyValue("MINPUT.A " & n, "FLAG( " & i & ")"))
                        For j = 0 To 7
                            ModulosConf(n).A_ActHi(i, j) = Val(CurrentInifile.GetKeyValue("MINPUT.A " & n, "ACTHI( " & i & " " & j & ")"))
                            ModulosConf(n).A_ActLo(i, j) = Val(CurrentInifile.GetKeyValue("MINPUT.A " & n, "ACTLO( " & i & " " & j & ")"))
                            ModulosConf(n).A_ActNo(i, j) = Val(CurrentInifile.GetKeyValue("MINPUT.A " & n, "ACTNO( " & i & " " & j & ")"))
                        Next
                    Next
                Case 5
                    ' Mode 5 stores only a name. No unit, group or alarm keys are read for it.
                    ModulosConf(n).DO_Nombre = CurrentInifile.GetKeyValue("MINPUT.DO " & n, "NOMBRE")
                Case 6
                    ModulosConf(n).T_Nombre = CurrentInifile.GetKeyValue("MINPUT.T " & n, "NOMBRE")
                    ModulosConf(n).T_Unidad = CurrentInifile.GetKeyValue("MINPUT.T " & n, "UNIDAD")
                    ' As in the analog case, GRUPO from the ".T" section replaces the Group value
                    ' read from the shared section.
                    ModulosConf(n).Group = Val(CurrentInifile.GetKeyValue("MINPUT.T " & n, "GRUPO"))
                    ' Mode 6 has one alarm entry, with the same key set as the analog case,
                    ' including ACTNO.
                    For i = 0 To 0
                        ModulosConf(n).T_HabilAlarma(i) = StringToBool(CurrentInifile.GetKeyValue("MINPUT.T " & n, "HABIL( " & i & ")"))
                        ModulosConf(n).T_HabilRest(i) = StringToBool(CurrentInifile.GetKeyValue("MINPUT.T " & n, "REST( " & i & ")"))
                        ModulosConf(n).T_HabilRenv(i) = StringToBool(CurrentInifile.GetKeyValue("MINPUT.T " & n, "RENV( " & i & ")"))
                        ModulosConf(n).T_HabilSMS(i) = StringToBool(CurrentInifile.GetKeyValue("MINPUT.T " & n, "SMS( " & i & ")"))
                        ModulosConf(n).T_HabilGPRS(i) = StringToBool(CurrentInifile.GetKeyValue("MINPUT.T " & n, "GPRS( " & i & ")"))
                        ModulosConf(n).T_HabilCall(i) = StringToBool(CurrentInifile.GetKeyValue("MINPUT.T " & n, "VOZ( " & i & ")"))
                        ModulosConf(n).T_TextoAlarma(i) = CurrentInifile.GetKeyValue("MINPUT.T " & n, "TEXTO( " & i & ")")
                        ModulosConf(n).T_Minimo(i) = Val(CurrentInifile.GetKeyValue("MINPUT.T " & n, "MINIMO( " & i & ")"))
                        ModulosConf(n).T_Maximo(i) = Val(CurrentInifile.GetKeyValue("MINPUT.T " & n, "MAXIMO( " & i & ")"))
                        ModulosConf(n).T_Histeresis(i) = Val(CurrentInifile.GetKeyValue("MINPUT.T " & n, "HISTERESIS( " & i & ")"))
                        ModulosConf(n).T_Persistencia(i) = Val(CurrentInifile.GetKeyValue("MINPUT.T " & n, "PERSISTENCIA( " & i & ")"))
                        ModulosConf(n).T_Siempre(i) = StringToBool(CurrentInifile.GetKeyValue("MINPUT.T " & n, "SIEMPRE( " & i & ")"))
                        ModulosConf(n).T_StartTime(i) = DateTime.ParseExact(CurrentInifile.GetKeyValue("MINPUT.T " & n, "INICIO( " & i & ")").Trim, "H:m:s", Nothing)
                        ModulosConf(n).T_StopTime(i) = DateTime.ParseExact(CurrentInifile.GetKeyValue("MINPUT.T " & n, "FINAL( " & i & ")").Trim, "H:m:s", Nothing)
                        ModulosConf(n).T_Week(i) = Val(CurrentInifile.GetKeyValue("MINPUT.T " & n, "SEMANA( " & i & ")"))
                        ModulosConf(n).T_Eq(i) = Val(CurrentInifile.GetKeyValue("MINPUT.T " & n, "FLAG( " & i & ")"))
                        For j = 0 To 7
                            ModulosConf(n).T_ActHi(i, j) = Val(CurrentInifile.GetKeyValue("MINPUT.T " & n, "ACTHI( " & i & " " & j & ")"))
                            ModulosConf(n).T_ActLo(i, j) = Val(CurrentInifile.GetKeyValue("MINPUT.T " & n, "ACTLO( " & i & " " & j & ")"))
                            ModulosConf(n).T_ActNo(i, j) = Val(CurrentInifile.GetKeyValue("MINPUT.T " & n, "ACTNO( " & i & " " & j & ")"))
                        Next
                    Next
                Case 7
                    ' Mode 7 reads a name, a unit and the two EqIE/EqFE values. Unlike mode 4, it
                    ' has no input range, interface or alarm keys.
                    ModulosConf(n).AO_Nombre = CurrentInifile.GetKeyValue("MINPUT.AO " & n, "NOMBRE")
                    ModulosConf(n).AO_Unidad = CurrentInifile.GetKeyValue("MINPUT.AO " & n, "UNIDAD")
                    ModulosConf(n).AO_EqIE = Val(CurrentInifile.GetKeyValue("MINPUT.AO " & n, "EqIE"))
                    ModulosConf(n).AO_EqFE = Val(CurrentInifile.GetKeyValue("MINPUT.AO " & n, "EqFE"))
            End Select
        Next

        ' These three calls run once, only after all 128 slots have been filled. The order is
        ' LoadData, then SaveData, then UpdateNavigationIndexName.
        LoadData()
        SaveData()
        UpdateNavigationIndexName()
    End Sub

End Class
End Namespace
