' Copies settings between the form's controls and the ModulosConf entry chosen by Index. It
' handles two groups of settings: the T_ fields, which are also indexed by T_ConfSelect, and the
' AO_ analog scaling fields. Load methods fill the controls from ModulosConf(Index), and save
' methods write the controls back to it, so a save must run while Index still names the entry
' being edited. AO_Clear resets the AO_ names, units and equivalences in every entry, then reloads
' the form.
Namespace UniversalConfigTool
Partial Public Class E_Modular
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes the T_ controls into ModulosConf(Index) at slot T_ConfSelect. CBool on a CheckState
    ''' gives False only for Unchecked (0), while Checked (1) and Indeterminate (2) both give True.
    ''' Val reads the leading number with a period as the decimal separator, so "12,5" is stored as
    ''' 12.
    ''' </summary>
    Private Sub T_SaveData()
        ' If an assignment fails, for example reading SelectedItem.Value when no item is selected,
        ' it is skipped and that field keeps its old value. The remaining fields are still saved.
        On Error Resume Next

        'Nombre
        ModulosConf(Index).T_Nombre = T_Nombre.Text
        'Unidad
        ModulosConf(Index).T_Unidad = T_Unidad.Text
        'Variable
        ModulosConf(Index).T_Eq(T_ConfSelect) = T_FlagCombo.SelectedItem.Value
        'Alarma Habilitada
        ModulosConf(Index).T_HabilAlarma(T_ConfSelect) = CBool(T_AlarmaHabil.CheckState)
        'Restauracion Habilitada
        ModulosConf(Index).T_HabilRest(T_ConfSelect) = CBool(T_RestHabil.CheckState)
        'Reenvio Habilitado
        ModulosConf(Index).T_HabilRenv(T_ConfSelect) = CBool(T_ReenvHabil.CheckState)
        'Notificacion SMS
        ModulosConf(Index).T_HabilSMS(T_ConfSelect) = T_NotSMS.Checked
        'Notificacion Voz
        ModulosConf(Index).T_HabilCall(T_ConfSelect) = T_NotVoz.Checked
        'Notificacion GPRS
        ModulosConf(Index).T_HabilGPRS(T_ConfSelect) = T_NotGPRS.Checked
        'Notificacion GPRS + SMS
        If T_NotGPRSSMS.Checked Then
            ' The combined GPRS + SMS option overrides the three single flags set just above,
            ' turning SMS and GPRS on and voice off.
            ModulosConf(Index).T_HabilSMS(T_ConfSelect) = True
            ModulosConf(Index).T_HabilCall(T_ConfSelect) = False
            ModulosConf(Index).T_HabilGPRS(T_ConfSelect) = True
        End If
        'Notificacion GPRS + Voz
        If T_NotGPRSVoz.Checked Then
            ' This runs after the GPRS + SMS case, so if both combined options were checked, this
            ' one wins: voice and GPRS on, SMS off.
            ModulosConf(Index).T_HabilSMS(T_ConfSelect) = False
            ModulosConf(Index).T_HabilCall(T_ConfSelect) = True
            ModulosConf(Index).T_HabilGPRS(T_ConfSelect) = True
        End If
        'Texto Alarma
        ModulosConf(Index).T_TextoAlarma(T_ConfSelect) = T_TextoAlarma.Text
        'Minimo
        ModulosConf(Index).T_Minimo(T_ConfSelect) = Val(T_Minimo.Text)
        'Maximo
        ModulosConf(Index).T_Maximo(T_ConfSelect) = Val(T_Maximo.Text)
        'Histeresis
        ModulosConf(Index).T_Histeresis(T_ConfSelect) = Val(T_Histeresis.Text)
        'Persistencia
        ModulosConf(Index).T_Persistencia(T_ConfSelect) = Val(T_Persist.Text)
        'Horario Siempre Activo
        ModulosConf(Index).T_Siempre(T_ConfSelect) = CBool(T_HorarioHabil.CheckState)
        'Hora Inicio
        ModulosConf(Index).T_StartTime(T_ConfSelect) = T_HoraInicio.Value
        'Hora Fin
        ModulosConf(Index).T_StopTime(T_ConfSelect) = T_HoraFinal.Value
        'Dias habilitados
        ModulosConf(Index).T_Week(T_ConfSelect) = T_GetWeek()

    End Sub

