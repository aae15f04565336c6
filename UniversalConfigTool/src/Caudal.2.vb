' Edits one flow (pulse-counting) input entry, CaudalConf(Index), and its alarm settings for the
' configuration slot chosen by ConfSelect. LoadText fills the unit combo and captions with
' translated text, and LoadData copies the stored entry into the controls. CalcRatio turns pulse
' weight, time base and unit choice into the coefficient shown in Ratio, and LoadData works that
' choice back out from the stored ratio. The three level buttons pass eight action slots through
' the shared Actions array to the modal fActEdit form and copy the edited slots back. ChangeIndex
' sets Index, which LoadData and the button handlers all read.
Namespace UniversalConfigTool
Partial Public Class Caudal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Ratio = PulseWeight / Divisor / (TimeBase / QueB). For example, time base 60, one unit per
    ''' pulse (PulseWeight 1000) and m3/hora (Divisor 1000, QueB 3600) give 1000 / 1000 / (60 /
    ''' 3600) = 60. With litros/minuto (1, 60) the same inputs give 1000.
    ''' </summary>
    Private Sub CalcRatio()
        Dim TimeBase As Single
        Dim PulseWeight As Single
        Dim Divisor As Single
        Dim Que As Single
        Dim QueB As Short

        ' Val reads the leading number in the selected item's text, so an item with no leading
        ' number, or no selection, gives 0.
        TimeBase = Val(ComboTimeBase.SelectedItem)
        ' Scaled by 1000 so the stored pulse weight is in thousandths of the entered unit, and
        ' LoadData divides by 1000 to show it again.
        PulseWeight = Val(TextPulsos.Text) * 1000

        ' These indices follow the item order that LoadText adds to ComboEq. Index 0 ("make a
        ' selection") and no selection both leave Divisor at 0.
        Select Case ComboEq.SelectedIndex()
            Case 0 : Divisor = 0 : QueB = 0
            Case 1 : Divisor = 1 : QueB = 1
            Case 2 : Divisor = 1 : QueB = 60
            Case 3 : Divisor = 1000 : QueB = 3600
            Case 4 : Divisor = 1000 : QueB = 3600
        End Select

        ' When Divisor is 0 the test fails and Ratio keeps its old text. Every case with a nonzero
        ' Divisor also has a nonzero QueB, so TimeBase / QueB is defined.
        If (PulseWeight <> 0 And Divisor <> 0 And TimeBase <> 0) Then
            Que = PulseWeight / Divisor / (TimeBase / QueB)
            Ratio.Text = MyStr(Que)
        End If
    End Sub
    ''' <summary>
    ''' Copies the eight high-level action slots into Actions, shows the editor, then writes
    ''' whatever Actions holds back into the entry. ShowDialog blocks until fActEdit closes, so the
    ''' copy-back sees the edits.
    ''' </summary>
    Private Sub BotonAlto_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BotonAlto.MouseClick
        Dim count As Short

        For count = 0 To 7
            Actions(count) = CaudalConf(Index).ActHi(ConfSelect, count)
        Next count

        fActEdit.Owner = Principal
        fActEdit.ShowDialog()

        For count = 0 To 7
            ' The copy-back runs however the dialog was closed.
            CaudalConf(Index).ActHi(ConfSelect, count) = Actions(count)
        Next count

        ' Refreshes the gear icon now that the stored actions may have changed.
        comprobar_icono_engranaje_acciones_configuradas()
    End Sub
    ''' <summary>
    ''' Same round trip as BotonAlto_Click, on the low-level slots in ActLo.
    ''' </summary>
    Private Sub BotonBajo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BotonBajo.MouseClick
        Dim count As Short

        For count = 0 To 7
            Actions(count) = CaudalConf(Index).ActLo(ConfSelect, count)
        Next count

        fActEdit.Owner = Principal
        fActEdit.ShowDialog()

        For count = 0 To 7
            CaudalConf(Index).ActLo(ConfSelect, count) = Actions(count)
        Next count

        comprobar_icono_engranaje_acciones_configuradas()
    End Sub
    ''' <summary>
    ''' Same round trip again, on the nominal-level slots in ActNo.
    ''' </summary>
    Private Sub BotonNormal_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BotonNormal.MouseClick
        Dim count As Short

        For count = 0 To 7
            Actions(count) = CaudalConf(Index).ActNo(ConfSelect, count)
        Next count

        fActEdit.Owner = Principal
        fActEdit.ShowDialog()

        For count = 0 To 7
            CaudalConf(Index).ActNo(ConfSelect, count) = Actions(count)
        Next count

        comprobar_icono_engranaje_acciones_configuradas()
    End Sub

    ''' <summary>
    ''' The flag combo is populated before LoadText sets captions and resets ComboEq to its first
    ''' item.
    ''' </summary>
    Private Sub Caudal_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PopulateFlagCombo(FlagCombo)
        LoadText()
    End Sub
    Public Sub LoadText()
        ' Clearing first lets LoadText run again to refresh captions without adding duplicate
        ' items.
        ComboEq.Items.Clear()
        ComboEq.Items.Add(fLang.Translate("Haga selección", -1))
        ComboEq.Items.Add(fLang.Translate("Litros / segundo", -1))
        ComboEq.Items.Add(fLang.Translate("Litros / minuto", -1))
        ComboEq.Items.Add(fLang.Translate("m3 / hora", -1))
        ComboEq.Items.Add(fLang.Translate("KW / hora", -1))
        ' Starts on the placeholder item, for which CalcRatio computes nothing.
        ComboEq.SelectedIndex = 0

        AlarmaHabil.Text = fLang.Translate("Habilitar alarma", -1)

        BotonAlto.Text = fLang.Translate("Nivel alto", -1)
        BotonBajo.Text = fLang.Translate("Nivel bajo", -1)
        BotonNormal.Text = fLang.Translate("Nivel nominal", -1)

        Me.Text = fLang.Translate("Configuración entrada caudal", -1)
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
        FrameConversion.Text = fLang.Translate("Equivalencia pulsos - unidad de ingeniería", -1)
        FrameFlag.Text = fLang.Translate("Flag", -1)
        FrameHorario.Text = fLang.Translate("Rango horario de habilitación", -1)
        FrameInterface.Text = fLang.Translate("Modo", -1)
        FrameNombre.Text = fLang.Translate("Nombre", -1)
        FrameNotificacion.Text = fLang.Translate("Notificación por", -1)
        FrameTexto.Text = fLang.Translate("Texto de alarma", -1)
        FrameTimeBase.Text = fLang.Translate("Base de tiempo", -1)
        FrameUnidad.Text = fLang.Translate("Unidad", -1)

        Int_Habil.Text = fLang.Translate("Habil.", -1)
        Int_NoHabil.Text = fLang.Translate("No Habil.", -1)

        LabelRatio.Text = fLang.Translate("Coeficiente:", -1)

        Label100.Text = fLang.Translate("Histéresis:", -1)
        Label6.Text = fLang.Translate("Persisten:", -1)
        Label101.Text = fLang.Translate("Bajo:", -1)
        Label7.Text = fLang.Translate("Alto:", -1)
        Label8.Text = fLang.Translate("Seg.", -1)
        LabelFinal.Text = fLang.Translate("Final:", -1)
        LabelFlag.Text = fLang.Translate("Habilitar si", -1)
        LabelInicio.Text = fLang.Translate("Inicio:", -1)

        ' These captions are set directly rather than passed through fLang.Translate.
        NotGPRS.Text = "Zenrilin"
        NotNone.Text = fLang.Translate("No enviar aviso", -1)
        NotSMS.Text = "SMS"
        NotVoz.Text = fLang.Translate("SMS y llamada", -1)
        NotGPRSSMS.Text = fLang.Translate("Zenrilin y SMS", -1)
        NotGPRSVoz.Text = fLang.Translate("Zenrilin, SMS y llamada", -1)
        ReenvHabil.Text = fLang.Translate("Reenviar", -1)
        RestHabil.Text = fLang.Translate("Mensaje restauración", -1)
        HorarioHabil.Text = fLang.Translate("Siempre", -1)

        Notice.Text = fLang.Translate("* La persistencia se expresa en ciclos de la base de tiempo. T= Persistencia * Base de tiempos.", -1)
        LabelCaudalEn.Text = fLang.Translate("El caudal se debe expresar en:", -1)
        LabelPulsoPasan.Text = fLang.Translate("Por cada pulso pasan:", -1)


        Ayuda.Text = fLang.Translate("Ayuda", -1)
        Help.Text = fLang.Translate("Sitúe el cursor sobre los controles para obtener ayuda.", -1)

        _FrameTotal.Text = fLang.Translate("Totalizador", -1)
        _LabelT.Text = fLang.Translate("Un pulso equivale a:", -1)
        _LabelNombre.Text = fLang.Translate("Nombre:", -1)
        _LoadButton.Text = fLang.Translate("Inicializar", -1)

        GroupBidir0.Text = fLang.Translate("Caudal bidireccional en canal 0", -1)
        GroupBidir2.Text = fLang.Translate("Caudal bidireccional en canal 2", -1)

        CheckBidir0.Text = fLang.Translate("Habil.", -1)
        CheckBidir2.Text = fLang.Translate("Habil.", -1)

        LabelBidir0A.Text = fLang.Translate("ED0 entrada pulsos.", -1)
        LabelBidir0B.Text = fLang.Translate("ED1 entrada dirección.", -1)
        LabelBidir2A.Text = fLang.Translate("ED2 entrada pulsos.", -1)
        LabelBidir2B.Text = fLang.Translate("ED3 entrada dirección.", -1)
    End Sub

    ''' <summary>
    ''' NewIndex is only read. LoadData and the button handlers use the Index it sets.
    ''' </summary>
    Public Sub ChangeIndex(ByRef NewIndex As Short)
        Index = NewIndex
    End Sub
    ''' <summary>
    ''' IntSelect stores any value, but only 0 and 6 select a mode button. Other values leave both
    ''' buttons as they were.
    ''' </summary>
    Private Sub SetInterface(ByVal Interfaz As Short)
        IntSelect = Interfaz

        Select Case Interfaz
            Case 0 : Int_NoHabil.Checked = True
            Case 6 : Int_Habil.Checked = True
        End Select
    End Sub

    ''' <summary>
    ''' Builds a day mask with Monday = 1, Tuesday = 2 and so on up to Sunday = 64. For example,
    ''' Monday and Wednesday checked give 1 Or 4 = 5.
    ''' </summary>
    Private Function GetWeek() As Byte
        Dim Week As Byte

        Week = 0

        If CheckLun.CheckState = System.Windows.Forms.CheckState.Checked Then Week = Week Or 1
        If CheckMar.CheckState = System.Windows.Forms.CheckState.Checked Then Week = Week Or &H2S
        If CheckMie.CheckState = System.Windows.Forms.CheckState.Checked Then Week = Week Or &H4S
        If CheckJue.CheckState = System.Windows.Forms.CheckState.Checked Then Week = Week Or &H8S
        If CheckVie.CheckState = System.Windows.Forms.CheckState.Checked Then Week = Week Or &H10S
        If CheckSab.CheckState = System.Windows.Forms.CheckState.Checked Then Week = Week Or &H20S
        If CheckDom.CheckState = System.Windows.Forms.CheckState.Checked Then Week = Week Or &H40S

        Return Week
    End Function
    ''' <summary>
    ''' Inverse of GetWeek on the same bit layout. The values 0 and 1 assigned here are
    ''' CheckState.Unchecked and CheckState.Checked.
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

    Public Sub LoadData()
        Dim Que As Single

        Nombre.Text = CaudalConf(Index).Nombre
        Unidad.Text = CaudalConf(Index).Unidad
        Call SetInterface(CaudalConf(Index).Interfaz)

        ' Maps the stored time base in seconds to a ComboTimeBase position. For example, 300 gives
        ' 1 and 1200 gives 4, and a stored 0 also shows position 1.
        Select Case CaudalConf(Index).TimeBase
            Case 0 : ComboTimeBase.SelectedIndex = 1
            Case 1 To 60 : ComboTimeBase.SelectedIndex = 0
            Case 61 To 300 : ComboTimeBase.SelectedIndex = 1
            Case 301 To 600 : ComboTimeBase.SelectedIndex = 2
            Case 601 To 900 : ComboTimeBase.SelectedIndex = 3
            Case 901 To 1800 : ComboTimeBase.SelectedIndex = 4
            Case Is > 1801 : ComboTimeBase.SelectedIndex = 5
        End Select

        Ratio.Text = MyStr(CaudalConf(Index).Ratio)
        ' Shows the stored pulse weight back in the unit entered in CalcRatio.
        TextPulsos.Text = MyStr(CaudalConf(Index).PulseWeight / 1000)
        ' Each configuration slot has its own Eq value, which selects the flag combo entry.
        SetFlagCombo(FlagCombo, CaudalConf(Index).Eq(ConfSelect))

        ' Solving CalcRatio's formula gives TimeBase * Ratio / PulseWeight = QueB / Divisor. That
        ' is 1 for litros/segundo, 60 for litros/minuto and 3.6 for both m3/hora and KW/hora.
        ' Rounding to one decimal absorbs Single precision loss.
        If CaudalConf(Index).PulseWeight > 0 Then
            Que = CaudalConf(Index).TimeBase * CaudalConf(Index).Ratio / CaudalConf(Index).PulseWeight
            Que = Math.Round(Que, 1)
        Else
            Que = 0
        End If

        ' The value 3.6 always selects item 3, so an entry saved as KW/hora reloads as m3/hora.
        ' Any other value, including 0 when PulseWeight is not positive, shows the placeholder.
        Select Case Que
            Case 1 : ComboEq.SelectedIndex = 1
            Case 60 : ComboEq.SelectedIndex = 2
            Case 3.6F : ComboEq.SelectedIndex = 3
            Case Else : ComboEq.SelectedIndex = 0
        End Select

        ' The bidirectional flags come from GeneralConf, so they are shared by all entries rather
        ' than kept per Index.
        CheckBidir0.Checked = GeneralConf.Bidir0
        CheckBidir2.Checked = GeneralConf.Bidir2

        TotalRatio.Text = MyStr(CaudalConf(Index).TotalRatio)
        TotalNombre.Text = CaudalConf(Index).TotalNombre

        If CaudalConf(Index).HabilAlarma(ConfSelect) Then
            AlarmaHabil.CheckState = System.Windows.Forms.CheckState.Checked
        Else
            AlarmaHabil.CheckState = System.Windows.Forms.CheckState.Unchecked
        End If

        If CaudalConf(Index).HabilRest(ConfSelect) Then
            RestHabil.CheckState = System.Windows.Forms.CheckState.Checked
        Else
            RestHabil.CheckState = System.Windows.Forms.CheckState.Unchecked
        End If

        If CaudalConf(Index).HabilRenv(ConfSelect) Then
            ReenvHabil.CheckState = System.Windows.Forms.CheckState.Checked
        Else
            ReenvHabil.CheckState = System.Windows.Forms.CheckState.Unchecked
        End If

        ' Sets the no-notice default first. The single channels follow, and the GPRS combinations
        ' are set last, so a combined setting is applied after its single channels.
        NotNone.Checked = True

        If CaudalConf(Index).HabilSMS(ConfSelect) Then
            NotSMS.Checked = True
        Else
            NotSMS.Checked = False
        End If
        If CaudalConf(Index).HabilCall(ConfSelect) Then
            NotVoz.Checked = True
        Else
            NotVoz.Checked = False
        End If
        If CaudalConf(Index).HabilGPRS(ConfSelect) Then
            NotGPRS.Checked = True
        Else
            NotGPRS.Checked = False
        End If
        If CaudalConf(Index).HabilGPRS(ConfSelect) And CaudalConf(Index).HabilSMS(ConfSelect) Then
            NotGPRSSMS.Checked = True
        End If
        If CaudalConf(Index).HabilGPRS(ConfSelect) And CaudalConf(Index).HabilCall(ConfSelect) Then
            NotGPRSVoz.Checked = True
        End If

        TextoAlarma.Text = CaudalConf(Index).TextoAlarma(ConfSelect)
        Minimo.Text = MyStr(CaudalConf(Index).Minimo(ConfSelect))
        Maximo.Text = MyStr(CaudalConf(Index).Maximo(ConfSelect))
        Histeresis.Text = MyStr(CaudalConf(Index).Histeresis(ConfSelect))
        Persist.Text = MyStr(CaudalConf(Index).Persistencia(ConfSelect))

        If CaudalConf(Index).Siempre(ConfSelect) Then
            HorarioHabil.CheckState = System.Windows.Forms.CheckState.Checked
        Else
            HorarioHabil.CheckState = System.Windows.Forms.CheckState.Unchecked
        End If

        ' Only hour, minute and second are kept, placed on today's date. If building the date
        ' throws, the picker falls back to midnight.
        Try
            HoraInicio.Value = New Date(Now.Year, Now.Month, Now.Day, _
            CaudalConf(Index).StartTime(ConfSelect).Hour, _
            CaudalConf(Index).StartTime(ConfSelect).Minute, _
            CaudalConf(Index).StartTime(ConfSelect).Second)
        Catch ex As Exception
            HoraInicio.Value = New Date(Now.Year, Now.Month, Now.Day, 0, 0, 0)
        End Try

        Try
            HoraFinal.Value = New Date(Now.Year, Now.Month, Now.Day, _
            CaudalConf(Index).StopTime(ConfSelect).Hour, _
            CaudalConf(Index).StopTime(ConfSelect).Minute, _
            CaudalConf(Index).StopTime(ConfSelect).Second)
        Catch ex As Exception
            HoraFinal.Value = New Date(Now.Year, Now.Month, Now.Day, 0, 0, 0)
        End Try

        ' Unpacks the per-configuration day mask into the seven day check boxes.
        SetWeek(CaudalConf(Index).Week(ConfSelect))

        ' Refreshes the gear and bell icons only after every field has been loaded.
        Call comprobar_icono_engranaje_acciones_configuradas()
        Call comprobar_icono_campana_alarmas_configuradas()
    End Sub
End Class
End Namespace
