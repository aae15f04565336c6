' Edits one OneWireConf entry, chosen by Index and ConfSelect, from a form. The three action
' buttons all do the same round trip. They copy eight slots of the entry into the shared Actions
' array, show fActEdit modally over Principal, copy Actions back, and refresh the gear icon. The
' read-ID handler holds fComms.CommsSem for one request and reply, then formats the reply into the
' ID box. Loading fills FlagCombo and then runs LoadText.
Namespace UniversalConfigTool
Partial Public Class E_OneWire
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents label fields numbered 0 to 5 for units and 0 to 15 for each of the two name sets,
    ''' so each index maps to one control.
    ''' </summary>
    Public WithEvents _Label_MAT_Unit_5 As System.Windows.Forms.Label
    Public WithEvents _Label_MAT_Unit_4 As System.Windows.Forms.Label
    Public WithEvents _Label_MAT_Unit_3 As System.Windows.Forms.Label
    Public WithEvents _Label_MAT_Unit_2 As System.Windows.Forms.Label
    Public WithEvents _Label_MAT_Unit_1 As System.Windows.Forms.Label
    Public WithEvents _Label_MAT_Unit_0 As System.Windows.Forms.Label
    Public WithEvents _Label_MAT_Name_15 As System.Windows.Forms.Label
    Public WithEvents _Label_MAT_Name_14 As System.Windows.Forms.Label
    Public WithEvents _Label_MAT_Name_13 As System.Windows.Forms.Label
    Public WithEvents _Label_MAT_Name_12 As System.Windows.Forms.Label
    Public WithEvents _Label_MAT_Name_11 As System.Windows.Forms.Label
    Public WithEvents _Label_MAT_Name_10 As System.Windows.Forms.Label
    Public WithEvents _Label_MAT_Name_9 As System.Windows.Forms.Label
    Public WithEvents _Label_MAT_Name_8 As System.Windows.Forms.Label
    Public WithEvents _Label_MAT_Name_7 As System.Windows.Forms.Label
    Public WithEvents _Label_MAT_Name_6 As System.Windows.Forms.Label
    Public WithEvents _Label_MAT_Name_5 As System.Windows.Forms.Label
    Public WithEvents _Label_MAT_Name_4 As System.Windows.Forms.Label
    Public WithEvents _Label_MAT_Name_3 As System.Windows.Forms.Label
    Public WithEvents _Label_MAT_Name_2 As System.Windows.Forms.Label
    Public WithEvents _Label_MAT_Name_1 As System.Windows.Forms.Label
    Public WithEvents _Label_MAT_Name_0 As System.Windows.Forms.Label
    Public WithEvents _Label_RMAT_Name_15 As System.Windows.Forms.Label
    Public WithEvents _Label_RMAT_Name_14 As System.Windows.Forms.Label
    Public WithEvents _Label_RMAT_Name_13 As System.Windows.Forms.Label
    Public WithEvents _Label_RMAT_Name_12 As System.Windows.Forms.Label
    Public WithEvents _Label_RMAT_Name_11 As System.Windows.Forms.Label
    Public WithEvents _Label_RMAT_Name_10 As System.Windows.Forms.Label
    Public WithEvents _Label_RMAT_Name_9 As System.Windows.Forms.Label
    Public WithEvents _Label_RMAT_Name_8 As System.Windows.Forms.Label
    Public WithEvents _Label_RMAT_Name_7 As System.Windows.Forms.Label
    Public WithEvents _Label_RMAT_Name_6 As System.Windows.Forms.Label
    Public WithEvents _Label_RMAT_Name_5 As System.Windows.Forms.Label
    Public WithEvents _Label_RMAT_Name_4 As System.Windows.Forms.Label
    Public WithEvents _Label_RMAT_Name_3 As System.Windows.Forms.Label
    Public WithEvents _Label_RMAT_Name_2 As System.Windows.Forms.Label
    Public WithEvents _Label_RMAT_Name_1 As System.Windows.Forms.Label
    Public WithEvents _Label_RMAT_Name_0 As System.Windows.Forms.Label
    Public WithEvents ImagenAlturaNivel As System.Windows.Forms.PictureBox
    Public WithEvents HoraFinal As CustomDateTimePicker
    Public WithEvents HoraInicio As CustomDateTimePicker

    ''' <summary>
    ''' Actions is shared state, so it is filled right before ShowDialog and read right after it.
    ''' Whatever the dialog leaves in slots 0 to 7 replaces the ActHi values for this entry and
    ''' ConfSelect.
    ''' </summary>
    Private Sub BotonAlto_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BotonAlto.MouseClick

        For b As Short = 0 To 7
            Actions(b) = OneWireConf(Index).ActHi(ConfSelect, b)
        Next
        fActEdit.Owner = Principal
        fActEdit.ShowDialog()
        For b As Short = 0 To 7
            OneWireConf(Index).ActHi(ConfSelect, b) = Actions(b)
        Next
        ' Runs after the copy-back so the icon reflects the values just stored.
        comprobar_icono_engranaje_acciones_configuradas()
    End Sub

    ''' <summary>
    ''' Same round trip as BotonAlto_Click, applied to the ActLo slots.
    ''' </summary>
    Private Sub BotonBajo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BotonBajo.MouseClick

        For b As Short = 0 To 7
            Actions(b) = OneWireConf(Index).ActLo(ConfSelect, b)
        Next
        fActEdit.Owner = Principal
        fActEdit.ShowDialog()
        For b As Short = 0 To 7
            OneWireConf(Index).ActLo(ConfSelect, b) = Actions(b)
        Next
        comprobar_icono_engranaje_acciones_configuradas()
    End Sub

    Private Sub BotonLeerId_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BotonLeerId.Click
        Dim b As String
        Dim I As Short

        ' Shown before the lock is taken, so the user confirms that only one probe is connected
        ' before the read starts.
        MsgBox(fLang.Translate("Recuerde que sólo debe haber una sonda conectada"), MsgBoxStyle.OkOnly, CurrentDevice.ModelName)


        ' Held across the send and the parsing, because RxBuf and GetField both read the reply of
        ' this exchange. It pairs with ReleaseMutex at the end of the method.
        fComms.CommsSem.WaitOne()
        fComms.TxSer("#FA", 5000)

        ' Only a reply beginning with #05 updates ID; any other reply leaves the box as it was.
        If (Mid$(fComms.RxBuf, 1, 3) = "#05") Then
            b = Mid$(fComms.RxBuf, 4, 3)

            ' Example: if characters 4 to 6 are 040 and fields 2 to 8 are 1, 23, 255, 0, 7, 9, 12,
            ' the text becomes 040.001.023.255.000.007.009.012. That is eight dot-separated
            ' groups, with each field padded to three digits.
            For I = 2 To 8
                b = b & "." & fComms.GetField(I, "").PadLeft(3, "0"c)
            Next

            ID.Text = ""
            ID.Text = b
        End If

        fComms.CommsSem.ReleaseMutex()
    End Sub

    ''' <summary>
    ''' Same round trip as BotonAlto_Click, applied to the ActNo slots.
    ''' </summary>
    Private Sub BotonNormal_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BotonNormal.MouseClick

        For b As Short = 0 To 7
            Actions(b) = OneWireConf(Index).ActNo(ConfSelect, b)
        Next
        fActEdit.Owner = Principal
        fActEdit.ShowDialog()
        For b As Short = 0 To 7
            OneWireConf(Index).ActNo(ConfSelect, b) = Actions(b)
        Next
        comprobar_icono_engranaje_acciones_configuradas()
    End Sub

    Private Sub E_OneWire_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PopulateFlagCombo(FlagCombo)

        LoadText()
    End Sub

End Class
End Namespace
