' Edits a list of phone numbers, the macro to run on a voice call and an acknowledgement flag, all
' held in ConfAutVoz. LoadData copies ConfAutVoz into the controls, and SaveData copies the
' controls back, setting Size and recomputing the CRC. Read and Write pass False or True to
' BackgroundWorkerComms, whose DoWork branches on that flag; after a successful read, the
' completion handler reloads the controls. SaveConf and RestoreConf map the same data to the
' "AUT_VOZ" section of an ini file, and a timer enables Read and Write only while the device is
' online and reports the voice-call macro feature.
Namespace UniversalConfigTool
Public Class Aut_Voz

    ''' <summary>
    ''' Set on the worker thread and cleared in RunWorkerCompleted, so the controls are reloaded
    ''' once per successful read and not after a later write.
    ''' </summary>
    Private ReadSuccessful As Boolean
    Private WriteSuccessful As Boolean

    Private Sub Aut_Voz_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        PBar.Maximum = ConfAutVoz.Size

        ' A macro of -1 means "No": LoadData adds 1 to it to pick list index 0.
        ConfAutVoz.Macro = -1

        LoadText()

    End Sub

    Public Sub LoadText()

        ACKCheck.Text = fLang.Translate("Habilitar acuse de recibo")
        Anadir.Text = fLang.Translate("Añadir")
        Del.Text = fLang.Translate("Borrar")
        MacroLabel.Text = fLang.Translate("Macro a ejecutar por llamada de voz:")
        PhoneLabel.Text = fLang.Translate("Telefono:")
        ReadBut.Text = fLang.Translate("Leer")
        SearchBut.Text = fLang.Translate("Buscar")
        StateLabel.Text = fLang.Translate("Preparado")
        WriteBut.Text = fLang.Translate("Escribir")

        Dim I As Short

        ' The list is rebuilt on every activation, and the selection is kept. Item 0 is
        ' "No" and items 1 to 40 are macros 0 to 39, so macro 5 is at index 6.
        Dim Sel As Integer = PNMacro.SelectedIndex
        PNMacro.Items.Clear()
        PNMacro.Items.Add(fLang.Translate("No"))
        For I = 0 To 39
            PNMacro.Items.Add(CStr(I))
        Next I
        PNMacro.SelectedIndex = If(Sel > 0, Sel, 0)

    End Sub

    Public Sub Clear()

        PhoneList.Items.Clear()

        PhoneText.Text = ""

        PNMacro.SelectedIndex = 0

        LoadData()

    End Sub

    Private Sub Anadir_Click(sender As Object, e As EventArgs) Handles Anadir.Click

        ' Empty text is not an error; it only clears and refocuses the box, and anything CheckInt
        ' rejects is refused with a message.
        If PhoneText.Text <> "" And CheckInt(PhoneText.Text) = False Then MsgBox(fLang.Translate("Número de teléfono inválido"), MsgBoxStyle.Exclamation) : PhoneText.Focus() : Exit Sub

        If PhoneText.Text <> "" Then

            ' The list holds at most 250 numbers, although ConfAutVoz.PhoneList slots 0 to 250 are
            ' used, so with a full list SaveData leaves slot 250 empty.
            If PhoneList.Items.Count >= 250 Then

                MsgBox(fLang.Translate("Imposible añadir, se ha alcanzado el número máximo de entradas en la lista de números autorizados"), MsgBoxStyle.Information)

            Else

                PhoneList.Items.Add(PhoneText.Text)

            End If

        End If

        PhoneText.Text = ""

        PhoneText.Focus()

    End Sub

    Private Sub Del_Click(sender As Object, e As EventArgs) Handles Del.Click

        If PhoneList.SelectedIndex <> -1 Then PhoneList.Items.RemoveAt(PhoneList.SelectedIndex)

    End Sub

    ''' <summary>
    ''' Starts at &amp;HFFFF and feeds each character of the first Size numbers, in list order, as
    ''' one ASCII byte to CRCUpdate. Size must already be current, as SaveData sets it just before
    ''' calling this; with an empty list the CRC stays &amp;HFFFF.
    ''' </summary>
    Public Sub CalcCRC()

        Dim CRC As Int32
        Dim I1 As Short
        Dim I2 As Short
        Dim I3 As Short
        Dim STRING1 As String

        CRC = &HFFFF&

        If ConfAutVoz.Size > 0 Then

            For I1 = 0 To ConfAutVoz.Size - 1

                STRING1 = ConfAutVoz.PhoneList(I1)

                I2 = STRING1.Length

                ' Mid$ is 1-based, so I3 runs from 1 to the length; "123" feeds the bytes for "1",
                ' "2" and "3" in turn.
                For I3 = 1 To I2

                    CRCUpdate(CRC, System.Text.Encoding.ASCII.GetBytes(Mid$(STRING1, I3, 1))(0))

                Next I3

            Next I1

        End If

        ConfAutVoz.CRC = CRC

    End Sub

    Private Sub SearchBut_Click(sender As Object, e As EventArgs) Handles SearchBut.Click

        Dim I As Short
        Dim E2 As Boolean

        If PhoneText.Text <> "" And CheckInt(PhoneText.Text) = False Then MsgBox(fLang.Translate("Número de teléfono inválido"), MsgBoxStyle.Exclamation) : PhoneText.Focus() : Exit Sub

        If PhoneText.Text <> "" Then

            E2 = False

            For I = 0 To PhoneList.Items.Count - 1

                ' Exact text match; only the first match is selected.
                If PhoneList.Items(I) = PhoneText.Text Then

                    PhoneList.SelectedIndex = I

                    E2 = True

                    PhoneList.Focus()

                    Exit For

                End If

            Next I

            If E2 = False Then

                MsgBox(fLang.Translate("No se ha encontrado"), MsgBoxStyle.Exclamation)

            End If

        End If

    End Sub

    Private Sub ReadBut_Click(sender As Object, e As EventArgs) Handles ReadBut.Click

        If BackgroundWorkerComms.IsBusy Then Exit Sub

        If ((CurrentDevice.Features And FEATURE_MACRO_ON_VOICE_CALL) = 0) Then MsgBox(fLang.Translate("ATENCIÓN: El firmware de su dispositivo no soporta la función de ejecución de macro por llamada perdida."), MsgBoxStyle.Exclamation, CurrentDevice.ModelName) : Exit Sub

        Cursor.Current = Cursors.WaitCursor

        ' The list is emptied now and refilled by LoadData only if the read succeeds.
        PhoneList.Items.Clear()

        StateLabel.Text = fLang.Translate("Leyendo...")

        ' Matches the value 250 that DoWork reports when a read succeeds, so the bar ends full.
        PBar.Maximum = 250

        BackgroundWorkerComms.RunWorkerAsync(False)

    End Sub

    Private Sub WriteBut_Click(sender As Object, e As EventArgs) Handles WriteBut.Click

        If BackgroundWorkerComms.IsBusy Then Exit Sub

        If ((CurrentDevice.Features And FEATURE_MACRO_ON_VOICE_CALL) = 0) Then MsgBox(fLang.Translate("ATENCIÓN: El firmware de su dispositivo no soporta la función de ejecución de macro por llamada perdida."), MsgBoxStyle.Exclamation, CurrentDevice.ModelName) : Exit Sub

        ' Copies the controls into ConfAutVoz and refreshes Size and CRC before the worker sends
        ' them.
        SaveData()

        Cursor.Current = Cursors.WaitCursor

        StateLabel.Text = fLang.Translate("Escribiendo...")

        ' DoWork reports Size on success, so the bar ends full; with an empty list both are 0.
        PBar.Maximum = ConfAutVoz.Size

        BackgroundWorkerComms.RunWorkerAsync(True)

    End Sub

    Public Sub LoadData()

        PhoneList.Items.Clear()

        ' Scans all 251 slots and skips empty ones, so gaps are closed up in the list.
        For I = 0 To 250

            If ConfAutVoz.PhoneList(I) <> "" Then PhoneList.Items.Add(ConfAutVoz.PhoneList(I))

        Next I

        ' Shifts the macro by one past the "No" item: -1 gives index 0, and macro 5 gives index 6.
        PNMacro.SelectedIndex = ConfAutVoz.Macro + 1

        If ConfAutVoz.SendAck = True Then
            ACKCheck.CheckState = CheckState.Checked
        Else
            ACKCheck.CheckState = CheckState.Unchecked
        End If

    End Sub

    Public Sub SaveData()

        ' Any statement that fails is skipped and the next one runs.
        On Error Resume Next

        ' Every slot past the list count is blanked, so numbers from a longer earlier list do not
        ' remain.
        For I = 0 To 250

            If I < PhoneList.Items.Count Then

                ConfAutVoz.PhoneList(I) = PhoneList.Items(I)

            Else

                ConfAutVoz.PhoneList(I) = ""

            End If

        Next I

        ConfAutVoz.Size = PhoneList.Items.Count

        CalcCRC()

        ' Compares with the translated "No", the text LoadText put at item 0; any other item is a
        ' macro number, and Val of "7" gives 7.
        If PNMacro.SelectedItem = fLang.Translate("No") Then

            ConfAutVoz.Macro = -1

        Else

            ConfAutVoz.Macro = Val(PNMacro.SelectedItem)

        End If

        ConfAutVoz.SendAck = (ACKCheck.CheckState = CheckState.Checked)

    End Sub

    Public Sub SaveConf(ByRef ini As IniFile)

        ini.SetKeyValue(ConfAutVoz.Macro, "AUT_VOZ", "MACRO")
        ini.SetKeyValue(BoolToString(ConfAutVoz.SendAck), "AUT_VOZ", "SEND_ACK")

        ' All 251 slots are written, empty ones included, under keys "TEL 0" to "TEL 250".
        For I As Short = 0 To 250

            ini.SetKeyValue(ConfAutVoz.PhoneList(I), "AUT_VOZ", "TEL " & I)

        Next

    End Sub

    Public Sub RestoreConf()

        ' Empties the controls before the ini values replace ConfAutVoz.
        Clear()

        ConfAutVoz.Macro = Val(CurrentInifile.GetKeyValue("AUT_VOZ", "MACRO"))
        ConfAutVoz.SendAck = StringToBool(CurrentInifile.GetKeyValue("AUT_VOZ", "SEND_ACK"))

        For I As Short = 0 To 250

            ConfAutVoz.PhoneList(I) = CurrentInifile.GetKeyValue("AUT_VOZ", "TEL " & I)

        Next

        ' LoadData shows the restored numbers with gaps closed, and SaveData then writes that
        ' compacted list back, setting Size and CRC to match.
        LoadData()

        SaveData()

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        ' The timer is stopped during the tick and restarted at the end, so ticks do not overlap.
        Timer1.Enabled = False

        If fComms.OnLine = True And ((CurrentDevice.Features And FEATURE_MACRO_ON_VOICE_CALL) = FEATURE_MACRO_ON_VOICE_CALL) Then

            WriteBut.Enabled = True

            ReadBut.Enabled = True

        Else

            WriteBut.Enabled = False

            ReadBut.Enabled = False

        End If

        Timer1.Enabled = True

    End Sub

    Private Sub Aut_Voz_Activated(sender As Object, e As EventArgs) Handles Me.Activated

        LoadText()

        ' Button state is polled only while this form is active, and Deactivate stops the timer.
        Timer1.Enabled = True

    End Sub

    Private Sub Aut_Voz_Deactivate(sender As Object, e As EventArgs) Handles Me.Deactivate

        Timer1.Enabled = False

    End Sub

    Private Sub BackgroundWorkerComms_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) _
Handles BackgroundWorkerComms.DoWork

        Dim worker As System.ComponentModel.BackgroundWorker = CType(sender, System.ComponentModel.BackgroundWorker)

        ' True comes from WriteBut and False from ReadBut.
        If (e.Argument = True) Then

            ' Let's write a record to the device
            WriteSuccessful = fComms.WriteAutVoz(worker)

            If (WriteSuccessful = True) Then

                ' The record was written with success
                worker.ReportProgress(ConfAutVoz.Size, fLang.Translate("Lista escrita con éxito"))

            Else

                ' Report failure
                worker.ReportProgress(0, fLang.Translate("¡Error!"))

            End If

        Else

            ' Let's read a record from the device
            ReadSuccessful = fComms.ReadAutVozList(worker)

            If (ReadSuccessful = True) Then

                ' The record was read with success
                worker.ReportProgress(250, fLang.Translate("Lista leída con éxito"))

            Else

                worker.ReportProgress(0, fLang.Translate("¡Error!"))

            End If

        End If

    End Sub

    Private Sub BackgroundWorkerComms_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorkerComms.ProgressChanged

        PBar.Value = e.ProgressPercentage

        ' An empty state string leaves the label text unchanged.
        If e.UserState <> "" Then StateLabel.Text = e.UserState

    End Sub

    Private Sub BackgroundWorkerComms_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) _
Handles BackgroundWorkerComms.RunWorkerCompleted

        If ReadSuccessful = True Then

            ' Cleared first so the next completion, which may be a write, does not reload the
            ' list.
            ReadSuccessful = False

            LoadData()

        End If

        Cursor.Current = Cursors.Default

    End Sub

End Class
End Namespace
