' Sets up the main MDI window at startup and refreshes two pieces of online data in the
' background. The Load handler runs once, in a fixed order. It applies network and profiling
' settings, removes the MDI client's sunken border and migrates or reads the saved settings. It
' then fills the global model names, creates the dialog and page forms and selects the target
' model. Last, it loads any configuration named on the command line, shows the general page and
' starts the timer. Two Start/worker pairs download text on separate threads and leave the result,
' or the string "Error", in shared globals that other code reads later.
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Windows.Forms
Imports System.IO
Imports System.Net
Imports System.Threading
Imports System.Text
Imports System.Runtime.InteropServices
Imports System.Web


Namespace UniversalConfigTool
Partial Public Class Principal
    Inherits System.Windows.Forms.Form

    Public WithEvents LabelBusy As System.Windows.Forms.Label
    Public WithEvents LabelConStat As System.Windows.Forms.Label

    Private WithEvents MouseDetector As MouseDetector

    ''' <summary>
    ''' These are the Win32 index for the extended window style and the client-edge bit within it.
    ''' Load passes them to GetWindowLong/SetWindowLong to remove the sunken 3D border around the
    ''' MDI client area.
    ''' </summary>
    Private Const GWL_EXSTYLE As Integer = -20
    Private Const WS_EX_CLIENTEDGE As Integer = &H200

    Private Sub Principal_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load


        ' Sets TLS 1.2 for the ServicePointManager-based web requests made later in the process,
        ' including the downloads below.
        ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12


        'Perfilado del arranque de la aplicación
        Dim strIdioma As String = ""


        ' Turns on multicore JIT profiling. The profile file is kept in the user's roaming
        ' application-data folder, and StartProfile records which methods are compiled at startup
        ' so later runs can replay it.
        System.Runtime.ProfileOptimization.SetProfileRoot(System.Environment.GetFolderPath(System.Environment.SpecialFolder.ApplicationData))
        System.Runtime.ProfileOptimization.StartProfile("Startup.Profile")

        inicializar_estructuras_globales()

        Dim ctrl As Object
        ' Searches the controls for the MdiClient that hosts the child forms and stops at the
        ' first one. Any exception for a control is swallowed, so a failure only leaves the
        ' default look.
        For Each ctrl In Controls
            Try

                If ctrl.GetType Is GetType(MdiClient) Then


                    CType(ctrl, MdiClient).BackColor = Me.BackColor
                    Dim l As Integer

                    ' Clears only the WS_EX_CLIENTEDGE bit and keeps every other style bit. For
                    ' example, a style of &H300 becomes &H100.
                    l = GetWindowLong(ctrl.Handle, GWL_EXSTYLE)
                    l = l And Not WS_EX_CLIENTEDGE
                    SetWindowLong(ctrl.Handle, GWL_EXSTYLE, l)
                    ' Widening by one pixel makes the control resize after its style has changed.
                    ctrl.Width = ctrl.Width + 1
                    Exit For

                End If

            Catch ex As Exception

            End Try

        Next


        MainMenuStrip = New MenuStrip

        'Para evitar que aparezcan docenas de settings cortados con diferentes nombres de aplicación cada vez que se actualiza el programa
        If My.Settings.MustUpgrade = True Then
            ' Upgrade copies the values saved by the previous version. MustUpgrade is then cleared
            ' and saved so the upgrade does not repeat on later starts.
            My.Settings.Upgrade()
            My.Settings.MustUpgrade = False
            My.Settings.Save()
        End If


        ' Brand, icon path and model display names are stored in globals. An empty alias would
        ' hide the matching model button in the block further down.
        MANUFACTURER = "Raltefen"
        PICON = My.Application.Info.DirectoryPath & "\UCT.ico"
        LogoNoFocus = LogoRaltefen
        LogoFocus = LogoRaltefenFoco

        HERMES_LC1_ALIAS = "Hermes LC1"
        HERMES_LC2_ALIAS = "Hermes LC2"
        HERMES_LC2_PLUS_ALIAS = "Hermes LC2+"
        HERMES_TCR200_ALIAS = "Hermes TCR200"
        HERMES_TCR200_PLUS_ALIAS = "Hermes TCR200+"
        HERMES_M100_ALIAS = "Hermes M100"
        HERMES_M100MB_ALIAS = "Hermes M100 MODBUS"
        HERMES_M102_ALIAS = "Hermes M102"
        HERMES_M103_ALIAS = "Hermes M103"
        NEMOS_LP_ALIAS = "Nemos LP"
        NEMOS_LP_PLUS_ALIAS = "Nemos LP+"
        NEMOS_LQ_ALIAS = "Nemos LQ"
        NEMOS_N100_ALIAS = "Nemos N100"
        NEMOS_N100_PLUS_ALIAS = "Nemos N100+"
        NEMOS_N200_ALIAS = "Nemos N200"
        NEMOS_N200_PLUS_ALIAS = "Nemos N200+"
        HERMES_TCR210_ALIAS = "Hermes TCR210"

        MULTIDEVICE = True

        fLang = New Lang
        fLang.Init()

        'ACTUALIZAMOS EL IDIOMA
        If My.Settings.Idioma = "" Then

            ' An empty saved language is treated as a first run: language 1 is chosen and saved as
            ' text. Otherwise the text is parsed with Val, so a non-numeric value gives 0.
            fLang.LangSel = 1

            My.Settings.Idioma = CStr(fLang.LangSel)
            My.Settings.Save()
        Else
            fLang.LangSel = CShort(Val(My.Settings.Idioma))
        End If


        'ACTUALIZAMOS EL DICCIONARIO DE CANALESGU

        If My.Settings.TagsCanales <> "" Then
            ' Loads the channel tags cached by an earlier download, so the dictionary is ready
            ' without network access. ActualizarCanalesGU refreshes both the cache and the
            ' dictionary.
            CanalesGU = My.Settings.TagsCanales
            diccionario_canalesGU = stringValoresGUtoDictionary(CanalesGU)
        End If

        If MULTIDEVICE Then
            ' Despite its name, strIdioma holds the saved target model name here, not a language.
            ' It falls back to HERMES_LC1_ALIAS when nothing is saved.
            strIdioma = My.Settings.Target
            If strIdioma = "" Then
                strIdioma = HERMES_LC1_ALIAS
            End If
        End If


        ' The icon is read from a file next to the executable, so a missing file makes the Icon
        ' constructor throw.
        Me.Icon = New Icon(PICON)


        LoadText()


        'Creamos las instancias de los formularios y las cargamos en la tabla de 
        'Macros (extensivos a Hermes, los Modems perecerán eventualmente)

        fPrincipal = Me
        ' These forms are only created here, not shown. The page forms below are handled
        ' differently.
        fComms = New Comms
        bt = New BLE
        fActEdit = New ActEdit
        fConfReview = New ConfReview
        fBT_Debug = New BT_Debug
        fSetTotal = New SetTotal
        fPinUnlock = New PinUnlock
        fSetPass = New SetPass
        fExpSetTotal = New ExpSetTotal
        fPWForm = New PWForm
        fRegister = New Register
        fLevelWizard = New LevelWizard
        fCalWizard = New CalWizard
        fTableWiz = New TableWiz
        fTableWizDordera = New TableWizDordera
        fResUsePieChart = New ResUsePieChart
        fInfoV9 = New InfoV9
        fPressCal = New PressCal
        fTimeZoneSet = New TimeZoneSet
        fGsmNetSet = New GsmNetSet

        fMonitor = New Monitor

        fNameWizard = New NameWizard

        'Abrimos cada uno de los formularios de IO para emplazarlos en el MDI

        formulario_Caudal = New Caudal

        formulario_Caudal.MdiParent = Me
        formulario_Caudal.Show()

        formulario_E_Analog = New E_Analog

        formulario_E_Analog.MdiParent = Me
        formulario_E_Analog.Show()

        formulario_E_Math = New E_Math

        formulario_E_Math.MdiParent = Me
        formulario_E_Math.Show()

        formulario_E_Digital = New E_Digital

        formulario_E_Digital.MdiParent = Me
        formulario_E_Digital.Show()

        formulario_Avanzada = New Avanzada

        formulario_Avanzada.MdiParent = Me
        formulario_Avanzada.Show()

        formulario_CTimer = New CTimer

        formulario_CTimer.MdiParent = Me
        formulario_CTimer.Show()

        formulario_LTimer = New LTimer

        formulario_LTimer.MdiParent = Me
        formulario_LTimer.Show()

        formulario_WTimer = New WTimer

        formulario_WTimer.MdiParent = Me
        formulario_WTimer.Show()

        formulario_MTimer = New MTimer

        formulario_MTimer.MdiParent = Me
        formulario_MTimer.Show()

        formulario_E_MODBUS = New E_MODBUS

        formulario_E_MODBUS.MdiParent = Me
        formulario_E_MODBUS.Show()

        fMacros = New Macros

        fMacros.MdiParent = Me
        fMacros.Show()

        fMicroPLC = New MicroPLC

        fMicroPLC.MdiParent = Me
        fMicroPLC.Show()

        formulario_Flags = New Flags

        formulario_Flags.MdiParent = Me
        formulario_Flags.Show()

        formulario_E_OneWire = New E_OneWire

        formulario_E_OneWire.MdiParent = Me
        formulario_E_OneWire.Show()

        formulario_Aut_Voz = New Aut_Voz

        formulario_Aut_Voz.MdiParent = Me
        formulario_Aut_Voz.Show()

        formulario_E_Modular = New E_Modular

        formulario_E_Modular.MdiParent = Me
        formulario_E_Modular.Show()

        fGeneral = New General

        fGeneral.MdiParent = Me
        fGeneral.Show()


        fT_Real = New T_Real

        fT_Real.MdiParent = Me
        fT_Real.Show()


        fFirm = New Firm

        fFirm.MdiParent = Me
        fFirm.Show()


        fLog = New Log

        fLog.MdiParent = Me
        fLog.Show()


        fPub_Sub = New Pub_Sub

        fPub_Sub.MdiParent = Me
        fPub_Sub.Show()


        fJunoMP = New JunoMP

        fJunoMP.MdiParent = Me
        fJunoMP.Show()

        fHidroLine = New HidroLine

        fHidroLine.MdiParent = Me
        fHidroLine.Show()

        fTerminal = New Terminal

        fTerminal.MdiParent = Me
        fTerminal.Show()

        ' Runs after every page form has been created, so all of them exist when the target model
        ' changes. The saved model name is first converted to a device id.
        TargetDeviceChange(DeviceNameToDeviceId(strIdioma))

        PreNewConfClean()


        If MULTIDEVICE = True Then
            ' A model button is hidden only when its alias is empty. With the aliases assigned
            ' above, every button stays visible.
            If HERMES_LC1_ALIAS = "" Then
                BtnModeloHermesLC1.Visible = False
            End If
            If HERMES_LC2_ALIAS = "" Then
                BtnModeloHermesLC2.Visible = False
            End If
            If HERMES_LC2_PLUS_ALIAS = "" Then
                BtnModeloHermesLC2Plus.Visible = False
            End If
            If HERMES_TCR200_ALIAS = "" Then
                BtnModeloHermesTCR200.Visible = False
            End If
            If HERMES_TCR200_PLUS_ALIAS = "" Then
                BtnModeloHermesTCR200Plus.Visible = False
            End If
            If HERMES_M100_ALIAS = "" Then
                BtnModeloHermesM100.Visible = False
            End If
            If HERMES_M100MB_ALIAS = "" Then
                BtnModeloHermesM100Modbus.Visible = False
            End If
            If HERMES_M102_ALIAS = "" Then
                BtnModeloHermesM102.Visible = False
            End If
            If HERMES_M103_ALIAS = "" Then
                BtnModeloHermesM103.Visible = False
            End If
            If NEMOS_N100_ALIAS = "" Then
                BtnModeloNemosN100.Visible = False
            End If
            If NEMOS_N100_PLUS_ALIAS = "" Then
                BtnModeloNemosN100Plus.Visible = False
            End If
            If NEMOS_N200_ALIAS = "" Then
                BtnModeloNemosN200.Visible = False
            End If
            If NEMOS_N200_PLUS_ALIAS = "" Then
                BtnModeloNemosN200Plus.Visible = False
            End If
            If NEMOS_LP_ALIAS = "" Then
                BtnModeloNemosLP.Visible = False
            End If
            If NEMOS_LP_PLUS_ALIAS = "" Then
                BtnModeloNemosLPPlus.Visible = False
            End If
            If HERMES_TCR210_ALIAS = "" Then
                BtnModeloHermesTCR210.Visible = False
            End If
        End If

        ' GetCommandLineArgs puts the executable path at index 0, while
        ' My.Application.CommandLineArgs leaves it out. As a result, args(1) and
        ' CommandLineArgs(0) are the same first argument.
        Dim args() As String = Environment.GetCommandLineArgs()
        If My.Application.CommandLineArgs.Count > 0 Then
            ' A web-launch argument has the form hcfx:URL$$$$$station$$$$$user$$$$$pass. Each
            ' field is read on its own, and a missing field stays empty because the index
            ' exception is swallowed. For example, "hcfx:a$$$$$b" gives URL "a", station "b", and
            ' empty user and pass.
            If args.Count > 1 AndAlso args(1).StartsWith("hcfx:") AndAlso args(1).Contains("$$$$$") Then
                Dim StrArgs As String = args(1)


                CurrentZenrilinSession.URL = ""
                CurrentZenrilinSession.StationName = ""
                CurrentZenrilinSession.User = ""
                CurrentZenrilinSession.Pass = ""
                CurrentZenrilinSession.File = ""

                Try
                    CurrentZenrilinSession.URL = Split(StrArgs, "$$$$$")(0).Replace("hcfx:", "").Replace("HCFX:", "")
                Catch ex As Exception

                End Try

                ' The station name is passed to the download call still URL-encoded, while the
                ' session keeps the decoded text.
                Dim Enc_Station As String = ""
                Try
                    Enc_Station = Split(StrArgs, "$$$$$")(1)
                    CurrentZenrilinSession.StationName = HttpUtility.UrlDecode(Enc_Station, System.Text.Encoding.UTF8)

                Catch ex As Exception

                End Try

                Try
                    CurrentZenrilinSession.User = Split(StrArgs, "$$$$$")(2)
                Catch ex As Exception

                End Try

                Try
                    CurrentZenrilinSession.Pass = Split(StrArgs, "$$$$$")(3)
                Catch ex As Exception

                End Try

                CurrentZenrilinSession.File = obtener_archivo_hcfx_desde_ZenrilinWeb(CurrentZenrilinSession.URL, Enc_Station, CurrentZenrilinSession.User, CurrentZenrilinSession.Pass)

                fComms.LoadHCFX(CurrentZenrilinSession.File)

                PostNewConfChecks()
            Else
                ' Any other first argument is taken as a configuration file path. The current
                ' configuration is cleared, RestoreConf loads from CurrentFileName, and the
                ' post-load checks follow.
                CurrentFileName = My.Application.CommandLineArgs.Item(0)

                PreNewConfClean()

                RestoreConf()
                PostNewConfChecks()
            End If
        End If

        ' Calls the general button's handler directly, with no sender, as if it had been clicked.
        ' This happens before the navigation panels are hidden.
        BtnGeneral_Click(Nothing, Nothing)

        PanelNavegacionCategoria.Visible = False
        PanelSuperBoton.Visible = False
        PanelIndices.Visible = False


        ' Makes fGeneral the current page, shows it again on top of the other pages and fills it
        ' with LoadData.
        formulario_actual = fGeneral

        fGeneral.MdiParent = Me
        fGeneral.Show()
        fGeneral.BringToFront()

        fGeneral.LoadData()

        PanelNavegacionIndice.MinimumSize = New System.Drawing.Size(0, 45)
        ' A height of 0 in MaximumSize means no height limit. Only the width is capped, at the
        ' right edge of the title above the rows, so four index buttons fit in a row at any scale.
        PanelNavegacionIndice.MaximumSize = New System.Drawing.Size(LabelTituloSeccionActual.Right, 0)

        LabelVersion.Text = "v" & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Build

        bt.Init()

        ' The version check runs on its own thread, so Load does not wait for the network.
        ComprobarUltimaVersionOnlineStart()

        ' ShowDialog is modal, so Timer1 starts only after this dialog is closed.
        If My.Settings.ShowFW9 = True Then
            fInfoV9.ShowDialog()
        End If


        Timer1.Enabled = True

    End Sub

    ''' <summary>
    ''' Starts the version check on a new foreground thread and returns at once. The result appears
    ''' later in ultima_version_disponible_online, and the foreground thread keeps the process alive
    ''' until the download ends.
    ''' </summary>
    Public Sub ComprobarUltimaVersionOnlineStart()
        Try
            Dim hilo As New Thread(AddressOf ComprobarUltimaVersionOnline)
            hilo.Start()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Stores the downloaded text, or "Error" after any failure, in
    ''' ultima_version_disponible_online for other code to read.
    ''' </summary>
    Private Sub ComprobarUltimaVersionOnline()
        Try
            Using cliente As New WebClient
                ServicePointManager.Expect100Continue = True
                ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
                ultima_version_disponible_online = cliente.DownloadString("https://updates.example/ultima_version_microconf.txt")
            End Using
        Catch ex As Exception
            ultima_version_disponible_online = "Error"
        End Try
    End Sub

    ''' <summary>
    ''' CanalesGU is set to "Start" before the thread begins. While the download runs it reads
    ''' "Start"; afterwards it holds the downloaded text on success or "Error" on failure.
    ''' </summary>
    Public Sub ActualizarCanalesGUStart()
        CanalesGU = "Start"
        Try
            Dim hilo As New Thread(AddressOf ActualizarCanalesGU)
            hilo.Start()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' On success, the text is saved to settings, which Principal_Load reads on the next start, and
    ''' the dictionary is rebuilt. If building the dictionary throws after the save, CanalesGU
    ''' becomes "Error" while the setting already holds the new text.
    ''' </summary>
    Private Sub ActualizarCanalesGU()
        Try
            Using cliente As New WebClient
                ServicePointManager.Expect100Continue = True
                ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
                CanalesGU = cliente.DownloadString("https://updates.example/canales_gu.txt")
                My.Settings.TagsCanales = CanalesGU
                My.Settings.Save()
                diccionario_canalesGU = stringValoresGUtoDictionary(CanalesGU)
            End Using
        Catch ex As Exception
            CanalesGU = "Error"
        End Try
    End Sub

End Class
End Namespace
