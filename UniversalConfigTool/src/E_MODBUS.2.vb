' Edits one MODBUS channel's settings and the MODBUS-TCP server list on this form. The three level
' buttons share a pattern: they copy a channel's eight action slots into the shared Actions
' buffer, open the action editor modally, and copy the buffer back. Index (set through
' ChangeIndex) and ConfSelect choose which channel and configuration those buttons touch. The
' server ListView is mirrored into the fourteen GeneralConf name and IP slots on every add or
' delete, and the dropdown and name lookup read those slots. The weekday check boxes convert to
' and from a seven-bit mask.
Imports UniversalConfigTool
Namespace UniversalConfigTool
Partial Public Class E_MODBUS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the eight high-level action slots of channel Index and configuration ConfSelect into
    ''' Actions, shows the editor, then stores whatever Actions holds once the dialog closes, so
    ''' edits made through that buffer are kept.
    ''' </summary>
    Private Sub BotonAlto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BotonAlto.MouseClick
        Dim i As Short
        For i = 0 To 7
            Actions(i) = MODBUSConf(Index).ActHi(ConfSelect, i)
        Next i
        ' The owner is set before ShowDialog so the editor opens as a child of Principal.
        fActEdit.Owner = Principal
        fActEdit.ShowDialog()
        For i = 0 To 7
            MODBUSConf(Index).ActHi(ConfSelect, i) = Actions(i)
        Next i
        ' Called after the write-back so the gear icon reflects the actions just stored.
        comprobar_icono_engranaje_acciones_configuradas()
    End Sub

    ''' <summary>
    ''' Same round trip as the high-level button, using the low-level slots ActLo.
    ''' </summary>
    Private Sub BotonBajo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BotonBajo.MouseClick
        Dim i As Short
        For i = 0 To 7
            Actions(i) = MODBUSConf(Index).ActLo(ConfSelect, i)
        Next i
        fActEdit.Owner = Principal
        fActEdit.ShowDialog()
        For i = 0 To 7
            MODBUSConf(Index).ActLo(ConfSelect, i) = Actions(i)
        Next
        comprobar_icono_engranaje_acciones_configuradas()

    End Sub

    ''' <summary>
    ''' Same round trip as the other level buttons, using the nominal-level slots ActNo.
    ''' </summary>
    Private Sub BotonNormal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BotonNormal.MouseClick
        Dim i As Short
        For i = 0 To 7
            Actions(i) = MODBUSConf(Index).ActNo(ConfSelect, i)
        Next i
        fActEdit.Owner = Principal
        fActEdit.ShowDialog()
        For i = 0 To 7
            MODBUSConf(Index).ActNo(ConfSelect, i) = Actions(i)
        Next i
        comprobar_icono_engranaje_acciones_configuradas()
    End Sub

    ''' <summary>
    ''' Defaults the mode to analog, then fills the flag, bit and warm-up period lists before the
    ''' captions are set.
    ''' </summary>
    Private Sub E_MODBUS_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        OptAnalog.Checked = True

        PopulateFlagCombo(FlagCombo)

        ComboBit.Items.Clear()
        Dim i As Short

        ' Each bit adds two entries, "= 1" then "= 0". Entry 2n is bit n set and entry 2n+1 is bit
        ' n clear, so "bit 3 = 0" sits at position 7. There are 64 entries in all.
        For i = 0 To 31
            ComboBit.Items.Add("bit " & i & " = 1")
            ComboBit.Items.Add("bit " & i & " = 0")
        Next i

        ' The period list is coarser as values grow. It holds 0 to 10 in steps of 1 (11 items), 15
        ' to 60 in steps of 5 (10), 70 to 300 in steps of 10 (24) and 320 to 600 in steps of 20
        ' (15), giving 60 items.
        ComboPeriodoGrupoSeleccionado.Items.Clear()

        For i = 0 To 10
            ComboPeriodoGrupoSeleccionado.Items.Add(CStr(i))
        Next i

        For i = 15 To 60 Step 5
            ComboPeriodoGrupoSeleccionado.Items.Add(CStr(i))
        Next i

        For i = 70 To 300 Step 10
            ComboPeriodoGrupoSeleccionado.Items.Add(CStr(i))
        Next i

        For i = 320 To 600 Step 20
            ComboPeriodoGrupoSeleccionado.Items.Add(CStr(i))
        Next i

        ' Runs last and also refills ComboLogOpt.
        LoadText()
    End Sub

    ''' <summary>
    ''' Sets captions by passing each Spanish source text to fLang.Translate with -1. The captions
    ''' given as literals stay the same in every language.
    ''' </summary>
    Public Sub LoadText()
        AlarmaHabil.Text = fLang.Translate("Habilitar alarma", -1)
        BotonAlto.Text = fLang.Translate("Nivel alto", -1)
        BotonBajo.Text = fLang.Translate("Nivel bajo", -1)
        BotonNormal.Text = fLang.Translate("Nivel nominal", -1)
        CheckDom.Text = fLang.Translate("Dom", -1)
        CheckLun.Text = fLang.Translate("Lun", -1)
        CheckMar.Text = fLang.Translate("Mar", -1)
        CheckMie.Text = fLang.Translate("Mié", -1)
        CheckJue.Text = fLang.Translate("Jue", -1)
        CheckVie.Text = fLang.Translate("Vie", -1)
        CheckSab.Text = fLang.Translate("Sáb", -1)
        Config0.Text = fLang.Translate("Configuración 0", -1)
        Config1.Text = fLang.Translate("Configuración 1", -1)
        Config2.Text = fLang.Translate("Configuración 2", -1)
        Config3.Text = fLang.Translate("Configuración 3", -1)
        FrameAcciones.Text = fLang.Translate("Acciones a ejecutar por alarma", -1)
        FrameAlarma.Text = fLang.Translate("Alarmas", -1)
        FrameConsigna.Text = fLang.Translate("Parámetros de consigna", -1)
        FrameConversion.Text = fLang.Translate("Parámetros conversión a unidad de ingeniería", -1)
        OptAnalog.Text = fLang.Translate("Analógica", -1)
        LabelMult.Text = fLang.Translate("Multiplicador:", -1)
        OptDigital.Text = fLang.Translate("Digital", -1)
        LabelTrueIf.Text = fLang.Translate("Verdadero si:", -1)
        FrameFlag.Text = fLang.Translate("Flag", -1)
        FrameHorario.Text = fLang.Translate("Rango horario de habilitación", -1)
        FrameInterface.Text = fLang.Translate("Modo", -1)
        FrameNombre.Text = fLang.Translate("Nombre", -1)
        FrameNotificacion.Text = fLang.Translate("Notificación por", -1)
        FrameTexto.Text = fLang.Translate("Texto de alarma", -1)
        FrameUnidad.Text = fLang.Translate("Unidad", -1)
        LabelTipo.Text = fLang.Translate("Tipo:", -1)
        LabelSlave.Text = fLang.Translate("Slave Addres:", -1)
        LabelRegAdd.Text = fLang.Translate("Reg. Addres:", -1)
        LabelFinal.Text = fLang.Translate("Final:", -1)
        LabelFlag.Text = fLang.Translate("Habilitar si", -1)
        LabelInicio.Text = fLang.Translate("Inicio:", -1)
        ' The label for notification over the cloud service is a fixed literal, not translated.
        NotGPRS.Text = "Zenrilin"
        NotNone.Text = fLang.Translate("No enviar aviso", -1)
        NotSMS.Text = "SMS"
        NotVoz.Text = fLang.Translate("SMS y llamada", -1)
        NotGPRSSMS.Text = fLang.Translate("Zenrilin y SMS", -1)
        NotGPRSVoz.Text = fLang.Translate("Zenrilin, SMS y llamada", -1)
        ReenvHabil.Text = fLang.Translate("Reenviar", -1)
        RestHabil.Text = fLang.Translate("Mensaje restauración", -1)
        HorarioHabil.Text = fLang.Translate("Siempre", -1)
        GroupBoxConfigGeneralModbus.Text = fLang.Translate("Configuración general MODBUS-RTU", -1)
        GroupBoxConfigGeneralModbusTcp.Text = fLang.Translate("Lista servidores MODBUS-TCP", -1)
        LabelServName.Text = fLang.Translate("Nombre:", -1)
        Anadir.Text = fLang.Translate("Añadir", -1)
        Borrar.Text = fLang.Translate("Borrar", -1)
        ListaServidores.Columns(0).Text = fLang.Translate("Nombre", -1)
        FrameVelocidad.Text = fLang.Translate("Parámetros serie", -1)
        LabelVelocidad.Text = fLang.Translate("Velocidad", -1)
        LabelBaudios.Text = fLang.Translate("Baudios", -1)
        LabelParidad.Text = fLang.Translate("Paridad", -1)
        LabelBStop.Text = "Bits stop"
        FrameMasterSlave.Text = fLang.Translate("Maestro / Esclavo", -1)
        MasterOpt.Text = fLang.Translate("Maestro", -1)
        SlaveOpt.Text = fLang.Translate("Esclavo", -1)
        LabelMySlvId.Text = "Slave Addr:"
        LabelLog.Text = fLang.Translate("Al registrar este canal:", -1)
        ' The list is cleared before the three options are added, so calling LoadText again keeps
        ' exactly three items, but any current selection is lost.
        ComboLogOpt.Items.Clear()
        ComboLogOpt.Items.Add(fLang.Translate("Salvar valor inmediato", -1))
        ComboLogOpt.Items.Add(fLang.Translate("Salvar promedio", -1))
        ComboLogOpt.Items.Add(fLang.Translate("Salvar promedio, mín., máx.", -1))
        LabelMax.Text = fLang.Translate("Alto:", -1)
        LabelMin.Text = fLang.Translate("Bajo:", -1)
        LabelHist.Text = fLang.Translate("Histéresis:", -1)
        LabelPersist.Text = fLang.Translate("Persisten:", -1)

        'Tab Grupos
        FrameConfigGrupoSeleccionado.Text = fLang.Translate("Configuración del grupo", -1) + " " + CStr(0)
        LabelPeriodGrupoSeleccionado.Text = fLang.Translate("Tiempo de calentamiento:", -1)
        LabelSalidaGrupoSeleccionado.Text = fLang.Translate("Alimentación desde salida:", -1)
        LabelSecGrupoSeleccionado.Text = fLang.Translate("Segundos", -1)
        LabelTensionGrupoSeleccionado.Text = fLang.Translate("Tensión de alimentación:", -1)
        LabelVoltiosGrupoSeleccionado.Text = fLang.Translate("Voltios", -1)

    End Sub

    ''' <summary>
    ''' Changes only which channel the level buttons read and write. The argument is only read even
    ''' though it is passed ByRef.
    ''' </summary>
    Public Sub ChangeIndex(ByRef NewIndex As Short)
        Index = NewIndex
    End Sub

    ''' <summary>
    ''' Adds a server only after four checks pass: the name is not empty, the IP is not all zeros,
    ''' the name is not already in the list (exact, case-sensitive match), and fewer than 14 rows
    ''' exist.
    ''' </summary>
    Private Sub Anadir_Click(sender As Object, e As EventArgs) Handles Anadir.Click
        Dim Name As String = ""
        Dim IP As String = ""

        Name = BoxServName.Text
        ' The masked box's display string is what gets stored as the IP and compared against the
        ' all-zero address.
        IP = BoxServIP.MaskedTextProvider.ToDisplayString()

        If Name = "" Then Exit Sub
        If IP = "000.000.000.000" Then Exit Sub

        For Each Existing As ListViewItem In ListaServidores.Items
            If Existing.Text = Name Then
                MsgBox("El nombre ya existe en la lista.", MsgBoxStyle.Information, CurrentDevice.ModelName)
                Exit Sub
            End If
        Next

        ' Fourteen is the number of GeneralConf slots that SaveMBTCPServ fills, indices 0 to 13.
        If ListaServidores.Items.Count >= 14 Then
            MsgBox(fLang.Translate("Lista llena", -1), MsgBoxStyle.Information, CurrentDevice.ModelName)
            Exit Sub
        End If

        Dim Server As New ListViewItem(Name)

        With Server
            .SubItems.Add(IP)
        End With

        ListaServidores.Items.Add(Server)
        BoxServName.Text = ""
        ' The inputs are reset to a blank name and the all-zero address, which the checks above
        ' reject.
        BoxServIP.Text = "000.000.000.000"

        BoxServName.Focus()

        ' Saved at once so GeneralConf always matches the visible list.
        SaveMBTCPServ()

    End Sub

    ''' <summary>
    ''' Removes the focused row and saves. If nothing is focused, FocusedItem raises an error and
    ''' the jump to err_ ends the handler without a change.
    ''' </summary>
    Private Sub Borrar_Click(sender As Object, e As EventArgs) Handles Borrar.Click

        On Error GoTo err_

        If ListaServidores.FocusedItem.Index <> -1 Then
            ListaServidores.Items.RemoveAt(ListaServidores.FocusedItem.Index)
            SaveMBTCPServ()
        End If

