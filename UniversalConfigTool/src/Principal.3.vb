' Partial code of the main window of a device-configuration tool: it saves and restores
' configuration files, keeps shared status indicators up to date, and switches the window's look
' between focused and unfocused. SaveConf, RestoreConf, PreNewConfClean and PostNewConfChecks each
' walk the same set of page forms in a fixed order, and each page reads or writes its own part of
' the configuration file. Two timers drive the indicators: TimerLed counts down the countdowns set
' by LedTxOn/LedRxOn, and Timer1 refreshes the connection, busy, data-age and new-version
' displays. The device-specific page list in SaveConf must match the one in RestoreConf, or
' written sections are never read back.
Imports UniversalConfigTool.Principal
Imports System.Web

Namespace UniversalConfigTool
Partial Public Class Principal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Parses a reply of lines into a dictionary that maps the text before the first colon to the
    ''' text between the first and second colon; the reply "Error" returns an empty dictionary.
    ''' </summary>
    Public Function stringValoresGUtoDictionary(ByVal string_recibido As String) As Dictionary(Of String, String)
        Dim diccionario As New Dictionary(Of String, String)
        If string_recibido <> "Error" Then
            ' Splitting on LF alone leaves a CR on CRLF lines, and the Trim below removes it along
            ' with surrounding spaces.
            For Each lin As String In Split(string_recibido, Chr(10))
                Dim linea As String = lin.Trim
                ' Only lines that contain '<', '>' and ':' count; blank lines and other lines are
                ' skipped silently.
                If Not linea Is Nothing AndAlso linea <> "" AndAlso linea.Length > 0 AndAlso linea.Contains("<") AndAlso linea.Contains(">") AndAlso linea.Contains(":") Then
                    Dim el_pin As String = Split(linea, ":")(0)
                    ' Text after a second colon is dropped: for "<a>:5:x" the key is "<a>" and the
                    ' value is "5".
                    Dim el_canal As String = Split(linea, ":")(1)
                    ' When a key appears twice, the first value is kept and later ones are
                    ' ignored.
                    If Not diccionario.ContainsKey(el_pin) Then
                        diccionario.Add(el_pin, el_canal)
                    End If
                End If
            Next
        End If
        stringValoresGUtoDictionary = diccionario
    End Function

    '**************************************************************
    ' End       : Configuration control                             *
    '**************************************************************

    '**************************************************************
    ' Begin     : Form              control                       *
    '**************************************************************
    Private Sub Principal_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        ' The detector's events are unhooked before it is disposed, so it can no longer call
        ' handlers on this form once the form is gone.
        If MouseDetector IsNot Nothing Then
            RemoveHandler MouseDetector.MouseLeftButtonClick, AddressOf MouseDetector_MouseLeftButtonClick
            RemoveHandler MouseDetector.MouseRightButtonClick, AddressOf MouseDetector_MouseRightButtonClick
            MouseDetector.Dispose()
        End If
    End Sub


    Private Sub Principal_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        ' Takes up to three characters from position 4 of the port name, so "COM12" is stored as
        ' 12 and "COM3" as 3.
        My.Settings.ComPort = Val(Mid(fGeneral.Puerto.SelectedItem, 4, 3))

        My.Settings.Idioma = fLang.LangSel

        ' Port and language persist only through this save on close.
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Sets every translatable caption from the current language; call it again after the language
    ''' changes.
    ''' </summary>
    Public Sub LoadText()

        LabelConStat.Text = fLang.Translate("NO CONECTADO", -1)
        BtnAbrir.Text = fLang.Translate("Abrir", -1)
        BtnGuardar.Text = fLang.Translate("Guardar", -1)
        BtnGeneral.Text = fLang.Translate("General", -1)
        BtnEntradasSalidas.Text = fLang.Translate("Entradas y salidas", -1)
        BtnTemporizadores.Text = fLang.Translate("Temporizadores", -1)
        BtnDiagnostico.Text = fLang.Translate("Diagnóstico", -1)
        BtnSeleccionModelo.Text = fLang.Translate("Modelo seleccionado", -1) + ":"

        ' Language names are shown in their own language whatever the current selection; a value
        ' outside 1–4 leaves the button's text and image as they were.
        Select Case fLang.LangSel
            Case 1
                BtnSeleccionIdioma.Text = "Español"
                BtnSeleccionIdioma.Image = BtnEspanol.Image
            Case 2
                BtnSeleccionIdioma.Text = "English"
                BtnSeleccionIdioma.Image = BtnEnglish.Image
            Case 3
                BtnSeleccionIdioma.Text = "Português"
                BtnSeleccionIdioma.Image = BtnPortugues.Image
            Case 4
                BtnSeleccionIdioma.Text = "Italiano"
                BtnSeleccionIdioma.Image = BtnItaliano.Image
        End Select

        SuperBoton.Text = fLang.Translate("Menú", -1)

        LabelNewVersion.Text = fLang.Translate("Nueva versión disponible, descárguela aquí:", -1)
    End Sub

    ''' <summary>
    ''' Restores the focused look; Principal_Deactivated sets the opposite of each property here, so
    ''' a control added to one handler must also be added to the other.
    ''' </summary>
    Private Sub Principal_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        PanelCabecera.BackColor = Color.FromArgb(130, 130, 130)
        BtnSeleccionModelo.Enabled = True
        BtnSeleccionIdioma.Enabled = True
        BtnEspanol.Enabled = True
        BtnEnglish.Enabled = True
        BtnPortugues.Enabled = True
        BtnItaliano.Enabled = True
        ' SuperBotonEnabled and SuperBotonDisabled serve as style templates, and their colour,
        ' image and layout are copied onto the real button.
        SuperBoton.BackColor = SuperBotonEnabled.BackColor
        SuperBoton.BackgroundImage = SuperBotonEnabled.BackgroundImage
        SuperBoton.BackgroundImageLayout = SuperBotonEnabled.BackgroundImageLayout
        LogoNoFocus.Visible = False
        LogoFocus.Visible = True
    End Sub

    Private Sub Principal_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Mono drops the activation of the page set in Load and leaves the last page shown there
        ' (Terminal) active: that page goes on top, so that activating the first page deactivates it.
        fTerminal.BringToFront()
        formulario_actual = formulario_actual
    End Sub

    Private Sub Principal_Deactivated(sender As Object, e As EventArgs) Handles Me.Deactivate
        PanelCabecera.BackColor = Color.FromArgb(145, 145, 145)
        BtnSeleccionModelo.Enabled = False
        BtnSeleccionIdioma.Enabled = False
        BtnEspanol.Enabled = False
        BtnEnglish.Enabled = False
        BtnPortugues.Enabled = False
        BtnItaliano.Enabled = False
        SuperBoton.BackColor = SuperBotonDisabled.BackColor
        SuperBoton.BackgroundImage = SuperBotonDisabled.BackgroundImage
        SuperBoton.BackgroundImageLayout = SuperBotonDisabled.BackgroundImageLayout
        LogoFocus.Visible = False
        LogoNoFocus.Visible = True
    End Sub

    ''' <summary>
    ''' The General page is shown first, and the open itself is handed to fGeneral.
    ''' </summary>
    Private Sub BtnAbrir_Click(sender As Object, e As EventArgs) Handles BtnAbrir.Click
        GoToGeneral()
        fGeneral.Abrir()
    End Sub

    Private Sub BtnGuardar_Click(sender As Object, e As EventArgs) Handles BtnGuardar.Click
        Try
            ' A late-bound call through CObj lets whichever page is current commit its edits,
            ' whatever its type, before fGeneral writes the file.
            CObj(formulario_actual).SaveData()
        Catch ex As Exception
            ' no se puede guardar nada porque no hay formularios cargados
        End Try

        fGeneral.Guardar()
    End Sub

    ''' <summary>
    ''' Builds a new IniFile in memory and writes the whole configuration into it, then writes it to
    ''' disk once, at the end.
    ''' </summary>
    Sub SaveConf()

        Cursor.Current = Cursors.WaitCursor

        Dim f As New IniFile

        '***************************************************
        '   General
        '***************************************************
        f.SetKeyValue(CVERS, "General", "VERSION")
        ' VERSION and SUBMODEL go in first; RestoreConf reads both from the General section.
        f.SetKeyValue(CurrentDevice.subModel, "General", "SUBMODEL")
        '*********************************************
        '   Guardamos las secciones comunes
        '*********************************************
        formulario_E_Analog.SaveConf(f)
        ' Every page writes its own sections into the same IniFile object f; the micro-PLC page
        ' writes only when the device has that feature.
        formulario_Caudal.SaveConf(f)
        formulario_E_Digital.SaveConf(f)
        formulario_CTimer.SaveConf(f)
        formulario_WTimer.SaveConf(f)
        formulario_MTimer.SaveConf(f)
        formulario_LTimer.SaveConf(f)
        fGeneral.SaveConf(f)
        formulario_Avanzada.SaveConf(f)
        fMacros.SaveConf(f)
        formulario_Flags.SaveConf(f)
        formulario_E_Math.SaveConf(f)
        formulario_Aut_Voz.SaveConf(f)
        fPub_Sub.SaveConf(f)
        If CurrentDevice.MicroPLCEn Then
            fMicroPLC.SaveConf(f)
        End If
        '*********************************************
        '   guardamos las secciones especificas
        '*********************************************
        Select Case CurrentDevice.ID
            ' Device-specific pages: each model gets only the input pages it has, and RestoreConf
            ' uses the same grouping to read them back.
            Case Globales.HERMES_TCR200,
                Globales.HERMES_M100MB,
                Globales.HERMES_TCR210,
                Globales.HERMES_TCR200_PLUS
                formulario_E_MODBUS.SaveConf(f)
            Case Globales.HERMES_M100
                formulario_E_Modular.SaveConf(f)
            Case Globales.HERMES_M102,
                Globales.HERMES_M103
                formulario_E_MODBUS.SaveConf(f)
                formulario_E_Modular.SaveConf(f)
                formulario_E_OneWire.SaveConf(f)
            Case Globales.HERMES_LC2,
                Globales.HERMES_LC1,
                Globales.NEMOS_LP,
                Globales.HERMES_LC2_PLUS
                formulario_E_OneWire.SaveConf(f)
            Case Globales.NEMOS_N200,
                Globales.NEMOS_LP_PLUS,
                Globales.NEMOS_N200_PLUS
                formulario_E_OneWire.SaveConf(f)
                formulario_E_MODBUS.SaveConf(f)
        End Select


        ' Nothing reaches disk until every page has written its part; the file goes to
        ' CurrentFileName.
        f.Save(CurrentFileName)

        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Loads CurrentFileName, checks that its model matches the device, and then has each page
    ''' restore its part from the shared CurrentInifile.
    ''' </summary>
    Sub RestoreConf()
        Dim v As String = ""
        Dim mdlName As String = ""
        Dim cv As String

        ' CurrentInifile is replaced before any check, so it holds the new file even when loading
        ' is refused further down.
        CurrentInifile = New IniFile
        CurrentInifile.Load(CurrentFileName, False)

        '**********************************************
        '   Version check
        '**********************************************
        v = CurrentInifile.GetKeyValue("General", "VERSION")
        '**********************************************
        '   submodel: identifica a HERMES LC2 centauro 
        '   a partir e la version ee 6.0.0
        '**********************************************
        cv = CurrentInifile.GetKeyValue("General", "VERSION")
        ' Val turns a missing or non-numeric SUBMODEL into 0.
        CurrentDevice.subModel = Val(CurrentInifile.GetKeyValue("General", "SUBMODEL"))

        '********************************************************************************
        '   Compruebo que se va a cargar el archivo de configuración de mi mismo modelo
        '********************************************************************************
        Select Case cv
            ' Maps the VERSION text to a model alias; several older labels map to the same alias,
            ' and an unknown label leaves mdlName empty, which skips the model check.
            Case "TCR200"
                mdlName = HERMES_TCR200_ALIAS
            Case "TCR200+"
                mdlName = HERMES_TCR200_PLUS_ALIAS
            Case "NEMOS", "GSM120-D"
                mdlName = NEMOS_LP_ALIAS
            Case "NEMOS_LP+"
                mdlName = NEMOS_LP_PLUS_ALIAS
            Case "HERMES_LC2", "AVISAGSM PLUS"
                mdlName = HERMES_LC2_ALIAS
            Case "HERMES_LC2+"
                mdlName = HERMES_LC2_PLUS_ALIAS
            Case "HERMES_LC1"
                mdlName = HERMES_LC1_ALIAS
            Case "NEMOS_LQ"
                mdlName = NEMOS_LQ_ALIAS
            Case "HERMES_M100"
                mdlName = HERMES_M100_ALIAS
            Case "HERMES_M100 MODBUS"
                mdlName = HERMES_M100MB_ALIAS
            Case "HERMES_M102"
                mdlName = HERMES_M102_ALIAS
            Case "HERMES_M103"
                mdlName = HERMES_M103_ALIAS
            Case "NEMOS_N100"
                mdlName = NEMOS_N100_ALIAS
            Case "NEMOS_N100+"
                mdlName = NEMOS_N100_PLUS_ALIAS
            Case "NEMOS_N200"
                mdlName = NEMOS_N200_ALIAS
            Case "NEMOS_N200+"
                mdlName = NEMOS_N200_PLUS_ALIAS
            Case "HERMES_TCR210"
                mdlName = HERMES_TCR210_ALIAS
        End Select

        If mdlName <> "" Then
            ' ComChannel 3 is treated like a live connection: the file must then match the
            ' connected model, and the device is not switched.
            If fComms.OnLine Or (fComms.ComChannel = 3) Then
                ' For example, a file labelled "HERMES_M102" opened while connected to another
                ' model stops here with a message, and no page is restored.
                If CurrentDevice.ModelName <> mdlName Then
                    MsgBox(fLang.Translate("No se puede cargar un archivo de configuración de un modelo diferente al de la conexión en curso.", -1), , CurrentDevice.ModelName)
                    Exit Sub
                End If
            Else
                ' No hay conexión y cargamos la configuracion del modelo que le correspondea
                ' Realizamos el cambio de modelo

                TargetDeviceChange(DeviceNameToDeviceId(mdlName))
            End If
        End If


        '*********************************************
        '   Comprobamos que es el archivo correcto
        '*********************************************
        If CurrentInifile.GetKeyValue("General", "VERSION") = CVERS Then

            ' Pages take no file argument, so they read the CurrentInifile set above; the order
            ' and the model grouping mirror SaveConf.
            formulario_E_Analog.RestoreConf()
            formulario_Caudal.RestoreConf()
            formulario_E_Digital.RestoreConf()
            formulario_CTimer.RestoreConf()
            formulario_WTimer.RestoreConf()
            formulario_MTimer.RestoreConf()
            formulario_LTimer.RestoreConf()
            fGeneral.RestoreConf()
            formulario_Avanzada.RestoreConf()
            fMacros.RestoreConf()
            formulario_Flags.RestoreConf()
            formulario_E_Math.RestoreConf()
            formulario_Aut_Voz.RestoreConf()
            fPub_Sub.RestoreConf()
            If CurrentDevice.MicroPLCEn Then
                fMicroPLC.RestoreConf()
            End If

            Select Case CurrentDevice.ID
                Case Globales.HERMES_TCR200,
                    Globales.HERMES_M100MB,
                    Globales.HERMES_TCR210,
                    Globales.HERMES_TCR200_PLUS
                    formulario_E_MODBUS.RestoreConf()
                Case Globales.HERMES_M100
                    formulario_E_Modular.RestoreConf()
                Case Globales.HERMES_M102,
                    Globales.HERMES_M103
                    formulario_E_MODBUS.RestoreConf()
                    formulario_E_Modular.RestoreConf()
                    formulario_E_OneWire.RestoreConf()
                Case Globales.HERMES_LC2,
                    Globales.HERMES_LC1,
                    Globales.NEMOS_LP,
                    Globales.HERMES_LC2_PLUS
                    formulario_E_OneWire.RestoreConf()

                Case Globales.NEMOS_N200,
                    Globales.NEMOS_LP_PLUS,
                    Globales.NEMOS_N200_PLUS
                    formulario_E_OneWire.RestoreConf()
                    formulario_E_MODBUS.RestoreConf()
            End Select

        Else
            ' The message is shown when VERSION does not equal CVERS, including when the key is
            ' missing.
            MsgBox(fLang.Translate("No es un archivo de configuración válido", -1), , CurrentDevice.ModelName)
        End If
    End Sub

    ''' <summary>
    ''' Resets every page, including the device-specific pages and the micro-PLC page whatever the
    ''' current model, unlike SaveConf and RestoreConf, which touch only the pages that apply.
    ''' </summary>
    Sub PreNewConfClean()

        '****************************************
        ' Limpiamos los formularios
        '****************************************
        fGeneral.Clear()
        formulario_Caudal.Clear()
        formulario_E_Analog.Clear()
        formulario_E_Math.Clear()
        formulario_E_Digital.Clear()
        formulario_Avanzada.Clear()
        formulario_CTimer.Clear()
        formulario_LTimer.Clear()
        formulario_WTimer.Clear()
        formulario_MTimer.Clear()
        formulario_E_MODBUS.Clear()
        fMacros.Clear()
        fMicroPLC.Clear()
        formulario_Flags.Clear()
        formulario_E_OneWire.Clear()
        formulario_Aut_Voz.Clear()
        formulario_E_Modular.Clear()
        fPub_Sub.Clear()

    End Sub


    ''' <summary>
    ''' Runs after a default configuration has been loaded: each page loads its data into its
    ''' controls and then saves them straight back, so the stored values end up as the page's
    ''' controls hold them.
    ''' </summary>
    Sub PostNewConfChecks()

        '****************************************
        '   POST CARGA DE CONFIGURACION POR DEFECTO
        '   ES NECESARIO CORREGIR VALORES
        '   LOADING -> FORCE DEFAULT CONFIGURATION -> CHECKING
        '****************************************

        '*****************************
        '   Actualizamos la interfaz de usuario conforme 
        '   a los valores de archivo de configuración cargado
        '*****************************
        fGeneral.LoadData()
        ' SaveData follows its own page's LoadData, so each page's round trip finishes before the
        ' next page starts.
        fGeneral.SaveData()
        formulario_Caudal.LoadData()
        formulario_Caudal.SaveData()
        formulario_E_Analog.LoadData()
        formulario_E_Analog.SaveData()
        formulario_E_Math.LoadData()
        formulario_E_Math.SaveData()
        formulario_E_Digital.LoadData()
        formulario_E_Digital.SaveData()
        formulario_Avanzada.LoadData()
        formulario_Avanzada.SaveData()
        formulario_CTimer.LoadData()
        formulario_CTimer.SaveData()
        formulario_LTimer.LoadData()
        formulario_LTimer.SaveData()
        formulario_WTimer.LoadData()
        formulario_WTimer.SaveData()
        formulario_WTimer.LoadData()
        formulario_WTimer.SaveData()
        formulario_MTimer.LoadData()
        formulario_MTimer.SaveData()
        formulario_E_MODBUS.LoadData()
        formulario_E_MODBUS.SaveData()
        fMacros.LoadData()
        fMacros.SaveData()
        fMicroPLC.LoadData()
        fMicroPLC.SaveData()
        formulario_Flags.LoadData()
        formulario_Flags.SaveData()
        formulario_E_OneWire.LoadData()
        formulario_E_OneWire.SaveData()
        formulario_Aut_Voz.LoadData()
        formulario_Aut_Voz.SaveData()
        formulario_E_Modular.LoadData()
        formulario_E_Modular.SaveData()
        fPub_Sub.LoadData()
        fPub_Sub.SaveData()

        '********************************************
        '   Comprobar existencia del operador de modem
        '********************************************
        fGeneral.MobileOperatorCheck()

        formulario_Avanzada.UpdateMD_EXP_HiLoCh()

    End Sub

    '**************************************************************
    ' end      : Form              control                       *
    '**************************************************************

    '**************************************************************
    ' Begin    : Hermes LC2  control    components             *
    '**************************************************************

    Public Sub LedTxOn()
        ' Keeps the Tx LED lit for the next five TimerLed ticks; a call before the count runs out
        ' starts it again at five.
        LedTxDownC = 5
    End Sub

    Public Sub LedRxOn()
        ' Same countdown as LedTxOn, for the Rx LED.
        LedRxDownC = 5
    End Sub

    ''' <summary>
    ''' Each tick takes one off each countdown and keeps the LED lit while the count is above zero,
    ''' so a count of 5 lights it for five ticks and then turns it off.
    ''' </summary>
    Private Sub TimerLed_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerLed.Tick

        '*********************************************************
        ' Led Tx
        '*********************************************************
        If LedTxDownC > 0 Then
            LedTxDownC = LedTxDownC - 1
            LedTx.BackColor = PatronLedEncendido.BackColor
        Else
            LedTx.BackColor = PatronLedApagado.BackColor
        End If
        '*********************************************************
        ' Led Rx
        '*********************************************************
        If LedRxDownC > 0 Then
            LedRxDownC = LedRxDownC - 1
            LedRx.BackColor = PatronLedEncendido.BackColor
        Else
            LedRx.BackColor = PatronLedApagado.BackColor
        End If

    End Sub
    ''' <summary>
    ''' Periodic refresh of the status bar: busy LED, connection label, data-age counter and LED,
    ''' new-version notice, and the unified-channel fetch.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Static ultima_canal_idse_consultado As Integer = -1

        Dim major As Integer
        Dim nueva_version_disponible As Boolean = False
        Dim version_online As Integer

        ' The busy indicator is shown only when the enhanced-diagnostics feature bit is set and
        ' the device runs on battery.
        LabelBusy.Visible = (CurrentDevice.Features3 And FEATURE3_ENH_DIAG) <> 0 And CurrentDevice.BatteryPowered
        LedBusy.Visible = (CurrentDevice.Features3 And FEATURE3_ENH_DIAG) <> 0 And CurrentDevice.BatteryPowered
        If CurrentDevice.Busy Then
            LedBusy.BackColor = PatronLedEncendido.BackColor
        Else
            LedBusy.BackColor = PatronLedApagado.BackColor
        End If

        ' Channel 3 shows a fixed label instead of the connected/not-connected text.
        If fComms.ComChannel = 3 Then
            LabelConStat.Text = "ZENRILIN"
        Else
            LabelConStat.Text = If(fComms.OnLine, fLang.Translate("CONECTADO", -1), fLang.Translate("NO CONECTADO", -1))
        End If
        LabelDataAge.Visible = RefreshShow
        LedUpdate.Visible = RefreshShow

        If fComms.OnLine = False Then
            ' While offline, the counter is held at 500, which turns the update LED off and shows
            ' "?".
            RefreshCount = 500
            LabelDataAge.Text = fLang.Translate("REFRESCO:", -1) + " ?"
        Else
            ' The count is shown in tenths: 37 appears as "3.7 s", and the comma is replaced so
            ' the decimal separator is always a dot.
            LabelDataAge.Text = fLang.Translate("REFRESCO:", -1) + " " + Format(RefreshCount / 10, "0.0").Replace(",", ".") + " s"
        End If
        ' The counter grows by one per tick and stops at 500.
        If RefreshCount < 500 Then RefreshCount += 1

        ' The first matching Case wins, so 100 is orange and the red band covers 101–200; 201 and
        ' above, including the offline 500, turn the LED off.
        Select Case RefreshCount
            Case 0 To 10
                LedUpdate.BackColor = PatronLedEncendido.BackColor
            Case 11 To 100
                LedUpdate.BackColor = Color.Orange
            Case 100 To 200
                LedUpdate.BackColor = Color.Red
            Case Else
                LedUpdate.BackColor = PatronLedApagado.BackColor
        End Select

        '********************************************
        ' si hay conexión con la web del LC2
        ' comento vemos si hay nueva versión
        If ultima_version_disponible_online <> "" Then
            ' si p.ej. la version actual es la 7.2.3 entonces
            major = My.Application.Info.Version.Major * 10000 + My.Application.Info.Version.Minor * 100 + My.Application.Info.Version.Build
            ' Each version is packed as major·10000 + minor·100 + build: with 7.2.3 installed,
            ' major = 70203, and an online "7.3" becomes 70300 (a missing build field counts as
            ' 0), so a newer version is reported.
            version_online = Val(GetVerField(1, 0)) * 10000 + Val(GetVerField(2, 0)) * 100 + Val(GetVerField(3, 0))
            ' With no online version known, nueva_version_disponible stays False and the notice is
            ' hidden.
            nueva_version_disponible = version_online > major
        End If

        LabelNewVersion.Visible = nueva_version_disponible
        DownloadLink.Visible = nueva_version_disponible

        ' Actualizamos canales General unificada
        If ZenrilinGU And CanalesGU = "" Then
            ' While the unified mode is on and CanalesGU is still empty, the fetch is started
            ' again on every tick.
            ActualizarCanalesGUStart()
        End If

    End Sub

    ''' <summary>
    ''' Returns the Field-th dot-separated part (counting from 1) of the online version string, or
    ''' DefVal when that part is missing or empty.
    ''' </summary>
    Public Function GetVerField(ByRef Field As Short, Optional DefVal As String = "") As String
        Dim fields() As String
        Dim s As String = ""

        ' Field is ByRef, so this clamp also changes a variable the caller passed; a value below 1
        ' reads the first part.
        If Field < 1 Then Field = 1

        Try
            fields = Split(ultima_version_disponible_online, ".")
            ' Asking for a part past the end, such as part 3 of "7.3", leaves s empty, and DefVal
            ' is returned.
            If Field <= fields.Count Then s = fields(Field - 1)
        Catch ex As Exception
        End Try

        If s = "" Then s = DefVal
        GetVerField = s
    End Function

    Private Sub DownloadLink_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles DownloadLink.LinkClicked
        Try
            ' Opens the download page with the system's default handler; if the launch fails,
            ' nothing happens.
            Process.Start("https://www.vendor.example/start.php")
        Catch ex As Exception

        End Try
    End Sub

    Sub LoadModelBtn()
        ' With OP_SIMPLE_MENU = 0, the model button copies the image of that model's template
        ' button; otherwise it drops the image and shows the template's text in a larger font.
        If OP_SIMPLE_MENU = 0 Then
            ' A device ID that is not listed leaves the button's image as it was.
            Select Case CurrentDevice.ID
                Case Globales.HERMES_LC1
                    BtnSeleccionModelo.Image = BtnModeloHermesLC1.Image
                Case Globales.HERMES_LC2
                    BtnSeleccionModelo.Image = BtnModeloHermesLC2.Image
                Case Globales.HERMES_LC2_PLUS
                    BtnSeleccionModelo.Image = BtnModeloHermesLC2Plus.Image
                Case Globales.HERMES_TCR200
                    BtnSeleccionModelo.Image = BtnModeloHermesTCR200.Image
                Case Globales.HERMES_TCR200_PLUS
                    BtnSeleccionModelo.Image = BtnModeloHermesTCR200Plus.Image
                Case Globales.HERMES_M100
                    BtnSeleccionModelo.Image = BtnModeloHermesM100.Image
                Case Globales.HERMES_M100MB
                    BtnSeleccionModelo.Image = BtnModeloHermesM100Modbus.Image
                Case Globales.HERMES_M102
                    BtnSeleccionModelo.Image = BtnModeloHermesM102.Image
                Case Globales.HERMES_M103
                    BtnSeleccionModelo.Image = BtnModeloHermesM103.Image
                Case Globales.NEMOS_N100
                    BtnSeleccionModelo.Image = BtnModeloNemosN100.Image
                Case Globales.NEMOS_N100_PLUS
                    BtnSeleccionModelo.Image = BtnModeloNemosN100Plus.Image
                Case Globales.NEMOS_N200
                    BtnSeleccionModelo.Image = BtnModeloNemosN200.Image
                Case Globales.NEMOS_N200_PLUS
                    BtnSeleccionModelo.Image = BtnModeloNemosN200Plus.Image
                Case Globales.NEMOS_LP
                    BtnSeleccionModelo.Image = BtnModeloNemosLP.Image
                Case Globales.NEMOS_LP_PLUS
                    BtnSeleccionModelo.Image = BtnModeloNemosLPPlus.Image
                Case Globales.HERMES_TCR210
                    BtnSeleccionModelo.Image = BtnModeloHermesTCR210.Image
            End Select
        Else
            BtnSeleccionModelo.Image = Nothing
            BtnSeleccionModelo.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!)
            ' The same ID-to-template mapping as above, but copying the text; a device ID that is
            ' not listed leaves the button's text as it was.
            Select Case CurrentDevice.ID
                Case Globales.HERMES_LC1
                    BtnSeleccionModelo.Text = BtnModeloHermesLC1.Text
                Case Globales.HERMES_LC2
                    BtnSeleccionModelo.Text = BtnModeloHermesLC2.Text
                Case Globales.HERMES_LC2_PLUS
                    BtnSeleccionModelo.Text = BtnModeloHermesLC2Plus.Text
                Case Globales.HERMES_TCR200
                    BtnSeleccionModelo.Text = BtnModeloHermesTCR200.Text
                Case Globales.HERMES_TCR200_PLUS
                    BtnSeleccionModelo.Text = BtnModeloHermesTCR200Plus.Text
                Case Globales.HERMES_M100
                    BtnSeleccionModelo.Text = BtnModeloHermesM100.Text
                Case Globales.HERMES_M100MB
                    BtnSeleccionModelo.Text = BtnModeloHermesM100Modbus.Text
                Case Globales.HERMES_M102
                    BtnSeleccionModelo.Text = BtnModeloHermesM102.Text
                Case Globales.HERMES_M103
                    BtnSeleccionModelo.Text = BtnModeloHermesM103.Text
                Case Globales.NEMOS_N100
                    BtnSeleccionModelo.Text = BtnModeloNemosN100.Text
                Case Globales.NEMOS_N100_PLUS
                    BtnSeleccionModelo.Text = BtnModeloNemosN100Plus.Text
                Case Globales.NEMOS_N200
                    BtnSeleccionModelo.Text = BtnModeloNemosN200.Text
                Case Globales.NEMOS_N200_PLUS
                    BtnSeleccionModelo.Text = BtnModeloNemosN200Plus.Text
                Case Globales.NEMOS_LP
                    BtnSeleccionModelo.Text = BtnModeloNemosLP.Text
                Case Globales.NEMOS_LP_PLUS
                    BtnSeleccionModelo.Text = BtnModeloNemosLPPlus.Text
                Case Globales.HERMES_TCR210
                    BtnSeleccionModelo.Text = BtnModeloHermesTCR210.Text
            End Select
        End If

    End Sub


    Private Sub BtnGeneral_Click(sender As Object, e As EventArgs) Handles BtnGeneral.Click
        ' Each menu button stops TimerSuperBoton before switching sections, and passes
        ' MenuMainButton a fixed key that must match the names that method expects.
        TimerSuperBoton.Enabled = False
        MenuMainButton("General")
    End Sub

    Private Sub BtnEntradasSalidas_Click(sender As Object, e As EventArgs) Handles BtnEntradasSalidas.Click
        TimerSuperBoton.Enabled = False
        MenuMainButton("E/S")
    End Sub

    Private Sub BtnTemporizadores_Click(sender As Object, e As EventArgs) Handles BtnTemporizadores.Click
        TimerSuperBoton.Enabled = False
        MenuMainButton("Temporizadores")
    End Sub

    Private Sub BtnDiagnostico_Click(sender As Object, e As EventArgs) Handles BtnDiagnostico.Click
        TimerSuperBoton.Enabled = False
        MenuMainButton("Diagnostico")
    End Sub


End Class
End Namespace
