Imports System.IO
Imports System.Reflection
Imports UniversalConfigTool.Globales

Namespace UniversalConfigTool.Tests

    ''' <summary>The device stand-in of the link tests, answering as the Hermes M103 of stubs/device/profile-m103.ini.</summary>
    Public Class ToolsStandIn
        Inherits StandIn

        ''' <summary>
        ''' The checkout is not at a fixed depth below the test binaries, so the loop climbs one
        ''' parent folder at a time from the output folder until it finds one holding stubs/device.
        ''' </summary>
        Public Sub New()
            Dim src = AppDomain.CurrentDomain.BaseDirectory
            While Not Directory.Exists(Path.Combine(src, "stubs", "device"))
                src = Path.GetDirectoryName(src.TrimEnd("/"c))
            End While
            File.Copy(Path.Combine(src, "stubs", "device", "profile-m103.ini"), Path.Combine(Dir, "profile.ini"), True)
            ' A copy keeps the source's time, which a fresh checkout gives both profiles: mark it edited.
            File.SetLastWriteTimeUtc(Path.Combine(Dir, "profile.ini"), DateTime.UtcNow.AddSeconds(1))
        End Sub

        Public Function Log() As String
            Return File.ReadAllText(Path.Combine(Dir, "standin.log"))
        End Function
    End Class

    ''' <summary>The device tools and the pages' device actions against the stand-in.</summary>
    <Collection("UI")>
    Public Class DeviceToolsTests
        Implements IClassFixture(Of ToolsStandIn), IDisposable

        ''' <summary>
        ''' xUnit builds one ToolsStandIn for the whole class through IClassFixture, so every test
        ''' talks to the same device, and profile edits from one test are still there in the next.
        ''' </summary>
        Private ReadOnly dev As ToolsStandIn
        ''' <summary>
        ''' Texts of every message box the Dialogs timer has answered during this test, in the order
        ''' they appeared; the tests look for translated messages in it.
        ''' </summary>
        Private ReadOnly messages As New List(Of String)
        ''' <summary>
        ''' A Windows Forms timer ticks on the UI thread and keeps ticking while a modal message box
        ''' runs its own message loop, so it can answer boxes that would otherwise block
        ''' PerformClick.
        ''' </summary>
        Private WithEvents Dialogs As New Windows.Forms.Timer With {.Interval = 100}

        ''' <summary>
        ''' xUnit runs this constructor before each test, so each test starts connected, on the
        ''' General page.
        ''' </summary>
        Public Sub New(d As ToolsStandIn)
            dev = d
            Dialogs.Start()
            ' The main window is created only by the first test in the process; later tests reuse
            ' fPrincipal.
            If fPrincipal Is Nothing Then
                My.Settings.ShowFW9 = False
                My.Settings.Save()
                Dim p As New Principal
                p.Show()
            End If
            ' The General page in front, as the program leaves it at start.
            StartTests.OpenPage(fPrincipal.BtnGeneral, "General")
            fGeneral.SearchBut.PerformClick()
            fGeneral.ShowModem.Checked = False
            fGeneral.IniCom.PerformClick()
            ' The link counts only when the flag, the device ID and the status text all agree; the
            ' status text is the failure message.
            Assert.True(StandIn.Wait(Function() fComms.OnLine AndAlso CurrentDevice.ID = HERMES_M103 AndAlso fGeneral.ComStat.Text = fLang.Translate("Conectado")), fGeneral.ComStat.Text)
        End Sub

        ''' <summary>
        ''' IniCom toggles the link, so it is clicked only while online; the wait then covers both
        ''' the logical link and the port closing before the next test reconnects.
        ''' </summary>
        Public Sub Dispose() Implements IDisposable.Dispose
            If fComms.OnLine Then fGeneral.IniCom.PerformClick()
            StandIn.Wait(Function() Not fComms.OnLine AndAlso Not fComms.IsComOpen())
            Dialogs.Stop()
        End Sub

        ' Message boxes are read and answered as a user would: Yes, else the first button.
        Private Sub Dialogs_Tick(sender As Object, e As EventArgs) Handles Dialogs.Tick
            ' Clicking a button closes its form and changes Application.OpenForms, so the loop
            ' walks a copy to avoid changing the collection it is enumerating.
            For Each f In Application.OpenForms.Cast(Of Form).ToList()
                ' Only forms declaring a private msgbox_text field are treated as message boxes;
                ' other forms, and boxes not yet visible, are skipped until a later tick.
                Dim text = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                If text Is Nothing OrElse Not f.Visible Then Continue For
                messages.Add(CStr(text.GetValue(f)))
                ' The buttons array may hold Nothing entries, so both searches skip them; First
                ' throws if none is set.
                Dim buttons = CType(f.GetType().GetField("buttons", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), Button())
                ' For a Yes/No box this picks Yes; for an OK box it falls back to the first
                ' button.
                Dim b = If(buttons.FirstOrDefault(Function(x) x IsNot Nothing AndAlso x.DialogResult = DialogResult.Yes), buttons.First(Function(x) x IsNot Nothing))
                b.PerformClick()
            Next
        End Sub

        Private Function TempFile(name As String) As String
            Return Path.Combine(dev.Dir, name)
        End Function

        ' ---- The device tools ----

        <Fact>
        Public Sub RealTimeViewRefreshesTogglesAnOutputAndAsksForFreshReadings()
            ' The real-time page polls the device on Timer1, so the test waits for it to start
            ' before changing readings.
            StartTests.OpenPage(fPrincipal.BtnDiagnostico, "T_Real")
            Assert.True(StandIn.Wait(Function() fT_Real.Timer1.Enabled))
            ' The profile line is changed under the running poll; the next poll must carry the new
            ' counter into RealTime.DIG_CNT(0).
            dev.Edit("20", "20=DF,1777,33,0,0,0,0,0,0,0")
            Assert.True(StandIn.Wait(Function() RealTime.DIG_CNT(0) = "1777"))
            fT_Real._CheckCambiarEstado_0.CheckState = CheckState.Checked
            Assert.True(StandIn.Wait(Function() dev.Profile().Contains("23=DC,1,1,")))
            ' The update buttons show on battery models only; the request they make:
            Assert.True(fComms.UpdateAnalogRequest(15))
        End Sub

        <Fact>
        Public Sub TerminalSendsTracesCommandsAndFramesAndShowsTheAnswers()
            ' The trace box is set before the page opens, so the terminal starts tracing when it
            ' is shown, and trace lines are expected without any command.
            fTerminal.CheckTrace.Checked = True
            StartTests.OpenPage(fPrincipal.BtnDiagnostico, "Terminal")
            Try
                Assert.True(StandIn.Wait(Function() fTerminal.TextWin.Text.Contains(" GSM ")))
                fTerminal.TextComando.Text = "RTC"
                fTerminal.EnviarBut.PerformClick()
                Assert.True(StandIn.Wait(Function() fTerminal.TextWin.Text.Contains("RTC: ")), fTerminal.TextWin.Text)
                fTerminal.TextTrama.Text = "#40"
                fTerminal.TramaBut.PerformClick()
                Assert.True(StandIn.Wait(Function() fTerminal.TextWin.Text.Contains(";BF")))
            Finally
                StartTests.OpenPage(fPrincipal.BtnGeneral, "General")
                ' The wait's result is not asserted; it gives the link time to settle after
                ' leaving the terminal before the next test.
                StandIn.Wait(Function() dev.Log().Contains("> 040"), 10)
            End Try
        End Sub

        <Fact>
        Public Sub HistoryIsWrittenToCsvAndAMissingPathIsRefused()
            StartTests.OpenPage(fPrincipal.BtnGeneral, "Historico")
            ' An empty path must be refused with a message before any download starts.
            fLog.Path.Text = ""
            fLog.StarBut.PerformClick()
            Assert.True(StandIn.Wait(Function() messages.Contains(fLang.Translate("Debe seleccionar la ruta de descarga"))))
            Dim csv = TempFile("log.csv")
            fLog.Path.Text = csv
            ' Only the time of TimePicker matters here; the CSV must hold the records from that
            ' start time on.
            fLog.DatePicker.Value = New Date(2024, 12, 1)
            fLog.TimePicker.Value = New Date(2024, 12, 1, 8, 30, 0)
            fLog.StarBut.PerformClick()
            Assert.True(StandIn.Wait(Function() fLog.LabelInfo.Text = fLang.Translate("Descarga finalizada con exito", -1)))
            ' One reading must appear and the other must not, which shows the start time selects
            ' the records written.
            Dim text = File.ReadAllText(csv)
            Assert.Contains("1520", text)
            Assert.DoesNotContain("1490", text)
            ' Station line, header, and the two times from 08:30 (09:00, 10:00): no empty record.
            Assert.Equal(4, File.ReadAllLines(csv).Length)
        End Sub

        ' Intel HEX with the text in one data record, CRLF line ends.
        Private Function HexFile(name As String, content As String) As String
            ' A zero byte follows the text. Example: "AB" gives bytes 41 42 00, three data bytes.
            Dim data = System.Text.Encoding.ASCII.GetBytes(content).Concat({CByte(0)}).ToArray()
            ' The record checksum covers the length byte and the data; the address bytes and
            ' record type are zero and add nothing. For "AB": 3 + 65 + 66 + 0 = 134.
            Dim sum = data.Length + data.Sum(Function(b) CInt(b))
            ' Two's complement of the low byte of the sum: (256 - 134) And 255 = 122, so "AB"
            ' gives ":03000000414200" followed by 7A.
            Dim rec = ":" & data.Length.ToString("X2") & "000000" & String.Concat(data.Select(Function(b) b.ToString("X2"))) & ((256 - (sum And 255)) And 255).ToString("X2")
            Dim f = TempFile(name)
            ' ":00000001FF" is the standard Intel HEX end-of-file record.
            File.WriteAllText(f, rec & vbCrLf & ":00000001FF" & vbCrLf)
            Return f
        End Function

        <Fact>
        Public Sub FirmwareForTheModelIsUploadedAndAnotherModelsIsRefused()
            StartTests.OpenPage(fPrincipal.BtnGeneral, "Firmware")
            ' The loader stays the same in both attempts; only the firmware file changes, so the
            ' refusal must come from the firmware text.
            fFirm.LoaderPath.Text = HexFile("CopyFlash.hex", "CopyFlash loader")
            fFirm.FirmPath.Text = HexFile("lc2.hex", "Hermes LC2")
            fFirm.StarBut.PerformClick()
            ' The firmware of the other model is refused with a message, and nothing is sent.
            Assert.True(StandIn.Wait(Function() messages.Contains(fLang.Translate("Firmware invalido para el dispositivo conectado"))))
            fFirm.FirmPath.Text = HexFile("m103.hex", "Hermes M103")
            fFirm.StarBut.PerformClick()
            ' StarBut is enabled again only after the upload ends; the profile then records one
            ' record each for loader and firmware, matching the single data record HexFile writes.
            Assert.True(StandIn.Wait(Function() fFirm.StarBut.Enabled AndAlso dev.Profile().Contains("loader=1 records")))
            Assert.Contains("firmware=1 records", dev.Profile())
        End Sub

        <Fact>
        Public Sub GsmBandsAreReadAndWritten()
            ' The form reads the bands from the device when shown and writes them on OK; Using
            ' disposes it even if an assert fails.
            Using f As New GsmNetSet
                f.Show()
                Assert.True(f.Check2G.Checked AndAlso f.CheckNB.Checked AndAlso f.CheckM1.Checked)
                ' Moves the second entry of the RAT order list up to first place before writing.
                f.RATList.SelectedIndex = 1
                f.RatUp.PerformClick()
                f.OKButton.PerformClick()
            End Using
            Assert.Contains("4A=B5,8,9,7,", dev.Profile())
        End Sub

        <Fact>
        Public Sub RegistrationShowsTheProgressToTheEndAndTakesTheNewZid()
            ' PerformClick on OK returns only after the registration finishes, so the label is
            ' read right after it.
            Using f As New Register
                f.Show()
                f.Int_UserPass.Checked = True
                f.Usuario.Text = "user"
                f.Pass.Text = "secret"
                f.OKButton.PerformClick()
                ' Only the first ten characters of the translated text are compared, since the
                ' label can carry more after it.
                Assert.StartsWith(fLang.Translate("Alta realizada con éxito", -1).Substring(0, 10), f.LabelInfo.Text)
            End Using
            ' The new ZID must pass the program's own check and also show on the General page.
            Assert.True(CheckZID(CurrentDevice.ZID))
            Assert.Equal(CurrentDevice.ZID, fGeneral.ZID.Text)
        End Sub

        <Fact>
        Public Sub SimPinReachesTheDeviceAndALetterIsRefused()
            fPinUnlock.Show()
            ' A PIN with a letter must be refused before any PIN command is written to the log.
            fPinUnlock.TextPin.Text = "12a4"
            fPinUnlock.OKButton.PerformClick()
            Assert.True(StandIn.Wait(Function() messages.Contains(fLang.Translate("Escriba un valor numérico válido"))))
            Assert.DoesNotContain("41PIN", dev.Log())
            fPinUnlock.TextPin.Text = "1234"
            fPinUnlock.OKButton.PerformClick()
            Assert.True(StandIn.Wait(Function() CurrentDevice.GsmStatus = "GSM_READY"))
        End Sub

        ' ---- The pages' device actions ----

        <Fact>
        Public Sub PressureTableIsReadCapturedWrittenAndDeleted()
            ' The form reads the calibration table when shown; the delete button enables once the
            ' table has been read.
            Using f As New PressCal
                f.Show()
                Assert.True(StandIn.Wait(Function() f.ButtonDelete.Enabled))
                ' The first click starts capture; each click inside the loop takes one point; the
                ' click after the loop ends capture and writes.
                f.ButtonCalPoint.PerformClick()
                For Each point In {"0", "5"}
                    ' The raw value follows 4000 + 1600 × pressure, so pressure 0 reads 4000 and
                    ' pressure 5 reads 12000.
                    dev.Edit("adc0", "adc0=" & (4000 + 1600 * CInt(point)))
                    f.TextBoxRealPress.Text = point
                    f.ButtonCalPoint.PerformClick()
                Next
                f.ButtonCalPoint.PerformClick()
                ' 12000 is the raw value set for the point at 5, so the written row holds the
                ' captured readings.
                Assert.Contains("s0r1=12000,5000,10000,", dev.Profile())
                Assert.EndsWith("(-0.000)", f.LabelP1.Text)
                ' Delete clears the captured values in the row but leaves the third field, 10000,
                ' as written.
                f.ButtonDelete.PerformClick()
                Assert.Contains("s0r1=0,0,10000,", dev.Profile())
            End Using
        End Sub

        <Fact>
        Public Sub FlowTotalAndExpansionCounterAreSetOnTheDevice()
            ' SetIndex picks the counter before the form is shown.
            fSetTotal.SetIndex(0)
            fSetTotal.Show()
            fSetTotal.TextNew.Text = "2000"
            fSetTotal.OKButton.PerformClick()
            ' The write runs on a background worker; the test waits for both the new count and the
            ' worker to end.
            Assert.True(StandIn.Wait(Function() RealTime.DIG_CNT(0) = "2000" AndAlso Not fSetTotal.BackgroundWorkerComms.IsBusy))
            fSetTotal.Hide()
            fExpSetTotal.SetIndex(1)
            fExpSetTotal.Show()
            fExpSetTotal.TextNew.Text = "55"
            fExpSetTotal.OKButton.PerformClick()
            ' Read with no wait, so the expansion counter must already be set when OK returns.
            Assert.Equal("55", RealTime.ModuleIn(1))
            fExpSetTotal.Hide()
        End Sub

        <Fact>
        Public Sub VoiceListIsWrittenAndReadBack()
            StartTests.OpenPage(fPrincipal.BtnGeneral, "Aut_Voz")
            ' The list is filled by the test, not read from the device, so the write sends exactly
            ' these two numbers.
            formulario_Aut_Voz.PhoneList.Items.Clear()
            formulario_Aut_Voz.PhoneList.Items.AddRange({"600111222", "699888777"})
            Assert.True(StandIn.Wait(Function() formulario_Aut_Voz.WriteBut.Enabled))
            formulario_Aut_Voz.WriteBut.PerformClick()
            Assert.True(StandIn.Wait(Function() Not formulario_Aut_Voz.BackgroundWorkerComms.IsBusy))
            ' Carriage returns are dropped first, so the check holds whether the profile uses CRLF
            ' or LF line ends.
            Assert.Contains("600111222" & vbLf & "699888777", dev.Profile().Replace(vbCr, ""))
            ' Reading back replaces the list; the order must match the order written.
            formulario_Aut_Voz.ReadBut.PerformClick()
            Assert.True(StandIn.Wait(Function() formulario_Aut_Voz.PhoneList.Items.Count = 2))
            Assert.Equal("699888777", formulario_Aut_Voz.PhoneList.Items(1))
        End Sub

        <Fact>
        Public Sub MicroPlcWritesVerifiesRunsAndTheMonitorSetsAVariable()
            ' "$" separates lines on a page; the second line has an unclosed bracket for the
            ' verify step to report.
            ScriptConf.Page(0) = "M0=1$M1=(M0+2"
            StartTests.OpenPage(fPrincipal.BtnGeneral, "MicroPLC")
            fMicroPLC.ButtonWLine.PerformClick()
            Assert.True(StandIn.Wait(Function() fMicroPLC.WrBut.Enabled AndAlso fMicroPLC.FrameControl.Enabled))
            fMicroPLC.WrBut.PerformClick()
            Assert.True(StandIn.Wait(Function() Not fMicroPLC.BackgroundWorkerComms.IsBusy AndAlso File.Exists(TempFile("script.txt"))))
            Assert.Contains("PGM={M1=(M0+2$}", File.ReadAllText(TempFile("script.txt")))
            fMicroPLC.ButtonVerify.PerformClick()
            Assert.True(StandIn.Wait(Function() fMicroPLC.ListBoxVerify.Items.Count = 1))
            Assert.StartsWith("P:0 L:2 C:", CStr(fMicroPLC.ListBoxVerify.Items(0)))
            fMicroPLC.ButtonRun.PerformClick()
            ' Run sets the program state in the profile to 2.
            Assert.True(StandIn.Wait(Function() dev.Profile().Contains("STATUS,2,")))
            ' The simulation opens the monitor, whose write button enables once it is online.
            fMicroPLC.ButtonSimul.PerformClick()
            Assert.True(StandIn.Wait(Function() fMonitor.BtnWrite.Enabled))
            fMonitor.TextVar0.Text = "M5"
            fMonitor.TextWrite.Text = "M5 = 7"
            fMonitor.BtnWrite.PerformClick()
            ' The variable is written on the device, then read back into the first data box of the
            ' monitor.
            Assert.True(StandIn.Wait(Function() fMonitor._DataModulo_0.Text = "7"))
            fMonitor.Hide()
        End Sub

        <Fact>
        Public Sub MicroPlcPageKeepsItsLinesWithinTheSpaceOfAPage()
            ' 204 lines of 4 characters and their separators: 1019 of the 1024 characters.
            ScriptConf.Page(0) = String.Join("$", Enumerable.Repeat("M0=1", 204))
            ' 1019 characters leave five of the page's 1024, so adding lines must stop with a
            ' refusal.
            StartTests.OpenPage(fPrincipal.BtnGeneral, "MicroPLC")
            Try
                For i = 1 To 3
                    fMicroPLC.ButtonWLine.PerformClick()
                Next
                ' At least one of the three adds is refused with a "no space" message.
                Assert.Contains(fLang.Translate("Sin espacio en la página actual"), messages)
                ' The page ends at 1023 characters, still inside the 1024 limit.
                Assert.Equal(1023, ScriptConf.Page(0).Length)
            Finally
                ' The page is put back empty and General reopened even if an assert fails, since
                ' ScriptConf is shared by later tests.
                StartTests.OpenPage(fPrincipal.BtnGeneral, "General")
                ScriptConf.Page(0) = ""
            End Try
        End Sub

        <Fact>
        Public Sub ManningWizardAsksForNAndFillsTheTableUpToTheFullPipe_AMovedRowStaysMoved()
            StartTests.OpenPage(fPrincipal.BtnGeneral, "Macros")
            ' ButtonWiz shows the wizard as a modal dialog and PerformClick returns only once it
            ' closes, so this timer fills and confirms the wizard from inside that dialog's loop.
            Dim t As New Windows.Forms.Timer With {.Interval = 300}
            AddHandler t.Tick, Sub()
                                   t.Stop()
                                   ' "Otra": n is typed by hand, and first left empty.
                                   fTableWiz.ComboBoxRugosidad.SelectedIndex = 4
                                   fTableWiz.nBox.Text = ""
                                   fTableWiz.DBox.Text = "0.3"
                                   fTableWiz.hBox.Text = "0.3"
                                   fTableWiz.SBox.Text = "0.01"
                                   ' The first OK with n empty must be refused with a message and
                                   ' leave the wizard open for the second try.
                                   fTableWiz.OKButton.PerformClick()
                                   fTableWiz.nBox.Text = "0.013"
                                   fTableWiz.OKButton.PerformClick()
                               End Sub
            t.Start()
            fMacros.ButtonWiz.PerformClick()
            Assert.Contains(fLang.Translate("Por favor, introduzca un valor correcto para", -1) & " 'n'", messages)
            ' 32 rows; the last, with height equal to the diameter 0.3, is the full pipe.
            Assert.Equal(32, fMacros.Tbl.Items.Count)
            ' With n = 0.013, D = 0.3, S = 0.01: 76.923 × 0.070686 × 0.075^(2/3) (0.17784) × 0.1 ≈
            ' 0.09670, shown as 0.0967.
            Assert.Equal("0.3000", fMacros.Tbl.Items(31).Text)
            ' Full pipe: (1 / n)·π·0.15²·(0.3 / 4)^(2/3)·√S
            Assert.Equal("0.0967", fMacros.Tbl.Items(31).SubItems(1).Text)
            ' The full-pipe row moved up one stays there when the other table is shown and this one again.
            fMacros.Tbl.FocusedItem = fMacros.Tbl.Items(31)
            ' The focused last row is moved one place up to index 30.
            fMacros.BtnDesplazarAccionArriba.PerformClick()
            ' Switching to the other table and back reloads this one; the moved row must still be
            ' at index 30.
            fMacros.ComboBoxTabla.SelectedIndex = 1
            fMacros.ComboBoxTabla.SelectedIndex = 0
            Assert.Equal("0.3000", fMacros.Tbl.Items(30).Text)
        End Sub

        <Fact>
        Public Sub OneWireReadIdFillsTheProbeId()
            ' The ID option must be chosen before the read button is used.
            StartTests.OpenPage(fPrincipal.BtnEntradasSalidas, "E_OneWire")
            formulario_E_OneWire.OptionId.Checked = True
            formulario_E_OneWire.BotonLeerId.PerformClick()
            ' The dots put in for display are removed before the ID is compared.
            Assert.Equal("040170023002000000000134", formulario_E_OneWire.ID.Text.Replace(".", ""))
        End Sub

        <Fact>
        Public Sub CalibrationWizardReadsTheLiveValueAndWritesTheScale()
            ' The scale is set in code, not through the page, before the live value is read.
            AnalogConf(0).Interfaz = 1
            AnalogConf(0).IE = 4 : AnalogConf(0).FE = 20 : AnalogConf(0).EqIE = 0 : AnalogConf(0).EqFE = 10
            ' The live value of input 0 under that scale must settle at 2.45 before the wizard
            ' starts.
            Assert.True(StandIn.Wait(Function() Math.Abs(RealTime.AnalogInVal(0) - 2.45) < 0.001))
            Using f As New CalWizard With {.AnalogInputIndex = 0}
                f.Show()
                ' The reference 4.9 is twice the live 2.45; FE takes it as the full-scale point
                ' and Write sends the scale.
                f.TextBoxRef.Text = "4.9"
                f.ButtonFE.PerformClick()
                f.ButtonWrite.PerformClick()
            End Using
            Assert.Contains("ANALOG,0,", dev.Profile())
            ' The input's profile line must carry 20,20 after the wizard writes.
            Assert.Matches("ANALOG,0,[^\n]*,20,20,", dev.Profile())
        End Sub

        <Fact>
        Public Sub ProductionTestWritesTheSerialOnlyWithAStationId()
            ' Device state for the production test: the GSM value and an error list it must
            ' report.
            dev.Edit("gsm", "gsm=11813")
            ' Twelve entries in the application log, one more than its first eleven places.
            dev.Edit("errors", "errors=12 1 1 1 1 1 1 1 1 1 1 1")
            ' The sticker file is deleted first, so its contents at the end can only come from
            ' this run.
            Dim sticker = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory) & "\pegatina.txt"
            Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory))
            File.Delete(sticker)
            ' A station ID of 0 makes the serial write refused as not authorized.
            SaveSetting("TestHermes", "STATION_ID", "STATION_ID", "0")
            ' This special name turns on production test mode, which the wait below checks through
            ' OP_TEST.
            fGeneral.NameBox.Text = "#TEST#"
            Assert.True(StandIn.Wait(Function() OP_TEST))
            Dim test = CType(StartTests.OpenPage(fPrincipal.BtnDiagnostico, "TEST"), TestM103)
            Assert.True(StandIn.Wait(Function() test.Command1.Enabled))
            test.Command1.PerformClick()
            ' The test ends by dropping the link, so the wait is on going offline, with a longer
            ' limit than usual.
            Assert.True(StandIn.Wait(Function() Not fComms.OnLine, 120))
            Assert.Contains(messages, Function(m) m.Contains("no esta autorizado"))
            Assert.Contains(messages, Function(m) m.Contains("Error en memoria FLASH/FRAM"))
            ' With no station ID the serial stays 0, while the FLASH/FRAM error from the error
            ' list is reported.
            Assert.Contains("SERIAL,0", dev.Profile())
            ' The error list is cleared so the second run passes its memory check.
            dev.Edit("errors", "errors=")

            ' This name with 7 in NewTlf sets the station ID through Command2; the name box is
            ' cleared once it is set.
            fGeneral.NameBox.Text = "#SETSTATIONID#"
            fGeneral.NewTlf.Text = "7"
            test.Command2.PerformClick()
            Assert.True(StandIn.Wait(Function() fComms.OnLine AndAlso fGeneral.NameBox.Text = "" AndAlso test.Command1.Enabled))
            test.Command1.PerformClick()
            Assert.True(StandIn.Wait(Function() Not fComms.OnLine, 120))
            ' The station ID appears as two digits, 07, after the first four digits of the serial.
            Assert.Matches("SERIAL,\d{4}07\d{4}", dev.Profile())
            ' The sticker written on the desktop must carry the serial now read from the device.
            Assert.Contains(CurrentDevice.Serial, File.ReadAllText(sticker))
        End Sub

    End Class

End Namespace