err_:

    End Sub

    ''' <summary>
    ''' Copies the focused server into the input boxes for re-entry. The original row stays in the
    ''' list.
    ''' </summary>
    Private Sub ListaServidores_DoubleClick(sender As Object, e As EventArgs) Handles ListaServidores.DoubleClick
        BoxServName.Text = ListaServidores.FocusedItem.Text
        BoxServIP.Text = ListaServidores.FocusedItem.SubItems(1).Text
    End Sub

    ''' <summary>
    ''' Rebuilds the dropdown on each click so it shows the servers saved most recently.
    ''' </summary>
    Private Sub ComboServIndex_Click(sender As Object, e As EventArgs) Handles ComboServIndex.Click
        UpdateMBTCPServDD()
    End Sub

    ''' <summary>
    ''' Writes the list rows in order into slots 0 to 13 and blanks every slot past the last row, so
    ''' deleted servers do not linger.
    ''' </summary>
    Private Sub SaveMBTCPServ()
        Dim i As Integer

        For i = 0 To 13
            If ListaServidores.Items.Count > i Then
                GeneralConf.mbtcpServName(i) = ListaServidores.Items(i).Text
                GeneralConf.mbtcpServIP(i) = ListaServidores.Items(i).SubItems(1).Text
            Else
                GeneralConf.mbtcpServName(i) = ""
                GeneralConf.mbtcpServIP(i) = ""
            End If
        Next i

        ' For example, with 3 servers listed, mbSrvSocketNum becomes 10.
        mbSrvSocketNum = 13 - ListaServidores.Items.Count

    End Sub

    ''' <summary>
    ''' Rebuilds the list from the GeneralConf slots and skips empty names. SaveMBTCPServ packs the
    ''' rows from slot 0, so their order is kept.
    ''' </summary>
    Private Sub LoadMBTCPServ()
        Dim Server As ListViewItem

        ListaServidores.Items.Clear()

        For i As Integer = 0 To 13
            If GeneralConf.mbtcpServName(i) <> "" Then
                Server = New ListViewItem(GeneralConf.mbtcpServName(i))

                With Server
                    .SubItems.Add(GeneralConf.mbtcpServIP(i))
                End With

                ListaServidores.Items.Add(Server)

            End If
        Next i

    End Sub

    ''' <summary>
    ''' Returns the first slot whose name matches exactly, or -1.
    ''' </summary>
    Public Function mbtcpServNameToServIndex(ServName As String) As Integer

        ' An empty name returns -1 before the scan, so blank slots can never be matched.
        If ServName = "" Then
            mbtcpServNameToServIndex = -1
            Exit Function
        End If

        For i As Integer = 0 To 13
            If GeneralConf.mbtcpServName(i) = ServName Then
                mbtcpServNameToServIndex = i
                Exit Function
            End If
        Next

        mbtcpServNameToServIndex = -1

    End Function

    ''' <summary>
    ''' Repopulates the dropdown from the non-empty slots. The earlier text is put back even if that
    ''' server no longer exists.
    ''' </summary>
    Private Sub UpdateMBTCPServDD()
        Dim OldText As String

        OldText = ComboServIndex.Text
        ComboServIndex.Items.Clear()

        For i As Integer = 0 To 13
            If GeneralConf.mbtcpServName(i) <> "" Then
                ComboServIndex.Items.Add(GeneralConf.mbtcpServName(i))
            End If
        Next i

        If OldText <> "" Then
            ComboServIndex.Text = OldText
        End If

    End Sub

    ''' <summary>
    ''' Builds a weekday mask with Monday as 1, then doubling each day, up to Sunday as 64. Monday,
    ''' Friday and Sunday checked give 1 + 16 + 64 = 81.
    ''' </summary>
    Private Function GetWeek() As Byte
        Dim Week As Byte = 0

        If CheckLun.CheckState = CheckState.Checked Then
            Week = Week Or 1
        End If
        If CheckMar.CheckState = CheckState.Checked Then
            Week = Week Or 2
        End If
        If CheckMie.CheckState = CheckState.Checked Then
            Week = Week Or 4
        End If
        If CheckJue.CheckState = CheckState.Checked Then
            Week = Week Or 8
        End If
        If CheckVie.CheckState = CheckState.Checked Then
            Week = Week Or 16
        End If
        If CheckSab.CheckState = CheckState.Checked Then
            Week = Week Or 32
        End If
        If CheckDom.CheckState = CheckState.Checked Then
            Week = Week Or 64
        End If

        GetWeek = Week

    End Function


    ''' <summary>
    ''' Reverses GetWeek: each box is checked when its bit is set. A value of 81 checks Monday,
    ''' Friday and Sunday, and bit 128 is ignored.
    ''' </summary>
    Private Sub SetWeek(ByRef Week As Byte)
        CheckLun.CheckState = IIf((Week And 1) = 0, CheckState.Unchecked, CheckState.Checked)
        CheckMar.CheckState = IIf((Week And 2) = 0, CheckState.Unchecked, CheckState.Checked)
        CheckMie.CheckState = IIf((Week And 4) = 0, CheckState.Unchecked, CheckState.Checked)
        CheckJue.CheckState = IIf((Week And 8) = 0, CheckState.Unchecked, CheckState.Checked)
        CheckVie.CheckState = IIf((Week And 16) = 0, CheckState.Unchecked, CheckState.Checked)
        CheckSab.CheckState = IIf((Week And 32) = 0, CheckState.Unchecked, CheckState.Checked)
        CheckDom.CheckState = IIf((Week And 64) = 0, CheckState.Unchecked, CheckState.Checked)

    End Sub
End Class
End Namespace
