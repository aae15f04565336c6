' Edits one entry of the OneWireConf array, chosen by Index, and one of its alarm configurations,
' chosen by ConfSelect. LoadText sets the captions, and LoadData and SaveData copy the entry
' between the controls and the array in opposite directions. Both read Index and ConfSelect, so
' ChangeIndex and the configuration choice must be set before either runs. LoadText rebuilds
' ComboFiltrado and resets it to 0, so it has to run before LoadData, or the stored filtering
' choice is lost. GetWeek and SetWeek turn the weekday boxes into a bitmask and back.
Option Explicit On

Namespace UniversalConfigTool
Partial Public Class E_OneWire
   Inherits System.Windows.Forms.Form

   Public Sub LoadText()
      AlarmaHabil.Text = fLang.Translate("Habilitar alarma", -1)
      BotonAlto.Text = fLang.Translate("Nivel alto", -1)
      BotonBajo.Text = fLang.Translate("Nivel bajo", -1)
      BotonNormal.Text = fLang.Translate("Nivel nominal", -1)
      BotonLeerId.Text = fLang.Translate("Leer ID", -1)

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
      FrameID.Text = fLang.Translate("Dirección", -1)
      FrameFlag.Text = fLang.Translate("Flag", -1)
      FrameHorario.Text = fLang.Translate("Rango horario de habilitación", -1)
      FrameInterface.Text = fLang.Translate("Modo", -1)
      FrameNombre.Text = fLang.Translate("Nombre", -1)
      FrameNotificacion.Text = fLang.Translate("Notificación por", -1)
      FrameTexto.Text = fLang.Translate("Texto de alarma", -1)
      FrameUnidad.Text = fLang.Translate("Unidad", -1)

      Int_1WTemp.Text = fLang.Translate("Temperatura", -1)
      Int_1WHum.Text = fLang.Translate("Humedad", -1)
      Int_1WLevel.Text = fLang.Translate("Nivel", -1)
      Int_NoHabil.Text = fLang.Translate("No habil.", -1)

      Label100.Text = fLang.Translate("Histéresis:", -1)
      Label6.Text = fLang.Translate("Persisten:", -1)
      Label101.Text = fLang.Translate("Bajo:", -1)
      Label7.Text = fLang.Translate("Alto:", -1)
      LabelFinal.Text = fLang.Translate("Final:", -1)
      LabelFlag.Text = fLang.Translate("Habilitar si", -1)
      LabelInicio.Text = fLang.Translate("Inicio:", -1)

      ' "Zenrilin" and "SMS" are fixed captions and do not go through Translate, unlike the
      ' combined options below.
      NotGPRS.Text = "Zenrilin"
      NotNone.Text = fLang.Translate("No enviar aviso", -1)
      NotSMS.Text = "SMS"
      NotVoz.Text = fLang.Translate("SMS y llamada", -1)
      NotGPRSSMS.Text = fLang.Translate("Zenrilin y SMS", -1)
      NotGPRSVoz.Text = fLang.Translate("Zenrilin, SMS y llamada", -1)
      ReenvHabil.Text = fLang.Translate("Reenviar", -1)
      RestHabil.Text = fLang.Translate("Mensaje restauración", -1)

      HorarioHabil.Text = fLang.Translate("Siempre", -1)

      OptionId.Text = fLang.Translate("ID de la sonda:", -1)
      OptionNoId.Text = fLang.Translate("Modo sonda única", -1)

      FrameAlturaSondaNivel.Text = fLang.Translate("Altura sonda", -1)
      LabelFiltrado.Text = fLang.Translate("Filtrado:", -1)

      ' Items are added in the order Low, Medium, High, so indices 0 to 2 are the values stored in
      ' Filtering by SaveData and restored by LoadData.
      ComboFiltrado.Items.Clear()
      ComboFiltrado.Items.Add(fLang.Translate("Bajo", -1))
      ComboFiltrado.Items.Add(fLang.Translate("Medio", -1))
      ComboFiltrado.Items.Add(fLang.Translate("Alto", -1))
      ComboFiltrado.SelectedIndex = 0

      Ayuda.Text = fLang.Translate("Ayuda", -1)
      Help.Text = fLang.Translate("Sitúe el cursor sobre los controles para obtener ayuda.", -1)
   End Sub

   ''' <summary>
   ''' Only changes which entry LoadData and SaveData use; it does not reload the controls itself.
   ''' </summary>
   Public Sub ChangeIndex(ByRef NewIndex As Short)
      Index = NewIndex
   End Sub

   Public Sub UpdateNavigationIndexName()
      Dim i As Short

      ' Refreshes the subtitle of every probe button from 0 to MaxOneW - 1, not just the current
      ' one; if MaxOneW is 0 nothing is updated.
      For i = 0 To CurrentDevice.MaxOneW - 1
         ActualizarSubtituloBotonSubnavegacion(i)
      Next
   End Sub

   ''' <summary>
   ''' The Index parameter here shadows the form's Index field, so this reads the entry passed in,
   ''' not the one being edited.
   ''' </summary>
   Private Sub ActualizarSubtituloBotonSubnavegacion(ByRef Index As Short)
      Dim Subtitulo As String

      ' A Nothing name also compares equal to "" in VB, so both give an empty subtitle.
      If OneWireConf(Index).Nombre <> "" Then
         Subtitulo = OneWireConf(Index).Nombre
      Else
         Subtitulo = ""
      End If

      ' The button key is built from the index, for example index 2 gives "E_OneWire_2subtitulo".
      Principal.cambiar_subtitulo_boton_subnavegacion("E_OneWire_" & CStr(Index) & "subtitulo", Subtitulo)
   End Sub

   Private Sub SetInterface(ByRef Interfaz As Short)
      ' IntSelect is stored even for codes not listed below; such codes leave the option buttons
      ' as they were, yet SaveData still writes the code back.
      IntSelect = Interfaz

      Select Case Interfaz
         Case 0
            Int_NoHabil.Checked = True
         Case 4
            Int_1WTemp.Checked = True
         Case 5
            Int_1WHum.Checked = True
         Case 9
            Int_1WLevel.Checked = True
      End Select
   End Sub

   ''' <summary>
   ''' Packs the boxes with Monday in bit 0 through Sunday in bit 6, for example Monday, Wednesday
   ''' and Sunday give 1 + 4 + 64 = 69.
   ''' </summary>
   Private Function GetWeek() As Byte
      Dim Week As Byte

      Week = 0

      If CheckLun.CheckState = System.Windows.Forms.CheckState.Checked Then
         Week = Week Or 1
      End If
      If CheckMar.CheckState = System.Windows.Forms.CheckState.Checked Then
         Week = Week Or 2
      End If
      If CheckMie.CheckState = System.Windows.Forms.CheckState.Checked Then
         Week = Week Or 4
      End If
      If CheckJue.CheckState = System.Windows.Forms.CheckState.Checked Then
         Week = Week Or 8
      End If
      If CheckVie.CheckState = System.Windows.Forms.CheckState.Checked Then
         Week = Week Or 16
      End If
      If CheckSab.CheckState = System.Windows.Forms.CheckState.Checked Then
         Week = Week Or 32
      End If
      If CheckDom.CheckState = System.Windows.Forms.CheckState.Checked Then
         Week = Week Or 64
      End If

      GetWeek = Week
   End Function

   ''' <summary>
   ''' Reverses GetWeek: each box is checked when its bit is set, so 69 checks Monday, Wednesday and
   ''' Sunday, and bit 7 is ignored.
   ''' </summary>
   Private Sub SetWeek(ByRef Week As Byte)
      CheckLun.CheckState = CType(If(Week And 1, 1, 0), System.Windows.Forms.CheckState)
      CheckMar.CheckState = CType(If(Week And 2, 1, 0), System.Windows.Forms.CheckState)
      CheckMie.CheckState = CType(If(Week And 4, 1, 0), System.Windows.Forms.CheckState)
      CheckJue.CheckState = CType(If(Week And 8, 1, 0), System.Windows.Forms.CheckState)
      CheckVie.CheckState = CType(If(Week And 16, 1, 0), System.Windows.Forms.CheckState)
      CheckSab.CheckState = CType(If(Week And 32, 1, 0), System.Windows.Forms.CheckState)
      CheckDom.CheckState = CType(If(Week And 64, 1, 0), System.Windows.Forms.CheckState)
   End Sub

   Public Sub LoadData()
      Nombre.Text = OneWireConf(Index).Nombre
      Unidad.Text = OneWireConf(Index).Unidad
      AlturaSondaNivel.Text = MyStr(OneWireConf(Index).ProbeHeight)
      ' This overrides the 0 that LoadText left in the combo.
      ComboFiltrado.SelectedIndex = OneWireConf(Index).Filtering

      SetInterface(OneWireConf(Index).Interfaz)

      If OneWireConf(Index).ID Then
         OptionId.Checked = True
      Else
         OptionNoId.Checked = True
      End If

      ' When Address is Nothing, the box is cleared.
      If Not OneWireConf(Index).Address Is Nothing Then
         ' The box is emptied before the stored address is assigned.
         ID.Text = ""
         ID.Text = OneWireConf(Index).Address
      Else
         ID.Text = ""
      End If

      SetFlagCombo(FlagCombo, OneWireConf(Index).Eq(ConfSelect))

      AlarmaHabil.CheckState = CType(If(OneWireConf(Index).HabilAlarma(ConfSelect), 1, 0), System.Windows.Forms.CheckState)
      RestHabil.CheckState = CType(If(OneWireConf(Index).HabilRest(ConfSelect), 1, 0), System.Windows.Forms.CheckState)
      ReenvHabil.CheckState = CType(If(OneWireConf(Index).HabilRenv(ConfSelect), 1, 0), System.Windows.Forms.CheckState)

      ' NotNone is checked first as the default; the later assignments that come out True decide
      ' the final choice, and the combined options come last so they win when GPRS is set together
      ' with SMS or call.
      NotNone.Checked = True
      NotSMS.Checked = OneWireConf(Index).HabilSMS(ConfSelect)
      NotVoz.Checked = OneWireConf(Index).HabilCall(ConfSelect)
      NotGPRS.Checked = OneWireConf(Index).HabilGPRS(ConfSelect)

      ' These mirror SaveData: GPRS with SMS checks NotGPRSSMS, and GPRS with call checks
      ' NotGPRSVoz, which SaveData stores with HabilSMS cleared.
      NotGPRSSMS.Checked = OneWireConf(Index).HabilGPRS(ConfSelect) And OneWireConf(Index).HabilSMS(ConfSelect)
      NotGPRSVoz.Checked = OneWireConf(Index).HabilGPRS(ConfSelect) And OneWireConf(Index).HabilCall(ConfSelect)

      TextoAlarma.Text = OneWireConf(Index).TextoAlarma(ConfSelect)

      Minimo.Text = MyStr(OneWireConf(Index).Minimo(ConfSelect))
      Maximo.Text = MyStr(OneWireConf(Index).Maximo(ConfSelect))
      Histeresis.Text = MyStr(OneWireConf(Index).Histeresis(ConfSelect))
      Persist.Text = MyStr(OneWireConf(Index).Persistencia(ConfSelect))

      HorarioHabil.CheckState = CType(If(OneWireConf(Index).Siempre(ConfSelect), 1, 0), System.Windows.Forms.CheckState)

      Try 'Para evitar horas inválidas
         ' Only the hour, minute and second of the stored value are used, placed on today's date;
         ' if building the DateTime throws, midnight is shown instead.
         HoraInicio.Value = New DateTime(Now.Year, Now.Month, Now.Day, OneWireConf(Index).StartTime(ConfSelect).Hour, OneWireConf(Index).StartTime(ConfSelect).Minute, OneWireConf(Index).StartTime(ConfSelect).Second)
      Catch ex As Exception
         HoraInicio.Value = New DateTime(Now.Year, Now.Month, Now.Day, 0, 0, 0)
      End Try

      Try 'Para evitar horas inválidas
         HoraFinal.Value = New DateTime(Now.Year, Now.Month, Now.Day, OneWireConf(Index).StopTime(ConfSelect).Hour, OneWireConf(Index).StopTime(ConfSelect).Minute, OneWireConf(Index).StopTime(ConfSelect).Second)
      Catch ex As Exception
         HoraFinal.Value = New DateTime(Now.Year, Now.Month, Now.Day, 0, 0, 0)
      End Try

      SetWeek(OneWireConf(Index).Week(ConfSelect))
   End Sub

   Public Sub SaveData()
      ' Any assignment that throws is skipped and the rest still run, so a failing field keeps its
      ' old value while the others are saved.
      On Error Resume Next

      OneWireConf(Index).Nombre = Nombre.Text
      OneWireConf(Index).Unidad = Unidad.Text
      OneWireConf(Index).Interfaz = IntSelect
      OneWireConf(Index).ID = OptionId.Checked
      ' ToDisplayString returns the masked text with its literals and with prompt characters in
      ' positions the user left empty.
      OneWireConf(Index).Address = ID.MaskedTextProvider.ToDisplayString
      ' Val reads the leading number with a period as the decimal separator and gives 0 for text
      ' that does not start with a number.
      OneWireConf(Index).ProbeHeight = Val(AlturaSondaNivel.Text)
      OneWireConf(Index).Filtering = ComboFiltrado.SelectedIndex
      ' When FlagCombo has no selected item this line fails and Eq keeps its previous value.
      OneWireConf(Index).Eq(ConfSelect) = FlagCombo.SelectedItem.Value
      ' CheckState is stored by its numeric value, 1 for Checked and 0 for Unchecked.
      OneWireConf(Index).HabilAlarma(ConfSelect) = AlarmaHabil.CheckState
      OneWireConf(Index).HabilRest(ConfSelect) = RestHabil.CheckState
      OneWireConf(Index).HabilRenv(ConfSelect) = ReenvHabil.CheckState
      OneWireConf(Index).HabilSMS(ConfSelect) = NotSMS.Checked
      OneWireConf(Index).HabilCall(ConfSelect) = NotVoz.Checked
      OneWireConf(Index).HabilGPRS(ConfSelect) = NotGPRS.Checked

      ' The single-channel flags were written above and these combined choices overwrite them. The
      ' call flag alone stands for the "SMS and call" option, so the Zenrilin-with-call choice clears
      ' HabilSMS while still sending SMS with the call.
      If NotGPRSSMS.Checked Then
         OneWireConf(Index).HabilSMS(ConfSelect) = True
         OneWireConf(Index).HabilCall(ConfSelect) = False
         OneWireConf(Index).HabilGPRS(ConfSelect) = True
      End If
      If NotGPRSVoz.Checked Then
         OneWireConf(Index).HabilSMS(ConfSelect) = False
         OneWireConf(Index).HabilCall(ConfSelect) = True
         OneWireConf(Index).HabilGPRS(ConfSelect) = True
      End If

      OneWireConf(Index).TextoAlarma(ConfSelect) = TextoAlarma.Text
      OneWireConf(Index).Minimo(ConfSelect) = Val(Minimo.Text)
      OneWireConf(Index).Maximo(ConfSelect) = Val(Maximo.Text)
      OneWireConf(Index).Histeresis(ConfSelect) = Val(Histeresis.Text)
      OneWireConf(Index).Persistencia(ConfSelect) = Val(Persist.Text)
      ' Siempre takes the numeric CheckState the same way, and LoadData maps any nonzero value
      ' back to Checked.
      OneWireConf(Index).Siempre(ConfSelect) = HorarioHabil.CheckState
      ' The full DateTime, with today's date, is stored, though LoadData reads back only its time
      ' of day.
      OneWireConf(Index).StartTime(ConfSelect) = HoraInicio.Value
      OneWireConf(Index).StopTime(ConfSelect) = HoraFinal.Value
      ' GetWeek rebuilds the bitmask from the seven weekday boxes at save time.
      OneWireConf(Index).Week(ConfSelect) = GetWeek()
   End Sub
End Class
End Namespace
