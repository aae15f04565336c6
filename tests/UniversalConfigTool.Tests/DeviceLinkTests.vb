Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports UniversalConfigTool.Globales

Namespace UniversalConfigTool.Tests

    ''' <summary>
    ''' socat pty pair + the device stand-in (stubs/device) for the link tests. The program opens
    ''' "COM" &amp; n relative to its working directory, so COM0 there is linked to the pair. Needs
    ''' LD_PRELOAD=stubs/device/run/libptyfix.so (as .ci/run sets) for Mono to open the pty.
    ''' </summary>
    Public Class StandIn
        Implements IDisposable

        ''' <summary>
        ''' A temp folder unique to each fixture, named with the first 8 hex digits of a GUID; it
        ''' holds the build, profile, script, pty link and logs.
        ''' </summary>
        Public ReadOnly Dir As String = Path.Combine(Path.GetTempPath(), "devlink-" & Guid.NewGuid().ToString("N").Substring(0, 8))
        Private ReadOnly procs As New List(Of Process)

        Public Sub New()
            ' Prefixing "" turns a missing variable (Nothing) into an empty string, so Contains
            ' does not throw.
            If Not ("" & Environment.GetEnvironmentVariable("LD_PRELOAD")).Contains("ptyfix") Then Throw New InvalidOperationException("LD_PRELOAD must name stubs/device libptyfix.so (see .ci/run)")
            Dim src = AppDomain.CurrentDomain.BaseDirectory
            ' Walks up from the test binaries until a folder containing stubs/device is found.
            ' Trimming "/" makes GetDirectoryName return the parent rather than the same folder.
            While Not Directory.Exists(Path.Combine(src, "stubs", "device"))
                src = Path.GetDirectoryName(src.TrimEnd("/"c))
            End While
            src = Path.Combine(src, "stubs", "device")
            Directory.CreateDirectory(Dir)
            Sh($"dotnet build '{src}/DeviceStandIn.vbproj' -o '{Dir}/standin' -nologo -v q >'{Dir}/build.log'").WaitForExit()
            File.Copy(Path.Combine(src, "profile.ini"), Path.Combine(Dir, "profile.ini"))
            ' Removes a COM0 link left by an earlier run; socat creates it again below.
            File.Delete("COM0")
            procs.Add(Sh($"exec socat pty,raw,echo=0,link='{Path.GetFullPath("COM0")}' pty,raw,echo=0,link='{Dir}/device.tty'"))
            Wait(Function() File.Exists(Path.Combine(Dir, "device.tty")))
            procs.Add(Sh($"exec mono '{Dir}/standin/DeviceStandIn.exe' --profile '{Dir}/profile.ini' --script '{Dir}/script.txt' --line '{Dir}/device.tty' >'{Dir}/standin.log' 2>&1"))
            ' Program.vb prints "serving" after it has opened the line, so the link is usable once
            ' that text is in the log.
            Wait(Function() File.Exists(Path.Combine(Dir, "standin.log")) AndAlso File.ReadAllText(Path.Combine(Dir, "standin.log")).Contains("serving"))
        End Sub

        Private Shared Function Sh(cmd As String) As Process
            ' Runs the command through "sh -c" inside double quotes; the commands quote paths with
            ' single quotes so they survive that.
            Return Process.Start(New ProcessStartInfo("sh", "-c """ & cmd & """") With {.UseShellExecute = False})
        End Function

        ''' <summary>Pumps the UI (timers, ComThread hand-over) until cond holds or 60 s pass.</summary>
        Public Shared Function Wait(cond As Func(Of Boolean), Optional seconds As Integer = 60) As Boolean
            ' DoEvents lets WinForms timers run, including the Dialogs timer that answers prompts.
            ' The condition is evaluated once more at the end, so the result reflects the state at
            ' the deadline.
            Dim sw = Stopwatch.StartNew()
            While Not cond() AndAlso sw.Elapsed.TotalSeconds < seconds
                Application.DoEvents()
                Thread.Sleep(20)
            End While
            Return cond()
        End Function

        ''' <summary>Sets "key=value" (or the line starting "key,") in the stand-in's profile, as a user edit.</summary>
        Public Sub Edit(key As String, line As String)
            Dim p = Path.Combine(Dir, "profile.ini")
            ' Rewrites the whole file, replacing every line that starts "key=" or "key,". For
            ' example, Edit("VERSION", "VERSION,731") replaces "VERSION,720".
            Dim lines = File.ReadAllLines(p).Select(Function(l) If(l.StartsWith(key & "=") OrElse l.StartsWith(key & ","), line, l)).ToArray()
            File.WriteAllLines(p, lines)
        End Sub

        Public Function Value(key As String) As String
            ' Returns the text after the first "key=" line's "=", or Nothing (through ?.) when no
            ' line matches.
            Return File.ReadAllLines(Path.Combine(Dir, "profile.ini")).FirstOrDefault(Function(l) l.StartsWith(key & "="))?.Substring(key.Length + 1)
        End Function

        Public Function Profile() As String
            Return File.ReadAllText(Path.Combine(Dir, "profile.ini"))
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            For Each p In procs
                Try
                    ' A process that has already exited throws on Kill; that is ignored so the
                    ' remaining ones are still killed.
                    p.Kill()
                Catch
                End Try
            Next
            File.Delete("COM0")
        End Sub
    End Class

    ''' <summary>Connect, status, clock, read, write and commands against the device stand-in.</summary>
    <Collection("UI")>
    Public Class DeviceLinkTests
        Implements IClassFixture(Of StandIn), IDisposable

        Private ReadOnly dev As StandIn
        ''' <summary>
        ''' Access codes to type, one per password prompt, taken in queue order.
        ''' </summary>
        Private ReadOnly answers As New Queue(Of String)
        Private reviewShown As Boolean
        ''' <summary>
        ''' Polls every 100 ms for open dialogs. It only ticks while the UI is pumped: in
        ''' StandIn.Wait, or in a modal dialog's own loop.
        ''' </summary>
        Private WithEvents Dialogs As New Windows.Forms.Timer With {.Interval = 100}

        Public Sub New(d As StandIn)
            dev = d
            If fPrincipal Is Nothing OrElse fPrincipal.IsDisposed Then StartTests.StartPrincipal("1", "")
            ' Started in the constructor and stopped in Dispose, so prompts are answered for each
            ' test in this class.
            Dialogs.Start()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Dialogs.Stop()
        End Sub

        ' Answers the program's modal dialogs as a user would: the access code, the write review and
        ' a Yes for the clock-sync question.
        Private Sub Dialogs_Tick(sender As Object, e As EventArgs) Handles Dialogs.Tick
            ' Types one queued code per tick. With the queue empty the prompt stays open until the
            ' caller's wait gives up.
            If fPWForm.Visible AndAlso answers.Count > 0 Then
                fPWForm.PWText.Text = answers.Dequeue()
                fPWForm.Aceptar.PerformClick()
            End If
            If fConfReview.Visible Then
                reviewShown = True
                fConfReview.ButtonContinue.PerformClick()
            End If
            ' A snapshot of the visible forms, since clicking can close forms while OpenForms is
            ' enumerated. Any form with a private Button() field named "buttons" gets its "Yes"
            ' clicked.
            For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Visible).ToList()
                Dim buttons = f.GetType().GetField("buttons", BindingFlags.NonPublic Or BindingFlags.Instance)
                If buttons Is Nothing Then Continue For
                Dim yes = CType(buttons.GetValue(f), Button()).FirstOrDefault(Function(x) x IsNot Nothing AndAlso x.Text = "Yes")
                If yes IsNot Nothing Then yes.PerformClick()
            Next
        End Sub

        Private Function ConnectFromGeneral(Optional modem As String = "") As Boolean
            ' Searches for ports first. The modem box is ticked only when a number is given, and
            ' the wait also requires the translated "Conectado" status and an enabled read button.
            fGeneral.SearchBut.PerformClick()
            fGeneral.ShowModem.Checked = (modem <> "")
            fGeneral.CallNum.Text = modem
            fGeneral.IniCom.PerformClick()
            Return StandIn.Wait(Function() fComms.OnLine AndAlso fGeneral.ComStat.Text = fLang.Translate("Conectado") AndAlso fGeneral.Leer.Enabled)
        End Function

        Private Function Disconnect() As Boolean
            ' IniCom toggles the link, so it is clicked only when on line; otherwise a click would
            ' connect.
            If fComms.OnLine Then fGeneral.IniCom.PerformClick()
            Return StandIn.Wait(Function() Not fComms.OnLine AndAlso Not fComms.IsComOpen())
        End Function

        <Fact>
        Public Sub FoundPortConnectsOverTheCableAndDisconnects()
            Assert.NotEmpty(fComms.ScanPorts())
            Assert.True(ConnectFromGeneral())
            ' Channel 0 is the cable; the modem test expects 1.
            Assert.Equal(0, fComms.ComChannel)
            Assert.Equal("Pozo 1", CurrentDevice.Name)
            Assert.True(Disconnect())
        End Sub

        <Fact>
        Public Sub PasswordDialogRefusesAWrongCodeAndTheRightOneConnects()
            dev.Edit("password", "password=4321")
            Try
                ' Three wrong codes are queued, so every prompt during this attempt is answered
                ' with a wrong code. The attempt must return "FAIL" and leave the port closed.
                answers.Enqueue("1111") : answers.Enqueue("1111") : answers.Enqueue("1111")
                Assert.Equal("FAIL", fComms.StartComs(0, "", ""))
                Assert.False(fComms.IsComOpen())
                answers.Enqueue("4321")
                Assert.Equal("OK", fComms.StartComs(0, "", ""))
                fComms.CloseComs()
            Finally
                ' Restores the empty password even when an assert fails, since all tests share one
                ' profile.
                dev.Edit("password", "password=")
            End Try
        End Sub

        <Fact>
        Public Sub ModemOptionDialsAndTheLinkRunsOverTheCall()
            Assert.True(ConnectFromGeneral("600123123"))
            Assert.Equal(1, fComms.ComChannel)
            Assert.True(Disconnect())
        End Sub

        <Fact>
        Public Sub StatusPanelsFollowTheDeviceAndAnOffClockIsSynced()
            dev.Edit("drift", "drift=-7200")
            Assert.True(ConnectFromGeneral())
            Try
                ' The two-hour gap was offered a sync and the answer Yes set the device's clock.
                Assert.True(StandIn.Wait(Function() Math.Abs(CInt(dev.Value("drift"))) < 60))
                Assert.Equal("v7.20", fGeneral.FirmText.Text)
                Assert.Equal("SIM00042", fGeneral.SerialText.Text)
                dev.Edit("VERSION", "VERSION,731")
                ' The panel follows the profile while connected: "VERSION,731" must show as
                ' "v7.31", as 720 shows as "v7.20".
                Assert.True(StandIn.Wait(Function() fGeneral.FirmText.Text = "v7.31"))
                ' The clock read from the device, after the sync, is within 10 minutes of local
                ' time.
                Assert.True(Math.Abs((CurrentDevice.RTC - Now).TotalMinutes) < 10)
            Finally
                Disconnect()
                dev.Edit("VERSION", "VERSION,720")
            End Try
        End Sub

        <Fact>
        Public Sub ReadShowsTheStandInConfigurationInThePages()
            Assert.True(ConnectFromGeneral())
            Try
                fGeneral.Leer.PerformClick()
                Assert.True(StandIn.Wait(Function() fGeneral.NameBox.Text = "Pozo 1" AndAlso fGeneral.ComStat.Text = fLang.Translate("Configuración descargada con éxito")))
                Assert.Equal("600111222", GeneralConf.Telefonos(0))
                Assert.Equal("Nivel", DigitalConf(1).Nombre)
            Finally
                Disconnect()
            End Try
        End Sub

        <Fact>
        Public Sub WriteDeliversThePagesScriptToTheDevice()
            Assert.True(ConnectFromGeneral())
            Try
                ' Read first, so the pages hold the stand-in's digital input 2 in NC mode, which
                ' this firmware lacks: the review lists it before the write.
                fGeneral.Leer.PerformClick()
                Assert.True(StandIn.Wait(Function() fGeneral.ComStat.Text = fLang.Translate("Configuración descargada con éxito") AndAlso fGeneral.Escribir.Enabled))
                fGeneral.NameBox.Text = "Pozo 7"
                fGeneral.Escribir.PerformClick()
                Assert.True(StandIn.Wait(Function() fGeneral.ComStat.Text = fLang.Translate("Configuración escrita con éxito")))
                ' reviewShown is set by Dialogs_Tick when the review window was seen and
                ' continued.
                Assert.True(reviewShown)
                Dim sent = File.ReadAllText(Path.Combine(dev.Dir, "script.txt"))
                ' script.txt keeps the last script written. It must equal what ConfGenerator
                ' builds from the pages, with carriage returns removed because the saved script
                ' has LF-only line ends.
                Assert.Equal(fComms.ConfGenerator().ToString().Replace(vbCr, ""), sent)
                Assert.Contains("ID=Pozo 7" & vbLf, sent)
                Assert.Contains("name=Pozo 7", dev.Profile())
            Finally
                Disconnect()
                dev.Edit("name", "name=Pozo 1")
            End Try
        End Sub

        <Fact>
        Public Sub BatteryResetAndNewPasswordReachTheDevice()
            Assert.True(ConnectFromGeneral())
            Try
                ' What the battery-reset button sends once its question is answered Yes.
                Assert.True(fComms.SendCommand("BATRST"))
                Assert.Contains("batrst=", dev.Profile())
                fSetPass.Show()
                fSetPass.TextNew.Text = "5555"
                fSetPass.OKButton.PerformClick()
                Assert.True(StandIn.Wait(Function() dev.Value("password") = "5555"))
                ' The session that set the code stays in (its polls are answered: REFRESCO restarts),
                ' and the next connection asks for the code.
                fGeneral.Leer.PerformClick()
                Assert.True(StandIn.Wait(Function() fGeneral.ComStat.Text = fLang.Translate("Configuración descargada con éxito")))
                ' Setting the counter to 400 and waiting for it to go lower shows that it
                ' restarted after an answered poll.
                fPrincipal.RefreshCount = 400
                Assert.True(StandIn.Wait(Function() fPrincipal.RefreshCount < 400))
                Assert.True(Disconnect())
                ' The new code is queued for the prompt that the next connection now shows.
                answers.Enqueue("5555")
                Assert.True(ConnectFromGeneral())
            Finally
                ' Hides the password window, disconnects and clears the code, so later tests
                ' connect without a prompt.
                fSetPass.Hide()
                Disconnect()
                dev.Edit("password", "password=")
            End Try
        End Sub

        <Fact>
        Public Sub FramesAreCheckedByTheirSumAndFieldsFallBackToTheDefault()
            ' FrameCheck is private and is called by reflection. Changing one character of the
            ' frame ("#9B" to "#9C") makes the check fail, and so does the empty frame "#;".
            Dim check = GetType(Comms).GetMethod("FrameCheck", BindingFlags.NonPublic Or BindingFlags.Instance)
            Assert.True(check.Invoke(fComms, {"#9B;650"}))
            Assert.False(check.Invoke(fComms, {"#9C;650"}))
            Assert.False(check.Invoke(fComms, {"#;"}))
            ' Fields are comma-separated in RxBuf. Indexes 3 and 9 give the default "x", and index
            ' 0 returns "#A" with its leading "#".
            fComms.RxBuf = "#A,B,,D"
            Assert.Equal("x", fComms.GetField(3, "x"))
            Assert.Equal("x", fComms.GetField(9, "x"))
            Assert.Equal("#A", fComms.GetField(0, "x"))
        End Sub

        <Fact>
        Public Sub IoCountsSetTheSupportedChannelsAndTheClockWithoutZoneIsNotValid()
            ' The four fields after the reply code map to the asserted counts as 009→9, 208→8,
            ' 704→4 and A02→2.
            fComms.RxBuf = "#9F,009,208,704,A02"
            Assert.True(fComms.ParseDeviceIONumberInfo())
            Assert.Equal(9, CurrentDevice.SuppDI)
            Assert.Equal(8, CurrentDevice.SuppFlow)
            Assert.Equal(4, CurrentDevice.SuppOneW)
            Assert.Equal(2, CurrentDevice.OutputNum)

            ' An empty time zone in the profile must leave the clock read successful but marked
            ' without a valid zone; Finally restores "tz=0".
            dev.Edit("tz", "tz=")
            Assert.Equal("OK", fComms.StartComs(0, "", ""))
            Try
                Assert.True(fComms.ReadDeviceRTC())
                Assert.False(CurrentDevice.tzValid)
            Finally
                fComms.CloseComs()
                dev.Edit("tz", "tz=0")
            End Try
        End Sub

        <Fact>
        Public Sub IoNamesOfANemosWithMoreThan32ModbusChannelsFollowTheirOwnReplies()
            ' ID and SuppMB are shared device state, saved here and restored in Finally so later
            ' tests see the real values.
            Dim id = CurrentDevice.ID, mb = CurrentDevice.SuppMB
            Assert.Equal("OK", fComms.StartComs(0, "", ""))
            Try
                ' Five name blocks are asked for, so five replies come before the digital names.
                CurrentDevice.ID = NEMOS_N200
                CurrentDevice.SuppMB = 40
                ' Cleared first, so "Bomba" can only come from this read.
                RealTime.DIGName(0) = ""
                Assert.True(fComms.ReadIOParameter())
                Assert.Equal("Bomba", RealTime.DIGName(0))
                Assert.Equal("Caudal 1", RealTime.FlowName(0))
            Finally
                fComms.CloseComs()
                CurrentDevice.ID = id
                CurrentDevice.SuppMB = mb
            End Try
        End Sub

        <Fact>
        Public Sub ModemAnswerEditedInTheProfileIsSeenByTheNextDial()
            dev.Edit("dial", "dial=NO CARRIER")
            Try
                ' With the modem answer edited, StartComs returns that text instead of "OK".
                Assert.Equal("NO CARRIER", fComms.StartComs(0, "600123123", ""))
                ' Dialled from General, the reason stays shown after the attempt.
                fGeneral.SearchBut.PerformClick()
                fGeneral.ShowModem.Checked = True
                fGeneral.CallNum.Text = "600123123"
                fGeneral.IniCom.PerformClick()
                Dim sinPortadora = fLang.Translate("Sin portadora")
                Assert.True(StandIn.Wait(Function() fGeneral.ComStat.Text = sinPortadora))
                ' The 2-second wait must end False, meaning the status did not change for those
                ' two seconds.
                Assert.False(StandIn.Wait(Function() fGeneral.ComStat.Text <> sinPortadora, 2))
            Finally
                ' Restores the connecting modem answer for the other tests.
                dev.Edit("dial", "dial=CONNECT 9600")
            End Try
        End Sub

    End Class

End Namespace
