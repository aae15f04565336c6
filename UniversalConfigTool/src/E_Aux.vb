' Edits the settings of one auxiliary input at a time, held in the shared AuxConf array, and
' writes and reads the settings of inputs 0 to 3 in an ini file. Index picks the input and
' ConfSelect picks one of its four alarm configurations. LoadData copies that entry into the
' controls and SaveData copies the controls back. Choosing another configuration saves the current
' one first, then loads the new one. The action buttons pass an 8-entry row through the shared
' Actions buffer to the modal fActEdit dialog. A timer checks the numeric boxes only while the
' form is active.
Namespace UniversalConfigTool
Public Class E_Aux
    ''' <summary>
    ''' Which AuxConf entry the form edits; it is set only by ChangeIndex, every read and write goes
    ''' through it, and it is also shown as a number in the title.
    ''' </summary>
    Dim Index As Short
    ''' <summary>
    ''' ConfSelect is the alarm configuration being edited (0 to 3, matching Config0 to Config3).
    ''' IntSelect holds the interface code that SaveData stores: 0 or 6 when set by the radio
    ''' buttons, or any value loaded through SetInterface.
    ''' </summary>
    Dim ConfSelect, IntSelect As Short

    ''' <summary>
    ''' Shows each bell image from HabilAlarma(0) to HabilAlarma(3) of the current input, whatever
    ''' ConfSelect is. The Catch is empty, so if one read throws, the images after it keep their
    ''' previous visibility.
    ''' </summary>
    Private Sub comprobar_icono_campana_alarmas_configuradas()
        'SI ALARMAS CONFIGURADAS ENTONCES PONER OK
        Try
            ImagenAlarmaConfigurada_0.Visible = AuxConf(Index).HabilAlarma(0)
            ImagenAlarmaConfigurada_1.Visible = AuxConf(Index).HabilAlarma(1)
            ImagenAlarmaConfigurada_2.Visible = AuxConf(Index).HabilAlarma(2)
            ImagenAlarmaConfigurada_3.Visible = AuxConf(Index).HabilAlarma(3)
        Catch O_O As Exception
        End Try
    End Sub

    ''' <summary>
    ''' For the low, high and nominal levels of the current configuration, shows the gear image on
    ''' the matching button when any of its 8 action codes is above zero and clears it otherwise.
    ''' For example, ActHi(ConfSelect, 0..7) = 0,0,3,0,0,0,0,0 gives BotonAlto the gear.
    ''' </summary>
    Private Sub comprobar_icono_engranaje_acciones_configuradas()
        Dim Cont As Short
        Dim ACCCON As Boolean
        ' The flag is reset before each of the three scans so that one button's result cannot
        ' carry over to the next.
        ACCCON = False

        For Cont = 0 To 7
            If (AuxConf(Index).ActHi(ConfSelect, Cont) > 0) Then ACCCON = True
        Next Cont
        If (ACCCON = True) Then
            BotonAlto.Image = Principal.ImagenEngranaje.Image
        Else
            BotonAlto.Image = Nothing
        End If

        ' Reset so the low-level scan starts from False even when the high level had actions.
        ACCCON = False

        For Cont = 0 To 7
            If (AuxConf(Index).ActLo(ConfSelect, Cont) > 0) Then ACCCON = True
        Next Cont
        If (ACCCON = True) Then
            BotonBajo.Image = Principal.ImagenEngranaje.Image
        Else
            BotonBajo.Image = Nothing
        End If

        ' Reset again for the nominal-level scan.
        ACCCON = False

        For Cont = 0 To 7
            If (AuxConf(Index).ActNo(ConfSelect, Cont) > 0) Then ACCCON = True
        Next Cont
        If (ACCCON = True) Then
            BotonNormal.Image = Principal.ImagenEngranaje.Image
        Else
            BotonNormal.Image = Nothing
        End If
    End Sub

    ''' <summary>
    ''' The 8 high-level codes of the current configuration are copied into the shared Actions
    ''' buffer before the modal dialog opens. After it closes they are copied back whatever happened
    ''' in the dialog, so the buffer's contents at that moment become the stored codes. The gear
    ''' icons are then refreshed.
    ''' </summary>
    Private Sub BotonAlto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BotonAlto.Click
        Dim i As Short
        For i = 0 To 7
            Actions(i) = AuxConf(Index).ActHi(ConfSelect, i)
        Next i
        fActEdit.Owner = Principal
        fActEdit.ShowDialog()
        For i = 0 To 7
            AuxConf(Index).ActHi(ConfSelect, i) = Actions(i)
        Next i
        comprobar_icono_engranaje_acciones_configuradas()
    End Sub

    ''' <summary>
    ''' Same round trip as BotonAlto_Click, but for the ActLo row of the current configuration.
    ''' </summary>
    Private Sub BotonBajo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BotonBajo.Click
        Dim i As Short
        For i = 0 To 7
            Actions(i) = AuxConf(Index).ActLo(ConfSelect, i)
        Next i
        fActEdit.Owner = Principal
        fActEdit.ShowDialog()
        For i = 0 To 7
            AuxConf(Index).ActLo(ConfSelect, i) = Actions(i)
        Next i
        comprobar_icono_engranaje_acciones_configuradas()
    End Sub

    ''' <summary>
    ''' Same round trip as BotonAlto_Click, but for the ActNo row of the current configuration.
    ''' </summary>
    Private Sub BotonNormal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BotonNormal.Click
        Dim i As Short
        For i = 0 To 7
            Actions(i) = AuxConf(Index).ActNo(ConfSelect, i)
        Next i
        fActEdit.Owner = Principal
        fActEdit.ShowDialog()
        For i = 0 To 7
            AuxConf(Index).ActNo(ConfSelect, i) = Actions(i)
        Next i
        comprobar_icono_engranaje_acciones_configuradas()
    End Sub

    ''' <summary>
    ''' Fills FlagCombo with 17 entries before the texts are translated. "TRUE" maps to 0 and "F0"
    ''' to "F15" map to 1 to 16, so each entry's list position equals its value. LoadData depends on
    ''' this because it sets SelectedIndex straight from the stored value.
    ''' </summary>
    Private Sub E_Aux_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim setup As Short

        ' Binding an empty source first detaches any earlier list before the new one is bound.
        FlagCombo.DataSource = New BindingSource(Nothing, "")

        Dim vFlag As New List(Of KeyValuePair(Of String, Integer))()
        vFlag.Add(New KeyValuePair(Of String, Integer)("TRUE", 0))
        ' Worked values: setup 1 adds "F0" with value 1, and setup 16 adds "F15" with value 16.
        ' The loop stops once setup reaches 17.
        setup = 1
        Do While setup <= 16
            vFlag.Add(New KeyValuePair(Of String, Integer)("F" & CStr(setup - 1), setup))
            setup += 1
        Loop

        ' Key is shown to the user, and Value is what SaveData reads back from SelectedItem.
        FlagCombo.DataSource = New BindingSource(vFlag, "")
        FlagCombo.DisplayMember = "Key"
        FlagCombo.ValueMember = "Value"

        LoadText()
    End Sub

    ''' <summary>
    ''' Each fixed caption is passed through fLang.Translate with -1 and assigned to its control. It
    ''' runs on load and again from ChangeIndex, so the title always carries the current Index.
    ''' </summary>
    Public Sub LoadText()
        Dim TxTitle As String
        'TITULO FORMULARIO
        TxTitle = "Configuración entrada auxiliar "
        ' The input number is added after translation, so only the fixed prefix is looked up. For
        ' Index 2 the title is the translated prefix, then "2", then " (100VCA)".
        Titulo.Text = fLang.Translate(TxTitle, -1) & CStr(Index)
        ' An Index outside 0 to 3 keeps the title without any suffix.
        Select Case Index
            Case 0
                Titulo.Text = Titulo.Text + " (15VCC)"
            Case 1
                Titulo.Text = Titulo.Text + " (150mVCC)"
            Case 2
                Titulo.Text = Titulo.Text + " (100VCA)"
            Case 3
                Titulo.Text = Titulo.Text + " (100VCC)"
        End Select
        'CONTROLES FIJOS EN EL FORMULARIO
        TxTitle = "Habilitar alarma"
        AlarmaHabil.Text = fLang.Translate(TxTitle, -1)
        TxTitle = "Valor alto"
        BotonAlto.Text = fLang.Translate(TxTitle, -1)
        TxTitle = "Valor bajo"
        BotonBajo.Text = fLang.Translate(TxTitle, -1)
        TxTitle = "Valor nominal"
        BotonNormal.Text = fLang.Translate(TxTitle, -1)
        TxTitle = "Configuración entrada caudal"
        formulario_Caudal.Text = fLang.Translate(TxTitle, -1)
        TxTitle = "Dom"
        CheckDom.Text = fLang.Translate(TxTitle, -1)
        TxTitle = "Lun"
        CheckLun.Text = fLang.Translate(TxTitle, -1)
        TxTitle = "Mar"
        CheckMar.Text = fLang.Translate(TxTitle, -1)
        TxTitle = "Mié"
        CheckMie.Text = fLang.Translate(TxTitle, -1)
        TxTitle = "Jue"
        CheckJue.Text = fLang.Translate(TxTitle, -1)
        TxTitle = "Vie"
        CheckVie.Text = fLang.Translate(TxTitle, -1)
        TxTitle = "Sáb"
        CheckSab.Text = fLang.Translate(TxTitle, -1)
        TxTitle = "Configuración 0"
        Config0.Text = fLang.Translate(TxTitle, -1)
        TxTitle = "Configuración 1"
        Config1.Text = fLang.Translate(TxTitle, -1)
        TxTitle = "Configuración 2"
        Config2.Text = fLang.Translate(TxTitle, -1)
        TxTitle = "Configuración 3"
        Config3.Text = fLang.Translate(TxTitle, -1)
        TxTitle = "Configuración entrada auxiliar"
        formulario_E_Analog.Text = fLang.Translate(TxTitle, -1)
        TxTitle = "Acciones a ejecutar por alarma"
        FrameAcciones.Text = fLang.Translate(TxTitle, -1)
        TxTitle = "Alarmas"
        FrameAlarma.Text = fLang.Translate(TxTitle, -1)
        TxTitle = "Parámetros de consigna"
        FrameConsigna.Text = fLang.Translate(TxTitle, -1)
        TxTitle = "Parámetros conversión a unidad de ingeniería"
        FrameConversion.Text = fLang.Translate(TxTitle, -1)
        TxTitle = "Flag"
        FrameFlag.Text = fLang.Translate(TxTitle, -1)
        TxTitle = "Rango horario de habilitación"
        FrameHorario.Text = fLang.Translate(TxTitle, -1)
        TxTitle = "Interfaz"
        FrameInterface.Text = fLang.Translate(TxTitle, -1)
        TxTitle = "Nombre"
        FrameNombre.Text = fLang.Translate(TxTitle, -1)
        TxTitle = "Notificación por"
        FrameNotificacion.Text = fLang.Translate(TxTitle, -1)
        TxTitle = "Texto de alarma"
        FrameTexto.Text = fLang.Translate(TxTitle, -1)
        TxTitle = "Unidad"
        FrameUnidad.Text = fLang.Translate(TxTitle, -1)
        TxTitle = "Habil."
        Int_Habil.Text = fLang.Translate(TxTitle, -1)
        TxTitle = "No habil."
        Int_NoHabil.Text = fLang.Translate(TxTitle, -1)
        TxTitle = "Inicio escala:"
        Label1.Text = fLang.Translate(TxTitle, -1)
        TxTitle = "Histéresis:"
        Label100.Text = fLang.Translate(TxTitle, -1)
        TxTitle = "Persisten:"
        Label5.Text = fLang.Translate(TxTitle, -1)
        TxTitle = "Mínimo:"
        Label101.Text = fLang.Translate(TxTitle, -1)
        TxTitle = "Fondo escala:"
        Label2.Text = fLang.Translate(TxTitle, -1)
        TxTitle = "--> Equivalencia en unidad ingeniería:"
        Label3.Text = fLang.Translate(TxTitle, -1)
        TxTitle = "--> Equivalencia en unidad ingeniería:"
        Label4.Text = fLang.Translate(TxTitle, -1)
        TxTitle = "Máximo:"
        Label7.Text = fLang.Translate(TxTitle, -1)
        TxTitle = "Final:"
        LabelFinal.Text = fLang.Translate(TxTitle, -1)
        TxTitle = "Habilitar si"
        LabelFlag.Text = fLang.Translate(TxTitle, -1)
        TxTitle = "Inicio:"
        LabelInicio.Text = fLang.Translate(TxTitle, -1)
        TxTitle = "GPRS"
        NotGPRS.Text = fLang.Translate(TxTitle, -1)
        TxTitle = "No enviar aviso"
        NotNone.Text = fLang.Translate(TxTitle, -1)
        TxTitle = "SMS"
        NotSMS.Text = fLang.Translate(TxTitle, -1)
        TxTitle = "SMS y voz"
        NotVoz.Text = fLang.Translate(TxTitle, -1)
        TxTitle = "GPRS y SMS"
        NotGPRSSMS.Text = fLang.Translate(TxTitle, -1)
        TxTitle = "GPRS, SMS y voz"
        NotGPRSVoz.Text = fLang.Translate(TxTitle, -1)
        TxTitle = "Reenviar"
        ReenvHabil.Text = fLang.Translate(TxTitle, -1)
        TxTitle = "Mensaje restauración"
        RestHabil.Text = fLang.Translate(TxTitle, -1)
        TxTitle = "Siempre"
        HorarioHabil.Text = fLang.Translate(TxTitle, -1)
    End Sub

    ''' <summary>
    ''' Switches the edited input and goes back to configuration 0, then refreshes the captions. It
    ''' neither saves nor reloads the controls, so they keep showing the previous data until
    ''' LoadData runs.
    ''' </summary>
    Public Sub ChangeIndex(ByRef NewIndex As Short)
        Index = NewIndex
        ConfSelect = 0
        LoadText()
    End Sub

    ''' <summary>
    ''' Enables or disables every alarm control to match the check box. This handler is also called
    ''' directly after a configuration change and from LoadData, so it applies the current state,
    ''' not only the state after a user click. It then stores HabilAlarma for the current
    ''' configuration at once and refreshes the bell icons.
    ''' </summary>
    Private Sub AlarmaHabil_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AlarmaHabil.MouseClick
        Dim setup As Boolean
        If AlarmaHabil.CheckState = CheckState.Checked Then
            setup = True
        Else
            setup = False
        End If
        RestHabil.Enabled = setup
        ReenvHabil.Enabled = setup
        NotSMS.Enabled = setup
        NotVoz.Enabled = setup
        NotGPRS.Enabled = setup
        NotGPRSSMS.Enabled = setup
        NotGPRSVoz.Enabled = setup
        NotNone.Enabled = setup
        HorarioHabil.Enabled = setup
        HoraInicio.Enabled = setup
        HoraFinal.Enabled = setup
        CheckLun.Enabled = setup
        CheckMar.Enabled = setup
        CheckMie.Enabled = setup
        CheckJue.Enabled = setup
        CheckVie.Enabled = setup
        CheckSab.Enabled = setup
        CheckDom.Enabled = setup
        TextoAlarma.Enabled = setup
        Maximo.Enabled = setup
        Minimo.Enabled = setup
        Histeresis.Enabled = setup
        Persist.Enabled = setup
        BotonAlto.Enabled = setup
        BotonNormal.Enabled = setup
        BotonBajo.Enabled = setup
        LabelInicio.Enabled = setup
        LabelFinal.Enabled = setup
        LabelFlag.Enabled = setup
        LabelTrue.Enabled = setup
        FlagCombo.Enabled = setup
        ' The block above has just enabled the schedule controls. Re-applying the schedule rule
        ' disables them again when "always" is checked.
        If setup Then
            HorarioHabil_Click(HorarioHabil, New System.EventArgs())
        End If
        AuxConf(Index).HabilAlarma(ConfSelect) = setup
        comprobar_icono_campana_alarmas_configuradas()
    End Sub

    ''' <summary>
    ''' The logic is inverted: the time and weekday controls are enabled only while "always" is
    ''' unchecked.
    ''' </summary>
    Private Sub HorarioHabil_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HorarioHabil.MouseClick
        Dim setup As Boolean
        If HorarioHabil.CheckState = CheckState.Checked Then
            setup = False
        Else
            setup = True
        End If
        HoraInicio.Enabled = setup
        HoraFinal.Enabled = setup
        CheckLun.Enabled = setup
        CheckMar.Enabled = setup
        CheckMie.Enabled = setup
        CheckJue.Enabled = setup
        CheckVie.Enabled = setup
        CheckSab.Enabled = setup
        CheckDom.Enabled = setup
    End Sub

    Private Sub Int_Habil_MouseClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Int_Habil.MouseClick
        ' 6 is the code for the enabled interface and the one SetInterface maps back to Int_Habil.
        IntSelect = 6
    End Sub

    Private Sub Int_NoHabil_MouseClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Int_NoHabil.MouseClick
        ' 0 is the code for the disabled interface and maps back to Int_NoHabil.
        IntSelect = 0
    End Sub

    ''' <summary>
    ''' Sets IntSelect from the stored code and checks the matching radio button. For any code other
    ''' than 0 or 6 the radio buttons are left as they were, but IntSelect keeps the code, so
    ''' SaveData writes it back unchanged.
    ''' </summary>
    Private Sub SetInterface(ByRef Interfaz As Short)
        IntSelect = Interfaz
        Select Case Interfaz
            Case 0
                Int_NoHabil.Checked = True
            Case 6
                Int_Habil.Checked = True
        End Select
    End Sub

    ''' <summary>
    ''' The order matters. SaveData must run while ConfSelect still points at the old configuration,
    ''' or the edits would be written into the new one. LoadData then fills the controls, and the
    ''' alarm rule is applied again to the loaded state.
    ''' </summary>
    Private Sub Config0_MouseClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Config0.MouseClick
        SaveData()
        ConfSelect = 0
        LoadData()
        AlarmaHabil_Click(AlarmaHabil, New System.EventArgs())
    End Sub

    ''' <summary>
    ''' Same save, switch, load order as Config0, targeting configuration 1.
    ''' </summary>
    Private Sub Config1_MouseClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Config1.MouseClick
        SaveData()
        ConfSelect = 1
        LoadData()
        AlarmaHabil_Click(AlarmaHabil, New System.EventArgs())
    End Sub

    ''' <summary>
    ''' Same save, switch, load order as Config0, targeting configuration 2.
    ''' </summary>
    Private Sub Config2_MouseClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Config2.MouseClick
        SaveData()
        ConfSelect = 2
        LoadData()
        AlarmaHabil_Click(AlarmaHabil, New System.EventArgs())
    End Sub

    ''' <summary>
    ''' Same save, switch, load order as Config0, targeting configuration 3.
    ''' </summary>
    Private Sub Config3_MouseClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Config3.MouseClick
        SaveData()
        ConfSelect = 3
        LoadData()
        AlarmaHabil_Click(AlarmaHabil, New System.EventArgs())
    End Sub

    ''' <summary>
    ''' Builds a weekday bit mask: Monday is 1, then doubling each day up to Sunday at 64. Only
    ''' fully checked boxes count. For example, Monday, Wednesday and Sunday give 1 + 4 + 64 = 69.
    ''' </summary>
    Private Function GetWeek() As Byte
        GetWeek = 0
        If CheckLun.CheckState = CheckState.Checked Then GetWeek = GetWeek Or 1
        If CheckMar.CheckState = CheckState.Checked Then GetWeek = GetWeek Or 2
        If CheckMie.CheckState = CheckState.Checked Then GetWeek = GetWeek Or 4
        If CheckJue.CheckState = CheckState.Checked Then GetWeek = GetWeek Or 8
        If CheckVie.CheckState = CheckState.Checked Then GetWeek = GetWeek Or 16
        If CheckSab.CheckState = CheckState.Checked Then GetWeek = GetWeek Or 32
        If CheckDom.CheckState = CheckState.Checked Then GetWeek = GetWeek Or 64
    End Function

    ''' <summary>
    ''' Reverses GetWeek: each bit sets its box to Checked (1) or Unchecked (0), and bit 128 is
    ''' ignored. For example, 69 checks Lun, Mie and Dom and clears the rest.
    ''' </summary>
    Private Sub SetWeek(ByRef Week As Byte)
        CheckLun.CheckState = If((Week And 1) = 0, 0, 1)
        CheckMar.CheckState = If((Week And 2) = 0, 0, 1)
        CheckMie.CheckState = If((Week And 4) = 0, 0, 1)
        CheckJue.CheckState = If((Week And 8) = 0, 0, 1)
        CheckVie.CheckState = If((Week And 16) = 0, 0, 1)
        CheckSab.CheckState = If((Week And 32) = 0, 0, 1)
        CheckDom.CheckState = If((Week And 64) = 0, 0, 1)
    End Sub

    ''' <summary>
    ''' Copies the common fields of input Index and the fields of configuration ConfSelect into the
    ''' controls. After that it re-applies the enable rules and refreshes both icon sets.
    ''' </summary>
    Public Sub LoadData()
        Nombre.Text = AuxConf(Index).Nombre
        Unidad.Text = AuxConf(Index).Unidad
        SetInterface(AuxConf(Index).Interfaz)
        'Escalado
        IE.Text = MyStr(AuxConf(Index).IE).Replace(",", ".")
        FE.Text = MyStr(AuxConf(Index).FE).Replace(",", ".")
        EqIE.Text = MyStr(AuxConf(Index).EqIE).Replace(",", ".")
        EqFE.Text = MyStr(AuxConf(Index).EqFE).Replace(",", ".")
        'Alarma por flag
        FlagCombo.SelectedIndex = AuxConf(Index).Eq(ConfSelect)
        'Alarmas
        AlarmaHabil.CheckState = IIf(AuxConf(Index).HabilAlarma(ConfSelect), 1, 0)
        RestHabil.CheckState = IIf(AuxConf(Index).HabilRest(ConfSelect), 1, 0)
        ReenvHabil.CheckState = IIf(AuxConf(Index).HabilRenv(ConfSelect), 1, 0)
        NotNone.Checked = True
        NotSMS.Checked = AuxConf(Index).HabilSMS(ConfSelect)
        NotVoz.Checked = AuxConf(Index).HabilCall(ConfSelect)
        NotGPRS.Checked = AuxConf(Index).HabilGPRS(ConfSelect)
        ' The combined choices are derived from the single flags. With HabilGPRS and HabilSMS both
        ' True, NotGPRSSMS is set checked; with only one of them True, it is set unchecked.
        NotGPRSSMS.Checked = AuxConf(Index).HabilGPRS(ConfSelect) And AuxConf(Index).HabilSMS(ConfSelect)
        NotGPRSVoz.Checked = AuxConf(Index).HabilGPRS(ConfSelect) And AuxConf(Index).HabilCall(ConfSelect)
        TextoAlarma.Text = AuxConf(Index).TextoAlarma(ConfSelect)
        'Alarmas con consigna
        Minimo.Text = MyStr(AuxConf(Index).Minimo(ConfSelect)).Replace(",", ".")
        Maximo.Text = MyStr(AuxConf(Index).Maximo(ConfSelect)).Replace(",", ".")
        Histeresis.Text = MyStr(AuxConf(Index).Histeresis(ConfSelect)).Replace(",", ".")
        Persist.Text = MyStr(AuxConf(Index).Persistencia(ConfSelect)).Replace(",", ".")
        'Horario
        HorarioHabil.CheckState = IIf(AuxConf(Index).Siempre(ConfSelect), 1, 0)
        ' Applies the schedule rule and then the alarm rule to the values just loaded. The
        ' handlers do not use their EventArgs, so passing Nothing is harmless. AlarmaHabil_Click
        ' also writes back the same HabilAlarma value.
        HorarioHabil_Click(HorarioHabil, Nothing)
        AlarmaHabil_Click(AlarmaHabil, Nothing)
        Try
            ' Only hour, minute and second are kept. They are placed on today's date for the
            ' picker, and if building that value throws, midnight is shown instead.
            HoraInicio.Value = New Date(Now.Year, Now.Month, Now.Day, _
             AuxConf(Index).StartTime(ConfSelect).Hour, AuxConf(Index).StartTime(ConfSelect).Minute, _
             AuxConf(Index).StartTime(ConfSelect).Second)
        Catch E_E As Exception
            HoraInicio.Value = New Date(Now.Year, Now.Month, Now.Day, _
             0, 0, 0)
        End Try
        Try
            ' Same rebuild as the start time, with the same fallback to midnight.
            HoraFinal.Value = New Date(Now.Year, Now.Month, Now.Day, _
             AuxConf(Index).StopTime(ConfSelect).Hour, AuxConf(Index).StopTime(ConfSelect).Minute, _
             AuxConf(Index).StopTime(ConfSelect).Second)
        Catch E_E As Exception
            HoraFinal.Value = New Date(Now.Year, Now.Month, Now.Day, _
             0, 0, 0)
        End Try
        SetWeek(AuxConf(Index).Week(ConfSelect))
        comprobar_icono_engranaje_acciones_configuradas()
        comprobar_icono_campana_alarmas_configuradas()
    End Sub

    ''' <summary>
    ''' Copies the controls back into input Index and configuration ConfSelect. Because of On Error
    ''' Resume Next, a failing statement is skipped and the rest still run. For example, with no
    ''' item selected in FlagCombo, reading SelectedItem.Value fails and Eq keeps its old value.
    ''' </summary>
    Public Sub SaveData()
        On Error Resume Next
        'Configuración común
        AuxConf(Index).Nombre = Nombre.Text
        AuxConf(Index).Unidad = Unidad.Text
        AuxConf(Index).Interfaz = IntSelect
        'Escalado
        AuxConf(Index).IE = Val(IE.Text)
        AuxConf(Index).FE = Val(FE.Text)
        AuxConf(Index).EqIE = Val(EqIE.Text)
        AuxConf(Index).EqFE = Val(EqFE.Text)
        'Alarma por flag
        AuxConf(Index).Eq(ConfSelect) = FlagCombo.SelectedItem.Value
        'Alarmas
        AuxConf(Index).HabilAlarma(ConfSelect) = (AlarmaHabil.CheckState <> 0)
        AuxConf(Index).HabilRest(ConfSelect) = (RestHabil.CheckState <> 0)
        AuxConf(Index).HabilRenv(ConfSelect) = (ReenvHabil.CheckState <> 0)
        AuxConf(Index).HabilSMS(ConfSelect) = NotSMS.Checked
        AuxConf(Index).HabilCall(ConfSelect) = NotVoz.Checked
        AuxConf(Index).HabilGPRS(ConfSelect) = NotGPRS.Checked
        ' The combined choices override the single flags. GPRS plus SMS forces SMS and GPRS on and
        ' voice off; GPRS plus voice forces voice and GPRS on and SMS off. If both combined boxes
        ' were checked, the second block would win.
        If NotGPRSSMS.Checked = True Then
            AuxConf(Index).HabilSMS(ConfSelect) = True
            AuxConf(Index).HabilCall(ConfSelect) = False
            AuxConf(Index).HabilGPRS(ConfSelect) = True
        End If
        If NotGPRSVoz.Checked = True Then
            AuxConf(Index).HabilSMS(ConfSelect) = False
            AuxConf(Index).HabilCall(ConfSelect) = True
            AuxConf(Index).HabilGPRS(ConfSelect) = True
        End If
        AuxConf(Index).TextoAlarma(ConfSelect) = TextoAlarma.Text
        'Alarmas con consigna
        AuxConf(Index).Minimo(ConfSelect) = Val(Minimo.Text)
        AuxConf(Index).Maximo(ConfSelect) = Val(Maximo.Text)
        AuxConf(Index).Histeresis(ConfSelect) = Val(Histeresis.Text)
        AuxConf(Index).Persistencia(ConfSelect) = Val(Persist.Text)
        'Horario
        AuxConf(Index).Siempre(ConfSelect) = (HorarioHabil.CheckState <> 0)
        ' The full picker value is stored, including today's date. SaveConf writes only the time
        ' part.
        AuxConf(Index).StartTime(ConfSelect) = HoraInicio.Value
        AuxConf(Index).StopTime(ConfSelect) = HoraFinal.Value
        AuxConf(Index).Week(ConfSelect) = GetWeek()
    End Sub

    ''' <summary>
    ''' Writes inputs 0 to 3 into sections "AUX 0" to "AUX 3", straight from AuxConf. Edits still in
    ''' the controls are included only if SaveData ran first. Key names have a space after the
    ''' opening parenthesis, such as "HABIL( 2)" or "ACTHI( 1 5)", and RestoreConf must use exactly
    ''' the same names.
    ''' </summary>
    Public Sub SaveConf(ByRef ini As IniFile)
        Dim i, j As Short

        For i = 0 To 3
            ini.SetKeyValue(AuxConf(i).Nombre, "AUX " & CStr(i), "NOMBRE")
            ini.SetKeyValue(AuxConf(i).Unidad, "AUX " & CStr(i), "UNIDAD")
            ini.SetKeyValue(CStr(AuxConf(i).Interfaz), "AUX " & CStr(i), "INTERFAZ")
            ' CStr follows the current culture, so a comma decimal separator is replaced with a
            ' dot. A value of 2.5 is then written as "2.5", which Val reads back correctly.
            ini.SetKeyValue(CStr(AuxConf(i).IE).Replace(",", "."), "AUX " & CStr(i), "IE")
            ini.SetKeyValue(CStr(AuxConf(i).FE).Replace(",", "."), "AUX " & CStr(i), "FE")
            ini.SetKeyValue(CStr(AuxConf(i).EqIE).Replace(",", "."), "AUX " & CStr(i), "EqIE")
            ini.SetKeyValue(CStr(AuxConf(i).EqFE).Replace(",", "."), "AUX " & CStr(i), "EqFE")
            For j = 0 To 3
                ini.SetKeyValue(BoolToString(AuxConf(i).HabilAlarma(j)), "AUX " & CStr(i), "HABIL( " & j & ")")
                ini.SetKeyValue(BoolToString(AuxConf(i).HabilRest(j)), "AUX " & CStr(i), "REST( " & j & ")")
                ini.SetKeyValue(BoolToString(AuxConf(i).HabilRenv(j)), "AUX " & CStr(i), "RENV( " & j & ")")
                ini.SetKeyValue(BoolToString(AuxConf(i).HabilSMS(j)), "AUX " & CStr(i), "SMS( " & j & ")")
                ini.SetKeyValue(BoolToString(AuxConf(i).HabilCall(j)), "AUX " & CStr(i), "VOZ( " & j & ")")
                ini.SetKeyValue(BoolToString(AuxConf(i).HabilGPRS(j)), "AUX " & CStr(i), "GPRS( " & j & ")")
                ini.SetKeyValue(AuxConf(i).TextoAlarma(j), "AUX " & CStr(i), "TEXTO( " & j & ")")
                ini.SetKeyValue(CStr(AuxConf(i).Minimo(j)).Replace(",", "."), "AUX " & CStr(i), "MINIMO( " & j & ")")
                ini.SetKeyValue(CStr(AuxConf(i).Maximo(j)).Replace(",", "."), "AUX " & CStr(i), "MAXIMO( " & j & ")")
                ini.SetKeyValue(CStr(AuxConf(i).Histeresis(j)).Replace(",", "."), "AUX " & CStr(i), "HISTERESIS( " & j & ")")
                ini.SetKeyValue(CStr(AuxConf(i).Persistencia(j)).Replace(",", "."), "AUX " & CStr(i), "PERSISTENCIA( " & j & ")")
                ini.SetKeyValue(BoolToString(AuxConf(i).Siempre(j)), "AUX " & CStr(i), "SIEMPRE( " & j & ")")
                ' The colons are escaped so they stay literal instead of becoming the culture's
                ' time separator. For example, "07:05:00" is written, and RestoreConf's "H:m:s"
                ' pattern accepts it.
                ini.SetKeyValue(AuxConf(i).StartTime(j).ToString("HH\:mm\:ss"), "AUX " & CStr(i), "INICIO( " & j & ")")
                ini.SetKeyValue(AuxConf(i).StopTime(j).ToString("HH\:mm\:ss"), "AUX " & CStr(i), "FINAL( " & j & ")")
                ini.SetKeyValue(CStr(AuxConf(i).Week(j)), "AUX " & CStr(i), "SEMANA( " & j & ")")
                ini.SetKeyValue(CStr(AuxConf(i).Eq(j)), "AUX " & CStr(i), "FLAG( " & j & ")")
                For k As Short = 0 To 7
                    ' Each configuration writes 8 codes for each of the three levels, so every
                    ' section holds 96 action keys.
                    ini.SetKeyValue(CStr(AuxConf(i).ActHi(j, k)), "AUX " & CStr(i), "ACTHI( " & j & " " & k & ")")
                    ini.SetKeyValue(CStr(AuxConf(i).ActLo(j, k)), "AUX " & CStr(i), "ACTLO( " & j & " " & k & ")")
                    ini.SetKeyValue(CStr(AuxConf(i).ActNo(j, k)), "AUX " & CStr(i), "ACTNO( " & j & " " & k & ")")
                Next k
            Next j
        Next i
    End Sub

    ''' <summary>
    ''' Resets everything to defaults, then reads every key for inputs 0 to 3. Because of On Error
    ''' Resume Next, a statement that throws, such as a malformed time, is skipped and leaves that
    ''' field at its Clear default. Finally it shows input Index and configuration ConfSelect.
    ''' </summary>
    Public Sub RestoreConf()
        On Error Resume Next
        Clear()
        For i As Short = 0 To 3
            AuxConf(i).Nombre = CurrentInifile.GetKeyValue("AUX " & CStr(i), "NOMBRE")
            AuxConf(i).Unidad = CurrentInifile.GetKeyValue("AUX " & CStr(i), "UNIDAD")
            ' A missing or non-numeric value gives 0 through Val, which SetInterface then maps to
            ' Int_NoHabil.
            AuxConf(i).Interfaz = Val(CurrentInifile.GetKeyValue("AUX " & CStr(i), "INTERFAZ"))
            AuxConf(i).IE = Val(CurrentInifile.GetKeyValue("AUX " & CStr(i), "IE"))
            AuxConf(i).FE = Val(CurrentInifile.GetKeyValue("AUX " & CStr(i), "FE"))
            AuxConf(i).EqIE = Val(CurrentInifile.GetKeyValue("AUX " & CStr(i), "EqIE"))
            AuxConf(i).EqFE = Val(CurrentInifile.GetKeyValue("AUX " & CStr(i), "EqFE"))
            For j As Short = 0 To 3
                AuxConf(i).HabilAlarma(j) = StringToBool(CurrentInifile.GetKeyValue("AUX " & CStr(i), "HABIL( " & j & ")"))
                AuxConf(i).HabilRest(j) = StringToBool(CurrentInifile.GetKeyValue("AUX " & CStr(i), "REST( " & j & ")"))
                AuxConf(i).HabilRenv(j) = StringToBool(CurrentInifile.GetKeyValue("AUX " & CStr(i), "RENV( " & j & ")"))
                AuxConf(i).HabilSMS(j) = StringToBool(CurrentInifile.GetKeyValue("AUX " & CStr(i), "SMS( " & j & ")"))
                AuxConf(i).HabilCall(j) = StringToBool(CurrentInifile.GetKeyValue("AUX " & CStr(i), "VOZ( " & j & ")"))
                AuxConf(i).HabilGPRS(j) = StringToBool(CurrentInifile.GetKeyValue("AUX " & CStr(i), "GPRS( " & j & ")"))
                AuxConf(i).TextoAlarma(j) = CurrentInifile.GetKeyValue("AUX " & CStr(i), "TEXTO( " & j & ")")
                AuxConf(i).Minimo(j) = Val(CurrentInifile.GetKeyValue("AUX " & CStr(i), "MINIMO( " & j & ")"))
                AuxConf(i).Maximo(j) = Val(CurrentInifile.GetKeyValue("AUX " & CStr(i), "MAXIMO( " & j & ")"))
                AuxConf(i).Histeresis(j) = Val(CurrentInifile.GetKeyValue("AUX " & CStr(i), "HISTERESIS( " & j & ")"))
                AuxConf(i).Persistencia(j) = Val(CurrentInifile.GetKeyValue("AUX " & CStr(i), "PERSISTENCIA( " & j & ")"))
                AuxConf(i).Siempre(j) = StringToBool(CurrentInifile.GetKeyValue("AUX " & CStr(i), "SIEMPRE( " & j & ")"))
                ' The value is trimmed and parsed with "H:m:s", so both "7:5:0" and "07:05:00" are
                ' accepted. The format has no date part, so today's date is used.
                AuxConf(i).StartTime(j) = System.DateTime.ParseExact(CurrentInifile.GetKeyValue("AUX " & CStr(i), "INICIO( " & j & ")").Trim(), "H:m:s", Nothing)
                AuxConf(i).StopTime(j) = System.DateTime.ParseExact(CurrentInifile.GetKeyValue("AUX " & CStr(i), "FINAL( " & j & ")").Trim(), "H:m:s", Nothing)
                ' The mask is read back as written by GetWeek; for example, "69" restores Monday,
                ' Wednesday and Sunday.
                AuxConf(i).Week(j) = Val(CurrentInifile.GetKeyValue("AUX " & CStr(i), "SEMANA( " & j & ")"))
                AuxConf(i).Eq(j) = Val(CurrentInifile.GetKeyValue("AUX " & CStr(i), "FLAG( " & j & ")"))
                For k As Short = 0 To 7
                    AuxConf(i).ActHi(j, k) = Val(CurrentInifile.GetKeyValue("AUX " & CStr(i), "ACTHI( " & j & " " & k & ")"))
                    AuxConf(i).ActLo(j, k) = Val(CurrentInifile.GetKeyValue("AUX " & CStr(i), "ACTLO( " & j & " " & k & ")"))
                    AuxConf(i).ActNo(j, k) = Val(CurrentInifile.GetKeyValue("AUX " & CStr(i), "ACTNO( " & j & " " & k & ")"))
                Next k
            Next j
        Next i
        LoadData()
    End Sub

    ''' <summary>
    ''' The timer is paused while the eight numeric boxes are passed to BoxError with "float", then
    ''' started again.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        BoxError(IE, "float")
        BoxError(FE, "float")
        BoxError(EqIE, "float")
        BoxError(EqFE, "float")
        BoxError(Minimo, "float")
        BoxError(Maximo, "float")
        BoxError(Histeresis, "float")
        BoxError(Persist, "float")
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Each activation returns to configuration 0 and starts the checks. Setting Config0.Checked
    ''' from code does not raise its MouseClick handler, so nothing is saved or reloaded here.
    ''' </summary>
    Private Sub E_Aux_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Config0.Checked = True
        ConfSelect = 0
        Timer1.Enabled = True
    End Sub

    Private Sub E_Aux_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        ' The numeric checks run only while the form is the active window.
        Timer1.Enabled = False
    End Sub
    ''' <summary>
    ''' Puts every one of the auxiliary inputs back to its defaults (see ClearConf) and shows them.
    ''' </summary>
    Public Sub Clear()
        For Each c In AuxConf
            ClearConf(c)
        Next
        ' Refreshes the controls from the reset data for the current Index and ConfSelect.
        LoadData()
    End Sub

End Class
End Namespace
