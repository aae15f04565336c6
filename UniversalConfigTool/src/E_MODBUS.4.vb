' Writes the MODBUS part of the configuration into an IniFile, one key at a time, with each call
' giving the value first, then the section, then the key. SaveConf first writes one section per
' MODBUS entry in MODBUSConf, holding its register settings, its single alarm slot and that slot's
' eight action codes. It then writes the bus-wide settings from GeneralConf, four group sections
' from MBGruposConf and fourteen TCP server sections. It reads only form state and changes nothing
' but the passed IniFile.
Option Explicit On
Option Infer On

Namespace UniversalConfigTool
Partial Public Class E_MODBUS
    Inherits System.Windows.Forms.Form

    Sub SaveConf(ByRef ini As IniFile)
        '///////////////////////////////////////////////////
        '//            GRABANDO PARAMETROS ALARMAS        //
        '///////////////////////////////////////////////////
        Dim i As Int16
        Dim j As Int16
        Dim k As Int16
        ' The entry loop runs from this start index to CurrentDevice.MaxMB - 1. If MaxMB is 4,
        ' sections "MODBUS 0" to "MODBUS 3" are written. If MaxMB is 0, the loop runs no times and
        ' no entry sections are written.
        Const ini_initMBAlarmConfigIndex As Integer = 0

        For i = ini_initMBAlarmConfigIndex To (CurrentDevice.MaxMB - 1) Step 1
            '================ MODBUS =================
            ini.SetKeyValue(MODBUSConf(i).Nombre, "MODBUS " & i, "NOMBRE")
            ini.SetKeyValue(MODBUSConf(i).Unidad, "MODBUS " & i, "UNIDAD")

            ini.SetKeyValue(CStr(MODBUSConf(i).Grupo), "MODBUS " & i, "GRUPO")
            ini.SetKeyValue(CStr(MODBUSConf(i).SlaveAddres), "MODBUS " & i, "SLAVE")
            ini.SetKeyValue(CStr(MODBUSConf(i).RegAddres), "MODBUS " & i, "REGADD")

            ' CStr formats with the current culture, so a decimal comma is swapped for a dot. For
            ' example, 1,5 is stored as "1.5", and the file reads the same whatever the machine's
            ' locale. The same swap is used for CONSTANTE and the alarm limits.
            ini.SetKeyValue(CStr(MODBUSConf(i).Multiplier).Replace(",", "."), "MODBUS " & i, "MULT")
            '----------------------------------------------------------
            ini.SetKeyValue(MODBUSConf(i).mbtcpServerName, "MODBUS " & i, "SERV_NAME")
            ini.SetKeyValue(BoolToString(MODBUSConf(i).TCP_RTU), "MODBUS " & i, "TCP_RTU")
            ini.SetKeyValue(BoolToString(MODBUSConf(i).Server), "MODBUS " & i, "SRVMD")
            ini.SetKeyValue(BoolToString(MODBUSConf(i).AnalogMode), "MODBUS " & i, "ANALOG_MODE")
            ini.SetKeyValue(CStr(MODBUSConf(i).Constant).Replace(",", "."), "MODBUS " & i, "CONSTANTE")
            ini.SetKeyValue(CStr(MODBUSConf(i).Mask), "MODBUS " & i, "MASCARA")
            ini.SetKeyValue(BoolToString(MODBUSConf(i).Negate), "MODBUS " & i, "NEGATE")
            ini.SetKeyValue(CStr(MODBUSConf(i).Type), "MODBUS " & i, "TYPE")
            ini.SetKeyValue(BoolToString(MODBUSConf(i).Unsigned), "MODBUS " & i, "UNSIGNED")
            ini.SetKeyValue(BoolToString(MODBUSConf(i).LittleEndian), "MODBUS " & i, "ENDIAN")
            ini.SetKeyValue(CStr(MODBUSConf(i).LogOpt), "MODBUS " & i, "LOG_OPT")
            '================ MODBUS =================
            For j = 0 To 0 Step 1
                ' Only alarm index 0 is written. Each key name has a space after the opening
                ' bracket, so the key is "HABIL( 0)" and not "HABIL(0)". Any reader of the file
                ' must use this exact spelling.
                ini.SetKeyValue(BoolToString(MODBUSConf(i).HabilAlarma(j)), "MODBUS " & i, "HABIL( " & j & ")")
                ini.SetKeyValue(BoolToString(MODBUSConf(i).HabilRest(j)), "MODBUS " & i, "REST( " & j & ")")
                ini.SetKeyValue(BoolToString(MODBUSConf(i).HabilRenv(j)), "MODBUS " & i, "RENV( " & j & ")")
                ini.SetKeyValue(BoolToString(MODBUSConf(i).HabilSMS(j)), "MODBUS " & i, "SMS( " & j & ")")
                ini.SetKeyValue(BoolToString(MODBUSConf(i).HabilCall(j)), "MODBUS " & i, "VOZ( " & j & ")")
                ini.SetKeyValue(BoolToString(MODBUSConf(i).HabilGPRS(j)), "MODBUS " & i, "GPRS( " & j & ")")

                ini.SetKeyValue(MODBUSConf(i).TextoAlarma(j), "MODBUS " & i, "TEXTO( " & j & ")")
                ini.SetKeyValue(CStr(MODBUSConf(i).Minimo(j)).Replace(",", "."), "MODBUS " & i, "MINIMO( " & j & ")")
                ini.SetKeyValue(CStr(MODBUSConf(i).Maximo(j)).Replace(",", "."), "MODBUS " & i, "MAXIMO( " & j & ")")
                ini.SetKeyValue(CStr(MODBUSConf(i).Histeresis(j)).Replace(",", "."), "MODBUS " & i, "HISTERESIS( " & j & ")")
                ini.SetKeyValue(CStr(MODBUSConf(i).Persist(j)).Replace(",", "."), "MODBUS " & i, "PERSIST( " & j & ")")
                ini.SetKeyValue(BoolToString(MODBUSConf(i).Siempre(j)), "MODBUS " & i, "SIEMPRE( " & j & ")")

                ' The escaped colons put a literal ":" between the fields. Without them the
                ' culture's time separator would be used, so 07:30:00 is always written as
                ' "07:30:00".
                ini.SetKeyValue(MODBUSConf(i).StartTime(j).ToString("HH\:mm\:ss"), "MODBUS " & i, "INICIO( " & j & ")")
                ini.SetKeyValue(MODBUSConf(i).StopTime(j).ToString("HH\:mm\:ss"), "MODBUS " & i, "FINAL( " & j & ")")

                ini.SetKeyValue(CStr(MODBUSConf(i).Week(j)), "MODBUS " & i, "SEMANA( " & j & ")")
                ini.SetKeyValue(CStr(MODBUSConf(i).Eq(j)), "MODBUS " & i, "FLAG( " & j & ")")

                For k = 0 To 7 Step 1
                    ' Each alarm has eight action slots for the high, low and normal cases. The
                    ' key joins the alarm and slot numbers with a space, so slot 5 of alarm 0 is
                    ' "ACTHI( 0 5)".
                    ini.SetKeyValue(CStr(MODBUSConf(i).ActHi(j, k)), "MODBUS " & i, "ACTHI( " & j & " " & k & ")")
                    ini.SetKeyValue(CStr(MODBUSConf(i).ActLo(j, k)), "MODBUS " & i, "ACTLO( " & j & " " & k & ")")
                    ini.SetKeyValue(CStr(MODBUSConf(i).ActNo(j, k)), "MODBUS " & i, "ACTNO( " & j & " " & k & ")")
                Next
            Next
        Next

        ' These bus-wide serial settings go in the section "MODBUS", with no number. This keeps it
        ' apart from the per-entry sections such as "MODBUS 0".
        ini.SetKeyValue(CStr(GeneralConf.MODBUSBaud), "MODBUS", "BAUD")
        ini.SetKeyValue(CStr(GeneralConf.MODBUSParity), "MODBUS", "PARITY")
        ini.SetKeyValue(CStr(GeneralConf.MODBUSStopBits), "MODBUS", "STOPBITS")
        ini.SetKeyValue(CStr(GeneralConf.MODBUSTimeout), "MODBUS", "TIMEOUT")
        ini.SetKeyValue(BoolToString(GeneralConf.MODBUSMaster), "MODBUS", "MASTER")
        ini.SetKeyValue(CStr(GeneralConf.MODBUSSlaveAddress), "MODBUS", "SLAVE_ADDRESS")
        '///////////////////////////////////////////////////
        '//             GRABANDO PARAMETROS GRUPOS        //
        '///////////////////////////////////////////////////
        For j = 0 To 3 Step 1
            ' Exactly four group sections are written, "MBGRUPO 0" to "MBGRUPO 3". This holds
            ' whatever MaxMB is, and the GRUPO value stored in each entry section is not checked
            ' against this range.
            ini.SetKeyValue(CStr(MBGruposConf(j).Salida), "MBGRUPO " & j, "SALIDA")
            ini.SetKeyValue(CStr(MBGruposConf(j).Voltaje), "MBGRUPO " & j, "VOLTAJE")
            ini.SetKeyValue(CStr(MBGruposConf(j).Tiempo).Replace(",", "."), "MBGRUPO " & j, "PERIOD")
        Next
        '///////////////////////////////////////////////////
        '//             GRABANDO CONFIG SERVIDOR MODBUS TCP
        '///////////////////////////////////////////////////
        For j = 0 To 13 Step 1
            ' Fourteen server slots are always written, "MBTCPSERV 0" to "MBTCPSERV 13", each with
            ' its own name and IP strings.
            ini.SetKeyValue(GeneralConf.mbtcpServName(j), "MBTCPSERV " & j, "NAME")
            ini.SetKeyValue(GeneralConf.mbtcpServIP(j), "MBTCPSERV " & j, "IP")
        Next

    End Sub

End Class
End Namespace
