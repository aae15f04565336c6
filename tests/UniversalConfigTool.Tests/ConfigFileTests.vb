Imports System.Globalization
Imports System.IO
Imports System.Reflection

''' <summary>
''' .hcf configuration files (IniFile) and the pages that save and restore them, through
''' Principal's SaveConf / PreNewConfClean / RestoreConf / PostNewConfChecks as Guardar and Abrir
''' call them.
''' </summary>
<Collection("UI")>
Public Class ConfigFileTests

    ''' <summary>
    ''' Builds a unique .hcf path in the temp folder from a 32-hex-digit GUID; no file is created
    ''' here.
    ''' </summary>
    Private Shared Function TempHcf() As String
        Return Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".hcf")
    End Function

    ''' <summary>Opens the file the way General.Abrir does once the dialog has given a name.</summary>
    Private Shared Sub Abrir(p As Principal, file As String)
        ' The order matters. CurrentFileName must be set before RestoreConf reads it,
        ' PreNewConfClean empties the pages first so values left from earlier tests cannot pass
        ' for loaded ones, and PostNewConfChecks runs on the restored data.
        CurrentFileName = file
        p.PreNewConfClean()
        p.RestoreConf()
        p.PostNewConfChecks()
    End Sub

    <Fact>
    Public Sub Guardar_ThenAbrir_EveryPageGetsItsValuesBack()
        ' Sets one field in nearly every configuration structure, saves, clears and opens again,
        ' then checks each value on its structure or on the page that shows it.
        Using p = StartTests.StartPrincipal("1", "Hermes M102")
            Dim file = TempHcf()
            GeneralConf.Nombre = "Estación Norte"
            AdvConf.ntpServer = "ntp.example"
            ConvTableConf.Raw(1, 5) = "12.5"
            PubSubConf.SubZID(1) = "Z-77"
            PubSubConf.PubPolicy = Pub_Sub.PubPolicy.Yes_WPass
            ConfAutVoz.PhoneList(0) = "600111222"
            AnalogConf(2).Maximo(1) = 12.75F
            OneWireConf(3).Nombre = "Sonda 3"
            DigitalConf(4).TextoAlarma(2) = "Puerta abierta"
            CaudalConf(2).Ratio = 0.1F
            MODBUSConf(9).Multiplier = 0.001F
            GeneralConf.mbtcpServName(0) = "PLC"
            GeneralConf.mbtcpServIP(0) = "192.0.2.7"
            ModulosConf(5).Mode = MDL_MODE_ANALOG
            ModulosConf(5).A_Nombre = "Nivel"
            MathConf(3).Ecuacion = "A0+A1"
            FlagConf(4).Nombre = "Bomba"
            FlagConf(4).ActHi(0, 7) = 12
            CTimerConf(5).Period = 2.5F
            WTimerConf(6).Week = 65
            MTimerConf(0).HabilTimer = True
            MTimerConf(0).StartTime = Today.AddHours(7).AddMinutes(5)
            ' 2147483649 is 2^31 + 1: bit 0 (day 1) and bit 31. The MTimer page later shows this
            ' as Check1 and Check32 ticked and Check2 clear.
            MTimerConf(0).Mes = 2147483649.0 ' days 1 and "last of the month" (bit 31)
            MTimerConf(9).Act(3) = 21
            LANConf.Pass = "clave wifi"
            CurrentFileName = file
            p.SaveConf()

            ' Clearing proves that the values checked after Abrir come from the file and not from
            ' memory: the flag name goes to "" and Mes to 0.
            p.PreNewConfClean()
            Assert.Equal("", FlagConf(4).Nombre)
            Assert.Equal(0.0, MTimerConf(0).Mes)

            Abrir(p, file)
            ' The name is checked on the General page's box, because restoring fills the page and
            ' not only GeneralConf.
            Assert.Equal("Estación Norte", fGeneral.NameBox.Text)
            Assert.Equal("ntp.example", AdvConf.ntpServer)
            Assert.Equal("12.5", ConvTableConf.Raw(1, 5))
            Assert.Equal("Z-77", PubSubConf.SubZID(1))
            ' PubPolicy is stored under another type than the enum, so it is cast back before
            ' comparing.
            Assert.Equal(Pub_Sub.PubPolicy.Yes_WPass, CType(PubSubConf.PubPolicy, Pub_Sub.PubPolicy))
            Assert.Equal("600111222", ConfAutVoz.PhoneList(0))
            Assert.Equal(12.75F, AnalogConf(2).Maximo(1))
            Assert.Equal("Sonda 3", OneWireConf(3).Nombre)
            Assert.Equal("Puerta abierta", DigitalConf(4).TextoAlarma(2))
            Assert.Equal(0.1F, CaudalConf(2).Ratio)
            Assert.Equal(0.001F, MODBUSConf(9).Multiplier)
            Assert.Equal("PLC", GeneralConf.mbtcpServName(0))
            Assert.Equal("192.0.2.7", GeneralConf.mbtcpServIP(0))
            Assert.Equal(MDL_MODE_ANALOG, ModulosConf(5).Mode)
            Assert.Equal("Nivel", ModulosConf(5).A_Nombre)
            Assert.Equal("A0+A1", MathConf(3).Ecuacion)
            Assert.Equal("Bomba", FlagConf(4).Nombre)
            Assert.Equal(12S, FlagConf(4).ActHi(0, 7))
            Assert.Equal(2.5F, CTimerConf(5).Period)
            Assert.Equal(CByte(65), WTimerConf(6).Week)
            Assert.Equal(21S, MTimerConf(9).Act(3))
            ' The Wi-Fi password is checked on the page's text box after restoring.
            Assert.Equal("clave wifi", fGeneral.BoxWifiPass.Text)
            ' Timer 0's enable flag, start time (07:05) and day bits must all reach the MTimer
            ' page's controls.
            With formulario_MTimer
                Assert.True(._TimerHabil_0.Checked)
                Assert.Equal("07:05", ._HoraInicio_0.Value.ToString("HH:mm"))
                Assert.True(._Check1_0.Checked)
                Assert.False(._Check2_0.Checked)
                Assert.True(._Check32_0.Checked)
            End With
            ' A Double holds 2^31 + 1 exactly, so the value must come back equal and not just
            ' close.
            Assert.Equal(2147483649.0, MTimerConf(0).Mes)
        End Using
    End Sub

    ''' <summary>
    ''' Expansiones: each module keeps its own values when the user goes from module to module and
    ''' when the page is activated again (back from another window) before the next save.
    ''' </summary>
    <Fact>
    Public Sub ExpansionPage_SwitchingModulesAndActivatingAgain_KeepsEachModulesValues()
        ' Modules 1 and 2 are analog outputs with different ranges and module 3 is an analog
        ' input, so moving between them exposes any module taking another's values.
        Using p = StartTests.StartPrincipal("1", "Hermes M100")
            ModulosConf(1).Mode = MDL_MODE_ANALOG_OUT
            ModulosConf(1).AO_IE = 4
            ModulosConf(1).AO_FE = 20
            ModulosConf(2).Mode = MDL_MODE_ANALOG_OUT
            ModulosConf(2).AO_IE = 0
            ModulosConf(2).AO_FE = 10
            ModulosConf(3).Mode = MDL_MODE_ANALOG
            ModulosConf(3).InputIndex = 3
            ModulosConf(3).LogOpt = 2
            ModulosConf(3).A_Eq(0) = 3
            StartTests.OpenPage(p.BtnEntradasSalidas, "Modulo")
            ' Finds the navigation button "Modulo_i" anywhere below the panel and clicks it.
            ' Indexing (0) throws if the button does not exist.
            Dim modulo = Sub(i As Integer) CType(p.PanelNavegacionIndice.Controls.Find("Modulo_" & i, True)(0), Button).PerformClick()
            modulo(1)
            modulo(2)
            modulo(3)
            ' Calls the page's private Activated handler by reflection, with the form itself as
            ' sender, as when the window gets focus back from another one.
            GetType(E_Modular).GetMethod("E_Modular_Activated", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(formulario_E_Modular, {formulario_E_Modular, EventArgs.Empty})
            modulo(1)
            ' Compared as one ordered array: module 1 keeps 4–20 and module 2 keeps 0–10.
            Assert.Equal({4.0F, 20.0F, 0.0F, 10.0F}, {ModulosConf(1).AO_IE, ModulosConf(1).AO_FE, ModulosConf(2).AO_IE, ModulosConf(2).AO_FE})
            Assert.Equal(MDL_MODE_ANALOG, ModulosConf(3).Mode)
            Assert.Equal(3S, ModulosConf(3).InputIndex)
            Assert.Equal(2, ModulosConf(3).LogOpt)
            Assert.Equal(3S, ModulosConf(3).A_Eq(0))
        End Using
    End Sub

    <Fact>
    Public Sub Abrir_FileOfAnotherModel_SwitchesTheModel()
        Using p = StartTests.StartPrincipal("1", "Hermes LC1")
            Dim file = TempHcf()
            GeneralConf.Nombre = "Depósito"
            OneWireConf(1).Nombre = "Temp"
            CurrentFileName = file
            p.SaveConf()

            ' The target is switched to another model before opening, so the asserts show that the
            ' file's VERSION switches it back.
            TargetDeviceChange(NEMOS_N200)
            Abrir(p, file)
            Assert.Equal(HERMES_LC1, CurrentDevice.ID)
            Assert.Equal("Depósito", fGeneral.NameBox.Text)
            Assert.Equal("Temp", OneWireConf(1).Nombre)
        End Using
    End Sub

    <Fact>
    Public Sub Abrir_FileWithAnotherVersionTag_ChangesNothing()
        Using p = StartTests.StartPrincipal("1", "Nemos N200")
            Dim file = TempHcf()
            Dim f As New IniFile
            ' A VERSION tag matching no model, plus one flag name that must not be read.
            f.SetKeyValue("OTRO", "General", "VERSION")
            f.SetKeyValue("Ajena", "FLAG 1", "NOMBRE")
            f.Save(file)
            ' Abrir shows a modal dialog for the unknown tag. The timer fires inside that dialog's
            ' message loop, stops itself so it runs once, and closes every modal form so Abrir
            ' returns.
            Dim t As New Timer With {.Interval = 300}
            AddHandler t.Tick, Sub()
                                   t.Stop()
                                   For Each fo As Form In Application.OpenForms.Cast(Of Form).ToList()
                                       If fo.Modal Then fo.Close()
                                   Next
                               End Sub
            t.Start()
            Abrir(p, file)
            ' The flag name stays empty, so nothing from the foreign file was loaded.
            Assert.Equal("", FlagConf(1).Nombre)
        End Using
    End Sub

    <Fact>
    Public Sub Abrir_FileWithoutSomeKeys_KeepsTheirDefaultsAndReadsTheRest()
        Using p = StartTests.StartPrincipal("1", "Hermes M102")
            Dim file = TempHcf()
            Dim f As New IniFile
            f.SetKeyValue("HERMES_M102", "General", "VERSION")
            f.SetKeyValue("Bomba", "FLAG 5", "NOMBRE")
            f.Save(file)
            Abrir(p, file)
            ' The file has no key for this field, so 16 is what the page keeps by default, while
            ' the flag name present in the file is still read.
            Assert.Equal(16S, AdvConf.MODBUS_EXP_Split)
            Assert.Equal("Bomba", FlagConf(5).Nombre)
        End Using
    End Sub

    <Fact>
    Public Sub ResourceUseButton_ShowsTheEstimateOfTheConfiguration()
        Using p = StartTests.StartPrincipal("1", "Nemos N200")
            Dim data As String = "", battery As String = ""
            ' The resource-use window blocks the click until it closes. The tick reads both labels
            ' while it is open and then closes it; the values are compared once PerformClick
            ' returns.
            Dim t As New Timer With {.Interval = 300}
            AddHandler t.Tick, Sub()
                                   t.Stop()
                                   data = fResUsePieChart.LabelDataUse.Text
                                   battery = fResUsePieChart.LabelBL1.Text
                                   fResUsePieChart.Close()
                               End Sub
            t.Start()
            fGeneral.ButtonInfoResUse.PerformClick()
            ' Data use is shown with one decimal and the unit, e.g. 12.34 becomes "12.3 MB".
            Assert.EndsWith(ResourceUse.TotalData.ToString("0.0") & " MB", data)
            Assert.EndsWith(ResourceUse.BattLife1.ToString() & fLang.Translate(" días", -1), battery)
        End Using
    End Sub

    <Fact>
    Public Sub CyclicTimerPage_MarksANonNumericPeriod()
        Using p = StartTests.StartPrincipal("1", "Nemos N200")
            ' The page's private tick handler is run by reflection so validation happens without
            ' waiting for the real timer.
            Dim tick = GetType(CTimer).GetMethod("Timer1_Tick", BindingFlags.NonPublic Or BindingFlags.Instance)
            Dim box = formulario_CTimer._Period_0
            box.Text = "diez"
            tick.Invoke(formulario_CTimer, {Nothing, EventArgs.Empty})
            ' Compared through ToArgb because Color equality also compares the colour's name, not
            ' only its channels.
            Assert.Equal(Color.FromArgb(255, 112, 0).ToArgb(), box.BackColor.ToArgb())
            box.Text = "10"
            tick.Invoke(formulario_CTimer, {Nothing, EventArgs.Empty})
            Assert.NotEqual(Color.FromArgb(255, 112, 0).ToArgb(), box.BackColor.ToArgb())
        End Using
    End Sub

    ''' <summary>A server address is sent as an IP only when all four parts are typed; the page's default "0" stays 0.0.0.0.</summary>
    <Fact>
    Public Sub ServerAddress_IsAnIpOnlyWithItsFourParts()
        Dim ip As UInteger
        Assert.True(StringToIP("192.168.1.7", ip))
        Assert.Equal("192.168.001.007", IPToString(ip))
        ' Three parts are refused.
        Assert.False(StringToIP("192.168.1", ip))
        Assert.True(StringToIP("0", ip))
        Assert.Equal(0UI, ip)
    End Sub

    ''' <summary>A timer holding the same action twice: moving the later copy up keeps the other actions in place.</summary>
    <Fact>
    Public Sub TimerActions_MovingTheLaterOfTwoEqualActionsUp()
        Using p = StartTests.StartPrincipal("1", "Nemos N200")
            CTimerConf(0).HabilTimer = True
            StartTests.OpenPage(p.BtnTemporizadores, "CTimer")
            ' The same action code sits in slots 0 and 2. A move that searched by value instead of
            ' by index would find slot 0.
            CTimerConf(0).Act(0) = 53
            CTimerConf(0).Act(1) = 54
            CTimerConf(0).Act(2) = 53
            ' Runs inside the editor's modal loop: it selects the third entry, the later 53, moves
            ' it up one place and confirms.
            Dim t As New Timer With {.Interval = 300}
            AddHandler t.Tick, Sub()
                                   t.Stop()
                                   fActEdit.DeviceList.SelectedIndex = 2
                                   fActEdit.BtnDesplazarAccionArriba.PerformClick()
                                   fActEdit.OKButton.PerformClick()
                               End Sub
            t.Start()
            formulario_CTimer._BotonEditar_0.PerformClick()
            ' The later 53 swaps with 54, the first 53 stays in slot 0, and slot 3 stays 0.
            Assert.Equal({53S, 53S, 54S, 0S}, CTimerConf(0).Act.Take(4).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub IniFile_MissingKeyIsEmpty_SectionsIgnoreCase_OrderIsKept()
        Dim file = TempHcf()
        Dim f As New IniFile
        f.SetKeyValue("HERMES_LC1", "General", "VERSION")
        ' A Short value is written as its plain digits, "7".
        f.SetKeyValue(7S, "MINPUT.A 3", "ACTHI( 0 3)")
        ' "GENERAL" joins the existing "General" section, which keeps its first spelling. A value
        ' containing "=" is kept whole, because only the first "=" on a line separates key and
        ' value.
        f.SetKeyValue("Nombre=con igual", "GENERAL", "NOMBRE")
        f.Save(file)
        ' Sections and keys come out in insertion order, each section followed by a blank line.
        Assert.Equal({"[General]", "VERSION=HERMES_LC1", "NOMBRE=Nombre=con igual", "", "[MINPUT.A 3]", "ACTHI( 0 3)=7", ""}, IO.File.ReadAllLines(file))

        Dim g As New IniFile
        g.SetKeyValue("old", "OLD", "KEY")
        g.Load(file, False)
        ' After Load(file, False) the key set before loading reads empty. Missing keys and
        ' sections give "", not Nothing.
        Assert.Equal("", g.GetKeyValue("OLD", "KEY"))
        Assert.Equal("HERMES_LC1", g.GetKeyValue("GENERAL", "VERSION"))
        ' Section names match whatever their case.
        Assert.Equal("Nombre=con igual", g.GetKeyValue("general", "NOMBRE"))
        Assert.Equal("7", g.GetKeyValue("MINPUT.A 3", "ACTHI( 0 3)"))
        Assert.Equal("", g.GetKeyValue("MINPUT.A 3", "ACTHI( 0 4)"))
        Assert.Equal("", g.GetKeyValue("MINPUT.A 4", "ACTHI( 0 3)"))
    End Sub

    <Fact>
    Public Sub IniFile_NumbersReadBackTheSameWhateverTheCulture()
        Dim saved = Threading.Thread.CurrentThread.CurrentCulture
        Try
            ' es-ES writes decimals with a comma, while Val only reads a period. These asserts
            ' hold only if IniFile writes numbers independently of the culture.
            Threading.Thread.CurrentThread.CurrentCulture = New CultureInfo("es-ES")
            Dim f As New IniFile
            f.SetKeyValue(0.1F, "CTIMER 0", "PERIOD")
            f.SetKeyValue(1234567.125, "MTIMER 0", "MES")
            ' 4294967295 is 2^32 − 1; it must come out as plain digits, with no decimal part or
            ' exponent.
            f.SetKeyValue(4294967295.0, "MTIMER 1", "MES")
            Assert.Equal(0.1F, CSng(Val(f.GetKeyValue("CTIMER 0", "PERIOD"))))
            Assert.Equal(1234567.125, Val(f.GetKeyValue("MTIMER 0", "MES")))
            Assert.Equal("4294967295", f.GetKeyValue("MTIMER 1", "MES"))
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = saved
        End Try
    End Sub

    <Fact>
    Public Sub OperatorsOfSpain_FillApnAndSmsCentre_AndGuardarKeepsThem()
        Using p = StartTests.StartPrincipal("1", "Hermes M102")
            Dim g = fGeneral, hcf = TempHcf()
            ' Picks the second operator and notes its APN and SMS centre, then goes back to the
            ' first; the two pairs must differ.
            g.ComboBoxOperators.SelectedIndex = 1
            Dim second = g.TextAPNServer.Text & ";" & g.SMSCBox.Text
            g.ComboBoxOperators.SelectedIndex = 0
            ' Exactly one ";" with text on both sides means both fields were filled.
            Assert.Matches("^[^;]+;[^;]+$", second)
            Assert.NotEqual(second, g.TextAPNServer.Text & ";" & g.SMSCBox.Text)
            ' SaveData moves the page's values into the configuration, which SaveConf then writes.
            g.SaveData()
            CurrentFileName = hcf
            p.SaveConf()
            Dim text = File.ReadAllText(hcf)
            Assert.Contains("APN_SERVER=" & g.TextAPNServer.Text, text)
            Assert.Contains("CSM=" & g.SMSCBox.Text, text)
        End Using
    End Sub
End Class
