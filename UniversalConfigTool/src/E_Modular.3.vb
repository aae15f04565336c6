' Writes the settings of 128 modular channels, held in the ModulosConf array, into an IniFile. For
' each channel index q it first writes the keys every channel shares into section "MINPUT q". It
' then picks a second section by the channel's Mode, for example "MINPUT.D q" or "MINPUT.A q", and
' writes only the fields that mode uses. Booleans go through BoolToString, decimals are forced to
' a point separator, and times are written as HH:mm:ss, so the text does not depend on the current
' culture. ModulosConf must hold entries 0 to 127, and each per-mode array must hold the indices
' used below.
Namespace UniversalConfigTool
Partial Class E_Modular
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only calls SetKeyValue on ini and never assigns a new object to it, so ByRef changes nothing
    ''' for the caller. Each value is passed first, then the section, then the key.
    ''' </summary>
    Public Sub SaveConf(ByRef ini As IniFile)
        ' q runs from 0 to 127 and s from 0 to 0, so Int16 is wide enough for both. Z, the action
        ' slot index, runs from 0 to 7.
        Dim q, s As Int16
        Dim Z As Int32

        'Bucle FOR para el guardado de todas las variables del modular
        For q = 0 To 127
            'Se añaden todos los elementos en común
            ini.SetKeyValue(ModulosConf(q).Mode, "MINPUT " + q.ToString, "MODO")
            ' The section name is built by joining the text with the index. For q = 12 it is
            ' "MINPUT 12", with one space and no padding.
            ini.SetKeyValue(ModulosConf(q).Address, "MINPUT " + q.ToString, "DIR")
            ini.SetKeyValue(ModulosConf(q).InputIndex, "MINPUT " + q.ToString, "ENTRADA")
            ' Group is written here for every mode. The analog and temperature cases write the
            ' same value again under their own section.
            ini.SetKeyValue(ModulosConf(q).Group, "MINPUT " + q.ToString, "GRUPO")
            'En función de que tipo de entrada sea, se ha de añadir unos elementos u otros al fichero INI
            Select Case ModulosConf(q).Mode
                ' Mode 0 writes only the four common keys. There is no Case Else, so a Mode
                ' outside 0 to 7 also writes only the common keys and no typed section.
                Case 0
                    'No hay ningun elemento que copiar

                Case 1 'Digital
                    ' A digital channel writes 32 keys to its D section: NOMBRE and NC, 14 alarm
                    ' keys, and 16 action keys.
                    ini.SetKeyValue(ModulosConf(q).D_Nombre, "MINPUT.D " + q.ToString, "NOMBRE")
                    ini.SetKeyValue(BoolToString(ModulosConf(q).D_NC), "MINPUT.D " + q.ToString, "NC")
                    ' This loop runs once, with s = 0. Indexed keys still carry the index, and
                    ' there is a space after the opening parenthesis, so the key is exactly
                    ' "HABIL( 0)". Whatever reads these keys must match that spacing.
                    For s = 0 To 0
                        ini.SetKeyValue(BoolToString(ModulosConf(q).D_HabilAlarma(s)), "MINPUT.D " + q.ToString, "HABIL( " + s.ToString + ")")
                        ini.SetKeyValue(BoolToString(ModulosConf(q).D_HabilRest(s)), "MINPUT.D " + q.ToString, "REST( " + s.ToString + ")")
                        ini.SetKeyValue(BoolToString(ModulosConf(q).D_HabilRenv(s)), "MINPUT.D " + q.ToString, "RENV( " + s.ToString + ")")
                        ini.SetKeyValue(BoolToString(ModulosConf(q).D_HabilSMS(s)), "MINPUT.D " + q.ToString, "SMS( " + s.ToString + ")")
                        ini.SetKeyValue(BoolToString(ModulosConf(q).D_HabilCall(s)), "MINPUT.D " + q.ToString, "VOZ( " + s.ToString + ")")
                        ini.SetKeyValue(BoolToString(ModulosConf(q).D_HabilGPRS(s)), "MINPUT.D " + q.ToString, "GPRS( " + s.ToString + ")")
                        ini.SetKeyValue(ModulosConf(q).D_TextoAlarma(s), "MINPUT.D " + q.ToString, "TEXTO( " + s.ToString + ")")

                        ' ToString follows the current culture. Under a culture that uses a
                        ' decimal comma, 2.5 becomes "2,5", and the Replace turns it back into
                        ' "2.5". The file therefore always holds a point, whatever locale saved
                        ' it.
                        ini.SetKeyValue(ModulosConf(q).D_Persist(s).ToString.Replace(",", "."), "MINPUT.D " + q.ToString, "PERSIST( " + s.ToString + ")")
                        ini.SetKeyValue(ModulosConf(q).D_Rearm(s).ToString.Replace(",", "."), "MINPUT.D " + q.ToString, "REARM( " + s.ToString + ")")

                        ini.SetKeyValue(BoolToString(ModulosConf(q).D_Siempre(s)), "MINPUT.D " + q.ToString, "SIEMPRE( " + s.ToString + ")")
                        ' The colons are escaped, so they are written as literal colons and not as
                        ' the culture's time separator. HH is the 24-hour clock, so a start of
                        ' 2:05:09 PM is stored as "14:05:09".
                        ini.SetKeyValue(ModulosConf(q).D_StartTime(s).ToString("HH\:mm\:ss"), "MINPUT.D " + q.ToString, "INICIO( " + s.ToString + ")")
                        ini.SetKeyValue(ModulosConf(q).D_StopTime(s).ToString("HH\:mm\:ss"), "MINPUT.D " + q.ToString, "FINAL( " + s.ToString + ")")
                        ini.SetKeyValue(ModulosConf(q).D_Week(s), "MINPUT.D " + q.ToString, "SEMANA( " + s.ToString + ")")
                        ini.SetKeyValue(ModulosConf(q).D_Eq(s), "MINPUT.D " + q.ToString, "FLAG( " + s.ToString + ")")
                        ' Both action arrays are indexed by (s, Z). Each pass writes one high key
                        ' and one low key, so eight passes give 16 keys, from "ACTHI( 0 0)" to
                        ' "ACTLO( 0 7)".
                        For Z = 0 To 7
                            ini.SetKeyValue(ModulosConf(q).D_ActHi(s, Z), "MINPUT.D " + q.ToString, "ACTHI( " + s.ToString + " " + Z.ToString + ")")
                            ini.SetKeyValue(ModulosConf(q).D_ActLo(s, Z), "MINPUT.D " + q.ToString, "ACTLO( " + s.ToString + " " + Z.ToString + ")")
                        Next Z
                    Next s
                ' Besides name and unit, the quantitative digital mode stores its time base, ratio
                ' and pulse weight. Its alarm block uses MINIMO, MAXIMO, HISTERESIS and
                ' PERSISTENCIA thresholds instead of the digital PERSIST and REARM values.
                Case 2 'Cuantitativo digital
                    'Añadir los elementos del nuevo canal
                    ini.SetKeyValue(ModulosConf(q).Q_Nombre, "MINPUT.Q " + q.ToString, "NOMBRE")
                    ini.SetKeyValue(ModulosConf(q).Q_Unidad, "MINPUT.Q " + q.ToString, "UNIDAD")
                    ini.SetKeyValue(ModulosConf(q).Q_TimeBase, "MINPUT.Q " + q.ToString, "TIMEBASE")
                    ' The ratio is a decimal, so it gets the same comma-to-point replacement as
                    ' the other numeric values.
                    ini.SetKeyValue(ModulosConf(q).Q_Ratio.ToString.Replace(",", "."), "MINPUT.Q " + q.ToString, "RATIO")
                    ini.SetKeyValue(ModulosConf(q).Q_PulseWeight, "MINPUT.Q " + q.ToString, "PULSEWEIGHT")

                    For s = 0 To 0
                        ini.SetKeyValue(BoolToString(ModulosConf(q).Q_HabilAlarma(s)), "MINPUT.Q " + q.ToString, "HABIL( " + s.ToString + ")")
                        ini.SetKeyValue(BoolToString(ModulosConf(q).Q_HabilRest(s)), "MINPUT.Q " + q.ToString, "REST( " + s.ToString + ")")
                        ini.SetKeyValue(BoolToString(ModulosConf(q).Q_HabilRenv(s)), "MINPUT.Q " + q.ToString, "RENV( " + s.ToString + ")")
                        ini.SetKeyValue(BoolToString(ModulosConf(q).Q_HabilSMS(s)), "MINPUT.Q " + q.ToString, "SMS( " + s.ToString + ")")
                        ini.SetKeyValue(BoolToString(ModulosConf(q).Q_HabilCall(s)), "MINPUT.Q " + q.ToString, "VOZ( " + s.ToString + ")")
                        ini.SetKeyValue(BoolToString(ModulosConf(q).Q_HabilGPRS(s)), "MINPUT.Q " + q.ToString, "GPRS( " + s.ToString + ")")
                        ini.SetKeyValue(ModulosConf(q).Q_TextoAlarma(s), "MINPUT.Q " + q.ToString, "TEXTO( " + s.ToString + ")")

                        ' These four threshold values follow the same rule: culture formatting
                        ' first, then any comma is replaced by a point.
                        ini.SetKeyValue(ModulosConf(q).Q_Minimo(s).ToString.Replace(",", "."), "MINPUT.Q " + q.ToString, "MINIMO( " + s.ToString + ")")
                        ini.SetKeyValue(ModulosConf(q).Q_Maximo(s).ToString.Replace(",", "."), "MINPUT.Q " + q.ToString, "MAXIMO( " + s.ToString + ")")
                        ini.SetKeyValue(ModulosConf(q).Q_Histeresis(s).ToString.Replace(",", "."), "MINPUT.Q " + q.ToString, "HISTERESIS( " + s.ToString + ")")
                        ini.SetKeyValue(ModulosConf(q).Q_Persistencia(s).ToString.Replace(",", "."), "MINPUT.Q " + q.ToString, "PERSISTENCIA( " + s.ToString + ")")

                        ini.SetKeyValue(BoolToString(ModulosConf(q).Q_Siempre(s)), "MINPUT.Q " + q.ToString, "SIEMPRE( " + s.ToString + ")")
                        ini.SetKeyValue(ModulosConf(q).Q_StartTime(s).ToString("HH\:mm\:ss"), "MINPUT.Q " + q.ToString, "INICIO( " + s.ToString + ")")
                        ini.SetKeyValue(ModulosConf(q).Q_StopTime(s).ToString("HH\:mm\:ss"), "MINPUT.Q " + q.ToString, "FINAL( " + s.ToString + ")")
                        ini.SetKeyValue(ModulosConf(q).Q_Week(s), "MINPUT.Q " + q.ToString, "SEMANA( " + s.ToString + ")")

                        ' The FLAG key takes its value from Q_Eq. In the file it sits in the same
                        ' position as FLAG in the digital section.
                        ini.SetKeyValue(ModulosConf(q).Q_Eq(s), "MINPUT.Q " + q.ToString, "FLAG( " + s.ToString + ")")
                        ' This mode writes a third action array, ACTNO, alongside ACTHI and ACTLO.
                        ' That gives 24 action keys per alarm slot instead of the 16 written for
                        ' digital channels.
                        For Z = 0 To 7
                            ini.SetKeyValue(ModulosConf(q).Q_ActHi(s, Z), "MINPUT.Q " + q.ToString, "ACTHI( " + s.ToString + " " + Z.ToString + ")")
                            ini.SetKeyValue(ModulosConf(q).Q_ActLo(s, Z), "MINPUT.Q " + q.ToString, "ACTLO( " + s.ToString + " " + Z.ToString + ")")
                            ini.SetKeyValue(ModulosConf(q).Q_ActNo(s, Z), "MINPUT.Q " + q.ToString, "ACTNO( " + s.ToString + " " + Z.ToString + ")")
                        Next Z
                    Next s
                ' The pulse counter writes only its name, its unit and a decimal ratio. It has no
                ' alarm or action block.
                Case 3 'Contador de pulsos
                    'Añadir los elementos del nuevo canal
                    ini.SetKeyValue(ModulosConf(q).C_Nombre, "MINPUT.C " + q.ToString, "NOMBRE")
                    ini.SetKeyValue(ModulosConf(q).C_Unidad, "MINPUT.C " + q.ToString, "UNIDAD")
                    ini.SetKeyValue(ModulosConf(q).C_Ratio.ToString.Replace(",", "."), "MINPUT.C " + q.ToString, "RATIO")
                ' An analog input writes 49 keys to its A section: 9 header keys, 16 alarm keys
                ' and 24 action keys. IE and FE are stored beside EqIE and EqFE, four decimals
                ' that relate the input range to the equivalent range.
                Case 4 'Analogico
                    'Añadir los elementos del nuevo canal
                    ini.SetKeyValue(ModulosConf(q).A_Nombre, "MINPUT.A " + q.ToString, "NOMBRE")
                    ini.SetKeyValue(ModulosConf(q).A_Unidad, "MINPUT.A " + q.ToString, "UNIDAD")
                    ini.SetKeyValue(ModulosConf(q).A_Interface, "MINPUT.A " + q.ToString, "INTERFAZ")
                    ini.SetKeyValue(ModulosConf(q).A_IE.ToString.Replace(",", "."), "MINPUT.A " + q.ToString, "IE")
                    ini.SetKeyValue(ModulosConf(q).A_FE.ToString.Replace(",", "."), "MINPUT.A " + q.ToString, "FE")
                    ini.SetKeyValue(ModulosConf(q).A_EqIE.ToString.Replace(",", "."), "MINPUT.A " + q.ToString, "EqIE")
                    ini.SetKeyValue(ModulosConf(q).A_EqFE.ToString.Replace(",", "."), "MINPUT.A " + q.ToString, "EqFE")
                    ' This writes the same Group value already stored under "MINPUT q". After
                    ' saving, both sections hold an identical GRUPO.
                    ini.SetKeyValue(ModulosConf(q).Group, "MINPUT.A " + q.ToString, "GRUPO")
                    ' LOG_OPT is written only for analog channels. No other mode in this method
                    ' stores LogOpt.
                    ini.SetKeyValue(ModulosConf(q).LogOpt, "MINPUT.A " + q.ToString, "LOG_OPT")
                    ' As in the other modes, only alarm slot 0 is written. The key names and their
                    ' order match the quantitative section, so all threshold-based modes share one
                    ' key layout.
                    For s = 0 To 0
                        ini.SetKeyValue(BoolToString(ModulosConf(q).A_HabilAlarma(s)), "MINPUT.A " + q.ToString, "HABIL( " + s.ToString + ")")
                        ini.SetKeyValue(BoolToString(ModulosConf(q).A_HabilRest(s)), "MINPUT.A " + q.ToString, "REST( " + s.ToString + ")")
                        ini.SetKeyValue(BoolToString(ModulosConf(q).A_HabilRenv(s)), "MINPUT.A " + q.ToString, "RENV( " + s.ToString + ")")
                        ini.SetKeyValue(BoolToString(ModulosConf(q).A_HabilSMS(s)), "MINPUT.A " + q.ToString, "SMS( " + s.ToString + ")")
                        ini.SetKeyValue(BoolToString(ModulosConf(q).A_HabilCall(s)), "MINPUT.A " + q.ToString, "VOZ( " + s.ToString + ")")
                        ini.SetKeyValue(BoolToString(ModulosConf(q).A_HabilGPRS(s)), "MINPUT.A " + q.ToString, "GPRS( " + s.ToString + ")")
                        ini.SetKeyValue(ModulosConf(q).A_TextoAlarma(s), "MINPUT.A " + q.ToString, "TEXTO( " + s.ToString + ")")

                        ' These four thresholds and the persistence value are decimals, written
                        ' with a point separator.
                        ini.SetKeyValue(ModulosConf(q).A_Minimo(s).ToString.Replace(",", "."), "MINPUT.A " + q.ToString, "MINIMO( " + s.ToString + ")")
                        ini.SetKeyValue(ModulosConf(q).A_Maximo(s).ToString.Replace(",", "."), "MINPUT.A " + q.ToString, "MAXIMO( " + s.ToString + ")")
                        ini.SetKeyValue(ModulosConf(q).A_Histeresis(s).ToString.Replace(",", "."), "MINPUT.A " + q.ToString, "HISTERESIS( " + s.ToString + ")")
                        ini.SetKeyValue(ModulosConf(q).A_Persistencia(s).ToString.Replace(",", "."), "MINPUT.A " + q.ToString, "PERSISTENCIA( " + s.ToString + ")")

                        ini.SetKeyValue(BoolToString(ModulosConf(q).A_Siempre(s)), "MINPUT.A " + q.ToString, "SIEMPRE( " + s.ToString + ")")
                        ini.SetKeyValue(ModulosConf(q).A_StartTime(s).ToString("HH\:mm\:ss"), "MINPUT.A " + q.ToString, "INICIO( " + s.ToString + ")")
                        ini.SetKeyValue(ModulosConf(q).A_StopTime(s).ToString("HH\:mm\:ss"), "MINPUT.A " + q.ToString, "FINAL( " + s.ToString + ")")
                        ini.SetKeyValue(ModulosConf(q).A_Week(s), "MINPUT.A " + q.ToString, "SEMANA( " + s.ToString + ")")

                        ini.SetKeyValue(ModulosConf(q).A_Eq(s), "MINPUT.A " + q.ToString, "FLAG( " + s.ToString + ")")
                        ' Like the quantitative case, this writes ACTHI, ACTLO and ACTNO for each
                        ' of the eight action slots.
                        For Z = 0 To 7
                            ini.SetKeyValue(ModulosConf(q).A_ActHi(s, Z), "MINPUT.A " + q.ToString, "ACTHI( " + s.ToString + " " + Z.ToString + ")")
                            ini.SetKeyValue(ModulosConf(q).A_ActLo(s, Z), "MINPUT.A " + q.ToString, "ACTLO( " + s.ToString + " " + Z.ToString + ")")
                            ini.SetKeyValue(ModulosConf(q).A_ActNo(s, Z), "MINPUT.A " + q.ToString, "ACTNO( " + s.ToString + " " + Z.ToString + ")")
                        Next Z
                    Next s
                ' A digital output stores only its name. Everything else about it is limited to
                ' the common keys.
                Case 5 'Digital Output
                    'Añadir los elementos del nuevo canal
                    ini.SetKeyValue(ModulosConf(q).DO_Nombre, "MINPUT.DO " + q.ToString, "NOMBRE")
                ' A temperature channel has no interface or scaling keys. It stores name, unit and
                ' a second copy of GRUPO, then the same threshold alarm block as the analog input.
                Case 6 'Temperature
                    'Añadir los elementos del nuevo canal
                    ini.SetKeyValue(ModulosConf(q).T_Nombre, "MINPUT.T " + q.ToString, "NOMBRE")
                    ini.SetKeyValue(ModulosConf(q).T_Unidad, "MINPUT.T " + q.ToString, "UNIDAD")
                    ini.SetKeyValue(ModulosConf(q).Group, "MINPUT.T " + q.ToString, "GRUPO")

                    For s = 0 To 0
                        ini.SetKeyValue(BoolToString(ModulosConf(q).T_HabilAlarma(s)), "MINPUT.T " + q.ToString, "HABIL( " + s.ToString + ")")
                        ini.SetKeyValue(BoolToString(ModulosConf(q).T_HabilRest(s)), "MINPUT.T " + q.ToString, "REST( " + s.ToString + ")")
                        ini.SetKeyValue(BoolToString(ModulosConf(q).T_HabilRenv(s)), "MINPUT.T " + q.ToString, "RENV( " + s.ToString + ")")
                        ini.SetKeyValue(BoolToString(ModulosConf(q).T_HabilSMS(s)), "MINPUT.T " + q.ToString, "SMS( " + s.ToString + ")")
                        ini.SetKeyValue(BoolToString(ModulosConf(q).T_HabilCall(s)), "MINPUT.T " + q.ToString, "VOZ( " + s.ToString + ")")
                        ini.SetKeyValue(BoolToString(ModulosConf(q).T_HabilGPRS(s)), "MINPUT.T " + q.ToString, "GPRS( " + s.ToString + ")")
                        ini.SetKeyValue(ModulosConf(q).T_TextoAlarma(s), "MINPUT.T " + q.ToString, "TEXTO( " + s.ToString + ")")

                        ' Minimum, maximum, hysteresis and persistence are written with the point
                        ' separator, exactly as in the analog case.
                        ini.SetKeyValue(ModulosConf(q).T_Minimo(s).ToString.Replace(",", "."), "MINPUT.T " + q.ToString, "MINIMO( " + s.ToString + ")")
                        ini.SetKeyValue(ModulosConf(q).T_Maximo(s).ToString.Replace(",", "."), "MINPUT.T " + q.ToString, "MAXIMO( " + s.ToString + ")")
                        ini.SetKeyValue(ModulosConf(q).T_Histeresis(s).ToString.Replace(",", "."), "MINPUT.T " + q.ToString, "HISTERESIS( " + s.ToString + ")")
                        ini.SetKeyValue(ModulosConf(q).T_Persistencia(s).ToString.Replace(",", "."), "MINPUT.T " + q.ToString, "PERSISTENCIA( " + s.ToString + ")")

                        ini.SetKeyValue(BoolToString(ModulosConf(q).T_Siempre(s)), "MINPUT.T " + q.ToString, "SIEMPRE( " + s.ToString + ")")
                        ini.SetKeyValue(ModulosConf(q).T_StartTime(s).ToString("HH\:mm\:ss"), "MINPUT.T " + q.ToString, "INICIO( " + s.ToString + ")")
                        ini.SetKeyValue(ModulosConf(q).T_StopTime(s).ToString("HH\:mm\:ss"), "MINPUT.T " + q.ToString, "FINAL( " + s.ToString + ")")
                        ini.SetKeyValue(ModulosConf(q).T_Week(s), "MINPUT.T " + q.ToString, "SEMANA( " + s.ToString + ")")

                        ini.SetKeyValue(ModulosConf(q).T_Eq(s), "MINPUT.T " + q.ToString, "FLAG( " + s.ToString + ")")
                        ' This writes 24 action keys for slot 0: a high, low and ACTNO entry for
                        ' each Z from 0 to 7.
                        For Z = 0 To 7
                            ini.SetKeyValue(ModulosConf(q).T_ActHi(s, Z), "MINPUT.T " + q.ToString, "ACTHI( " + s.ToString + " " + Z.ToString + ")")
                            ini.SetKeyValue(ModulosConf(q).T_ActLo(s, Z), "MINPUT.T " + q.ToString, "ACTLO( " + s.ToString + " " + Z.ToString + ")")
                            ini.SetKeyValue(ModulosConf(q).T_ActNo(s, Z), "MINPUT.T " + q.ToString, "ACTNO( " + s.ToString + " " + Z.ToString + ")")
                        Next Z
                    Next s
                ' An analog output writes name, unit and the four scaling decimals under
                ' "MINPUT.AO q". It has no alarm, time window or action keys.
                Case 7 'Analog Output

                    ini.SetKeyValue(ModulosConf(q).AO_Nombre, "MINPUT.AO " + q.ToString, "NOMBRE")
                    ini.SetKeyValue(ModulosConf(q).AO_Unidad, "MINPUT.AO " + q.ToString, "UNIDAD")

                    ' IE, FE, EqIE and EqFE use the same key names as the analog input. Only the
                    ' section suffix keeps the two modes apart in the file.
                    ini.SetKeyValue(ModulosConf(q).AO_IE.ToString.Replace(",", "."), "MINPUT.AO " + q.ToString, "IE")
                    ini.SetKeyValue(ModulosConf(q).AO_FE.ToString.Replace(",", "."), "MINPUT.AO " + q.ToString, "FE")
                    ini.SetKeyValue(ModulosConf(q).AO_EqIE.ToString.Replace(",", "."), "MINPUT.AO " + q.ToString, "EqIE")
                    ini.SetKeyValue(ModulosConf(q).AO_EqFE.ToString.Replace(",", "."), "MINPUT.AO " + q.ToString, "EqFE")


            End Select

        Next q

    End Sub

End Class
End Namespace
