Imports System.Reflection

''' <summary>
''' Start, model, language, navigation and quit, through Principal as the program
''' starts it (My.Settings, Principal_Load, the page forms and their resources).
''' </summary>
<Collection("UI")>
Public Class StartTests

    ''' <summary>
    ''' Starts the main window as a plain start does: saved settings, no command-line argument (the
    ''' test host's own arguments would be taken for an .hcf path) and no InfoV9 prompt.
    ''' </summary>
    Friend Shared Function StartPrincipal(idioma As String, target As String) As Principal
        ' My.MyProject.Application is not public, so it is read by reflection.
        Dim app = GetType(Principal).Assembly.GetType("My.MyProject").GetProperty("Application", BindingFlags.Static Or BindingFlags.NonPublic).GetValue(Nothing)
        ' An empty command line is set on the application object, so the test host's arguments are
        ' not read as a file to open.
        GetType(ApplicationServices.ConsoleApplicationBase).GetProperty("InternalCommandLine", BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(app, New ObjectModel.ReadOnlyCollection(Of String)(New String() {}))
        My.Settings.Idioma = idioma
        My.Settings.Target = target
        My.Settings.ShowFW9 = False
        My.Settings.MustUpgrade = False
        ' Settings are saved before the window is built, since Principal reads them while loading.
        My.Settings.Save()
        Dim p As New Principal
        p.Show()
        Return p
    End Function

    ''' <summary>Menú, a category, then a subcategory, as the user opens a page.</summary>
    Friend Shared Function OpenPage(category As Button, name As String) As Form
        ' The menu button is clicked only while the category panel is hidden, so an open menu is
        ' left as it is.
        If Not fPrincipal.PanelNavegacionCategoria.Visible Then fPrincipal.SuperBoton.PerformClick()
        category.PerformClick()
        ' The page button is found by its Name; a name not present gives Nothing and the click
        ' throws.
        CType(fPrincipal.PanelNavegacionSubcategoria.Controls(name), Button).PerformClick()
        Return fPrincipal.formulario_actual
    End Function

    <Fact>
    Public Sub Start_RestoresSavedLanguageAndModel()
        Using p = StartPrincipal("2", "Nemos N200")
            ' The new window registers itself as fPrincipal, and General is the page shown at
            ' start.
            Assert.Same(p, fPrincipal)
            Assert.Equal(2S, fLang.LangSel)
            Assert.Equal(NEMOS_N200, CurrentDevice.ID)
            Assert.Same(fGeneral, p.formulario_actual)
        End Using
    End Sub

    <Fact>
    Public Sub ModelButton_ChangesModelAndKeepsIt()
        Using p = StartPrincipal("1", "")
            Assert.Equal(HERMES_LC1, CurrentDevice.ID)
            p.BtnSeleccionModelo.PerformClick()
            p.BtnModeloHermesM100.PerformClick()
            Assert.Equal(HERMES_M100, CurrentDevice.ID)
            Assert.False(p.PanelModelo.Visible)
        End Using
        ' Reload reads the stored settings again, so the assert sees what was saved, not the
        ' object in memory.
        My.Settings.Reload()
        Assert.Equal("Hermes M100", My.Settings.Target)
    End Sub

    <Fact>
    Public Sub LanguageButton_IsKeptForNextStart()
        Using p = StartPrincipal("1", "")
            p.BtnSeleccionIdioma.PerformClick()
            p.BtnEnglish.PerformClick()
            Assert.Equal(2S, fLang.LangSel)
            Assert.Equal(p.BtnEnglish.Text, p.BtnSeleccionIdioma.Text)
        End Using
        My.Settings.Reload()
        Assert.Equal("2", My.Settings.Idioma)
    End Sub

    <Fact>
    Public Sub Menu_CategoryAndSubcategoryOpenThePage()
        Using p = StartPrincipal("1", "")
            p.SuperBoton.PerformClick()
            Assert.True(p.PanelNavegacionCategoria.Visible)
            p.BtnEntradasSalidas.PerformClick()
            CType(p.PanelNavegacionSubcategoria.Controls("E_Digital"), Button).PerformClick()
            Assert.Same(formulario_E_Digital, p.formulario_actual)
            Assert.True(formulario_E_Digital.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub PageActivatedAgain_KeepsWhatItShows()
        Using p = StartPrincipal("1", "Hermes M102")
            OpenPage(p.BtnGeneral, "Avanzada")
            Dim a = formulario_Avanzada
            a.RestoreText.Text = "VUELTA"
            a.ComboNtpServer.SelectedIndex = Avanzada.ntpServer.NTP_ORG
            ' The private Activated handler is called by reflection to act as the page coming to
            ' the front again; the text typed and the NTP choice must survive it.
            GetType(Avanzada).GetMethod("Avanzada_Activated", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(a, {Nothing, EventArgs.Empty})
            Assert.Equal("VUELTA", a.RestoreText.Text)
            Assert.Equal(Avanzada.ntpServer.NTP_ORG, CType(a.ComboNtpServer.SelectedIndex, Avanzada.ntpServer))

            OpenPage(p.BtnEntradasSalidas, "E_Math")
            Dim m = formulario_E_Math
            m.ComboLogOpt.SelectedIndex = 2
            ' The same check on another page: the selected log option stays after activation.
            GetType(E_Math).GetMethod("E_Math_Activated", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(m, {Nothing, EventArgs.Empty})
            Assert.Equal(2, m.ComboLogOpt.SelectedIndex)
        End Using
    End Sub

    <Fact>
    Public Sub MouseDetector_RaisesButtonPressesAndLetsThemThrough()
        Dim seen As New List(Of String)
        Using md As New MouseDetector
            AddHandler md.MouseLeftButtonClick, Sub(s, e) seen.Add(e.Button.ToString())
            AddHandler md.MouseRightButtonClick, Sub(s, e) seen.Add(e.Button.ToString())
            Dim handled = False
            ' Win32 messages: left button down (&H201), right button down (&H204) and mouse move
            ' (&H200).
            For Each msg In {&H201, &H204, &H200}
                ' Results are ORed, so one message swallowed would make handled True.
                handled = handled Or md.PreFilterMessage(Message.Create(IntPtr.Zero, msg, IntPtr.Zero, IntPtr.Zero))
            Next
            Assert.False(handled)
        End Using
        ' Only the two button presses are raised, in order; the move is not.
        Assert.Equal({"Left", "Right"}, seen)
    End Sub

    <Fact>
    Public Sub CloseButton_SavesSettings()
        Using p = StartPrincipal("1", "")
            ' The language is changed in memory only; closing must write it to the settings.
            fLang.LangSel = 3
            p.BtnCerrar.PerformClick()
        End Using
        My.Settings.Reload()
        Assert.Equal("3", My.Settings.Idioma)
    End Sub

    <Fact>
    Public Sub EveryFormOpensWithItsResources()
        Using p = StartPrincipal("1", "")
            For Each t In GetType(Principal).Assembly.GetTypes()
                ' Every concrete form with a parameterless constructor is built and disposed; an
                ' exception from its constructor or resources fails the test.
                If GetType(Form).IsAssignableFrom(t) AndAlso Not t.IsAbstract AndAlso t.GetConstructor(Type.EmptyTypes) IsNot Nothing Then
                    Using f = CType(Activator.CreateInstance(t), Form)
                    End Using
                End If
            Next
        End Using
    End Sub

    ''' <summary>
    ''' Under Mono's font autoscale the header buttons stay inside the window, and every
    ''' index button of the page opened, in rows of four, lies inside the index panel.
    ''' </summary>
    <Fact>
    Public Sub HeaderAndIndexButtons_LieInsideTheirPanels()
        Using p = StartPrincipal("1", "Hermes M103")
            For Each b In {p.BtnSeleccionIdioma, p.BtnMinimizar, p.BtnCerrar}
                ' Each header button's right edge must be within 1 to the client width.
                Assert.InRange(b.Right, 1, p.ClientSize.Width)
            Next
            OpenPage(p.BtnEntradasSalidas, "E_Digital")
            Dim filas = p.PanelNavegacionIndice.Controls.Cast(Of Control).Select(Function(g) g.Top).Distinct().Count()
            ' Rows of four: the count rounded up, so 9 buttons give (9 + 3) \ 4 = 3 distinct tops.
            Assert.Equal((p.PanelNavegacionIndice.Controls.Count + 3) \ 4, filas)
            For Each g As Control In p.PanelNavegacionIndice.Controls
                ' On failure the message is the text of the button's first child control.
                Assert.True(p.PanelNavegacionIndice.ClientRectangle.Contains(g.Bounds), g.Controls(0).Text)
            Next
            ' The index panel as a whole must also lie inside its parent panel.
            Assert.True(p.PanelIndices.ClientRectangle.Contains(p.PanelNavegacionIndice.Bounds))
        End Using
    End Sub
End Class
