' Edits a device's GSM network settings: which radio technologies are enabled, their priority
' order, and the NB-IoT and Cat.M1 band masks. On load it can first read the device, then copies
' GeneralConf into private working fields and the on-screen controls. It then runs each change
' handler once before wiring them up, so later clicks keep the fields and controls in step. The
' band check boxes show one mask at a time, chosen by ShowNBIOT or ShowCATM1. The region combo
' either stamps a preset into both masks or leaves them editable. OK validates the working state,
' writes it to GeneralConf through SaveData and, when online, sends it to the device.
Namespace UniversalConfigTool
Public Class GsmNetSet

    ' Private
    ''' <summary>
    ''' Bands, NB-IoT
    ''' </summary>
    Private NB_Band1_32 As Integer
    ''' <summary>
    ''' Bands Cat.M1
    ''' </summary>
    Private M1_Band1_32 As Integer
    ''' <summary>
    ''' Network Radio Access Technology - 2G, 3G, 4G, NB-IoT, Cat.M1
    ''' </summary>
    Private RAT(3) As Integer

    ''' <summary>
    ''' Mask with enabled networks, to detect changes in enabled networks (RAT)
    ''' </summary>
    Private RatMask As Integer

    Private Sub GsmNetSet_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadText()
        ' The device read runs before anything is copied from GeneralConf below.
        If fComms.OnLine Then
            'Read from device
            fComms.ReadGsmNetSet()
            'Read supported GSM model features
            GetGsmModelFeatures()
        End If

        ' Copy Data from Globales
        ' Get RATs
        Check2G.Checked = False
        Check3G.Checked = False
        Check4G.Checked = False
        CheckNB.Checked = False
        CheckM1.Checked = False
        ' Boxes and list start empty, so only the GeneralConf.RAT slots tick them. The slots are
        ' read in priority order, and a code outside the five handled (such as the &HFFFF SaveData
        ' writes for an empty slot) adds nothing.
        RATList.Items.Clear()

        Dim i As Integer

        For i = 0 To 2
            RAT(i) = GeneralConf.RAT(i)

            Select Case RAT(i)
                Case 9
                    Check2G.Checked = True
                    RATList.Items.Add("2G")
                Case 1
                    Check3G.Checked = True
                    RATList.Items.Add("3G")
                Case 2
                    Check4G.Checked = True
                    RATList.Items.Add("4G")
                Case 8
                    CheckNB.Checked = True
                    RATList.Items.Add("NB-IoT")
                Case 7
                    CheckM1.Checked = True
                    RATList.Items.Add("Cat.M1")
            End Select
        Next


        ' Enable by GSM modules supported services
        If CurrentDevice.NetSetConfig Then
            ' RAT_Mask uses the same bit layout as ReadRatMask, and a nonzero And result converts
            ' to True. For example, with RAT_Mask &H1A, &H1A And &H8 = 8 enables 3G while &H1A And
            ' &H1 = 0 disables 2G; 4G and NB-IoT are also enabled.
            Check2G.Enabled = CurrentDevice.RAT_Mask And &H1
            Check3G.Enabled = CurrentDevice.RAT_Mask And &H8
            Check4G.Enabled = CurrentDevice.RAT_Mask And &H10
            CheckNB.Enabled = CurrentDevice.RAT_Mask And &H2
            CheckM1.Enabled = CurrentDevice.RAT_Mask And &H4
        Else
            ' Without NetSetConfig the ticks come from the device mask instead and every box is
            ' disabled. RATList still holds the entries built from GeneralConf above.
            WriteRatMask(CurrentDevice.RAT_Mask)
            Check2G.Enabled = False
            Check3G.Enabled = False
            Check4G.Enabled = False
            CheckNB.Enabled = False
            CheckM1.Enabled = False
        End If

        ' The snapshot is taken before the handler calls below, so RatClickHandler finds no change
        ' and keeps RATList in GeneralConf's order instead of rebuilding it.
        RatMask = ReadRatMask()

        ' Restore gsm profile
        ' Get NB-IoT / Cat.M1 bands
        NB_Band1_32 = GeneralConf.NB_Band1_32

        M1_Band1_32 = GeneralConf.M1_Band1_32

        ' Show NB Bandmask if contains valid data
        ShowNBIOT.Checked = True
        ' The NB-IoT view is selected first so the boxes initially paint the NB mask. ReadProfile
        ' sets the combo index while no handler is attached, so no preset is applied yet.
        ReadProfile()

        ' Cheks for enable|disable items
        RatClickHandler(Nothing, Nothing)
        ' Order matters here. RatClickHandler may switch the view to Cat.M1 and repaint.
        ' RegionComboHandler re-applies the same preset when the profile matched and sets whether
        ' the band group is enabled. ShowClickHandler repaints, and MaskClickHandler reads back
        ' what was just painted, leaving the masks unchanged.
        RegionComboHandler(Nothing, Nothing)
        ShowClickHandler(Nothing, Nothing)
        MaskClickHandler(Nothing, Nothing)

        ' Refresh ctrols and set save data events handlers
        AddHandler CheckNB.Click, AddressOf RatClickHandler
        ' Handlers are attached only after the initial sync, so the programmatic changes above do
        ' not fire them.
        AddHandler CheckM1.Click, AddressOf RatClickHandler
        AddHandler Check2G.Click, AddressOf RatClickHandler
        AddHandler Check3G.Click, AddressOf RatClickHandler
        AddHandler Check4G.Click, AddressOf RatClickHandler
        AddHandler ShowCATM1.Click, AddressOf ShowClickHandler
        AddHandler ShowNBIOT.Click, AddressOf ShowClickHandler
        AddHandler ComboRegion.SelectedIndexChanged, AddressOf RegionComboHandler
        AddHandler CheckB1.Click, AddressOf MaskClickHandler
        AddHandler CheckB2.Click, AddressOf MaskClickHandler
        AddHandler CheckB3.Click, AddressOf MaskClickHandler
        AddHandler CheckB4.Click, AddressOf MaskClickHandler
        AddHandler CheckB5.Click, AddressOf MaskClickHandler
        AddHandler CheckB6.Click, AddressOf MaskClickHandler
        AddHandler CheckB7.Click, AddressOf MaskClickHandler
        AddHandler CheckB8.Click, AddressOf MaskClickHandler
        AddHandler CheckB9.Click, AddressOf MaskClickHandler
        AddHandler CheckB10.Click, AddressOf MaskClickHandler
        AddHandler CheckB11.Click, AddressOf MaskClickHandler
        AddHandler CheckB12.Click, AddressOf MaskClickHandler
        AddHandler CheckB13.Click, AddressOf MaskClickHandler
        AddHandler CheckB14.Click, AddressOf MaskClickHandler
        AddHandler CheckB15.Click, AddressOf MaskClickHandler
        AddHandler CheckB16.Click, AddressOf MaskClickHandler
        AddHandler CheckB17.Click, AddressOf MaskClickHandler
        AddHandler CheckB18.Click, AddressOf MaskClickHandler
        AddHandler CheckB19.Click, AddressOf MaskClickHandler
        AddHandler CheckB20.Click, AddressOf MaskClickHandler
        AddHandler CheckB21.Click, AddressOf MaskClickHandler
        AddHandler CheckB22.Click, AddressOf MaskClickHandler
        AddHandler CheckB23.Click, AddressOf MaskClickHandler
        AddHandler CheckB24.Click, AddressOf MaskClickHandler
        AddHandler CheckB25.Click, AddressOf MaskClickHandler
        AddHandler CheckB26.Click, AddressOf MaskClickHandler
        AddHandler CheckB27.Click, AddressOf MaskClickHandler
        AddHandler CheckB28.Click, AddressOf MaskClickHandler

        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Combo items are added in the index order that RegionComboHandler, ReadProfile and GsmRegion
    ''' rely on. Clearing first keeps repeated calls from duplicating entries. The last two names
    ''' are added untranslated.
    ''' </summary>
    Public Sub LoadText()
        TituloVentana.Text = fLang.Translate("Configuración módem GSM", -1)
        GroupBoxGsmSet.Text = fLang.Translate("Configuración módem GSM", -1)
        FrameNB.Text = fLang.Translate("Configuración NB-IoT/Cat.M1", -1)
        LabelReg.Text = fLang.Translate("Perfil:", -1)
        LabelPrio.Text = fLang.Translate("Prioridad:", -1)
        GroupBoxBands.Text = fLang.Translate("Bandas", -1)

        ComboRegion.Items.Clear()

        ComboRegion.Items.Add(fLang.Translate("Personalizado", -1))
        ComboRegion.Items.Add(fLang.Translate("Australia", -1))
        ComboRegion.Items.Add(fLang.Translate("Europa", -1))
        ComboRegion.Items.Add(fLang.Translate("Japón", -1))
        ComboRegion.Items.Add(fLang.Translate("Korea", -1))
        ComboRegion.Items.Add(fLang.Translate("Oriente Medio", -1))
        ComboRegion.Items.Add(fLang.Translate("China", -1))

        ComboRegion.Items.Add("USA")
        ComboRegion.Items.Add("Latinoamérica")

    End Sub

    ''' <summary>
    ''' Any band box click rebuilds the whole mask from all 28 boxes and stores it into whichever
    ''' technology is currently shown.
    ''' </summary>
    Private Sub MaskClickHandler(sender As System.Object, e As System.EventArgs)
        Dim Mask As Integer

        Mask = ReadBandMask()

        If ShowNBIOT.Checked Then

            NB_Band1_32 = Mask
        Else
            M1_Band1_32 = Mask
        End If
    End Sub

    ''' <summary>
    ''' If both views were checked, the Cat.M1 mask is written last and is what the boxes show.
    ''' </summary>
    Private Sub ShowClickHandler(sender As System.Object, e As System.EventArgs)
        If ShowNBIOT.Checked Then
            WriteBandMask(NB_Band1_32)
        End If
        If ShowCATM1.Checked Then
            WriteBandMask(M1_Band1_32)
        End If
    End Sub

    ''' <summary>
    ''' Index 0 (custom) leaves both masks as they are. Each preset sets both masks to the same
    ''' value, which ReadProfile needs in order to recognise the preset again.
    ''' </summary>
    Private Sub RegionComboHandler(sender As System.Object, e As System.EventArgs)
        Select Case ComboRegion.SelectedIndex
            Case 1
                ' Australia
                NB_Band1_32 = 134217732
                M1_Band1_32 = NB_Band1_32
            Case 6
                ' China
                NB_Band1_32 = 33554485
                M1_Band1_32 = NB_Band1_32
            Case 2
                'Europa
                NB_Band1_32 = 524420
                M1_Band1_32 = NB_Band1_32
            Case 3
                'Japon
                NB_Band1_32 = 393345
                M1_Band1_32 = NB_Band1_32
            Case 4
                ' Korea
                NB_Band1_32 = 20
                M1_Band1_32 = NB_Band1_32
            Case 5
                'Oriente Medio
                NB_Band1_32 = 134217860
                M1_Band1_32 = NB_Band1_32
            Case 7
                ' USA
                NB_Band1_32 = 6154
                M1_Band1_32 = NB_Band1_32
            Case 8
                ' Latam
                NB_Band1_32 = 134217750
                M1_Band1_32 = NB_Band1_32
        End Select
        ' Deshabilitamos el marco para configurar las bandas si no estamos en modo manual
        GroupBoxBands.Enabled = (ComboRegion.SelectedIndex = 0)

        ' Repaints the boxes so a newly chosen preset is visible.
        ShowClickHandler(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Keeps the IoT frame, view selectors and priority controls consistent with the technology
    ''' boxes, and rebuilds the priority list when the set of ticked technologies changes.
    ''' </summary>
    Private Sub RatClickHandler(sender As System.Object, e As System.EventArgs)

        ' The IoT frame is usable when either NB-IoT or Cat.M1 is ticked, and each view selector
        ' only when its own technology is.
        FrameNB.Enabled = CheckNB.Checked Or CheckM1.Checked
        ShowNBIOT.Enabled = CheckNB.Checked
        ShowCATM1.Enabled = CheckM1.Checked

        ' This block works when the RATMask changes
        If ReadRatMask() <> RatMask Then
            ' The list is rebuilt in the fixed order 2G, 3G, 4G, NB-IoT, Cat.M1, so any reordering
            ' done with RatUp or RatDown is lost.
            RatMask = ReadRatMask()
            RATList.Items.Clear()

            If Check2G.Checked Then
                RATList.Items.Add("2G")
            End If

            If Check3G.Checked Then
                RATList.Items.Add("3G")
            End If

            If Check4G.Checked Then
                RATList.Items.Add("4G")
            End If

            If CheckNB.Checked Then
                RATList.Items.Add("NB-IoT")
            End If

            If CheckM1.Checked Then
                RATList.Items.Add("Cat.M1")
            End If
        End If

        ' This block is to check IoT/M1 screen controls status (when some control changes its status)
        If FrameNB.Enabled Then
            ' Set IoT PRIO screen controls status
            RATList.Enabled = FrameNB.Enabled And RATList.Items.Count > 1
            ' Reordering is offered only with two or more entries.
            LabelPrio.Enabled = RATList.Enabled
            RatUp.Enabled = RATList.Enabled
            RatDown.Enabled = RATList.Enabled

            ' Set IoT Bands  screen controls status
            If Not ShowNBIOT.Enabled Then
                ' If one technology is unticked, the view is forced to the other one. Both cannot
                ' be unticked here, because FrameNB would then be disabled and this block skipped.
                ShowCATM1.Checked = True
            End If

            If Not ShowCATM1.Enabled Then
                ShowNBIOT.Checked = True
            End If
            ' Repaints the boxes with the mask of the view chosen above.
            ShowClickHandler(Nothing, Nothing)


        End If
    End Sub

    ''' <summary>
    ''' Moves the selected entry one place up; nothing happens at index 0 or with no selection (-1).
    ''' For example, selecting index 2 removes that item, reinserts it at 1 and keeps it selected.
    ''' </summary>
    Private Sub RatUp_Click(sender As System.Object, e As System.EventArgs) Handles RatUp.Click
        Dim i As Integer

        If RATList.SelectedIndex > 0 Then
            i = RATList.SelectedIndex

            Dim obj As Object = RATList.SelectedItem
            RATList.Items.Remove(obj)
            RATList.Items.Insert(i - 1, obj)
            RATList.SelectedIndex = i - 1
        End If
    End Sub

    ''' <summary>
    ''' Moves the selected entry one place down; nothing happens on the last entry or with no
    ''' selection.
    ''' </summary>
    Private Sub RatDown_Click(sender As System.Object, e As System.EventArgs) Handles RatDown.Click
        Dim i As Integer

        ' The -1 test is needed because -1 is always below Count - 1 and would otherwise pass.
        If RATList.SelectedIndex < RATList.Items.Count - 1 And RATList.SelectedIndex <> -1 Then
            i = RATList.SelectedIndex

            Dim obj As Object = RATList.SelectedItem
            RATList.Items.Remove(obj)
            RATList.Items.Insert(i + 1, obj)
            RATList.SelectedIndex = i + 1
        End If
    End Sub

    ''' <summary>
    ''' Turns the priority list back into RAT codes and copies the working fields into GeneralConf.
    ''' </summary>
    Public Sub SaveData()
        On Error GoTo SaveDataError
        Dim i As Integer
        ' RAT
        ' Set all NP
        For i = 0 To 2
            ' Only the first three entries are stored; later entries are dropped, and slots with
            ' no entry get &HFFFF.
            If i < RATList.Items.Count Then
                ' Text outside the five cases leaves RAT(i) at the value loaded from GeneralConf.
                Select Case RATList.Items(i)
                    Case "2G" : RAT(i) = 9
                    Case "3G" : RAT(i) = 1
                    Case "4G" : RAT(i) = 2
                    Case "NB-IoT" : RAT(i) = 8
                    Case "Cat.M1" : RAT(i) = 7
                End Select
            Else
                RAT(i) = &HFFFF
            End If
        Next

        GeneralConf.RAT(0) = RAT(0)
        GeneralConf.RAT(1) = RAT(1)
        GeneralConf.RAT(2) = RAT(2)

        ' NB-IoT 1-32 bands
        GeneralConf.NB_Band1_32 = NB_Band1_32
        ' More bands (not supported)
        GeneralConf.NB_Band33_64 = 0
        GeneralConf.NB_Band65_96 = 0

        ' M1 1-32 bands
        GeneralConf.M1_Band1_32 = M1_Band1_32
        ' More bands (not supported)
        GeneralConf.M1_Band33_64 = 0
        GeneralConf.M1_Band65_96 = 0
        Exit Sub

SaveDataError:
        ' Any runtime error is reported in a message box instead of propagating to OKButton_Click.
        MsgBox("fGSM_NetSet.SaveData: " & ErrorToString)
    End Sub

    ''' <summary>
    ''' Bit n-1 corresponds to CheckBn, so ticking only CheckB20 gives &amp;H80000.
    ''' </summary>
    Private Function ReadBandMask() As Integer
        Dim Mask As Integer
        ' Read Frec mask from screen
        Mask = 0
        If CheckB1.Checked Then Mask = Mask Or &H1
        If CheckB2.Checked Then Mask = Mask Or &H2
        If CheckB3.Checked Then Mask = Mask Or &H4
        If CheckB4.Checked Then Mask = Mask Or &H8

        If CheckB5.Checked Then Mask = Mask Or &H10
        If CheckB6.Checked Then Mask = Mask Or &H20
        If CheckB7.Checked Then Mask = Mask Or &H40
        If CheckB8.Checked Then Mask = Mask Or &H80

        If CheckB9.Checked Then Mask = Mask Or &H100
        If CheckB10.Checked Then Mask = Mask Or &H200
        If CheckB11.Checked Then Mask = Mask Or &H400
        If CheckB12.Checked Then Mask = Mask Or &H800

        If CheckB13.Checked Then Mask = Mask Or &H1000
        If CheckB14.Checked Then Mask = Mask Or &H2000
        If CheckB15.Checked Then Mask = Mask Or &H4000
        If CheckB16.Checked Then Mask = Mask Or &H8000

        If CheckB17.Checked Then Mask = Mask Or &H10000
        If CheckB18.Checked Then Mask = Mask Or &H20000
        If CheckB19.Checked Then Mask = Mask Or &H40000
        If CheckB20.Checked Then Mask = Mask Or &H80000

        If CheckB21.Checked Then Mask = Mask Or &H100000
        If CheckB22.Checked Then Mask = Mask Or &H200000
        If CheckB23.Checked Then Mask = Mask Or &H400000
        If CheckB24.Checked Then Mask = Mask Or &H800000

        If CheckB25.Checked Then Mask = Mask Or &H1000000
        If CheckB26.Checked Then Mask = Mask Or &H2000000
        If CheckB27.Checked Then Mask = Mask Or &H4000000
        If CheckB28.Checked Then Mask = Mask Or &H8000000

        Return Mask
    End Function

    ''' <summary>
    ''' This is the inverse of ReadBandMask: each box is ticked when its bit is nonzero, and bits
    ''' above CheckB28 are ignored.
    ''' </summary>
    Private Sub WriteBandMask(ByVal Mask As Integer)
        'Write Band Mask
        CheckB1.Checked = Mask And &H1
        CheckB2.Checked = Mask And &H2
        CheckB3.Checked = Mask And &H4
        CheckB4.Checked = Mask And &H8

        CheckB5.Checked = Mask And &H10
        CheckB6.Checked = Mask And &H20
        CheckB7.Checked = Mask And &H40
        CheckB8.Checked = Mask And &H80

        CheckB9.Checked = Mask And &H100
        CheckB10.Checked = Mask And &H200
        CheckB11.Checked = Mask And &H400
        CheckB12.Checked = Mask And &H800

        CheckB13.Checked = Mask And &H1000
        CheckB14.Checked = Mask And &H2000
        CheckB15.Checked = Mask And &H4000
        CheckB16.Checked = Mask And &H8000

        CheckB17.Checked = Mask And &H10000
        CheckB18.Checked = Mask And &H20000
        CheckB19.Checked = Mask And &H40000
        CheckB20.Checked = Mask And &H80000

        CheckB21.Checked = Mask And &H100000
        CheckB22.Checked = Mask And &H200000
        CheckB23.Checked = Mask And &H400000
        CheckB24.Checked = Mask And &H800000

        CheckB25.Checked = Mask And &H1000000
        CheckB26.Checked = Mask And &H2000000
        CheckB27.Checked = Mask And &H4000000
        CheckB28.Checked = Mask And &H8000000
    End Sub

    ''' <summary>
    ''' Uses the same bit-to-box layout as WriteBandMask, but sets Enabled instead of Checked.
    ''' </summary>
    Private Sub EnableBandMask(ByVal Mask As Integer)
        CheckB1.Enabled = Mask And &H1
        CheckB2.Enabled = Mask And &H2
        CheckB3.Enabled = Mask And &H4
        CheckB4.Enabled = Mask And &H8

        CheckB5.Enabled = Mask And &H10
        CheckB6.Enabled = Mask And &H20
        CheckB7.Enabled = Mask And &H40
        CheckB8.Enabled = Mask And &H80

        CheckB9.Enabled = Mask And &H100
        CheckB10.Enabled = Mask And &H200
        CheckB11.Enabled = Mask And &H400
        CheckB12.Enabled = Mask And &H800

        CheckB13.Enabled = Mask And &H1000
        CheckB14.Enabled = Mask And &H2000
        CheckB15.Enabled = Mask And &H4000
        CheckB16.Enabled = Mask And &H8000

        CheckB17.Enabled = Mask And &H10000
        CheckB18.Enabled = Mask And &H20000
        CheckB19.Enabled = Mask And &H40000
        CheckB20.Enabled = Mask And &H80000

        CheckB21.Enabled = Mask And &H100000
        CheckB22.Enabled = Mask And &H200000
        CheckB23.Enabled = Mask And &H400000
        CheckB24.Enabled = Mask And &H800000

        CheckB25.Enabled = Mask And &H1000000
        CheckB26.Enabled = Mask And &H2000000
        CheckB27.Enabled = Mask And &H4000000
        CheckB28.Enabled = Mask And &H8000000
    End Sub

    ''' <summary>
    ''' The layout matches CurrentDevice.RAT_Mask, so 2G plus NB-IoT gives &amp;H3.
    ''' </summary>
    Private Function ReadRatMask() As Integer
        ' RAT
        Dim Mask As Integer
        Mask = 0
        If Check2G.Checked Then Mask = Mask Or &H1
        If Check3G.Checked Then Mask = Mask Or &H8
        If Check4G.Checked Then Mask = Mask Or &H10

        If CheckNB.Checked Then Mask = Mask Or &H2
        If CheckM1.Checked Then Mask = Mask Or &H4

        Return Mask
    End Function

    ''' <summary>
    ''' This is the inverse of ReadRatMask and ticks each box whose bit is set.
    ''' </summary>
    Private Sub WriteRatMask(ByVal Mask As Integer)
        ' RAT
        Check2G.Checked = Mask And &H1
        Check3G.Checked = Mask And &H8
        Check4G.Checked = Mask And &H10

        CheckNB.Checked = Mask And &H2
        CheckM1.Checked = Mask And &H4
    End Sub

    ''' <summary>
    ''' This is the inverse of RegionComboHandler. A preset is selected only when both masks are
    ''' equal and match one of its values; anything else shows as custom (index 0).
    ''' </summary>
    Private Sub ReadProfile()
        If NB_Band1_32 = M1_Band1_32 Then
            Select Case NB_Band1_32
                Case 134217732 'Australia
                    ComboRegion.SelectedIndex = 1
                Case 33554485 ' China
                    ComboRegion.SelectedIndex = 6
                Case 524420 'Europa
                    ComboRegion.SelectedIndex = 2
                Case 393345 'Japon
                    ComboRegion.SelectedIndex = 3
                Case 20 ' Korea
                    ComboRegion.SelectedIndex = 4
                Case 134217860 'Oriente Medio
                    ComboRegion.SelectedIndex = 5
                Case 6154 ' USA
                    ComboRegion.SelectedIndex = 7
                Case 134217750 'Latam
                    ComboRegion.SelectedIndex = 8
                Case Else
                    ComboRegion.SelectedIndex = 0
            End Select
        Else
            ComboRegion.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Validates bands and technologies, then saves and closes. On any validation message the form
    ''' stays open with nothing saved.
    ''' </summary>
    Private Sub OKButton_Click(sender As System.Object, e As System.EventArgs) Handles OKButton.Click
        Dim NB_M1_name As String = ""

        'Cerramos si no tenemos configuración general disponible
        If Not CurrentDevice.NetSetConfig Then
            ' Without NetSetConfig the form closes without saving or writing anything.
            Me.Close()
            Exit Sub
        End If


        ' An empty mask for a technology that is not ticked gets the CheckB20 bit so it passes the
        ' check below. An empty mask for a ticked technology stays zero and is rejected.
        If NB_Band1_32 = 0 And (RatMask And &H2) = 0 Then
            NB_Band1_32 = &H80000
        End If

        If M1_Band1_32 = 0 And (RatMask And &H4) = 0 Then
            M1_Band1_32 = &H80000
        End If

        ' Control de error, para no dejar banda a cero
        If NB_Band1_32 = 0 Or M1_Band1_32 = 0 Then

            ' Builds the name of whichever mask is still empty for the message.
            If NB_Band1_32 = 0 And M1_Band1_32 = 0 Then
                NB_M1_name = "NB-IoT, Cat.M1"
            ElseIf NB_Band1_32 = 0 Then
                NB_M1_name = "NB-IoT"
            ElseIf M1_Band1_32 = 0 Then
                NB_M1_name = "Cat.M1"
            End If
            MsgBox(Lang.Translate("Selección de bandas invalida, no se seleccionó ninguna banda ", -1) + NB_M1_name)
            Exit Sub
        End If

        ' RatMask sets SVCDomain. NB-IoT alone (&H2) gives 1 and every other nonzero mask gives 2;
        ' for example, 2G plus NB-IoT is &H3 and falls to Case Else. No technology ticked shows a
        ' message and saves nothing.
        Select Case RatMask
            Case &H0
                MsgBox(Lang.Translate("Selección de redes invalida, no se seleccionó ninguna red.", -1))
                Exit Sub
            Case &H2
                GeneralConf.SVCDomain = 1
            Case &H4
                GeneralConf.SVCDomain = 2
            Case &H6
                GeneralConf.SVCDomain = 2
            Case Else
                GeneralConf.SVCDomain = 2
        End Select

        ' The wait cursor covers both the save and the device write.
        Me.Cursor = Cursors.WaitCursor

        ' Save data
        SaveData()

        ' When offline, changes reach only GeneralConf.
        If fComms.OnLine Then
            ' Write model settings
            fComms.WriteGsmNetSet()
        End If

        Me.Cursor = Cursors.Default

        Me.Close()
    End Sub
    ' Se hace clic en Cerrar

    Private Sub BtnCerrar_Click(sender As System.Object, e As System.EventArgs) Handles BtnCerrar.Click
        ' Closes without calling SaveData, so edits never reach GeneralConf.
        Me.Close()
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick

    End Sub

    ''' <summary>
    ''' A single left click on the custom title bar drags the window.
    ''' </summary>
    Private Sub BarraTituloVentana_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles BarraTituloVentana.MouseDown

        If e.Clicks = 1 Then
            If e.Button = MouseButtons.Left Then
                BarraTituloVentana.Capture = False
                ' Capture is released, and DefWndProc receives a non-client button-down on
                ' HTCAPTION, so Windows runs its normal caption drag.
                DefWndProc(Message.Create(Handle, WM_NCLBUTTONDOWN, New System.IntPtr(HTCAPTION), System.IntPtr.Zero))
            End If
        End If
    End Sub
    Private Sub TituloVentana_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TituloVentana.MouseDown

        If e.Clicks = 1 Then
            If e.Button = MouseButtons.Left Then
                TituloVentana.Capture = False
                ' Same drag handling as the title bar, for the title label.
                DefWndProc(Message.Create(Handle, WM_NCLBUTTONDOWN, New System.IntPtr(HTCAPTION), System.IntPtr.Zero))
            End If
        End If
    End Sub

    ''' <summary>
    ''' The member order matches the ComboRegion indexes, with MANUAL as 0 and LATAM as 8.
    ''' </summary>
    Public Enum GsmRegion
        MANUAL
        AUSTRALIA
        EUROPA
        JAPON
        KOREA
        ORIENTE_MEDIO
        CHINA
        USA
        LATAM
    End Enum

End Class
End Namespace
