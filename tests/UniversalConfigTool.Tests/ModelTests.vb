''' <summary>
''' The model chosen in the model drop-down sets the device capabilities
''' (TargetDeviceChange / DeviceNameToDeviceId) and the navigation follows them.
''' </summary>
<Collection("UI")>
Public Class ModelTests

    ''' <summary>
    ''' Opens the model drop-down, picks a model, opens the menu and the inputs/outputs category,
    ''' then returns the names of the subcategory buttons shown for that model.
    ''' </summary>
    Private Shared Function SelectModelAndOpenInputsOutputs(p As Principal, modelButton As Button) As List(Of String)
        p.BtnSeleccionModelo.PerformClick()
        modelButton.PerformClick()
        p.SuperBoton.PerformClick()
        p.BtnEntradasSalidas.PerformClick()
        Return p.PanelNavegacionSubcategoria.Controls.Cast(Of Control).Select(Function(c) c.Name).ToList()
    End Function

    <Fact>
    Public Sub ModelDropDown_NavigationFollowsTheModel()
        Using p = StartTests.StartPrincipal("1", "")
            Dim pages = SelectModelAndOpenInputsOutputs(p, p.BtnModeloNemosN200)
            ' The drop-down button takes the chosen model's image, which shows that the choice was
            ' applied.
            Assert.Same(p.BtnModeloNemosN200.Image, p.BtnSeleccionModelo.Image)
            Assert.Contains("E_Analog", pages)
            Assert.Contains("MODBUS", pages)
            Assert.DoesNotContain("Modulo", pages)

            pages = SelectModelAndOpenInputsOutputs(p, p.BtnModeloHermesLC1)
            Assert.Same(p.BtnModeloHermesLC1.Image, p.BtnSeleccionModelo.Image)
            Assert.DoesNotContain("E_Analog", pages)
            Assert.DoesNotContain("MODBUS", pages)
            Assert.Contains("E_OneWire", pages)

            pages = SelectModelAndOpenInputsOutputs(p, p.BtnModeloHermesM100)
            Assert.Contains("Modulo", pages)
        End Using
    End Sub

    <Fact>
    Public Sub ModelDropDown_M103AfterAModbusModelSplitsItsModbusAndExpansionChannels()
        Using p = StartTests.StartPrincipal("1", "")
            p.BtnSeleccionModelo.PerformClick()
            p.BtnModeloHermesM100Modbus.PerformClick()
            p.BtnSeleccionModelo.PerformClick()
            p.BtnModeloHermesM103.PerformClick()
            ' Modbus channels end one below the split and expansion channels start at it.
            Assert.Equal(AdvConf.MODBUS_EXP_Split - 1, CurrentDevice.MODBUSHiCh)
            Assert.Equal(AdvConf.MODBUS_EXP_Split, CurrentDevice.EXPLoCh)
        End Using
    End Sub

    <Fact>
    Public Sub EveryModelNameSelectsItsOwnModel_AnUnknownNameNone()
        Using p = StartTests.StartPrincipal("1", "")
            ' Each alias maps to the model ID it must select.
            Dim models As New Dictionary(Of String, Short) From {
                {HERMES_LC1_ALIAS, HERMES_LC1}, {HERMES_LC2_ALIAS, HERMES_LC2}, {HERMES_LC2_PLUS_ALIAS, HERMES_LC2_PLUS},
                {HERMES_TCR200_ALIAS, HERMES_TCR200}, {HERMES_TCR200_PLUS_ALIAS, HERMES_TCR200_PLUS}, {HERMES_TCR210_ALIAS, HERMES_TCR210},
                {HERMES_M100_ALIAS, HERMES_M100}, {HERMES_M100MB_ALIAS, HERMES_M100MB}, {HERMES_M102_ALIAS, HERMES_M102},
                {HERMES_M103_ALIAS, HERMES_M103}, {NEMOS_LP_ALIAS, NEMOS_LP}, {NEMOS_LP_PLUS_ALIAS, NEMOS_LP_PLUS},
                {NEMOS_LQ_ALIAS, NEMOS_LQ}, {NEMOS_N100_ALIAS, NEMOS_N100}, {NEMOS_N100_PLUS_ALIAS, NEMOS_N100_PLUS},
                {NEMOS_N200_ALIAS, NEMOS_N200}, {NEMOS_N200_PLUS_ALIAS, NEMOS_N200_PLUS}}
            For Each m In models
                ' Name to ID and then to the current device; the model name must come back
                ' unchanged.
                TargetDeviceChange(DeviceNameToDeviceId(m.Key))
                Assert.Equal(m.Value, CurrentDevice.ID)
                Assert.Equal(m.Key, CurrentDevice.ModelName)
            Next
            ' An unknown name gives DEVICE_NONE, not some other model.
            Assert.Equal(DEVICE_NONE, DeviceNameToDeviceId("Modelo desconocido"))
        End Using
    End Sub

    <Fact>
    Public Sub N100PlusSubModel_NarrowsTheInputsOfTheBaseModel()
        Using p = StartTests.StartPrincipal("1", "")
            ' subModel is read by TargetDeviceChange, so it is set before each call.
            CurrentDevice.subModel = SUB_NONE
            TargetDeviceChange(NEMOS_N100_PLUS)
            Assert.Equal(3, CurrentDevice.MaxAI)
            Assert.Equal(4, CurrentDevice.MaxDI)

            CurrentDevice.subModel = SUB_N100_PLUS
            TargetDeviceChange(NEMOS_N100_PLUS)
            Assert.Equal(0, CurrentDevice.MaxAI)
            Assert.Equal(2, CurrentDevice.MaxDI)
            ' CurrentDevice is shared by later tests, so the sub-model is put back.
            CurrentDevice.subModel = SUB_NONE
        End Using
    End Sub

    ''' <summary>E.Analógicas' "Asistente sonda nivel" lists the probes and fills the scale.</summary>
    <Fact>
    Public Sub LevelWizard_ComputesTheScaleIntoTheAnalogInput()
        Using p = StartTests.StartPrincipal("1", "Nemos N200")
            StartTests.OpenPage(p.BtnEntradasSalidas, "E_Analog")
            ' ButtonWiz opens the level wizard modally, so this timer fills it in and accepts it
            ' from inside that dialog's loop.
            Dim t As New Timer With {.Interval = 300}
            AddHandler t.Tick, Sub()
                                   t.Stop()
                                   fLevelWizard.Minimo.Text = "0.2"
                                   fLevelWizard.Maximo.Text = "6"
                                   fLevelWizard.AlturaSondaNivel.Text = "3"
                                   fLevelWizard.Aceptar.PerformClick()
                               End Sub
            t.Start()
            formulario_E_Analog.ButtonWiz.PerformClick()
            Assert.Equal(8, fLevelWizard.ComboModel.Items.Count)
            ' The scale comes from the wizard's minimum, maximum and probe height; IE is checked
            ' to two decimals.
            Assert.Equal(12.28, Math.Round(Val(formulario_E_Analog.IE.Text), 2))
            Assert.Equal(20.0, Val(formulario_E_Analog.FE.Text))
        End Using
    End Sub

    ''' <summary>A timer's time box draws the time that is set.</summary>
    <Fact>
    Public Sub TimeBox_DrawsTheTimeThatIsSet()
        Using p = StartTests.StartPrincipal("1", "")
            Dim box = formulario_WTimer._HoraInicio_0
            ' Renders the box with the given hour into a PNG and returns it as Base64, so two
            ' renderings compare as strings.
            Dim shot = Function(h As Integer)
                           box.Value = Today.AddHours(h)
                           Using b As New Bitmap(box.Width, box.Height), ms As New IO.MemoryStream
                               box.DrawToBitmap(b, New Rectangle(0, 0, b.Width, b.Height))
                               b.Save(ms, Imaging.ImageFormat.Png)
                               Return Convert.ToBase64String(ms.ToArray())
                           End Using
                       End Function
            ' 03:00 and 18:00 must draw differently, so the box draws the value that is set.
            Assert.NotEqual(shot(3), shot(18))
        End Using
    End Sub

End Class
