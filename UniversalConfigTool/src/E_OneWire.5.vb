Namespace UniversalConfigTool
Partial Public Class E_OneWire
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Section shapes. With no explicit values, VB numbers the members from 0, so Circular is 0,
    ''' Rectangular is 1 and Trapezoidal is 2. Inserting or reordering members changes these numbers
    ''' for any code that stores them as integers.
    ''' </summary>
    Public Enum Seccion
        Circular
        Rectangular
        Trapezoidal
    End Enum

#Region "Ayudas contextuales"

    ''' <summary>
    ''' One handler serves both addressing options and the ID box, so hovering any of them shows the
    ''' same addressing help.
    ''' </summary>
    Private Sub OptionNoId_Help(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionNoId.MouseHover, OptionId.MouseHover, ID.MouseHover
        ' Every help handler here works the same way: the Spanish source text goes through
        ' fLang.Translate and the result replaces Help.Text. The last hovered control's text
        ' therefore stays until another hover replaces it, and none of these handlers clears it.
        Help.Text = fLang.Translate("Direccionamiento de la sonda. Si sólo hay una sonda en el bus, seleccione 'Modo de sonda única'. De lo contrario, seleccione la opción 'ID de la sonda'.", -1)
    End Sub

    Private Sub BotonLeerId_Help(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BotonLeerId.MouseHover
        ' The text asks for a bus with only one probe connected while reading the ID. This matches
        ' the single-probe addressing mode described in the addressing help.
        Help.Text = fLang.Translate("Para obtener el ID de una sonda conéctela al bus y haga clic en 'Leer ID'. Recuerde que debe ser la única sonda conectada.", -1)
    End Sub

    ''' <summary>
    ''' All four configuration selectors share this text. A new selector shows this help only once
    ''' its MouseHover is added to this Handles list.
    ''' </summary>
    Private Sub Config_Help(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Config0.MouseHover, Config1.MouseHover, Config2.MouseHover, Config3.MouseHover
        ' The four handled selectors match the "up to four alarm configurations per channel" that
        ' the text promises.
        Help.Text = fLang.Translate("Se dispone de hasta cuatro configuraciones de alarma en cada canal. Esto permite, entre otras cosas, la transmisión de distintos mensajes de alarma en función de distintos rangos superados, o la posibilidad de tener distintos rangos de alarma en distintas franjas horarias.", -1)
    End Sub

    Private Sub AlarmaHabil_Help(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AlarmaHabil.MouseHover
        ' By the text, this checkbox enables the alarm only for the configuration chosen with
        ' Config0 to Config3, not for all four at once.
        Help.Text = fLang.Translate("Habilita la alarma para la configuración seleccionada.", -1)
    End Sub

    Private Sub RestHabil_Help(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RestHabil.MouseHover
        ' By the text, the restore message is the TextoAlarma content with the restore text from
        ' the 'Avanzado' screen placed before it. Editing TextoAlarma therefore changes both the
        ' alarm message and the restore message.
        Help.Text = fLang.Translate("Habilita el mensaje de restauración. El mensaje de restauración de alarma se envía cuando la señal retorna a la normalidad. Se compone de el texto configurado para la alarma precedido del texto de restauración configurado en la pantalla 'Avanzado'.", -1)
    End Sub

    Private Sub ReenvHabil_Help(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReenvHabil.MouseHover
        ' The retransmission interval and maximum count are not set on this form. The text sends
        ' the user to the 'Avanzado' screen for them.
        Help.Text = fLang.Translate("Habilita el reenvío de la alarma. La alarma se retransmitirá cíclicamente mientras la condición de alarma persista. El tiempo entre retransmisiones y el número máximo de retransmisiones se definen en la pantalla 'Avanzado'.", -1)
    End Sub

    Private Sub HorarioHabil_Help(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HorarioHabil.MouseHover
        Help.Text = fLang.Translate("Rango horario de habilitación de la alarma.", -1)
    End Sub

    ''' <summary>
    ''' By the help text, choosing TRUE means no flag limits the alarm, so TRUE works as the "no
    ''' flag" choice in this combo.
    ''' </summary>
    Private Sub FlagCombo_Help(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FlagCombo.MouseHover
        Help.Text = fLang.Translate("Vincula la habilitación de la alarma a un flag. La alarma sólo estará habilitada si el flag seleccionado toma el valor VERDADERO (TRUE). Para omitir esta opción, seleccione TRUE.", -1)
    End Sub

    Private Sub NotSMS_Help(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotSMS.MouseHover
        Help.Text = fLang.Translate("La alarma será notificada por SMS a todos los números prioritarios.", -1)
    End Sub

    Private Sub NotVoz_Help(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotVoz.MouseHover
        ' The voice option is described as SMS plus voice, so no help text here offers voice on
        ' its own.
        Help.Text = fLang.Translate("La alarma será notificada por SMS y voz. Esta opción es de particular interés para las alarmas más críticas pues garantiza su entrega al usuario.", -1)
    End Sub

    Private Sub NotGPRS_Help(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotGPRS.MouseHover
        Help.Text = fLang.Translate("La alarma será enviada mediante GPRS a un servidor Zenrilin.", -1)
    End Sub

    Private Sub NotGPRSSMS_Help(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotGPRSSMS.MouseHover
        ' NotGPRSSMS and NotGPRSVoz are described as combinations of the single-channel options:
        ' SMS with GPRS, and SMS with GPRS and voice.
        Help.Text = fLang.Translate("Combinación de las opciones de envío por SMS y GPRS.", -1)
    End Sub

    Private Sub NotGPRSVoz_Help(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotGPRSVoz.MouseHover
        Help.Text = fLang.Translate("Combinación de las opciones de envío por SMS, GPRS y voz.", -1)
    End Sub

    Private Sub NotNone_Help(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotNone.MouseHover
        ' Only notification is switched off. The text still expects the actions set through
        ' BotonAlto, BotonNormal or BotonBajo to run when the alarm fires.
        Help.Text = fLang.Translate("La alarma no será notificada. Útil cuando sólo se desea ejecutar una acción tras el disparo de la alarma.", -1)
    End Sub

    Private Sub TextoAlarma_Help(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextoAlarma.MouseHover
        Help.Text = fLang.Translate("Texto que será enviado al dispararse la alarma.", -1)
    End Sub

    Private Sub Maximo_Help(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Maximo.MouseHover
        ' Maximo and Minimo bound the normal range from above and below. For example, with Minimo
        ' 10 and Maximo 50, a reading of 55 or 5 is out of range and can fire the alarm, while 30
        ' cannot.
        Help.Text = fLang.Translate("Valor por encima del cual se disparará la alarma.", -1)
    End Sub

    Private Sub Minimo_Help(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Minimo.MouseHover
        Help.Text = fLang.Translate("Valor por debajo del cual se disparará la alarma.", -1)
    End Sub

    Private Sub Histeresis_Help(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Histeresis.MouseHover
        ' The help only names the dead band; it does not say how the band is applied around Maximo
        ' and Minimo.
        Help.Text = fLang.Translate("Valor de histéresis a aplicar. También llamado 'banda muerta'.", -1)
    End Sub

    ''' <summary>
    ''' Persistence is counted in seconds. The signal has to stay out of range for that time before
    ''' the alarm fires, so short excursions shorter than this value do not trigger it.
    ''' </summary>
    Private Sub Persist_Help(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Persist.MouseHover
        ' The stated ceiling of 65535 s is 2^16 − 1 seconds, about 18 h 12 min.
        Help.Text = fLang.Translate("Tiempo que debe estar la señal fuera de rango para que se dispare la alarma. Persistencia máxima: 65535 seg.", -1)
    End Sub

    ''' <summary>
    ''' The high, normal and low action buttons share one text, because it describes the
    ''' state-triggered actions in general rather than any one state.
    ''' </summary>
    Private Sub BotonAlto_Help(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BotonAlto.MouseHover, BotonNormal.MouseHover, BotonBajo.MouseHover
        Help.Text = fLang.Translate("Permite la ejecución automática de una serie de acciones cuando la señal toma el estado indicado.", -1)
    End Sub

#End Region 'Ayudas contextuales

End Class
End Namespace
