' Edits a pool of macro and equation strings that share a 1024-character budget, the power-up and
' wake-up macro choices, and two conversion tables of up to 32 raw/converted rows each. The UI
' lists are the working copy: each macro or table edit is followed by ListSize, which recomputes
' Free, and by SaveData or SaveTbl, which mirror the lists into the shared MacrosConf,
' PowerUpMacro, WakeUpMacro and ConvTableConf state. LoadData goes the other way, from that state
' back into the controls. RestoreConf fills the shared state from CurrentInifile, and SaveConf
' writes it to an IniFile, so UI edits reach the file only after SaveData has run.
Namespace UniversalConfigTool
Public Class Macros

    ''' <summary>
    ''' Per-table, per-row copies of the conversion tables; the loops in this class use table
    ''' indices 0 to 1 and rows 0 to 31, and an empty Raw entry marks an unused row.
    ''' </summary>
    Private Raw(2, 32) As String
    Private Conv(2, 32) As String
    Dim SelectedTable As Integer = 0
    Dim DataLock = New Object
    ''' <summary>
    ''' Characters left in the 1024-character macro budget, set by ListSize and checked by both add
    ''' buttons before an item is inserted.
    ''' </summary>
    Dim Free As Integer

    ''' <summary>
    ''' Builds an entry of the form MACROn={command} or MACROn={command,NAME=name}, for example
    ''' index 3, command X and name A give MACRO3={X,NAME=A}, 17 characters.
    ''' </summary>
    Private Sub AddBut_Click(sender As System.Object, e As System.EventArgs) Handles AddBut.Click
        Dim temp As String

        'check del string
        If MacroCommand.Text = "" Then Exit Sub
        'compose del srting
        If MacroSearch(MacroNum.SelectedIndex) Then
            MsgBox(fLang.Translate("La macro ya existe, seleccione un indice de macro diferente.", -1), , CurrentDevice.ModelName)
            Exit Sub
        End If
        temp = "MACRO" & MacroNum.SelectedIndex & "={" & MacroCommand.Text
        If MacroName.Text <> "" Then temp = temp & ",NAME=" & MacroName.Text
        'check dello spazio
        temp = temp & "}"
        ' The check is >=, so an entry must be strictly shorter than the remaining space; with
        ' Free at 17 the 17-character example above is refused.
        If temp.Length >= Free Then
            MsgBox(fLang.Translate("No hay espacio libre suficiente para la nueva macro.", -1), , CurrentDevice.ModelName)
            Exit Sub
        End If
        'inserimento nel pool
        MacroPool.Items.Add(temp)
        ' ListSize must run before SaveData so that Free and the gauge reflect the new item, and
        ' SaveData then copies the whole pool into MacrosConf.
        ListSize()
        SaveData()
        'incremento dell'indice della macro
        If MacroNum.SelectedIndex < 39 Then MacroNum.SelectedIndex = MacroNum.SelectedIndex + 1
        MacroCommand.Text = ""
        MacroName.Text = ""
    End Sub

    ''' <summary>
    ''' Builds an equation entry Fn={command}, for example index 2 and command A+B give F2={A+B};
    ''' equations take no name.
    ''' </summary>
    Private Sub AddEqBut_Click(sender As System.Object, e As System.EventArgs) Handles AddEqBut.Click
        Dim temp As String

        'check del string
        If MacroCommand.Text = "" Then Exit Sub
        'compose del srting
        If EqSearch(MacroNum.SelectedIndex) Then
            MsgBox(fLang.Translate("La ecuación ya existe, seleccione un indice de ecuación diferente.", -1), , CurrentDevice.ModelName)
            Exit Sub
        End If

        ' Only equation numbers 0 to 15 are accepted even though MacroNum lists 0 to 39.
        If MacroNum.SelectedIndex > 15 Then
            MsgBox(fLang.Translate("Debe seleccionar un número de ecuación menor a", -1) & " " & 16, , CurrentDevice.ModelName)
            Exit Sub
        End If
        temp = "F" & MacroNum.SelectedIndex & "={" & MacroCommand.Text & "}"
        If temp.Length >= Free Then
            MsgBox(fLang.Translate("No hay espacio libre suficiente para la nueva macro.", -1), , CurrentDevice.ModelName)
            Exit Sub
        End If
        If MacroName.Text <> "" Then MsgBox(fLang.Translate("El campo nombre se descartará", -1), , CurrentDevice.ModelName)
        'inserimento nel pool
        MacroPool.Items.Add(temp)
        ListSize()
        SaveData()
        'incremento dell'indice della macro
        If MacroNum.SelectedIndex < 15 Then MacroNum.SelectedIndex = MacroNum.SelectedIndex + 1
        MacroCommand.Text = ""
        MacroName.Text = ""
    End Sub

    ''' <summary>
    ''' ListSize and SaveData run even when nothing is selected, which simply rewrites the unchanged
    ''' pool.
    ''' </summary>
    Private Sub DelBut_Click(sender As System.Object, e As System.EventArgs) Handles DelBut.Click
        If MacroPool.SelectedIndex <> -1 Then MacroPool.Items.RemoveAt(MacroPool.SelectedIndex)
        ListSize()
        SaveData()
    End Sub

    ''' <summary>
    ''' Splits the selected pool entry back into number, command and name so it can be edited; the
    ''' entry itself stays in the pool.
    ''' </summary>
    Private Sub MacroPool_DoubleClick(sender As System.Object, e As System.EventArgs) Handles MacroPool.DoubleClick

        Dim indice As Short
        Dim macrobody As String
        Dim macronombre As String
        Dim macropos As Int16
        Dim startpos As Int16
        Dim ind As String

        ind = CStr(MacroPool.SelectedItem)

        If ind IsNot Nothing Then
            ' IndexOf is 0-based and Mid is 1-based, so adding 2 points Mid at the first character
            ' after the brace; for MACRO3={X,NAME=A} the brace is at 7 and startpos is 9.
            startpos = CShort(ind.IndexOf("{") + 2)
            ind = ind.Replace("}", "")
            If InStr(1, ind, "MACRO") > 0 Then
                ' Mid from position 6 skips the word MACRO, and Val reads digits up to the equals
                ' sign, so MACRO3={X... yields 3.
                indice = CShort(Val(Mid(ind, 6)))
                ind = Mid(ind, startpos)
                ' In the example the remainder is X,NAME=A, the marker is at 0-based 1, so the
                ' body is the first 1 character, X, and the name starts 7 characters later at
                ' 1-based position 8, giving A.
                macropos = CShort(ind.IndexOf(",NAME="))
                If macropos > 0 Then
                    macrobody = Mid(ind, 1, macropos)
                    macronombre = Mid(ind, macropos + 7)
                Else
                    macrobody = ind
                    macronombre = ""
                End If
                MacroNum.SelectedIndex = indice
                MacroCommand.Text = macrobody
                MacroName.Text = macronombre
            Else
                ' Equation entries have a single-letter prefix, so Mid from position 2 yields the
                ' number; F2={A+B gives 2 and, with startpos 5, the command A+B.
                indice = CShort(Val(Mid(ind, 2)))
                ind = Mid(ind, startpos)
                MacroNum.SelectedIndex = indice
                MacroName.Text = ""
                MacroCommand.Text = ind
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sums the character length of every pool entry and derives Free and the gauge from it; for
    ''' entries of 17 and 8 characters the total is 25, Free is 999 and the percentage is
    ''' 25*100/1024, about 2.44.
    ''' </summary>
    Private Function ListSize() As Integer
        Dim count As Short
        ListSize = 0
        Dim totsize As Integer = 0
        For count = 0 To MacroPool.Items.Count - 1
            totsize = totsize + Len(MacroPool.Items(count))
        Next
        ListSize = totsize
        Free = 1024 - totsize
        FreeMem.Text = fLang.Translate("Memoria restante", -1) & " " & Free
        PCircle.Percentage = totsize * 100 / 1024
    End Function

    ''' <summary>
    ''' Opens the operators PDF from the application folder; LangSel 1 selects the Spanish file and
    ''' any other value the English one.
    ''' </summary>
    Private Sub LinkOper_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        'aprie il manuale degli operatori
        Select Case fLang.LangSel
            Case 1
                System.Diagnostics.Process.Start(My.Application.Info.DirectoryPath & "\Oper_ES.pdf")
            Case 2
                System.Diagnostics.Process.Start(My.Application.Info.DirectoryPath & "\Oper_EN.pdf")
            Case Else
                System.Diagnostics.Process.Start(My.Application.Info.DirectoryPath & "\Oper_EN.pdf")
        End Select
    End Sub

    ''' <summary>
    ''' Opens the commands PDF with the same language rule as the operators link.
    ''' </summary>
    Private Sub LinkCommands_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        'apre il manuale comandi
        Select Case fLang.LangSel
            Case 1
                System.Diagnostics.Process.Start(My.Application.Info.DirectoryPath & "\Manual Comandos.pdf")
            Case 2
                System.Diagnostics.Process.Start(My.Application.Info.DirectoryPath & "\Commands manual.pdf")
            Case Else
                System.Diagnostics.Process.Start(My.Application.Info.DirectoryPath & "\Commands manual.pdf")
        End Select
    End Sub

    Private Sub ButtonAdd_Click(sender As System.Object, e As System.EventArgs) Handles ButtonAdd.Click
        AddToTbl()
    End Sub

    Private Sub TextBoxConv_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TextBoxConv.KeyDown
        If e.KeyCode = Keys.Enter Then AddToTbl()
    End Sub

    ''' <summary>
    ''' Appends one raw/converted pair to the visible table, refusing input once 32 rows exist, when
    ''' either box is empty or when CheckNum rejects a value; focus returns to the box at fault.
    ''' </summary>
    Private Sub AddToTbl()
        Dim newitem As System.Windows.Forms.ListViewItem

        If Not (Tbl.Items.Count < 32) Then Exit Sub

        BoxError(TextBoxRaw, "float")
        BoxError(TextBoxConv, "float")
        If TextBoxRaw.Text = "" Or TextBoxConv.Text = "" Then Exit Sub
        If Not CheckNum(TextBoxRaw.Text) Then
            TextBoxRaw.Focus()
            Exit Sub
        End If
        If Not CheckNum(TextBoxConv.Text) Then
            TextBoxConv.Focus()
            Exit Sub
        End If

        newitem = New System.Windows.Forms.ListViewItem(TextBoxRaw.Text)
        With newitem
            .SubItems.Add(TextBoxConv.Text)
        End With
        Tbl.Items.Add(newitem)

        ' The new row is mirrored into Raw/Conv at once so that switching tables does not lose it.
        SaveTbl(ComboBoxTabla.SelectedIndex)

        TextBoxConv.Text = ""
        TextBoxRaw.Text = ""

        TextBoxRaw.Focus()
    End Sub

    ''' <summary>
    ''' Copies the visible rows into slot Index and blanks the remaining slots up to 31, so rows
    ''' removed or moved leave no stale entries behind.
    ''' </summary>
    Private Sub SaveTbl(Index As Integer)
        Dim coount As Integer
        For coount = 0 To 31
            If coount < Tbl.Items.Count Then
                Raw(Index, coount) = Tbl.Items(coount).Text
                Conv(Index, coount) = Tbl.Items(coount).SubItems(1).Text
            Else
                Raw(Index, coount) = ""
                Conv(Index, coount) = ""
            End If
        Next
        ' Str pads non-negative numbers with a leading space, so five rows display as " 5/ 32",
        ' unlike the Format form used in RestoreTbl.
        LabelSize.Text = Str(Tbl.Items.Count) & "/" & Str(32)
    End Sub

    ''' <summary>
    ''' Rebuilds the visible table from slot Index, skipping rows whose raw value is empty.
    ''' </summary>
    Private Sub RestoreTbl(Index As Integer)
        Dim newitem As System.Windows.Forms.ListViewItem
        Dim coount As Integer

        Tbl.Items.Clear()

        For coount = 0 To 31
            If Not (Raw(Index, coount) = "") Then
                newitem = New System.Windows.Forms.ListViewItem(Raw(Index, coount))
                With newitem
                    .SubItems.Add(Conv(Index, coount))
                End With
                Tbl.Items.Add(newitem)
            End If
        Next

        LabelSize.Text = Format(Tbl.Items.Count, "") & "/" & Format(32, "")
    End Sub


    Private Sub ButtonDel_Click(sender As System.Object, e As System.EventArgs) Handles ButtonDel.Click
        ' When no row is focused, FocusedItem is Nothing and reading its Index raises an error,
        ' which jumps to Fin and leaves the table unchanged.
        On Error GoTo Fin

        If Not Tbl.FocusedItem.Index = -1 Then
            Tbl.Items.RemoveAt(Tbl.FocusedItem.Index)
            SaveTbl(ComboBoxTabla.SelectedIndex)
        End If
Fin:
    End Sub

    Private Sub BtnDesplazarAccionArriba_Click(sender As System.Object, e As System.EventArgs) Handles BtnDesplazarAccionArriba.Click
        Dim Indice As Integer
        Dim Item As New ListViewItem(TextBoxRaw.Text)

        ' The error jump covers the case with no focused row, as in ButtonDel_Click.
        On Error GoTo Fin

        Indice = Tbl.FocusedItem.Index

        ' The row above is taken out and reinserted at Indice, which moves the focused row up by
        ' one. The new order is then copied to Raw/Conv by SaveTbl.
        If Not Indice <= 0 Then
            ' se intercambian los registros: el revisado va arriba
            'copio el elemento
            Item = Tbl.Items.Item(Indice - 1)
            'borro los dos
            Tbl.Items.RemoveAt(Indice - 1)
            'inserto los dos invertidos
            Tbl.Items.Insert(Indice, Item)
            SaveTbl(ComboBoxTabla.SelectedIndex)
        End If
Fin:
    End Sub

    Private Sub BtnDesplazarAccionAbajo_Click(sender As System.Object, e As System.EventArgs) Handles BtnDesplazarAccionAbajo.Click
        Dim Indice As Integer
        Dim Item As New ListViewItem(TextBoxRaw.Text)

        On Error GoTo Fin

        Indice = Tbl.FocusedItem.Index

        ' Removing the focused row and reinserting it one place lower swaps it with its neighbour;
        ' with Indice 1 of four rows, row 1 is removed, the old row 2 shifts to 1, and the removed
        ' row goes to 2, and the last row is excluded because it has nowhere to go.
        If Not (Indice = -1 Or Indice >= Tbl.Items.Count - 1) Then
            ' se intercambian los registros: el revisado va arriba
            'copio el elemento
            Item = Tbl.Items.Item(Indice)
            'borro los dos
            Tbl.Items.RemoveAt(Indice)
            'inserto los dos invertidos
            Tbl.Items.Insert(Indice + 1, Item)
            SaveTbl(ComboBoxTabla.SelectedIndex)
        End If
Fin:
    End Sub

    Private Sub ButtonWiz_Click(sender As System.Object, e As System.EventArgs) Handles ButtonWiz.Click
        ' ShowDialog blocks until the wizard closes; SaveTbl then records the rows Tbl holds at
        ' that point into the selected table.
        fTableWiz.Owner = Principal
        fTableWiz.ShowDialog()
        SaveTbl(ComboBoxTabla.SelectedIndex)
    End Sub

    Private Sub ButtonWizDordera_Click(sender As System.Object, e As System.EventArgs) Handles ButtonWizDordera.Click
        fTableWizDordera.Owner = Principal
        fTableWizDordera.ShowDialog()
        SaveTbl(ComboBoxTabla.SelectedIndex)
    End Sub

    ''' <summary>
    ''' Every table edit already calls SaveTbl, so the table being left is up to date in Raw/Conv
    ''' before RestoreTbl replaces the visible rows.
    ''' </summary>
    Private Sub ComboBoxTabla_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBoxTabla.SelectedIndexChanged
        RestoreTbl(ComboBoxTabla.SelectedIndex)
    End Sub

    ''' <summary>
    ''' Runs on every activation, refreshing translated captions and the free-space display.
    ''' </summary>
    Private Sub Macros_Activated(sender As System.Object, e As System.EventArgs) Handles Me.Activated
        LoadText()
        ListSize()
    End Sub

    Private Sub Macros_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load

        Dim cont As Int16

        LoadText()

        'popola i combo : macro number e macro EN 
        For cont = 0 To 39
            MacroNum.Items.Add(CStr(cont))
        Next
        MacroNum.SelectedIndex = 0

        'POWER UP MACRO
        PUM.Items.Add("--")
        For cont = 0 To 39
            PUM.Items.Add(CStr(cont))
        Next

        PUM.SelectedIndex = 0

        'WAKE UP MACRO
        WUM.Items.Add("--")
        For cont = 0 To 39
            WUM.Items.Add(CStr(cont))
        Next

        WUM.SelectedIndex = 0

        'TABLAS
        For cont = 0 To 1
            ComboBoxTabla.Items.Add(CStr(cont))
        Next
        ' Setting the index raises SelectedIndexChanged, which loads table 0 through RestoreTbl.
        ComboBoxTabla.SelectedIndex = 0
    End Sub

    Public Sub LoadText()

        AddBut.Text = fLang.Translate("Añadir Macro", -1)
        AddEqBut.Text = fLang.Translate("Añadir Ecuación", -1)
        DelBut.Text = fLang.Translate("Eliminar", -1)

        Label1.Text = fLang.Translate("Nombre:", -1)
        Label2.Text = fLang.Translate("Comando:", -1)
        Label4.Text = fLang.Translate("Macro / Ecuación:", -1)
        Label8.Text = fLang.Translate("Doble click para editar:", -1)

        GroupPUMMacro.Text = fLang.Translate("Macro de encendido", -1)
        LabelPUM.Text = fLang.Translate("La macro seleccionada se ejecutará automáticamente tras el encendido del dispositivo.", -1)

        GroupWUMMacro.Text = fLang.Translate("Macro de activación por imán", -1)
        LabelWUM.Text = fLang.Translate("La macro seleccionada se ejecutará automáticamente tras la activación por imán del dispositivo.", -1)

        GroupTbl.Text = fLang.Translate("Tablas de conversión", -1)
        LabelTbl.Text = fLang.Translate("Las tablas de conversión se emplean para convertir magnitudes con una relación no lineal.", -1)
        LabelUso.Text = fLang.Translate("Uso: TBLx(y)", -1)
        LabelUso1.Text = fLang.Translate("Retorna el valor de ingeniería de 'y' empleando la tabla 'x'.", -1)
        LabelTabla.Text = fLang.Translate("Tabla:", -1)
        LabelCrudo.Text = fLang.Translate("Crudo:", -1)
        LabelConv.Text = fLang.Translate("Convertido:", -1)
        ButtonAdd.Text = fLang.Translate("Añadir", -1)
        ButtonDel.Text = fLang.Translate("Quitar", -1)
        Tbl.Columns(0).Text = fLang.Translate("Valor crudo", -1)
        Tbl.Columns(1).Text = fLang.Translate("Valor convertido", -1)
        ButtonWiz.Text = fLang.Translate("Asistente Manning", -1)
        ButtonWizDordera.Text = fLang.Translate("Asistente Poleni", -1)

    End Sub

    ''' <summary>
    ''' The Static value persists between timer ticks, so visibility of the wake-up group is
    ''' recomputed only when CurrentDevice.ID changes; the initial -1 forces an update on the first
    ''' tick unless the ID is -1.
    ''' </summary>
    Private Sub FormLogicMan()
        Static lastdev As Integer = -1

        If lastdev <> CurrentDevice.ID Then       ' al cambio de dispositivo refresco
            lastdev = CurrentDevice.ID
            GroupWUMMacro.Visible = CurrentDevice.BatteryPowered
        End If
    End Sub

    ''' <summary>
    ''' Returns True when any pool entry contains MACROn=; the loop covers 56 entries, the number of
    ''' MacrosConf slots, and the Count guard avoids reading past the end.
    ''' </summary>
    Private Function MacroSearch(ByVal MacroIndex As Integer) As Boolean
        Dim valore As String
        Dim x As Int16
        Dim retval As Boolean
        retval = False
        valore = "MACRO" & MacroIndex & "="
        For x = 1 To 56
            If MacroPool.Items.Count >= x Then If MacroPool.Items(x - 1).Contains(valore) Then retval = True
        Next
        Return retval
    End Function


    ''' <summary>
    ''' Same scan as MacroSearch with the prefix Fn=.
    ''' </summary>
    Private Function EqSearch(ByVal MacroIndex As Integer) As Boolean
        Dim valore As String
        Dim x As Int16
        Dim retval As Boolean
        retval = False
        valore = "F" & MacroIndex & "="
        For x = 1 To 56
            If MacroPool.Items.Count >= x Then If MacroPool.Items(x - 1).Contains(valore) Then retval = True
        Next
        Return retval
    End Function

    Public Sub Clear()
        Dim cont As Int16
        Dim caont As Int16

        PUM.SelectedIndex = 0
        WUM.SelectedIndex = 0

        MacroNum.SelectedIndex = 0
        MacroCommand.Text = ""
        MacroName.Text = ""

        MacroPool.Items.Clear()
        Tbl.Items.Clear()
        ComboBoxTabla.SelectedIndex = 0

        For cont = 0 To 55
            MacrosConf.Text(cont) = ""
        Next

        'tabelle
        For cont = 0 To 1
            For caont = 0 To 31
                Raw(cont, caont) = ""
                Conv(cont, caont) = ""
            Next
        Next

        ' LoadData refills the lists from MacrosConf, now blank, but copies Raw/Conv back from
        ' ConvTableConf and the pickers from PowerUpMacro and WakeUpMacro, none of which Clear
        ' resets.
        LoadData()

    End Sub

    Public Sub LoadData()
        Dim count As Int16
        Dim counto As Int16

        MacroPool.Items.Clear()
        ' Empty slots are skipped, so gaps in MacrosConf are closed up in the pool.
        For count = 0 To 55
            If Not (MacrosConf.Text(count) = "") Then MacroPool.Items.Add(MacrosConf.Text(count))
        Next

        ListSize()

        ' For example PowerUpMacro 5 selects index 6, showing "5", and -1 selects "--".
        PUM.SelectedIndex = PowerUpMacro + 1
        WUM.SelectedIndex = WakeUpMacro + 1

        For count = 0 To 1
            For counto = 0 To 31
                Raw(count, counto) = ConvTableConf.Raw(count, counto)
                Conv(count, counto) = ConvTableConf.Conv(count, counto)
            Next
        Next

        RestoreTbl(ComboBoxTabla.SelectedIndex)

    End Sub

    Public Sub SaveData()
        Dim count As Int16
        Dim counto As Int16

        ' Writes all 56 slots, blanking those beyond the pool count so deleted entries are cleared
        ' from MacrosConf.
        For count = 1 To 56
            If MacroPool.Items.Count >= count Then
                MacrosConf.Text(count - 1) = MacroPool.Items(count - 1)
            Else
                MacrosConf.Text(count - 1) = ""
            End If
        Next
        PowerUpMacro = PUM.SelectedIndex - 1
        WakeUpMacro = WUM.SelectedIndex - 1

        For count = 0 To 1
            For counto = 0 To 31
                ConvTableConf.Raw(count, counto) = Raw(count, counto)
                ConvTableConf.Conv(count, counto) = Conv(count, counto)
            Next
        Next

    End Sub

    ''' <summary>
    ''' Writes the shared state rather than the controls; key names such as LINE( n) include a space
    ''' after the parenthesis and must match the ones RestoreConf reads.
    ''' </summary>
    Public Sub SaveConf(ByRef ini As IniFile)
        Dim cont As Int16
        Dim contsub As Int16

        'salvataggio delle macro
        For cont = 0 To 55
            ini.SetKeyValue(MacrosConf.Text(cont), "MACROS", "LINE( " & cont & ")")
        Next
        ini.SetKeyValue(PowerUpMacro, "MACROS", "POWER_UP")
        ini.SetKeyValue(WakeUpMacro, "MACROS", "WAKE_UP")
        'salvataggio tabelle
        For cont = 0 To 1
            For contsub = 0 To 31
                ini.SetKeyValue(ConvTableConf.Raw(cont, contsub), "CONV_TABLE( " & cont & ")", "RAW( " & contsub & ")")
                ini.SetKeyValue(ConvTableConf.Conv(cont, contsub), "CONV_TABLE( " & cont & ")", "CONV( " & contsub & ")")
            Next
        Next
    End Sub

    Public Sub RestoreConf()
        Dim cont As Int16
        Dim contsub As Int16
        Dim temp As String

        Clear()

        For cont = 0 To 55
            MacrosConf.Text(cont) = CurrentInifile.GetKeyValue("MACROS", "LINE( " & cont & ")")
        Next
        temp = CurrentInifile.GetKeyValue("MACROS", "POWER_UP")
        ' A missing or empty key maps to -1, which LoadData shows as "--"; any other value goes
        ' through Val.
        If temp = "" Then PowerUpMacro = -1 Else PowerUpMacro = Val(temp)

        temp = CurrentInifile.GetKeyValue("MACROS", "WAKE_UP")
        If temp = "" Then WakeUpMacro = -1 Else WakeUpMacro = Val(temp)

        For cont = 0 To 1
            For contsub = 0 To 31
                ConvTableConf.Raw(cont, contsub) = CurrentInifile.GetKeyValue("CONV_TABLE( " & cont & ")", "RAW( " & contsub & ")")
                ConvTableConf.Conv(cont, contsub) = CurrentInifile.GetKeyValue("CONV_TABLE( " & cont & ")", "CONV( " & contsub & ")")
            Next
        Next

        LoadData()
        SaveData()
    End Sub

    ''' <summary>
    ''' FormLogicMan is driven only from this tick, so the wake-up group follows device changes at
    ''' the timer interval.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        FormLogicMan()
    End Sub
End Class
End Namespace
