' Drives the analog-input page of the configuration form. RestoreConf rebuilds the four analog
' inputs and four groups from the current INI file. A timer calls FormLogicMan on each tick to
' keep the controls in step with the selected device, input index, configuration slot, alarm
' settings and operating mode. FormLogicMan keeps the last device, index, slot, mode and group in
' static locals and reloads or re-lays out the page only when one of them changes, but it writes
' the controls back through SaveData on every tick. The pressure helpers convert between a
' full-scale value and a pair of sensor and unit codes.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.Web

Namespace UniversalConfigTool
Partial Public Class E_Analog
    Inherits System.Windows.Forms.Form

#Region "Funciones de guardado, carga de documentos."
	''' <summary>
	''' Reloads every analog input and group from Globales.CurrentInifile into the global arrays.
	''' Clear runs first, so any key that is absent or fails keeps its default. LoadData then shows
	''' the result, and SaveData writes the page back in the same pass.
	''' </summary>
	Public Sub RestoreConf()
		
		' Any failing line is skipped and execution continues with the next key, leaving that
		' field as Clear set it. ParseExact on an empty or malformed time is one such case.
		On Error Resume Next
		
		Dim ContInt As Short
		Dim ContAlarma As Short
		Dim ContPos As Short
		Dim ContGroup As Short
		
        '-Clear conf
        Clear()

        '-analog conf
        For ContInt = 0 To 3
            '-text
            Globales.AnalogConf(ContInt).Nombre = Globales.CurrentInifile.GetKeyValue("ANALOG " & CStr(ContInt), "NOMBRE")
            Globales.AnalogConf(ContInt).Unidad = Globales.CurrentInifile.GetKeyValue("ANALOG " & CStr(ContInt), "UNIDAD")
            '-hardware
            Globales.AnalogConf(ContInt).Interfaz = CShort(Val(Globales.CurrentInifile.GetKeyValue("ANALOG " & CStr(ContInt), "INTERFAZ")))
            ' Val reads the leading number of the text and gives 0 for a missing or non-numeric
            ' key, so absent hardware values load as zero rather than raising.
            Globales.AnalogConf(ContInt).IE = CSng(Val(Globales.CurrentInifile.GetKeyValue("ANALOG " & CStr(ContInt), "IE")))
            Globales.AnalogConf(ContInt).FE = CSng(Val(Globales.CurrentInifile.GetKeyValue("ANALOG " & CStr(ContInt), "FE")))
            Globales.AnalogConf(ContInt).EqIE = CSng(Val(Globales.CurrentInifile.GetKeyValue("ANALOG " & CStr(ContInt), "EqIE")))
            Globales.AnalogConf(ContInt).EqFE = CSng(Val(Globales.CurrentInifile.GetKeyValue("ANALOG " & CStr(ContInt), "EqFE")))
            Globales.AnalogConf(ContInt).Grupo = CShort(Val(Globales.CurrentInifile.GetKeyValue("ANALOG " & CStr(ContInt), "GRUPO")))
            ' Math.Max floors the log option at 1. A missing key gives Val 0, which becomes 1, the
            ' same value Clear assigns.
            Globales.AnalogConf(ContInt).LogOpt = CInt(Math.Max(Val(Globales.CurrentInifile.GetKeyValue("ANALOG " & CStr(ContInt), "LOG_OPT")), 1))
            Globales.AnalogConf(ContInt).TransientSensitivity = CInt(Val(Globales.CurrentInifile.GetKeyValue("ANALOG " & CStr(ContInt), "TRANSIENT_SENS")))
            ' Each input has four alarm slots. Their keys carry the slot in parentheses after a
            ' space, so slot 2 of input 1 reads key "HABIL( 2)" in section "ANALOG 1".
            For ContAlarma = 0 To 3
                '-flag
                Globales.AnalogConf(ContInt).HabilAlarma(ContAlarma) = StringToBool(Globales.CurrentInifile.GetKeyValue("ANALOG " & CStr(ContInt), "HABIL( " & CStr(ContAlarma) & ")"))
                Globales.AnalogConf(ContInt).HabilRest(ContAlarma) = StringToBool(Globales.CurrentInifile.GetKeyValue("ANALOG " & CStr(ContInt), "REST( " & CStr(ContAlarma) & ")"))
                Globales.AnalogConf(ContInt).HabilRenv(ContAlarma) = StringToBool(Globales.CurrentInifile.GetKeyValue("ANALOG " & CStr(ContInt), "RENV( " & CStr(ContAlarma) & ")"))
                Globales.AnalogConf(ContInt).HabilSMS(ContAlarma) = StringToBool(Globales.CurrentInifile.GetKeyValue("ANALOG " & CStr(ContInt), "SMS( " & CStr(ContAlarma) & ")"))
                Globales.AnalogConf(ContInt).HabilGPRS(ContAlarma) = StringToBool(Globales.CurrentInifile.GetKeyValue("ANALOG " & CStr(ContInt), "GPRS( " & CStr(ContAlarma) & ")"))
                Globales.AnalogConf(ContInt).HabilCall(ContAlarma) = StringToBool(Globales.CurrentInifile.GetKeyValue("ANALOG " & CStr(ContInt), "VOZ( " & CStr(ContAlarma) & ")"))
                Globales.AnalogConf(ContInt).TextoAlarma(ContAlarma) = Globales.CurrentInifile.GetKeyValue("ANALOG " & CStr(ContInt), "TEXTO( " & CStr(ContAlarma) & ")")
                Globales.AnalogConf(ContInt).Minimo(ContAlarma) = CSng(Val(Globales.CurrentInifile.GetKeyValue("ANALOG " & CStr(ContInt), "MINIMO( " & CStr(ContAlarma) & ")")))
                Globales.AnalogConf(ContInt).Maximo(ContAlarma) = CSng(Val(Globales.CurrentInifile.GetKeyValue("ANALOG " & CStr(ContInt), "MAXIMO( " & CStr(ContAlarma) & ")")))
                Globales.AnalogConf(ContInt).Histeresis(ContAlarma) = CSng(Val(Globales.CurrentInifile.GetKeyValue("ANALOG " & CStr(ContInt), "HISTERESIS( " & CStr(ContAlarma) & ")")))
                Globales.AnalogConf(ContInt).Persistencia(ContAlarma) = CSng(Val(Globales.CurrentInifile.GetKeyValue("ANALOG " & CStr(ContInt), "PERSISTENCIA( " & CStr(ContAlarma) & ")")))
                '-horarios
                Globales.AnalogConf(ContInt).Siempre(ContAlarma) = StringToBool(Globales.CurrentInifile.GetKeyValue("ANALOG " & CStr(ContInt), "SIEMPRE( " & CStr(ContAlarma) & ")"))
                ' The "H:m:s" pattern accepts one- or two-digit fields, so "7:5:0" parses as
                ' 07:05:00 with the date part taken from the current day. Trim removes surrounding
                ' spaces, which the exact pattern would otherwise reject.
                Globales.AnalogConf(ContInt).StartTime(ContAlarma) = DateTime.ParseExact(Globales.CurrentInifile.GetKeyValue("ANALOG " & CStr(ContInt), "INICIO( " & CStr(ContAlarma) & ")").Trim, "H:m:s", Nothing)
                Globales.AnalogConf(ContInt).StopTime(ContAlarma) = DateTime.ParseExact(Globales.CurrentInifile.GetKeyValue("ANALOG " & CStr(ContInt), "FINAL( " & CStr(ContAlarma) & ")").Trim, "H:m:s", Nothing)
                Globales.AnalogConf(ContInt).Week(ContAlarma) = CByte(Val(Globales.CurrentInifile.GetKeyValue("ANALOG " & CStr(ContInt), "SEMANA( " & CStr(ContAlarma) & ")")))
                Globales.AnalogConf(ContInt).Eq(ContAlarma) = CShort(Val(Globales.CurrentInifile.GetKeyValue("ANALOG " & CStr(ContInt), "FLAG( " & CStr(ContAlarma) & ")")))
                '-Accions config
                For ContPos = 0 To 7
                    ' Each alarm has eight action positions. The key holds both indexes separated
                    ' by a space, so alarm 1, position 7 reads "ACTHI( 1 7)".
                    Globales.AnalogConf(ContInt).ActHi(ContAlarma, ContPos) = CShort(Val(Globales.CurrentInifile.GetKeyValue("ANALOG " & CStr(ContInt), "ACTHI( " & CStr(ContAlarma) & " " & CStr(ContPos) & ")")))
                    Globales.AnalogConf(ContInt).ActLo(ContAlarma, ContPos) = CShort(Val(Globales.CurrentInifile.GetKeyValue("ANALOG " & CStr(ContInt), "ACTLO( " & CStr(ContAlarma) & " " & CStr(ContPos) & ")")))
                    Globales.AnalogConf(ContInt).ActNo(ContAlarma, ContPos) = CShort(Val(Globales.CurrentInifile.GetKeyValue("ANALOG " & CStr(ContInt), "ACTNO( " & CStr(ContAlarma) & " " & CStr(ContPos) & ")")))
                Next ContPos
            Next ContAlarma
        Next ContInt

        '-Group config
        For ContGroup = 0 To 3
            ' Groups live in their own "GRUPO n" sections. Tiempo is read from the PERIOD key, and
            ' all three values fall back to 0 through Val when missing.
            Globales.GruposConf(ContGroup).Salida = CShort(Val(Globales.CurrentInifile.GetKeyValue("GRUPO " & CStr(ContGroup), "SALIDA")))
            Globales.GruposConf(ContGroup).Voltaje = CShort(Val(Globales.CurrentInifile.GetKeyValue("GRUPO " & CStr(ContGroup), "VOLTAJE")))
            Globales.GruposConf(ContGroup).Tiempo = CSng(Val(Globales.CurrentInifile.GetKeyValue("GRUPO " & CStr(ContGroup), "PERIOD")))
        Next ContGroup

        '-Load config
        LoadData()

        '-Save config
        SaveData()

    End Sub

#End Region

#Region "Bucle principal"
    ''' <summary>
    ''' The timer is stopped while FormLogicMan runs and restarted afterwards. This keeps a tick
    ''' from starting another pass while the current one is still running, for example while its
    ''' MsgBox is open.
    ''' </summary>
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        FormLogicMan()
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Each activation reloads the texts and returns to configuration slot 0 before restarting the
    ''' loop.
    ''' </summary>
    Private Sub E_Analog_Activated(sender As Object, e As System.EventArgs) Handles MyBase.Activated
        LoadText()
        Config0.Checked = True
        ConfSelect = 0
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Stopping the timer here means the page is only evaluated and saved while it is the active
    ''' form.
    ''' </summary>
    Private Sub E_Analog_Deactivate(sender As Object, e As EventArgs) Handles MyBase.Deactivate
        Timer1.Enabled = False
    End Sub