#Region "Analogicas"

#Region "Form activated"

    ''' <summary>
    ''' On load, only the translated captions are set.
    ''' </summary>
    Private Sub AO_Form_Load()
        AO_LoadText()
    End Sub

    Private Sub AO_Form_Activated()
    End Sub

#End Region

#Region "Load Text - Traducciones"

    Public Sub AO_LoadText()

        ' Each caption is looked up through fLang.Translate by its Spanish text. Labels 3 and 4
        ' use the same text.
        AO_FrameConversion.Text = fLang.Translate("Parámetros conversión a unidad de ingeniería", -1)
        AO_FrameNombre.Text = fLang.Translate("Nombre", -1)
        AO_FrameUnidad.Text = fLang.Translate("Unidad", -1)
        AO_Label1.Text = fLang.Translate("Inicio escala:", -1)
        AO_Label2.Text = fLang.Translate("Fondo escala:", -1)
        AO_Label3.Text = fLang.Translate("--> Equivalencia en unidad ingeniería:", -1)
        AO_Label4.Text = fLang.Translate("--> Equivalencia en unidad ingeniería:", -1)

    End Sub

#End Region

#Region "Clear"

    Public Sub AO_Clear()
        Dim i As Short

        ' Resets all 128 entries, indices 0 to 127, not just the current one. AO_IE and AO_FE are
        ' left unchanged.
        For i = 0 To 127
            'Establece valores por defecto a ModulosConf
            'Empezamos por las analogicas
            ModulosConf(i).AO_Nombre = ""
            ModulosConf(i).AO_Unidad = ""
            ModulosConf(i).AO_EqIE = 0
            ModulosConf(i).AO_EqFE = 0
        Next i
        'Cargamos al formulario
        AO_LoadData()
    End Sub

#End Region

#Region "Load Data - Cargar datos desde upload a la interface"

    ''' <summary>
    ''' Only fills the controls from ModulosConf(Index). Nothing is written back until AO_SaveData
    ''' runs.
    ''' </summary>
    Public Sub AO_LoadData()

        'Carga datos del modulo al formulario

        'Nombre
        AO_Nombre.Text = ModulosConf(Index).AO_Nombre
        'Unidad
        AO_Unidad.Text = ModulosConf(Index).AO_Unidad
        'Inicio escala
        AO_IE.Text = MyStr(ModulosConf(Index).AO_IE)
        'Fondo escala
        AO_FE.Text = MyStr(ModulosConf(Index).AO_FE)
        'String -> Numero (viene con comas)
        AO_EqIE.Text = MyStr(ModulosConf(Index).AO_EqIE)
        AO_EqFE.Text = MyStr(ModulosConf(Index).AO_EqFE)

    End Sub

#End Region

#Region "Save"
    ''' <summary>
    ''' Val stops at the first character it can't read as part of a number, so "4,5" is saved as 4
    ''' and text with no leading digits is saved as 0. Failing assignments are skipped.
    ''' </summary>
    Private Sub AO_SaveData()
        On Error Resume Next
        'Nombre
        ModulosConf(Index).AO_Nombre = AO_Nombre.Text
        'Unidad
        ModulosConf(Index).AO_Unidad = AO_Unidad.Text
        'Inicio escala
        ModulosConf(Index).AO_IE = Val(AO_IE.Text)
        'Fondo escala
        ModulosConf(Index).AO_FE = Val(AO_FE.Text)
        'Equivalencia a unidad de ingeneria (inicio)
        ModulosConf(Index).AO_EqIE = Val(AO_EqIE.Text)
        'Equivalencia a unidad de ingeneria (fondo)
        ModulosConf(Index).AO_EqFE = Val(AO_EqFE.Text)
    End Sub

#End Region

#End Region

End Class
End Namespace
