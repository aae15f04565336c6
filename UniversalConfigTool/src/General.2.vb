' Runs the main configuration form's life cycle and fills all of its captions in the user's
' language. On load, it registers a discovery handler, fills the texts, clears the fields, and
' loads the mask and operator data. It then fills the country list, searches for ports, enables
' the comms timer and starts a separate thread running ComThread. Every time the form is
' activated, it reapplies the texts, resets several selectors and recalculates resource use. On
' disposal it sets ComThreadClose, the flag shared with that thread. LoadText can be called
' repeatedly because it keeps user-entered text and restores combo selections.
Imports System.Threading
Imports System.IO.Ports
Imports System.Net
Imports wclCommunication
Imports wclCommon
Imports wclBluetooth
Imports System.Drawing.Printing

Namespace UniversalConfigTool
Partial Public Class General
    Inherits System.Windows.Forms.Form

    Private Sub General_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' With On Error Resume Next, any statement in this handler that raises an error is skipped
        ' and execution continues with the next one, so one failing setup step does not stop the
        ' rest.
        On Error Resume Next
        AddHandler bt.DiscoverCompleted, AddressOf BtDiscoveryCompleted
        LoadText()
        Clear()
        LoadMaskSelection()
        ' Operator data must be loaded before the loop below, which reads MobileOperatorsData to
        ' build the country list.
        LoadMobileOperatorsData()

        DeviceInfoClear()
        ' Each dictionary key becomes one country entry, in the dictionary's enumeration order;
        ' the inner per-country operator dictionaries are not read here.
        For Each Country As KeyValuePair(Of String, Dictionary(Of String, MobileOperatorData)) In MobileOperatorsData
            ComboBoxCountryOperators.Items.Add(CType(Country.Key, String))
        Next
        ' A LangSel of 1 preselects "SPAIN" and any other value preselects "OTHER", for example
        ' LangSel 0 or 2 both give "OTHER".
        Select Case fLang.LangSel
            Case 1
                ComboBoxCountryOperators.SelectedItem = "SPAIN"
            Case Else
                ComboBoxCountryOperators.SelectedItem = "OTHER"
        End Select
        ' Set after the country is chosen, so the form opens with no operator selected.
        ComboBoxOperators.SelectedIndex = -1
        ShowLocal.Checked = True
        ' The search button handler is called directly with Nothing for both arguments, so that
        ' handler must not depend on sender or e.
        SearchBut_Click(Nothing, Nothing)
        ' The guard is needed because setting SelectedIndex to 0 on an empty list raises an error;
        ' with no ports found, nothing is selected.
        If Puerto.Items.Count > 0 Then
            Puerto.SelectedIndex = 0
        End If
        ' The timer starts only after the port list and its selection are set up.
        TimerComms.Enabled = True

        ' The thread is created without changing IsBackground, so it is a foreground thread and
        ' can keep the process running until ComThread returns; ComThreadClose, set on disposal,
        ' is the flag shared with it.
        Dim ComTh As New System.Threading.Thread(AddressOf ComThread)
        ComTh.Start()
    End Sub
    ''' <summary>
    ''' Activated fires each time the form regains focus, so these resets are applied again on every
    ''' return to the form, not just once.
    ''' </summary>
    Private Sub General_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        LoadText()
        ' The mask click handler is invoked with Nothing as its event arguments, so it must work
        ' without mouse data.
        CheckMask_MouseClick(CheckMask, Nothing)
        ' Index 2 is the third entry, "Administrador", which exists because LoadText just refilled
        ' the list with three items.
        Privilegios.SelectedIndex = 2
        PrioBox.SelectedIndex = 0
        ShowZenrilin.Checked = True
        ' ComStat is only overwritten when the Zenrilin channel is active. Otherwise it keeps its
        ' current text.
        If fComms.ComChannel = ComOpt.COM_ZENRILIN Then
            ComStat.Text = fLang.Translate("Conectado a Zenrilin", True)
        End If
        ' Resource use is recalculated on every activation, so the estimate reflects changes made
        ' in other forms.
        ResourceUseCalc.CalcConfResourceUse()
    End Sub

    Private Sub General_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        ' Only the flag is set; this handler does not wait for the thread to finish.
        ComThreadClose = True
    End Sub
    ''' <summary>
    ''' Every caption goes through fLang.Translate, so calling this again after a language change
    ''' relabels the form in place.
    ''' </summary>
    Public Sub LoadText()
        Anadir.Text = fLang.Translate("Añadir", True)
        Borrar.Text = fLang.Translate("Borrar", True)
        Escribir.Text = fLang.Translate("Escribir", True)
        Leer.Text = fLang.Translate("Leer", True)
        SearchBut.Text = fLang.Translate("Buscar puertos", True)
        SearchBtButton.Text = fLang.Translate("Buscar disp. Bluetooth", True)
        ButtonUnlock.Text = fLang.Translate("Desbloquear", True)
        GroupBoxNombre.Text = fLang.Translate("Nombre del equipo", True)
        GroupBoxMobileOperator.Text = fLang.Translate("Configuración de red", True)
        LabelCountryAndOperator.Text = fLang.Translate("País y operador:", True)
        LabelCSM.Text = fLang.Translate("Centro serv. SMS", True) & ":"
        ShowLocal.Text = fLang.Translate("Local", True)
        ShowModem.Text = fLang.Translate("Módem", True)
        ' The placeholder is written only into an empty field, so a number the user has typed
        ' survives later calls.
        If CallNum.Text = "" Then
            CallNum.Text = fLang.Translate("Núm. telf. remoto", True)
        End If
        LabelOwn.Text = fLang.Translate("Número propio", True) & ":"
        GroupBoxTelefonos.Text = fLang.Translate("Lista teléfonos autorizados", True)
        CheckMask.Text = fLang.Translate("Habilitar máscara", True)
        GroupBoxGeo.Text = fLang.Translate("Coordenadas geográficas", True)
        LabelLat.Text = fLang.Translate("Latitud:", True)
        LabelLon.Text = fLang.Translate("Longitud:", True)
        LabelGeoDec.Text = fLang.Translate("Nota: usar formato decimal.", True)
        GroupBoxInfo.Text = fLang.Translate("Información del dispositivo", True)
        GroupBoxInfoNoCon.Text = fLang.Translate("Información del dispositivo", True)
        LabelOperNoCon.Text = fLang.Translate("No conectado", True)
        LabelModemStatus.Text = fLang.Translate("Módem GSM:", True)
        LabelRTC.Text = fLang.Translate("Hora interna:", True)
        LabelFirmV.Text = fLang.Translate("Firmware:", True)
        LabelSerialNum.Text = fLang.Translate("Nº de serie:", True)
        LabelRecords.Text = fLang.Translate("Registros:", True)
        GroupBoxResUse.Text = fLang.Translate("Estimación de uso de recursos", True)
        LabelPowerUse.Text = fLang.Translate("Duración de las pilas:", True)
        LabelDataUse.Text = fLang.Translate("Consumo de datos mensual:", True)
        ' The button caption reflects fComms.OnLine only as of this call; it is not updated when
        ' the connection state changes afterwards.
        If fComms.OnLine Then
            IniCom.Text = fLang.Translate("Desconectar", True)
        Else
            IniCom.Text = fLang.Translate("Conectar", True)
        End If
        Label10.Text = fLang.Translate("Prioridad:", True)
        Label11.Text = fLang.Translate("Teléfono:", True)
        Label13.Text = fLang.Translate("Privilegios:", True)
        Label8.Text = fLang.Translate("Lista de teléfonos, doble click para editar:", True)
        ' As with CallNum, an existing status text is kept, so a status set elsewhere is not reset
        ' to the default.
        If ComStat.Text = "" Then
            ComStat.Text = fLang.Translate("No conectado", True)
        End If
        ' Clearing the items resets SelectedIndex to -1, so the index is saved first and restored
        ' after the three items are re-added. For example, 1 stays 1 and -1 leaves nothing
        ' selected.
        Dim priv As Integer = Privilegios.SelectedIndex
        Privilegios.Items.Clear()
        Privilegios.Items.Add(fLang.Translate("Usuario", True))
        Privilegios.Items.Add(fLang.Translate("U. Avanzado", True))
        Privilegios.Items.Add(fLang.Translate("Administrador", True))
        Privilegios.SelectedIndex = priv

        MaskInclude.Text = fLang.Translate("Incluir", True)
        MaskExclude.Text = fLang.Translate("Excluir", True)

        ' The list view must already have at least five columns, since index 4 is addressed
        ' directly.
        ListaTlf.Columns(0).Text = fLang.Translate("Teléfono", True)
        ListaTlf.Columns(1).Text = fLang.Translate("Prioridad", True)
        ListaTlf.Columns(2).Text = fLang.Translate("Privilegio", True)
        ListaTlf.Columns(3).Text = fLang.Translate("Máscara", True)
        ListaTlf.Columns(4).Text = fLang.Translate("Filtro", True)
        CheckHabilGPRS.Text = fLang.Translate("Habilitar uso de datos", True)
        CheckMantener.Text = fLang.Translate("Conexión permanente", True)
        LabelAPNPassword.Text = fLang.Translate("APN Password:", True)
        LabelAPNServer.Text = fLang.Translate("APN Server:", True)
        LabelAPNUserName.Text = fLang.Translate("APN User:", True)
        LabelIP.Text = fLang.Translate("Dirección Zenrilin:", True)
        LabelPort.Text = fLang.Translate("Puerto:", True)
        ' These captions are fixed strings and are not passed through translation.
        LabelCustomID.Text = "Zenrilin ID:"
        FrameAPN.Text = fLang.Translate("Servidor", True)
        ShowZenrilin.Text = "Zenrilin"
        ShowFTP.Text = "FTP"
        LabelIP_FTP.Text = fLang.Translate("IP servidor ftp:", True)
        LabelPort_FTP.Text = fLang.Translate("Puerto:", True)
        LabelRuta.Text = fLang.Translate("Ruta:", True)
        LabelFTPUser.Text = fLang.Translate("Usuario:", True)
        LabelFTPPass.Text = fLang.Translate("Contraseña:", True)
        BtnLoadRaltefenServerParams.Text = fLang.Translate("Cargar datos Zenrilin Web", True)
        ButtonAlta.Text = fLang.Translate("Alta en Zenrilin", True)

        Ayuda.Text = fLang.Translate("Ayuda", True)
        Help.Text = fLang.Translate("Sitúe el cursor sobre los controles para obtener ayuda.", True)
        Me.Comms.Text = fLang.Translate("Comunicaciones", True)
        ButtonGsmSettings.Text = fLang.Translate("Bandas GSM", True)
        LabelNetworks.Text = fLang.Translate("Redes:", True)
        LabelProfile.Text = fLang.Translate("Perfil:", True)
        ' Two translated sentences are joined with two line breaks to form one label text, leaving
        ' a blank line between them.
        LabelServerInfo.Text = fLang.Translate("Configure aquí los parámetros de conexión al SCADA Online Zenrilin.", True) & vbCrLf & vbCrLf & fLang.Translate("Si no dispone de una, puede crear una cuenta gratuita aquí:", True)
        LinkManual.Text = fLang.Translate("Manual de configuración", True)
        LinkComandos.Text = fLang.Translate("Manual de comandos", True)
        LinkYT.Text = fLang.Translate("Videotutoriales", True)
        LinkNS.Text = fLang.Translate("Suscríbete a nuestra Newsletter", True)
        LinkFW9.Text = fLang.Translate("Descubre las novedades en el firmware versión 9", True)
        LabelFTPInfo.Text = fLang.Translate("Configure aquí los parámetros de conexión al servidor ftp.", True) & vbCrLf & vbCrLf & fLang.Translate("La descarga de históricos a ftp consume más energía y datos móviles que la descarga a Zenrilin y solo debe activarse si es realmente necesario.", True)

        ShowPrio.Text = fLang.Translate("Prioridad", True)
        CheckHabilDHCP.Text = fLang.Translate("Obtener IP automáticamente", True)
        LabelIpAddr.Text = fLang.Translate("Dirección IP:", True)
        LabelNetMask.Text = fLang.Translate("Máscara de subred:", True)
        LabelGateway.Text = fLang.Translate("Puerta de enlace:", True)
        CheckHabilDNS.Text = fLang.Translate("Obtener DNS automáticamente", True)
        LabelDNS1.Text = fLang.Translate("DNS primario:", True)
        LabelDNS2.Text = fLang.Translate("DNS secundario:", True)
        CheckHabilWifi.Text = fLang.Translate("Activar Wifi", True)
        LabelWifiPass.Text = fLang.Translate("Contraseña:", True)
        LabelPrio.Text = fLang.Translate("Acceso a Internet:", True)
        LabelHandover.Text = fLang.Translate("Conmutar a canal secundario:", True)
        ' The item order defines the stored index: 0 is immediate, 1 is 5 minutes, 2 is 15
        ' minutes, 3 is 60 minutes. As with Privilegios, the selection is saved and restored
        ' around the refill.
        Dim handover As Integer = ComboHandover.SelectedIndex
        ComboHandover.Items.Clear()
        ComboHandover.Items.Add(fLang.Translate("Inmediatamente tras fallo canal principal", True))
        ComboHandover.Items.Add(fLang.Translate("Tras 5 minutos sin comunicación en canal principal", True))
        ComboHandover.Items.Add(fLang.Translate("Tras 15 minutos sin comunicación en canal principal", True))
        ComboHandover.Items.Add(fLang.Translate("Tras 60 minutos sin comunicación en canal principal", True))
        ' The saved value is always either -1 or one of the four indices, so it is valid again
        ' after the refill.
        ComboHandover.SelectedIndex = handover

        ' These four captions label the internet-access priority choices: GSM or LAN first, or one
        ' of them only.
        PrioGSM.Text = fLang.Translate("Prioridad GSM", True)
        PrioLAN.Text = fLang.Translate("Prioridad LAN", True)
        OnlyGSM.Text = fLang.Translate("Solo GSM", True)
        OnlyLAN.Text = fLang.Translate("Solo LAN", True)
    End Sub

End Class
End Namespace
