' Edits the publish policy and eight subscription slots held in the shared PubSubConf, and keeps
' the form controls and that shared state in step. LoadCombos fills the eight channel combos from
' the channel IDs that have a non-empty default label. It also builds two tables that translate
' between combo positions and channel IDs: LoadData pushes PubSubConf into the controls through
' one table, and SaveData pulls the controls back through the other. While the form is active, a
' timer calls FormLogicMan to refresh text after a language change, enable each slot from its
' checkbox, show the ID check marks and write the controls back. SaveConf and RestoreConf move
' PubSubConf to and from the PUB_SUB section of an INI file.
Namespace UniversalConfigTool
Public Class Pub_Sub
    ''' <summary>
    ''' Maps a combo position to a channel ID. Only the first N entries are filled, where N is the
    ''' count of labelled channels. Example: if only channels 3 and 7 have labels, entries 0 and 1
    ''' hold 3 and 7 and every other entry stays 0.
    ''' </summary>
    Private ComboIndexToChannelId(255) As Integer
    ''' <summary>
    ''' Maps a channel ID to its combo position. An ID without a label is never written here, so it
    ''' keeps its earlier value (initially 0) and selects that position.
    ''' </summary>
    Private ChannelIdToComboIndex(255) As Integer
    ''' <summary>
    ''' Resets the policy to No and all eight slots to disabled, then pushes those values into the
    ''' controls so the next timer tick does not save the old control values back over them.
    ''' </summary>
    Public Sub Clear()
        PubSubConf.PubPolicy = PubPolicy.No
        For i As Integer = 0 To 7
            PubSubConf.SubEnabled(i) = False
            PubSubConf.SubChannel(i) = 0
            PubSubConf.SubZID(i) = ""
            PubSubConf.OnLineFlagEn(i) = False
        Next

        LoadData()
    End Sub

    Private Sub Pub_Sub_Load(sender As Object, e As EventArgs) Handles Me.Load
        LoadText()
    End Sub

    ''' <summary>
    ''' Rebuilds the combos first, which resets every selection to index 0, so callers that need the
    ''' stored selections must run LoadData afterwards.
    ''' </summary>
    Public Sub LoadText()
        LoadCombos()

        FramePub.Text = fLang.Translate("Publicación", -1)
        FrameSub.Text = fLang.Translate("Suscripción", -1)

        LabelPubPol.Text = fLang.Translate("Publicar los canales de esta estación:", -1)
        LabelM0.Text = fLang.Translate("de la estación con Zenrilin ID:", -1)
        LabelM1.Text = fLang.Translate("de la estación con Zenrilin ID:", -1)
        LabelM2.Text = fLang.Translate("de la estación con Zenrilin ID:", -1)
        LabelM3.Text = fLang.Translate("de la estación con Zenrilin ID:", -1)
        LabelM4.Text = fLang.Translate("de la estación con Zenrilin ID:", -1)
        LabelM5.Text = fLang.Translate("de la estación con Zenrilin ID:", -1)
        LabelM6.Text = fLang.Translate("de la estación con Zenrilin ID:", -1)
        LabelM7.Text = fLang.Translate("de la estación con Zenrilin ID:", -1)

        CheckF0.Text = "F0 = " & fLang.Translate("verdadero si estación remota conectada", -1)
        CheckF1.Text = "F1 = " & fLang.Translate("verdadero si estación remota conectada", -1)
        CheckF2.Text = "F2 = " & fLang.Translate("verdadero si estación remota conectada", -1)
        CheckF3.Text = "F3 = " & fLang.Translate("verdadero si estación remota conectada", -1)
        CheckF4.Text = "F4 = " & fLang.Translate("verdadero si estación remota conectada", -1)
        CheckF5.Text = "F5 = " & fLang.Translate("verdadero si estación remota conectada", -1)
        CheckF6.Text = "F6 = " & fLang.Translate("verdadero si estación remota conectada", -1)
        CheckF7.Text = "F7 = " & fLang.Translate("verdadero si estación remota conectada", -1)
    End Sub

    ''' <summary>
    ''' Shows the wait cursor during the fill because every one of the 256 channel IDs is checked
    ''' and each match is added to eight combos.
    ''' </summary>
    Private Sub LoadCombos()
        Me.Cursor = Cursors.WaitCursor


        ComboPubPol.Items.Clear()
        ComboPubPol.Items.Add(fLang.Translate("No", -1))
        ComboPubPol.Items.Add(fLang.Translate("Si", -1))
        ComboPubPol.Items.Add(fLang.Translate("Si, con contraseña", -1))
        ComboPubPol.SelectedIndex = 0

        ComboM0.Items.Clear()
        ComboM1.Items.Clear()
        ComboM2.Items.Clear()
        ComboM3.Items.Clear()
        ComboM4.Items.Clear()
        ComboM5.Items.Clear()
        ComboM6.Items.Clear()
        ComboM7.Items.Clear()

        ' The position is taken from ComboM0.Items.Count before the Add, so all eight combos share
        ' one list and both tables. Example: with labels only for IDs 0, 1 and 5, ID 5 gets
        ' position 2.
        For ChanId As Integer = 0 To 255
            Dim Label As String = ChanelIdToDefaultLabel(ChanId)
            If Label <> "" Then
                ComboIndexToChannelId(ComboM0.Items.Count) = ChanId
                ChannelIdToComboIndex(ChanId) = ComboM0.Items.Count

                ComboM0.Items.Add(Label)
                ComboM1.Items.Add(Label)
                ComboM2.Items.Add(Label)
                ComboM3.Items.Add(Label)
                ComboM4.Items.Add(Label)
                ComboM5.Items.Add(Label)
                ComboM6.Items.Add(Label)
                ComboM7.Items.Add(Label)
            End If
        Next

        ' Setting index 0 needs at least one labelled channel, because a ComboBox with no items
        ' rejects index 0.
        ComboM0.SelectedIndex = 0
        ComboM1.SelectedIndex = 0
        ComboM2.SelectedIndex = 0
        ComboM3.SelectedIndex = 0
        ComboM4.SelectedIndex = 0
        ComboM5.SelectedIndex = 0
        ComboM6.SelectedIndex = 0
        ComboM7.SelectedIndex = 0

        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The timer runs only while this form is active, so FormLogicMan stops polling and saving when
    ''' another window has focus.
    ''' </summary>
    Private Sub Pub_Sub_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        Timer1.Enabled = True
    End Sub

    Private Sub Pub_Sub_Deactivate(sender As Object, e As EventArgs) Handles Me.Deactivate
        Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' Runs on every timer tick. It refreshes text after a language change, updates the enabled
    ''' state and ID marks of each slot, and copies the controls into PubSubConf.
    ''' </summary>
    Private Sub FormLogicMan()
        ' Static keeps the value between ticks, and the starting value of -1 makes the first tick
        ' rebuild the text whenever LangSel is not -1.
        Static LastLang As Integer = -1
        If LastLang <> fLang.LangSel Then
            LastLang = fLang.LangSel
            LoadText()
            ' Must follow LoadText, which reset the combos to index 0; without it, the SaveData
            ' call at the end would store the first channel in every slot.
            LoadData()
        End If

        ' The combo index matches the PubPolicy values No = 0, Yes = 1 and Yes_WPass = 2.
        Select Case ComboPubPol.SelectedIndex
            Case 0
                PubInfo.Text = fLang.Translate("Los canales de este equipo no estarán disponibles para otras estaciones en Zenrilin.", -1)
            Case 1, 2
                PubInfo.Text = fLang.Translate("Los canales de este equipo estarán disponibles para otras estaciones en Zenrilin. La publicación se realizará cada vez que se ejecute la acción 'Conectar/refrescar datos en Zenrilin', el comando ‘PUBLISH’ o se genere una alarma con notificación por GPRS.", -1)
        End Select

        Dim Enabled As Boolean

        ' The same block repeats for slots 0 to 7. A disabled slot hides both ID marks, while an
        ' enabled slot shows exactly one of them, chosen by CheckZID on the typed ID.
        Enabled = CheckM0.Checked
        ComboM0.Enabled = Enabled
        LabelM0.Enabled = Enabled
        ZID_M0.Enabled = Enabled
        CheckF0.Enabled = Enabled
        If Enabled Then
            Dim ValidZid As Boolean = CheckZID(ZID_M0.Text)
            ZID_Ok0.Visible = ValidZid
            ZID_NOk0.Visible = Not ValidZid
        Else
            ZID_Ok0.Visible = False
            ZID_NOk0.Visible = False
        End If

        Enabled = CheckM1.Checked
        ComboM1.Enabled = Enabled
        LabelM1.Enabled = Enabled
        ZID_M1.Enabled = Enabled
        CheckF1.Enabled = Enabled
        If Enabled Then
            Dim ValidZid As Boolean = CheckZID(ZID_M1.Text)
            ZID_Ok1.Visible = ValidZid
            ZID_NOk1.Visible = Not ValidZid
        Else
            ZID_Ok1.Visible = False
            ZID_NOk1.Visible = False
        End If

        Enabled = CheckM2.Checked
        ComboM2.Enabled = Enabled
        LabelM2.Enabled = Enabled
        ZID_M2.Enabled = Enabled
        CheckF2.Enabled = Enabled
        If Enabled Then
            Dim ValidZid As Boolean = CheckZID(ZID_M2.Text)
            ZID_Ok2.Visible = ValidZid
            ZID_NOk2.Visible = Not ValidZid
        Else
            ZID_Ok2.Visible = False
            ZID_NOk2.Visible = False
        End If

        Enabled = CheckM3.Checked
        ComboM3.Enabled = Enabled
        LabelM3.Enabled = Enabled
        ZID_M3.Enabled = Enabled
        CheckF3.Enabled = Enabled
        If Enabled Then
            Dim ValidZid As Boolean = CheckZID(ZID_M3.Text)
            ZID_Ok3.Visible = ValidZid
            ZID_NOk3.Visible = Not ValidZid
        Else
            ZID_Ok3.Visible = False
            ZID_NOk3.Visible = False
        End If

        Enabled = CheckM4.Checked
        ComboM4.Enabled = Enabled
        LabelM4.Enabled = Enabled
        ZID_M4.Enabled = Enabled
        CheckF4.Enabled = Enabled
        If Enabled Then
            Dim ValidZid As Boolean = CheckZID(ZID_M4.Text)
            ZID_Ok4.Visible = ValidZid
            ZID_NOk4.Visible = Not ValidZid
        Else
            ZID_Ok4.Visible = False
            ZID_NOk4.Visible = False
        End If

        Enabled = CheckM5.Checked
        ComboM5.Enabled = Enabled
        LabelM5.Enabled = Enabled
        ZID_M5.Enabled = Enabled
        CheckF5.Enabled = Enabled
        If Enabled Then
            Dim ValidZid As Boolean = CheckZID(ZID_M5.Text)
            ZID_Ok5.Visible = ValidZid
            ZID_NOk5.Visible = Not ValidZid
        Else
            ZID_Ok5.Visible = False
            ZID_NOk5.Visible = False
        End If

        Enabled = CheckM6.Checked
        ComboM6.Enabled = Enabled
        LabelM6.Enabled = Enabled
        ZID_M6.Enabled = Enabled
        CheckF6.Enabled = Enabled
        If Enabled Then
            Dim ValidZid As Boolean = CheckZID(ZID_M6.Text)
            ZID_Ok6.Visible = ValidZid
            ZID_NOk6.Visible = Not ValidZid
        Else
            ZID_Ok6.Visible = False
            ZID_NOk6.Visible = False
        End If

        Enabled = CheckM7.Checked
        ComboM7.Enabled = Enabled
        LabelM7.Enabled = Enabled
        ZID_M7.Enabled = Enabled
        CheckF7.Enabled = Enabled
        If Enabled Then
            Dim ValidZid As Boolean = CheckZID(ZID_M7.Text)
            ZID_Ok7.Visible = ValidZid
            ZID_NOk7.Visible = Not ValidZid
        Else
            ZID_Ok7.Visible = False
            ZID_NOk7.Visible = False
        End If

        ' Saving on every tick means anything written straight into PubSubConf without a following
        ' LoadData is overwritten by the control values on the next tick.
        SaveData()
    End Sub

    ''' <summary>
    ''' Setting the policy combo by index relies on the PubPolicy values matching the combo order.
    ''' Channels are turned into combo positions through ChannelIdToComboIndex.
    ''' </summary>
    Sub LoadData()
        ComboPubPol.SelectedIndex = PubSubConf.PubPolicy

        CheckM0.Checked = PubSubConf.SubEnabled(0)
        ComboM0.SelectedIndex = ChannelIdToComboIndex(PubSubConf.SubChannel(0))
        ZID_M0.Text = PubSubConf.SubZID(0)
        CheckF0.Checked = PubSubConf.OnLineFlagEn(0)

        CheckM1.Checked = PubSubConf.SubEnabled(1)
        ComboM1.SelectedIndex = ChannelIdToComboIndex(PubSubConf.SubChannel(1))
        ZID_M1.Text = PubSubConf.SubZID(1)
        CheckF1.Checked = PubSubConf.OnLineFlagEn(1)

        CheckM2.Checked = PubSubConf.SubEnabled(2)
        ComboM2.SelectedIndex = ChannelIdToComboIndex(PubSubConf.SubChannel(2))
        ZID_M2.Text = PubSubConf.SubZID(2)
        CheckF2.Checked = PubSubConf.OnLineFlagEn(2)

        CheckM3.Checked = PubSubConf.SubEnabled(3)
        ComboM3.SelectedIndex = ChannelIdToComboIndex(PubSubConf.SubChannel(3))
        ZID_M3.Text = PubSubConf.SubZID(3)
        CheckF3.Checked = PubSubConf.OnLineFlagEn(3)

        CheckM4.Checked = PubSubConf.SubEnabled(4)
        ComboM4.SelectedIndex = ChannelIdToComboIndex(PubSubConf.SubChannel(4))
        ZID_M4.Text = PubSubConf.SubZID(4)
        CheckF4.Checked = PubSubConf.OnLineFlagEn(4)

        CheckM5.Checked = PubSubConf.SubEnabled(5)
        ComboM5.SelectedIndex = ChannelIdToComboIndex(PubSubConf.SubChannel(5))
        ZID_M5.Text = PubSubConf.SubZID(5)
        CheckF5.Checked = PubSubConf.OnLineFlagEn(5)

        CheckM6.Checked = PubSubConf.SubEnabled(6)
        ComboM6.SelectedIndex = ChannelIdToComboIndex(PubSubConf.SubChannel(6))
        ZID_M6.Text = PubSubConf.SubZID(6)
        CheckF6.Checked = PubSubConf.OnLineFlagEn(6)

        CheckM7.Checked = PubSubConf.SubEnabled(7)
        ComboM7.SelectedIndex = ChannelIdToComboIndex(PubSubConf.SubChannel(7))
        ZID_M7.Text = PubSubConf.SubZID(7)
        CheckF7.Checked = PubSubConf.OnLineFlagEn(7)
    End Sub

    Sub SaveData()
        ' If a combo has no selection, its SelectedIndex of -1 makes the table lookup fail. The
        ' statement is then skipped, so that slot keeps its previous channel while the remaining
        ' assignments still run.
        On Error Resume Next

        PubSubConf.PubPolicy = ComboPubPol.SelectedIndex

        PubSubConf.SubEnabled(0) = CheckM0.Checked
        PubSubConf.SubChannel(0) = ComboIndexToChannelId(ComboM0.SelectedIndex)
        PubSubConf.SubZID(0) = ZID_M0.Text
        PubSubConf.OnLineFlagEn(0) = CheckF0.Checked

        PubSubConf.SubEnabled(1) = CheckM1.Checked
        PubSubConf.SubChannel(1) = ComboIndexToChannelId(ComboM1.SelectedIndex)
        PubSubConf.SubZID(1) = ZID_M1.Text
        PubSubConf.OnLineFlagEn(1) = CheckF1.Checked

        PubSubConf.SubEnabled(2) = CheckM2.Checked
        PubSubConf.SubChannel(2) = ComboIndexToChannelId(ComboM2.SelectedIndex)
        PubSubConf.SubZID(2) = ZID_M2.Text
        PubSubConf.OnLineFlagEn(2) = CheckF2.Checked

        PubSubConf.SubEnabled(3) = CheckM3.Checked
        PubSubConf.SubChannel(3) = ComboIndexToChannelId(ComboM3.SelectedIndex)
        PubSubConf.SubZID(3) = ZID_M3.Text
        PubSubConf.OnLineFlagEn(3) = CheckF3.Checked

        PubSubConf.SubEnabled(4) = CheckM4.Checked
        PubSubConf.SubChannel(4) = ComboIndexToChannelId(ComboM4.SelectedIndex)
        PubSubConf.SubZID(4) = ZID_M4.Text
        PubSubConf.OnLineFlagEn(4) = CheckF4.Checked

        PubSubConf.SubEnabled(5) = CheckM5.Checked
        PubSubConf.SubChannel(5) = ComboIndexToChannelId(ComboM5.SelectedIndex)
        PubSubConf.SubZID(5) = ZID_M5.Text
        PubSubConf.OnLineFlagEn(5) = CheckF5.Checked

        PubSubConf.SubEnabled(6) = CheckM6.Checked
        PubSubConf.SubChannel(6) = ComboIndexToChannelId(ComboM6.SelectedIndex)
        PubSubConf.SubZID(6) = ZID_M6.Text
        PubSubConf.OnLineFlagEn(6) = CheckF6.Checked

        PubSubConf.SubEnabled(7) = CheckM7.Checked
        PubSubConf.SubChannel(7) = ComboIndexToChannelId(ComboM7.SelectedIndex)
        PubSubConf.SubZID(7) = ZID_M7.Text
        PubSubConf.OnLineFlagEn(7) = CheckF7.Checked
    End Sub


    ''' <summary>
    ''' The values 0, 1 and 2 follow the order of the items added to ComboPubPol, which lets
    ''' LoadData and SaveData convert directly between the policy and the combo index.
    ''' </summary>
    Enum PubPolicy
        No
        Yes
        Yes_WPass
    End Enum

    ''' <summary>
    ''' Writes from PubSubConf, not from the controls, so any edits in the form reach the file only
    ''' after a timer tick has run SaveData. Per-slot keys carry the suffix 0 to 7.
    ''' </summary>
    Sub SaveConf(ByRef ini As IniFile)
        ini.SetKeyValue(PubSubConf.PubPolicy, "PUB_SUB", "PUB_POLICY")
        For i As Integer = 0 To 7
            ' Booleans are written through BoolToString so that RestoreConf can read them back
            ' with StringToBool.
            ini.SetKeyValue(BoolToString(PubSubConf.SubEnabled(i)), "PUB_SUB", "SUB_ENABLED_" & i)
            ini.SetKeyValue(PubSubConf.SubChannel(i), "PUB_SUB", "SUB_CHANNEL_" & i)
            ini.SetKeyValue(PubSubConf.SubZID(i), "PUB_SUB", "SUB_ZID_" & i)
            ini.SetKeyValue(BoolToString(PubSubConf.OnLineFlagEn(i)), "PUB_SUB", "SUB_ONLINE_FLAG_" & i)
        Next
    End Sub

    ''' <summary>
    ''' Reads from CurrentInifile rather than from a parameter. Any key whose read or conversion
    ''' fails is skipped, leaving that field with its previous value.
    ''' </summary>
    Sub RestoreConf()
        On Error Resume Next

        ' Val returns 0 for non-numeric text, which gives the policy No and channel ID 0.
        PubSubConf.PubPolicy = Val(CurrentInifile.GetKeyValue("PUB_SUB", "PUB_POLICY"))
        For i As Integer = 0 To 7
            PubSubConf.SubEnabled(i) = StringToBool(CurrentInifile.GetKeyValue("PUB_SUB", "SUB_ENABLED_" & i))
            PubSubConf.SubChannel(i) = Val(CurrentInifile.GetKeyValue("PUB_SUB", "SUB_CHANNEL_" & i))
            PubSubConf.SubZID(i) = CurrentInifile.GetKeyValue("PUB_SUB", "SUB_ZID_" & i)
            PubSubConf.OnLineFlagEn(i) = StringToBool(CurrentInifile.GetKeyValue("PUB_SUB", "SUB_ONLINE_FLAG_" & i))
        Next

        ' The load-then-save round trip normalises the channels. Example: a stored ID 9 with no
        ' label maps to position 0 through ChannelIdToComboIndex, and SaveData then stores the ID
        ' found at position 0 of ComboIndexToChannelId.
        LoadData()
        SaveData()
    End Sub


    ''' <summary>
    ''' Ticks only while the form is active, because Activated and Deactivate switch the timer on
    ''' and off.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        FormLogicMan()
    End Sub

End Class
End Namespace
