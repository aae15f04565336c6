' Holds the event handlers of the analog input configuration form. The High, Low and Normal
' buttons each copy eight action slots into the shared Actions buffer. They then open the fActEdit
' dialog and copy the buffer back into AnalogConf(Index) for the selected configuration
' ConfSelect. The wizard buttons open modal helper dialogs owned by Principal and copy their
' results into the form's fields. Load fills the combo boxes and then calls LoadText.
Namespace UniversalConfigTool
Partial Public Class E_Analog
    Inherits System.Windows.Forms.Form

    Public WithEvents HoraFinal As CustomDateTimePicker
    Public WithEvents HoraInicio As CustomDateTimePicker

    ''' <summary>
    ''' Actions is a buffer shared with fActEdit. The dialog's result is copied back whatever way it
    ''' closes, so a cancel keeps whatever the buffer holds.
    ''' </summary>
    Private Sub BotonAlto_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BotonAlto.Click

        Dim i As Short

        For i = 0 To 7
            Actions(i) = AnalogConf(Index).ActHi(ConfSelect, i)
        Next i

        fActEdit.Owner = Principal
        fActEdit.ShowDialog()

        For i = 0 To 7
            AnalogConf(Index).ActHi(ConfSelect, i) = Actions(i)
        Next i

        ' Runs after the write-back so the gear icon reflects the updated actions.
        comprobar_icono_engranaje_acciones_configuradas()

    End Sub

    ''' <summary>
    ''' Same round trip as the High button, but through the ActLo slots.
    ''' </summary>
    Private Sub BotonBajo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BotonBajo.Click

        Dim i As Short

        For i = 0 To 7
            Actions(i) = AnalogConf(Index).ActLo(ConfSelect, i)
        Next i

        fActEdit.Owner = Principal
        fActEdit.ShowDialog()

        For i = 0 To 7
            AnalogConf(Index).ActLo(ConfSelect, i) = Actions(i)
        Next i

        comprobar_icono_engranaje_acciones_configuradas()

    End Sub

    ''' <summary>
    ''' Same round trip as the High button, but through the ActNo slots.
    ''' </summary>
    Private Sub BotonNormal_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BotonNormal.Click

        Dim i As Short

        For i = 0 To 7
            Actions(i) = AnalogConf(Index).ActNo(ConfSelect, i)
        Next i

        fActEdit.Owner = Principal
        fActEdit.ShowDialog()

        For i = 0 To 7
            AnalogConf(Index).ActNo(ConfSelect, i) = Actions(i)
        Next i

        comprobar_icono_engranaje_acciones_configuradas()

    End Sub
    Private Sub ButtonWiz_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonWiz.Click
        fLevelWizard.Owner = Principal
        fLevelWizard.ShowDialog()
        If fLevelWizard.Success Then
            ' Str pads non-negative numbers with a leading space, so 4 becomes " 4".
            IE.Text = Str(fLevelWizard.IE)
            FE.Text = Str(fLevelWizard.FE)
            EqIE.Text = Str(fLevelWizard.EqIE)
            EqFE.Text = Str(fLevelWizard.EqFE)
            Dim mode As String = fLevelWizard.Mode
            ' Any mode other than CURRENT or VOLTAGE leaves both option buttons as they were.
            If mode = "CURRENT" Then Int_4_20.Checked = True Else If mode = "VOLTAGE" Then Int_0_10.Checked = True
        End If

    End Sub

    Private Sub ButtonCal_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonCal.Click
        ' The index is set before ShowDialog so the calibration dialog works on this input.
        fCalWizard.AnalogInputIndex = Index
        fCalWizard.Owner = Principal
        fCalWizard.ShowDialog()

    End Sub

    Private Sub ButtonNameWiz_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonNameWiz.Click
        fNameWizard.Owner = Principal
        fNameWizard.chName = Nombre.Text
        fNameWizard.ShowDialog()
        ' An empty name from the wizard leaves the current name unchanged.
        If fNameWizard.chName <> "" Then Nombre.Text = fNameWizard.chName
    End Sub

    Private Sub E_Analog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim i As Short

        ' Fill Flag Combo
        PopulateFlagCombo(FlagCombo)

        ' Fill Transient Combo
        ComboPeriodoGrupoSeleccionado.Items.Clear()
        ' The four loops add 11, 10, 24 and 15 entries, 60 in total. Steps widen from 1 up to 20
        ' as values grow to 600.
        For i = 0 To 10 Step 1
            ComboPeriodoGrupoSeleccionado.Items.Add(CStr(i))
        Next

        For i = 15 To 60 Step 5
            ComboPeriodoGrupoSeleccionado.Items.Add(CStr(i))
        Next

        For i = 70 To 300 Step 10
            ComboPeriodoGrupoSeleccionado.Items.Add(CStr(i))
        Next

        For i = 320 To 600 Step 20
            ComboPeriodoGrupoSeleccionado.Items.Add(CStr(i))
        Next

        ComboBoxFE_Press.Items.Clear()
        ComboBoxFE_Press.Items.Add("0-10 Bar")
        ComboBoxFE_Press.Items.Add("0-20 Bar")
        ComboBoxFE_Press.Items.Add("0-1 Bar")

        ComboBoxUnitPress.Items.Clear()
        ComboBoxUnitPress.Items.Add("Bar")
        ComboBoxUnitPress.Items.Add("mH2O")
        ComboBoxUnitPress.Items.Add("KPa")
        ComboBoxUnitPress.Items.Add("PSI")

        ' Fill all fields
        LoadText()

    End Sub

End Class
End Namespace
