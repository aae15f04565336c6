Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports System.Threading

''' <summary>
''' The version check, the Zenrilin portal session and the channel tags, against the web
''' stand-ins (stubs/web) on loopback ports. The program's fixed https://updates.example/ requests
''' are handed to a plain python3 http.server through WebRequest.RegisterPrefix.
''' </summary>
<Collection("UI")>
Public Class WebTests
    Implements IDisposable, IWebRequestCreate

    ''' <summary>
    ''' Zero only before the first instance is built, so it doubles as the "prefix not yet
    ''' registered" flag; each later instance overwrites it, and the single registered creator
    ''' always forwards to the newest server.
    ''' </summary>
    Private Shared sitePort As Integer
    ''' <summary>
    ''' Per-instance web root with a random 8-character name, served by the http.server started in
    ''' New and deleted with its contents in Dispose.
    ''' </summary>
    Private ReadOnly dir As String = Path.Combine(Path.GetTempPath(), "web-" & Guid.NewGuid().ToString("N").Substring(0, 8))
    Private ReadOnly procs As New List(Of Process)
    Private ReadOnly stubs As String = FindStubs()
    Private ReadOnly dialogs As New List(Of String)
    ''' <summary>
    ''' A Forms timer ticks on the UI thread, and modal dialogs keep pumping messages, so this fires
    ''' even while a dialog blocks the code under test.
    ''' </summary>
    Private WithEvents Closer As New Windows.Forms.Timer With {.Interval = 100, .Enabled = True}

    ' Closes any modal dialog as a user would and keeps its text (Mono's message box keeps it in
    ' msgbox_text), so that no test waits on one.
    Private Sub Closer_Tick(sender As Object, e As EventArgs) Handles Closer.Tick
        For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Modal).ToList()
            ' If(a, b) falls back to the form's caption when the field is absent or holds Nothing.
            dialogs.Add(If(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)?.GetValue(f), f.Text))
            f.Close()
        Next
    End Sub

    ''' <summary>
    ''' Walks up from the test binaries' folder until stubs/web/portal.py is found; the trailing "/"
    ''' is trimmed because GetDirectoryName of a path ending in a separator returns that same folder
    ''' and the loop would not climb.
    ''' </summary>
    Private Shared Function FindStubs() As String
        Dim d = AppDomain.CurrentDomain.BaseDirectory
        While Not File.Exists(Path.Combine(d, "stubs", "web", "portal.py"))
            d = Path.GetDirectoryName(d.TrimEnd("/"c))
        End While
        Return Path.Combine(d, "stubs", "web")
    End Function

    Public Sub New()
        Directory.CreateDirectory(Path.Combine(dir, "estaciones"))
        ' RegisterPrefix is done once per process; later instances only refresh sitePort.
        If sitePort = 0 Then WebRequest.RegisterPrefix("https://updates.example/", Me)
        ' The root is single-quoted because the command line passes through sh -c.
        sitePort = Serve("-m http.server {0} --bind 127.0.0.1 --directory '" & dir & "'")
    End Sub

    Private Function Create(uri As Uri) As WebRequest Implements IWebRequestCreate.Create
        Return WebRequest.Create("http://127.0.0.1:" & sitePort & uri.PathAndQuery)
    End Function

    ''' <summary>Starts python3 with the arguments on a free loopback port and waits until it listens.</summary>
    Private Function Serve(args As String) As Integer
        ' Port 0 makes the OS pick a free port; the listener is stopped at once so python3 can
        ' bind it.
        Dim l As New TcpListener(IPAddress.Loopback, 0)
        l.Start()
        Dim port = CType(l.LocalEndpoint, IPEndPoint).Port
        l.Stop()
        ' exec makes python3 replace the shell, so Process.Kill in Dispose ends the server itself;
        ' {0} in args receives the port and stderr is dropped.
        procs.Add(Process.Start(New ProcessStartInfo("sh", "-c ""exec python3 " & String.Format(args, port) & " 2>/dev/null""") With {.UseShellExecute = False}))
        ' Ready means a TCP connect succeeds; the test fails if that takes over 30 seconds.
        Assert.True(Wait(Function()
                             Try
                                 Using c As New TcpClient("127.0.0.1", port)
                                 End Using
                                 Return True
                             Catch
                                 Return False
                             End Try
                         End Function))
        Return port
    End Function

    Private Shared Function Wait(cond As Func(Of Boolean), Optional seconds As Integer = 30) As Boolean
        Return UniversalConfigTool.Tests.StandIn.Wait(cond, seconds)
    End Function

    Private Shared Function StartPrincipal() As Principal
        ' Clears stored channel tags so each test starts without tags left from another.
        My.Settings.TagsCanales = ""
        Return StartTests.StartPrincipal("1", "")
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Closer.Dispose()
        For Each p In procs
            p.Kill()
        Next
        ' Resets the shared ZenrilinGU flag, which outlives the disposed form.
        ZenrilinGU = False
        Directory.Delete(dir, True)
    End Sub

    <Fact>
    Public Sub VersionCheck_ShowsTheLinkOnlyForANewerVersion()
        ' 99.0.0 is set above the built assembly's version, so the link must appear; then the file
        ' is set to exactly Major.Minor.Build and the check is rerun by hand.
        File.WriteAllText(Path.Combine(dir, "ultima_version_microconf.txt"), "99.0.0")
        Using p = StartPrincipal()
            Assert.True(Wait(Function() p.LabelNewVersion.Visible AndAlso p.DownloadLink.Visible))
            Dim v = GetType(Principal).Assembly.GetName().Version
            File.WriteAllText(Path.Combine(dir, "ultima_version_microconf.txt"), v.Major & "." & v.Minor & "." & v.Build)
            p.ComprobarUltimaVersionOnlineStart()
            Assert.True(Wait(Function() Not p.LabelNewVersion.Visible AndAlso Not p.DownloadLink.Visible))
        End Using
    End Sub

    <Fact>
    Public Sub PortalSession_ShowsTheStationAndEscribirUploadsTheScript()
        File.Copy(Path.Combine(stubs, "estaciones", "Pozo Norte.hcfx"), Path.Combine(dir, "estaciones", "Pozo Norte.hcfx"))
        Dim url = "http://127.0.0.1:" & Serve("'" & stubs & "/portal.py' {0} demo demo '" & dir & "'") & "/"
        Using p = StartPrincipal()
            ' What Principal_Load does with hcfx:<url>$$$$$Pozo%20Norte$$$$$demo$$$$$<md5 of demo>
            CurrentZenrilinSession.URL = url
            CurrentZenrilinSession.StationName = "Pozo Norte"
            CurrentZenrilinSession.User = "demo"
            CurrentZenrilinSession.Pass = "fe01ce2a7fbac8fafaed7c982a04e229"
            ' The private download method gets the URL, the station name still URL-encoded, the
            ' user and the hash, as the session fields above hold them.
            CurrentZenrilinSession.File = GetType(Principal).GetMethod("obtener_archivo_hcfx_desde_ZenrilinWeb", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(p, {url, "Pozo%20Norte", "demo", CurrentZenrilinSession.Pass})
            ' A fresh start has no conversion tables (the hcfx sets none; ConfigFileTests leaves one).
            ConvTableConf = New TPConfTblConv
            ' Loading, the post-load checks and LoadData run in this order so NameBox and
            ' CurrentDevice reflect the downloaded file.
            fComms.LoadHCFX(CurrentZenrilinSession.File)
            p.PostNewConfChecks()
            fGeneral.LoadData()
            Assert.Equal("Pozo Norte", fGeneral.NameBox.Text)
            Assert.Equal(HERMES_LC2, CurrentDevice.ID)
            ' Both the status text and the button are polled, since the session state settles
            ' asynchronously.
            Assert.True(Wait(Function() p.LabelConStat.Text = "ZENRILIN" AndAlso fGeneral.Escribir.Enabled))
            fGeneral.Escribir.PerformClick()
            ' Where the upload from Escribir is expected to land under the web root.
            Dim kept = Path.Combine(dir, "recibidos", "Pozo Norte.txt")
            Assert.True(Wait(Function() File.Exists(kept)))
            Assert.Contains("ID=Pozo Norte" & vbLf, File.ReadAllText(kept))
            Assert.Empty(dialogs)
            ' Resets ComChannel to 0 before the form is disposed, since fComms is shared with
            ' later tests.
            fComms.ComChannel = 0
        End Using
    End Sub

    <Fact>
    Public Sub PortalSession_AWrongCookieGetsTheErrorMessage()
        Dim url = "http://127.0.0.1:" & Serve("'" & stubs & "/portal.py' {0} demo demo '" & dir & "'") & "/"
        Using p = StartPrincipal()
            ' A hash that differs from the one the portal accepts.
            Dim file = GetType(Principal).GetMethod("obtener_archivo_hcfx_desde_ZenrilinWeb", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(p, {url, "Pozo%20Norte", "demo", "00000000000000000000000000000000"})
            Assert.Equal("", file)
            ' The only dialog captured by Closer must be the translated network-permission
            ' message.
            Assert.Equal({fLang.Translate("La aplicación no tiene permiso de acceso a red", -1)}, dialogs)
        End Using
    End Sub

    <Fact>
    Public Sub ChannelTags_DownloadForTheGUServerAndTheNameWizardOffersThem()
        ' Each line is "name:tag"; the dictionary below is keyed by the name part.
        File.WriteAllText(Path.Combine(dir, "canales_gu.txt"), "Bomba:<B>" & vbLf & "Nivel:<N>" & vbLf)
        Using p = StartPrincipal()
            ' Saving with this address is what starts the tag download awaited below.
            fGeneral.TextIP.Text = "203.000.113.117"
            fGeneral.SaveData()
            Assert.True(Wait(Function() diccionario_canalesGU IsNot Nothing AndAlso diccionario_canalesGU.ContainsKey("Nivel")))
            ' A channel name prefixed with "<N>" must preselect "Nivel", and the list must be
            ' "Otro" followed by the downloaded names in file order.
            Using w As New NameWizard With {.chName = "<N>Pozo 2"}
                w.Show()
                Dim tipo = CType(w.Controls.Find("Tipo", True)(0), ComboBox)
                Assert.Equal({"Otro", "Bomba", "Nivel"}, tipo.Items.Cast(Of String)())
                Assert.Equal("Nivel", tipo.Text)
            End Using
            ' Clears the address again so later tests do not trigger the download.
            fGeneral.TextIP.Text = ""
            fGeneral.SaveData()
        End Using
    End Sub
End Class
