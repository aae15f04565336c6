' Edits one entry of the shared ModulosConf array, chosen by Index, as one of eight channel modes
' whose sub-panels are handled by the D_, Q_, C_, A_, DO_, T_ and AO_ routines. LoadData copies
' the entry into the combos and then into each sub-panel, and SaveData writes them back in the
' same order. Activation retranslates every caption, refreshes the navigation subtitles, sets
' FocusOnMe and starts Timer1, and deactivation undoes the flag and the timer. Choosing a mode
' selects the matching tab, and the input choice is capped per mode.
Namespace UniversalConfigTool
Partial Public Class E_Modular
    Inherits System.Windows.Forms.Form

    Public WithEvents T_HoraInicio As CustomDateTimePicker

#Region "Eventos"
    Private Sub E_Modular_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        E_Modular_LoadText()
    End Sub
    ''' <summary>
    ''' Rebuilding ModeCombo's items drops its selection, so every combo's SelectedIndex is kept
    ''' first and put back afterwards. The flag and log combos are restored only after the sub-panel
    ''' loads, so whatever those loads leave in them is overwritten with the previous choice.
    ''' </summary>
    Public Sub E_Modular_LoadText()
        'Labels
        LabelMode.Text = fLang.Translate("Modo:", -1)
        LabelAddress.Text = fLang.Translate("Dirección:", -1)
        LabelInput.Text = fLang.Translate("Entrada/Salida:", -1)
        LabelGroup.Text = fLang.Translate("Grupo:", -1)
        LabelNoHabil.Text = fLang.Translate("Canal no habilitado", -1)
        'ComboElems
        Dim ModoPrevio As Integer = ModeCombo.SelectedIndex
        Dim EntradaPrevia As Integer = InputCombo.SelectedIndex
        Dim FlagPrevioD As Integer = D_FlagCombo.SelectedIndex
        Dim FlagPrevioQ As Integer = Q_FlagCombo.SelectedIndex
        Dim FlagPrevioA As Integer = A_FlagCombo.SelectedIndex
        Dim FlagPrevioT As Integer = T_FlagCombo.SelectedIndex
        Dim LogPrevio As Integer = A_ComboLogOpt.SelectedIndex
        ModeCombo.Items.Clear()
        ModeCombo.Items.Add(fLang.Translate("NO HABIL.", -1))
        ModeCombo.Items.Add(fLang.Translate("ENTRADA DIGITAL", -1))
        ModeCombo.Items.Add(fLang.Translate("CAUDALÍMETRO", -1))
        ModeCombo.Items.Add(fLang.Translate("CONTADOR", -1))
        ModeCombo.Items.Add(fLang.Translate("ENTRADA ANALÓG.", -1))
        ModeCombo.Items.Add(fLang.Translate("SALIDA DIGITAL", -1))
        ModeCombo.Items.Add(fLang.Translate("SONDA PT100", -1))
        ModeCombo.Items.Add(fLang.Translate("SALIDA ANALÓG.", -1))
        ' Setting the mode raises ModeCombo_SelectedIndexChanged, which resets InputCombo to 0, so
        ' the input is restored right after to undo that reset.
        ModeCombo.SelectedIndex = ModoPrevio
        InputCombo.SelectedIndex = EntradaPrevia
        'Subtextos
        D_Form_Load()
        Q_Form_Load()
        C_Form_Load()
        A_Form_Load()
        DO_Form_Load()
        T_Form_Load()
        AO_Form_Load()
        D_FlagCombo.SelectedIndex = FlagPrevioD
        Q_FlagCombo.SelectedIndex = FlagPrevioQ
        A_FlagCombo.SelectedIndex = FlagPrevioA
        T_FlagCombo.SelectedIndex = FlagPrevioT
        A_ComboLogOpt.SelectedIndex = LogPrevio
    End Sub
    ''' <summary>
    ''' Texts are rebuilt on every activation, so a language change made while another form had
    ''' focus shows up when this one returns.
    ''' </summary>
    Private Sub E_Modular_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        'Idioma
        E_Modular_LoadText()
        'Subtextos
        D_Form_Activated()
        Q_Form_Activated()
        A_Form_Activated()
        T_Form_Activated()
        AO_Form_Activated()
        'Actulizar nombre subboton de subnavegacion
        Me.UpdateNavigationIndexName()
        FocusOnMe = True

        Timer1.Enabled = True
    End Sub
    Private Sub E_Modular_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        FocusOnMe = False
        Timer1.Enabled = False
        UpdateNavigationIndexName()
    End Sub
    ''' <summary>
    ''' Resets all 128 entries, not only the current one, to mode 0 with LogOpt 1, then redisplays
    ''' entry Index.
    ''' </summary>
    Sub Clear()
        Dim i As Short

        For i = 0 To 127
            ModulosConf(i).Mode = 0
            ModulosConf(i).Address = 0
            ModulosConf(i).InputIndex = 0
            ModulosConf(i).Group = 0
            ModulosConf(i).LogOpt = 1

        Next
        LoadData()

    End Sub


    ''' <summary>
    ''' Only changes Index. The controls keep showing the old entry until LoadData runs.
    ''' </summary>
    Public Sub ChangeIndex(ByRef NewIndex As Short)
        Index = NewIndex
    End Sub
    ' subrutina para actualizar el nombre del subboton
    Sub UpdateNavigationIndexName()
        ' Refreshes subtitles for entries 0 to MaxExp - 1. With MaxExp of 0 nothing is updated.
        For i As Short = 0 To CurrentDevice.MaxExp - 1
            ActualizarSubtituloBotonSubnavegacion(i)

        Next
    End Sub

    ''' <summary>
    ''' The subtitle is the name field that matches the entry's mode. Mode none, or any value
    ''' outside the eight cases, gives an empty subtitle. For index 3 the target key is
    ''' "Modulo_3subtitulo".
    ''' </summary>
    Private Sub ActualizarSubtituloBotonSubnavegacion(ByRef Index As Short)
        Dim NombreBoton As String = ""
        Select Case ModulosConf(Index).Mode
            Case MDL_MODE_NONE
                NombreBoton = ""
            Case MDL_MODE_DIGITAL
                NombreBoton = ModulosConf(Index).D_Nombre

            Case MDL_MODE_FLOW
                NombreBoton = ModulosConf(Index).Q_Nombre

            Case MDL_MODE_COUNTER
                NombreBoton = ModulosConf(Index).C_Nombre

            Case MDL_MODE_ANALOG
                NombreBoton = ModulosConf(Index).A_Nombre

            Case MDL_MODE_DIGITAL_OUT
                NombreBoton = ModulosConf(Index).DO_Nombre

            Case MDL_MODE_PT100
                NombreBoton = ModulosConf(Index).T_Nombre

            Case MDL_MODE_ANALOG_OUT
                NombreBoton = ModulosConf(Index).AO_Nombre

        End Select

        Principal.cambiar_subtitulo_boton_subnavegacion("Modulo_" & Index & "subtitulo", NombreBoton)

    End Sub
    ''' <summary>
    ''' Tabs follow the mode order one to one, so mode 7 (MDL_MODE_ANALOG_OUT) opens tab 7. The
    ''' input is always reset to 0 afterwards, so each mode change starts again at the first input.
    ''' </summary>
    Private Sub ModeCombo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModeCombo.SelectedIndexChanged
        Select Case ModeCombo.SelectedIndex
            Case 0
                SSTab1.SelectedIndex = 0
            Case 1
                SSTab1.SelectedIndex = 1
            Case 2
                SSTab1.SelectedIndex = 2
            Case 3
                SSTab1.SelectedIndex = 3
            Case 4
                SSTab1.SelectedIndex = 4
            Case 5
                SSTab1.SelectedIndex = 5
            Case 6
                SSTab1.SelectedIndex = 6
            Case MDL_MODE_ANALOG_OUT
                SSTab1.SelectedIndex = 7
        End Select
        InputCombo.SelectedIndex = 0
    End Sub

    Private Sub InputCombo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputCombo.SelectedIndexChanged
        ' The default cap of 7 allows indices 0 to 7. For example, analog input mode 4 with input
        ' 6 selected is pulled back to 4. That assignment raises this handler again, but the index
        ' then equals the cap, so it stops there.
        Dim MaxIndex As Integer = 7

        Select Case ModeCombo.SelectedIndex
            Case 0
                'Sólo se ve Si N/A
            Case 1
                'Todas las entradas permitidas 8 entradas
            Case 2
                'Todas las entradas permitidas (El contador sólo en 1)
            Case 3
                'Todas las entradas permitidas (El contador sólo en 1)
            Case 4
                'Sólo entradas 0,1,3,4
                MaxIndex = 4
            Case 5
                'Todas las entradas permitidas 7 salidas
                MaxIndex = 6
            Case 6
                'Sondas PT100 sólo 0,1,3,4
                MaxIndex = 4
            Case MDL_MODE_ANALOG_OUT
                'Salidas analógicas cubichos. Desde el 0, 1, 3 y 4
                MaxIndex = 4
        End Select
        If InputCombo.SelectedIndex > MaxIndex Then
            InputCombo.SelectedIndex = MaxIndex
        End If

    End Sub
#End Region
#Region "DataFuction"
    ''' <summary>
    ''' Mode must be set before input, because changing the mode resets InputCombo to 0 and would
    ''' otherwise erase the stored input.
    ''' </summary>
    Sub LoadData()
        ModeCombo.SelectedIndex = ModulosConf(Index).Mode
        AddressCombo.SelectedIndex = ModulosConf(Index).Address
        InputCombo.SelectedIndex = ModulosConf(Index).InputIndex
        GroupCombo.SelectedIndex = ModulosConf(Index).Group

        D_LoadData()
        Q_LoadData()
        C_LoadData()
        A_LoadData()
        DO_LoadData()
        T_LoadData()
        AO_LoadData()
    End Sub
    ''' <summary>
    ''' Each SelectedIndex is stored as it is, so a combo with no selection stores -1.
    ''' </summary>
    Sub SaveData()
        ModulosConf(Index).Mode = ModeCombo.SelectedIndex
        ModulosConf(Index).Address = AddressCombo.SelectedIndex
        ModulosConf(Index).InputIndex = InputCombo.SelectedIndex
        ModulosConf(Index).Group = GroupCombo.SelectedIndex

        D_SaveData()
        Q_SaveData()
        C_SaveData()
        A_SaveData()
        DO_SaveData()
        T_SaveData()
        AO_SaveData()
    End Sub
#End Region
End Class
End Namespace