#End Region

#Region "Funciones privadas"

    ''' <summary>
    ''' Runs once per tick and works in stages. It lays out the page for a new device, then for a
    ''' new input index, then loads the selected slot and enables alarm and schedule controls. Next
    ''' it applies the operating mode and loads the chosen group. Finally it validates the text
    ''' boxes, saves, and refreshes icons and the input name. The static Last* values survive
    ''' between ticks, so each stage's reload happens only when its selector changes.
    ''' </summary>
    Private Sub FormLogicMan()

        'OnEntry
        Static LastDevice As Integer = -1
        Static LastIndex As Integer = -1
        Static LastInt As Integer = -1
        Static LastConf As Integer = -1
        ' -100 can never equal a ComboBox SelectedIndex, which is -1 or more, so the group is
        ' always loaded after a start or reset.
        Static LastGroup As Integer = -100

        Dim EnableGroup As Boolean

        'First entry
        If LastDevice <> Globales.CurrentDevice.ID Then
            ' This runs once per device change. It first disables every mode option and hides the
            ' optional frames, then the Select re-enables only what the device ID allows.
            LastDevice = Globales.CurrentDevice.ID
            '-Modo de operación.
            Int_Press.Enabled = False
            Int_4_20.Enabled = False
            Int_0_5.Enabled = False
            Int_0_1.Enabled = False
            Int_0_10.Enabled = False
            '-Ocultar
            LabelJump.Visible = False
            Jumper.Visible = False
            Asterisk.Visible = False
            Notice.Visible = False
            FrameConfigGrupoSeleccionado.Visible = False
            FrameTransient.Visible = False
            FrameConvAux.Visible = False
            '-IE y FE TEXT
            LabelIE.Visible = True
            LabelFE.Visible = True
            IE.Visible = True
            FE.Visible = True
            LabelEqIE.Visible = True
            EqIE.Visible = True
            '-Groups
            Grupo.Enabled = True
            GroupPopulate()
            ' Some IDs pin inputs to fixed groups before anything is shown. IDs 10 and 14, for
            ' example, put inputs 2 and 3 into group 2.
            Select Case Globales.CurrentDevice.ID
                Case 13
                    AnalogConf(0).Grupo = 0
                    Asterisk.Visible = True
                    Notice.Visible = True
                Case 18
                    AnalogConf(2).Grupo = 2
                    Asterisk.Visible = True
                    Notice.Visible = True
                Case 10, 14
                    AnalogConf(2).Grupo = 2
                    AnalogConf(3).Grupo = 2
                    Asterisk.Visible = True
                    Notice.Visible = True
                Case 1
                    '-Habil
                    Int_4_20.Enabled = True
                    Int_0_5.Enabled = True
                    Int_0_10.Enabled = True
                    '-Mostrar
                    LabelJump.Visible = True
                    Jumper.Visible = True
                    Asterisk.Visible = True
                    Notice.Visible = True
                    FrameConfigGrupoSeleccionado.Visible = True
                Case 16
                    '-Habil
                    Int_4_20.Enabled = True
                    Int_0_10.Enabled = True
                    '-Mostrar
                    Asterisk.Visible = True
                    Notice.Visible = True
                Case 2
                    '-Habil
                    Int_4_20.Enabled = True
                    Int_0_10.Enabled = True
                    '-Mostrar
                    LabelJump.Visible = True
                    Jumper.Visible = True
                Case 15
                    '-Habil
                    Int_4_20.Enabled = True
                    Int_0_10.Enabled = True
                ' ID 5 allows only the pressure mode. It hides the start and end scale boxes,
                ' relabels the EqFE caption as the probe full scale, and locks the group choice.
                Case 5
                    '-Habil
                    Int_Press.Enabled = True
                    '-Desmostrar
                    LabelIE.Visible = False
                    LabelFE.Visible = False
                    IE.Visible = False
                    FE.Visible = False
                    LabelEqIE.Visible = False
                    EqIE.Visible = False
                    LabelEqFE.Text = fLang.Translate("Fondo de escala sonda presión:", -1)
                    '-Deshabilitar
                    Grupo.Enabled = False
                Case 6, 7, 9, 17
                    '-Habil
                    Int_4_20.Enabled = True

            End Select
            '-Reset Index
            LastIndex = -100
            ' Forcing both markers to values that never match makes the index and group blocks
            ' below run on this same tick with the new device's layout.
            LastGroup = -100
        End If

        '-Navegation in board
        If LastIndex <> Index Then

            'Index To climb
            LastIndex = Index

            '-Conf 0
            Config0.Checked = True
            ' Switching input always returns to slot 0 and reloads, so the page never shows a slot
            ' left over from the previous input.
            ConfSelect = 0

            '-Load Conf
            LoadData()

            '-Conf invisibles. (necesita interfaz de reconversión)
            FrameConvAux.Visible = True

            '-Select config
            Select Case CurrentDevice.ID
                ' FrameConvAux is shown first and hidden again only by the pressure branches. ID
                ' 13 uses the pressure layout on every input and always shows the transient frame.
                Case 13
                    '-No store group
                    '-Habil
                    Int_Press.Enabled = True
                    Int_4_20.Enabled = False
                    Int_0_1.Enabled = False
                    Int_0_10.Enabled = False
                    '-Ocultar
                    FrameConversion.Visible = False
                    FrameConversionP.Visible = True
                    FrameConfigGrupoSeleccionado.Visible = False
                    Grupo.Enabled = False
                    FrameConvAux.Visible = False
                    '-Habilitar
                    FrameTransient.Visible = True
                ' For IDs 18, 10 and 14, inputs 0 and 1 get the conversion layout and inputs 2 and
                ' up get the pressure layout. The transient frame shows only on input 2. IDs 10
                ' and 14 also allow 200mV and 10V on the low inputs, while ID 18 allows only 4-20.
                Case 18
                    If Index < 2 Then
                        '-Habil
                        Int_Press.Enabled = False
                        Int_4_20.Enabled = True
                        Int_0_1.Enabled = False
                        Int_0_10.Enabled = False
                        '-Ocultar
                        FrameConversion.Visible = True
                        FrameConversionP.Visible = False
                        FrameConfigGrupoSeleccionado.Visible = True
                        Grupo.Enabled = True
                    Else
                        '-Habil
                        Int_Press.Enabled = True
                        Int_4_20.Enabled = False
                        Int_0_1.Enabled = False
                        Int_0_10.Enabled = False
                        '-Conf invisibles. (necesita interfaz de reconversion)
                        FrameConversion.Visible = False
                        FrameConversionP.Visible = True
                        FrameConfigGrupoSeleccionado.Visible = False
                        Grupo.Enabled = False
                        FrameConvAux.Visible = False
                    End If
                    '-Transient
                    If Index = 2 Then
                        FrameTransient.Visible = True
                    Else
                        FrameTransient.Visible = False
                    End If
                Case 10, 14
                    If Index < 2 Then
                        '-Habil
                        Int_Press.Enabled = False
                        Int_4_20.Enabled = True
                        Int_0_1.Enabled = True
                        Int_0_10.Enabled = True
                        '-Ocultar
                        FrameConversion.Visible = True
                        FrameConversionP.Visible = False
                        FrameConfigGrupoSeleccionado.Visible = True
                        Grupo.Enabled = True
                    Else
                        '-Habil
                        Int_Press.Enabled = True
                        Int_4_20.Enabled = False
                        Int_0_1.Enabled = False
                        Int_0_10.Enabled = False
                        '-Conf invisibles. (necesita interfaz de reconversion)
                        FrameConversion.Visible = False
                        FrameConversionP.Visible = True
                        FrameConfigGrupoSeleccionado.Visible = False
                        Grupo.Enabled = False
                        FrameConvAux.Visible = False
                    End If
                    '-Transient
                    If Index = 2 Then
                        FrameTransient.Visible = True
                    Else
                        FrameTransient.Visible = False
                    End If
                Case 1
                    FrameConversion.Visible = True
                    FrameConversionP.Visible = False
                Case 16
                    FrameConversion.Visible = True
                    FrameConversionP.Visible = False
                    '-Si mostrar groupo
                    FrameConfigGrupoSeleccionado.Visible = True
                    Grupo.Enabled = True
                Case Else
                    FrameConversion.Visible = True
                    FrameConversionP.Visible = False
            End Select

        End If

        '-Lineas
        Linea10.Visible = FrameConfigGrupoSeleccionado.Visible
        ' These lines mirror their frames' visibility on every tick, so they follow whatever the
        ' layout blocks above decided.
        Linea11.Visible = FrameConfigGrupoSeleccionado.Visible
        Linea12.Visible = FrameConfigGrupoSeleccionado.Visible
        Linea1.Visible = FrameConvAux.Visible
        Linea2.Visible = FrameConvAux.Visible
        Linea3.Visible = FrameConvAux.Visible

        '-Seleccion de configuracion
        If Config0.Checked Then
            ' If several slot options were checked, the later test wins, so Config3 takes priority
            ' over Config0.
            ConfSelect = 0
        End If
        If Config1.Checked Then
            ConfSelect = 1
        End If
        If Config2.Checked Then
            ConfSelect = 2
        End If
        If Config3.Checked Then
            ConfSelect = 3
        End If

        '-Navegation between modes
        If LastConf <> ConfSelect Then

            '-move to actual conf
            LastConf = ConfSelect

            '-load conf
            LoadData()

        End If

        '- Set analog mode of operation
        If AlarmaHabil.CheckState = System.Windows.Forms.CheckState.Checked Then
            ' The alarm checkbox enables or disables every alarm, notification, threshold and
            ' action control as one group.
            EnableGroup = True
        Else
            EnableGroup = False
        End If
        RestHabil.Enabled = EnableGroup
        ReenvHabil.Enabled = EnableGroup
        NotSMS.Enabled = EnableGroup
        NotVoz.Enabled = EnableGroup
        NotGPRS.Enabled = EnableGroup
        NotGPRSSMS.Enabled = EnableGroup
        NotGPRSVoz.Enabled = EnableGroup
        NotNone.Enabled = EnableGroup
        TextoAlarma.Enabled = EnableGroup
        Maximo.Enabled = EnableGroup
        Minimo.Enabled = EnableGroup
        Histeresis.Enabled = EnableGroup
        Persist.Enabled = EnableGroup
        BotonAlto.Enabled = EnableGroup
        BotonNormal.Enabled = EnableGroup
        BotonBajo.Enabled = EnableGroup
        LabelInicio.Enabled = EnableGroup
        LabelFinal.Enabled = EnableGroup
        LabelFlag.Enabled = EnableGroup
        FlagCombo.Enabled = EnableGroup
        HorarioHabil.Enabled = EnableGroup
        ' Schedule controls open only when HorarioHabil is enabled and unchecked.
        ' HorarioHabil.Enabled was just copied from the alarm checkbox, so an unchecked alarm also
        ' closes every schedule control.
        If HorarioHabil.CheckState = System.Windows.Forms.CheckState.Checked Or Not HorarioHabil.Enabled Then
            EnableGroup = False
        Else
            EnableGroup = True
        End If
        HoraInicio.Enabled = EnableGroup
        HoraFinal.Enabled = EnableGroup
        CheckLun.Enabled = EnableGroup
        CheckMar.Enabled = EnableGroup
        CheckMie.Enabled = EnableGroup
        CheckJue.Enabled = EnableGroup
        CheckVie.Enabled = EnableGroup
        CheckSab.Enabled = EnableGroup
        CheckDom.Enabled = EnableGroup
        ' This runs on every tick, so it fires whenever a model or input change leaves checked a
        ' mode that is not enabled. Mono disables the page itself while a modal dialog is open,
        ' and every mode then reads as not enabled.
        If Enabled AndAlso CheckOpMode() = False Then
            MsgBox(fLang.Translate("Selección de modo de operación de entrada analógica invalida para este modelo", -1), Microsoft.VisualBasic.MsgBoxStyle.Exclamation, CurrentDevice.ModelName)
            ' Falling back to the disabled option makes the mode chain below choose 0, which greys
            ' out the input frames on this same tick.
            Int_NoHabil.Checked = True
        End If

        '- Switch between hab / disable controls
        If Int_NoHabil.Checked Then
            ' Each mode option maps to a numeric mode: 0 disabled, 3 is 10V, 2 is 5V, 8 is 200mV,
            ' 1 is 4-20, and 7 is pressure. When more than one is checked, the last test wins.
            IntSelect = 0
        End If
        If Int_0_10.Checked Then
            IntSelect = 3
        End If
        If Int_0_5.Checked Then
            IntSelect = 2
        End If
        If Int_0_1.Checked Then
            IntSelect = 8
        End If
        If Int_4_20.Checked Then
            IntSelect = 1
        End If
        If Int_Press.Checked Then
            IntSelect = 7
        End If
        ' Frame enabling and the jumper picture are updated only when the mode changes. LastInt
        ' starts at -1, so the first tick always applies them.
        If LastInt <> IntSelect Then

            '-Nuevo check
            LastInt = IntSelect

            '-Habilitar o deshabilitar controles
            Select Case IntSelect
                Case 0 'DESHABILITADO()
                    EnableGroup = False
                Case 3 'NORMAL/10V
                    EnableGroup = True
                    '-Encender jumper
                    Select Case CurrentDevice.ID
                        Case 1 'M16DX
                            Jumper.Image = JumperImage.Images(1)
                        Case 2 'M16GX
                            Jumper.Image = JumperImage.Images(3)
                    End Select
                Case 2 'NORMAL/5V
                    EnableGroup = True
                    '-Apagar jumper
                    Jumper.Image = JumperImage.Images(0)
                Case 8 '200mV
                    EnableGroup = True
                Case 1 'NORMAL/20MA
                    EnableGroup = True
                    '-Encender jumper
                    Select Case CurrentDevice.ID
                        Case 1 'M16DX
                            Jumper.Image = JumperImage.Images(2)
                        Case 2 'M16GX
                            Jumper.Image = JumperImage.Images(4)
                    End Select
                Case 7
                    EnableGroup = True
            End Select
            ' Mode 0 disables every input frame and the log option, and any other listed mode
            ' enables them all.
            FrameNombre.Enabled = EnableGroup
            FrameUnidad.Enabled = EnableGroup
            FrameConversion.Enabled = EnableGroup
            FrameConversionP.Enabled = EnableGroup
            FrameGrupo.Enabled = EnableGroup
            FrameConfigGrupoSeleccionado.Enabled = EnableGroup
            FrameTransient.Enabled = EnableGroup
            FrameConvAux.Enabled = EnableGroup
            LabelLog.Enabled = EnableGroup
            ComboLogOpt.Enabled = EnableGroup
        End If


        '-Navegation between groups
        If LastGroup <> Grupo.SelectedIndex Then
            ' LoadGroup runs whenever the selection changes, including a change to -1 when nothing
            ' is selected.
            LastGroup = Grupo.SelectedIndex
            LoadGroup()
        End If

        '-Comprobacion Transient threshold's label tooltip change
        Select Case ComboSensitivity.SelectedIndex
            Case 0
                LabelTransient.Text = fLang.Translate("Registro de transitorios inhibido.", -1)
            Case 3
                LabelTransient.Text = fLang.Translate("Registro de transitorios en rango 6.4 a 32 bar/s.", -1)
            Case 2
                LabelTransient.Text = fLang.Translate("Registro de transitorios en rango 1.6 a 8 bar/s.", -1)
            Case 1
                LabelTransient.Text = fLang.Translate("Registro de transitorios en rango 0.4 a 2 bar/s.", -1)
        End Select

        '-Habilitar o deshabilitar el botón de calibrar accionamiento.
        ButtonCal.Enabled = fComms.OnLine

        '-Boxes error
        BoxError(IE, "float")
        BoxError(FE, "float")
        BoxError(EqIE, "float")
        BoxError(EqFE, "float")
        BoxError(Minimo, "float")
        BoxError(Maximo, "float")
        BoxError(Histeresis, "ufloat")
        BoxError(Persist, "uint")

        '-Save config
        SaveData()

        '-Comprobar si hay acciones en la entrada que cambia
        comprobar_icono_engranaje_acciones_configuradas()
        ' The gear and bell icons are refreshed after saving, so they reflect the values just
        ' written.
        comprobar_icono_campana_alarmas_configuradas()

        '-Mostrar el nombre de la entrada
        UpdateNavigationIndexName()

        ' GUMan runs last, after every control state for this tick has been set.
        GUMan()

    End Sub

    '-Miramos si hay seleccionado un modo de operación correcto. Un modo incoherente se da cuando 
    '-el modo de operación del equipo es distinto al modo de operación atribuido al hardware. 
    '-Normalmente PE4XX pero conector del piloto automático para PE210
    Private Function CheckOpMode() As Boolean

        ' Returns True when at least one checked option is also enabled. If 4-20 is checked but
        ' the device disabled it, and no other option is checked, the result stays False. The
        ' result is also False when nothing is checked at all.
        CheckOpMode = False

        '-Deshabilitado
        If Int_NoHabil.Checked And Int_NoHabil.Enabled Then
            CheckOpMode = True
        End If

        '-Presión
        If Int_Press.Checked And Int_Press.Enabled Then
            CheckOpMode = True
        End If

        '-4-20
        If Int_4_20.Checked And Int_4_20.Enabled Then
            CheckOpMode = True
        End If

        '-200mV
        If Int_0_1.Checked And Int_0_1.Enabled Then
            CheckOpMode = True
        End If

        '-10V
        If Int_0_10.Checked And Int_0_10.Enabled Then
            CheckOpMode = True
        End If

        '-5V
        If Int_0_5.Checked And Int_0_5.Enabled Then
            CheckOpMode = True
        End If

    End Function

    '-En base a los datos de configuración de la sonda de presión devolveremos su CSensorFE y su Unit
    Private Sub GetPressSettings(ByVal SetFE As Double, ByRef SensorFE As Integer, ByRef Unit As Integer)

        ' The tolerance scales with the value, one thousandth of it. For SetFE = 20, Tol = 0.02,
        ' so 19.98 to 20.02 matches and returns sensor 1 with unit 0.
        Dim Tol As Double = SetFE / 1000
        Dim ComparaFE As Double

        '-Ver si es bar 
        ComparaFE = SetFE
        If ComparaFE >= 1 - Tol And ComparaFE <= 1 + Tol Then
            SensorFE = 2
            Unit = 0
            Exit Sub
        End If
        ' 9.9 is tested before 10, and the windows do not overlap. For 9.9 the window is about
        ' 9.89 to 9.91, and for 10 it is 9.99 to 10.01, so each value lands in one case.
        If ComparaFE >= 9.9 - Tol And ComparaFE <= 9.9 + Tol Then
            SensorFE = 2
            Unit = 1
            Exit Sub
        End If
        If ComparaFE >= 10 - Tol And ComparaFE <= 10 + Tol Then
            SensorFE = 0
            Unit = 0
            Exit Sub
        End If
        If ComparaFE >= 14.5038 - Tol And ComparaFE <= 14.5038 + Tol Then
            SensorFE = 2
            Unit = 3
            Exit Sub
        End If
        If ComparaFE >= 20 - Tol And ComparaFE <= 20 + Tol Then
            SensorFE = 1
            Unit = 0
            Exit Sub
        End If
        If ComparaFE >= 100 - Tol And ComparaFE <= 100 + Tol Then
            SensorFE = 0
            Unit = 1
            Exit Sub
        End If
        If ComparaFE >= 145.038 - Tol And ComparaFE <= 145.038 + Tol Then
            SensorFE = 0
            Unit = 3
            Exit Sub
        End If
        If ComparaFE >= 200 - Tol And ComparaFE <= 200 + Tol Then
            SensorFE = 1
            Unit = 1
            Exit Sub
        End If
        If ComparaFE >= 290.075 - Tol And ComparaFE <= 290.075 + Tol Then
            SensorFE = 1
            Unit = 3
            Exit Sub
        End If
        If ComparaFE >= 1000 - Tol And ComparaFE <= 1000 + Tol Then
            SensorFE = 0
            Unit = 2
            Exit Sub
        End If
        If ComparaFE >= 2000 - Tol And ComparaFE <= 2000 + Tol Then
            SensorFE = 1
            Unit = 2
            Exit Sub
        End If

        '-Valores por defecto si no hay nada configurado.
        SensorFE = 0
        ' Any value outside every window falls through to sensor 0, unit 0. This includes zero,
        ' where Tol is 0 and no exact match exists, and negatives, where each window is empty.
        ' CalcPressFE turns that pair back into 10.
        Unit = 0

    End Sub

    '-En base a los datos actuales de Unit y Sensor calcularemos la presión correspondiente.
    Private Function CalcPressFE(ByVal SetFE As Integer, ByVal Unit As Integer) As Double

        ' The full scale is the sensor's base (1, 10 or 20) times the unit multiplier. An unlisted
        ' sensor or unit code leaves its factor at 0, so the result is 0.
        Dim v As Double
        Dim FondoEscala As Double
        Dim Multi As Double

        '-Sensor
        Select Case SetFE
            Case 2
                FondoEscala = 1
            Case 0
                FondoEscala = 10
            Case 1
                FondoEscala = 20
        End Select


        '-Unit
        Select Case Unit
            Case 0
                Multi = 1
            Case 2
                Multi = 100
            Case 1
                Multi = 10
            Case 3
                Multi = 14.5038
        End Select

        '-9.9 bar 
        If SetFE = 2 And Unit = 1 Then
            ' Sensor 2 with unit 1 would give 1 × 10 = 10, so it is forced to 9.9 to match the 9.9
            ' window in GetPressSettings.
            Multi = 9.9
        End If

        ' For sensor 0 and unit 3, 10 × 14.5038 = 145.038, the value GetPressSettings maps back to
        ' the same pair.
        v = FondoEscala * Multi

        CalcPressFE = v

    End Function

#End Region

    ''' <summary>
    ''' Puts every one of the analog inputs back to its defaults (see ClearConf) and shows them.
    ''' </summary>
    Public Sub Clear()
        ' Each entry is reset by ClearConf. LogOpt is then set to 1, matching the floor
        ' RestoreConf applies to a missing key.
        For Each c In AnalogConf
            ClearConf(c)
            ' The Nothing test guards only the LogOpt assignment.
            If c IsNot Nothing Then c.LogOpt = 1
        Next
        ' LoadData pushes the cleared values onto the page so the controls match the reset arrays.
        LoadData()
    End Sub

End Class
End Namespace
