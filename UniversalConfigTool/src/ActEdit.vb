Namespace UniversalConfigTool
''' <summary>
''' Form for editing up to eight numbered actions. RefTree lists the actions on offer, and
''' DeviceList is the ordered selection. On load, each stored code in Actions is turned into tree
''' text by ActText. Aceptar turns the text back into codes through GetList. The leading number of
''' each node's text is the only link between a code and its label, so every action node must read
''' "code - label", while category nodes must not contain " - ".
''' </summary>
Public Class ActEdit
    ''' <summary>
    ''' The four mode flags are reset and set together in ActEdit_Load, before the tree is built.
    ''' ActLoadAll and ActLoadCommon test only Alarm, WeekTimer and MonthTimer. A cyclic timer
    ''' therefore gets the timer branches of both builders, but not the Sistema branch that only
    ''' weekly and monthly timers receive.
    ''' </summary>
    Dim CyclicTimer As Boolean = False
    Dim WeekTimer As Boolean = False
    Dim MonthTimer As Boolean = False
    Dim Alarm As Boolean = False
    ''' <summary>
    ''' Writes the list back into the eight slots of Actions. All eight are zeroed first, so removed
    ''' entries do not survive. With an empty list, all eight slots end up 0.
    ''' </summary>
    Private Sub GetList()
        ' Declared without a type and shared by both loops. The second loop starts it again at 0,
        ' so no value carries over from the zeroing loop.
        Dim i
        ' Zeroing all eight slots first matters because the second loop writes only as many slots
        ' as the list has items. For example, three items fill slots 0 to 2, and slots 3 to 7 keep
        ' the zero written here.
        For i = 0 To 7 Step 1
            Actions(i) = 0
        Next i
        ' List position becomes slot index, so the order shown in DeviceList is the order stored
        ' in Actions. For example, the items "57 - …" and "1 - …" give Actions = 57, 1, 0, 0, 0,
        ' 0, 0, 0. The list never exceeds eight items, because AddButton_Click refuses a ninth and
        ' ActEdit_Load reads only eight slots, so the index stays within 0 to 7.
        For i = 0 To DeviceList.Items.Count - 1 Step 1
            ' The list holds display text, not codes. Val reads the number in front of the text,
            ' so "57 - Registrar contador 0" gives 57. Every entry must therefore start with its
            ' numeric code. Translating the label after the " - " does not change the stored
            ' value.
            Actions(i) = Val(DeviceList.Items(i))
        Next i
    End Sub
    ''' <summary>
    ''' Runs in a fixed order: icon, translated texts, mode flags, tree rebuild, then the list is
    ''' filled from Actions. The tree must be complete before the list is filled, because each
    ''' stored code is turned into text only by searching the nodes currently in RefTree.
    ''' </summary>
    Private Sub ActEdit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A Short, because ActText and ActTextRecursive take the code as a Short by reference.
        Dim act As Short
        Dim tmptext As String = ""

        ' The window icon is loaded from PICON each time the form opens.
        Me.Icon = New Icon(PICON)

        ' The form always opens in the "Comunes" view. ActEdit_Load moves to "Todas" only if a
        ' saved action needs it.
        ShowCommon.Checked = True
        ' LoadText runs before any tree is built. The radio button captions are in place by then,
        ' though the tree labels are translated separately inside the builders.
        LoadText()

        ' Clearing every flag first means the Select below only has to set one of them. No flag
        ' keeps a value from an earlier load of the same instance.
        CyclicTimer = False
        WeekTimer = False
        MonthTimer = False
        Alarm = False
        ' The mode is taken from the name of the form that opened this one. Any name other than
        ' the three timer forms is treated as an alarm, so exactly one flag is true after this
        ' Select.
        Select Case fPrincipal.formulario_actual.Name
            Case "CTimer"
                CyclicTimer = True
            Case "WTimer"
                WeekTimer = True
            Case "MTimer"
                MonthTimer = True
            ' Any opener whose name is not one of the three timer names lands here, including an
            ' empty name. That opener then gets alarm mode, which in ActLoadAll and ActLoadCommon
            ' adds alarm and event recording and, in the common view, macros and flag actions.
            Case Else
                Alarm = True
        End Select

        ' The tree has to be rebuilt here, after the mode flags are set, because ActLoadAll and
        ' ActLoadCommon read Alarm, WeekTimer and MonthTimer. ActText below searches only the
        ' nodes currently in the tree. If the lookup ran before this rebuild, it could miss
        ' actions or match against the wrong mode.
        ShowAll_CheckedChanged(Nothing, Nothing)
        ' The list is rebuilt only from Actions, so any items it held before, including designer
        ' items, are removed first.
        DeviceList.Items.Clear()

        ' Walks the eight slots in order. Slot i's text is appended at the end of the list, so
        ' empty slots collapse. For example, Actions = 0, 57, 0, 1 shows two items, "57 - …" then
        ' "1 - …".
        For i As Short = 0 To 7

            ' The slot value is copied into the local Short that ActText expects.
            act = Actions(i)

            ' A slot value of 0 or less means an empty slot, which matches the zeros written by
            ' GetList. The loop reads all eight slots, so the list never holds more than eight
            ' entries.
            If act > 0 Then
                ' The first search uses whatever tree is showing, which at this point is always
                ' the common view. It returns an empty string when the code is not in that view.
                ' For example, a saved 1 (macro 0) opened from a timer form is not found, because
                ' the timer common view has no macros.
                tmptext = ActText(act)
                If tmptext <> "" Then
                    DeviceList.Items.Add(tmptext)
                Else
                    ' The switch to "Todas" is not undone, so later slots are searched in the full
                    ' tree, and the user sees the full tree when the form appears. Setting Checked
                    ' raises CheckedChanged, and the explicit call that follows builds the full
                    ' tree again with the same flags.
                    ShowAll.Checked = True
                    ShowAll_CheckedChanged(Nothing, Nothing)
                    ' Reads Actions(i) again, which holds the same value as act.
                    tmptext = ActText(Actions(i))
                    ' If the full tree for this device and mode also lacks the code, the slot gets
                    ' no list entry and later entries move up one position. For example, Actions =
                    ' 42, 57 opened from a cyclic timer shows only "57 - …", because code 42 is
                    ' built only for weekly and monthly timers. Pressing Aceptar then stores 57 in
                    ' slot 0.
                    If tmptext <> "" Then
                        DeviceList.Items.Add(tmptext)
                    End If
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' This one handler serves both radio buttons, so one click can rebuild the tree twice, once
    ''' for each button that changes. Rebuilding replaces only the tree. The configured list in
    ''' DeviceList is left as it is.
    ''' </summary>
    Private Sub ShowAll_CheckedChanged(sender As Object, e As EventArgs) Handles ShowAll.CheckedChanged, ShowCommon.CheckedChanged
        ' Only ShowAll is tested, so any state where ShowAll is unchecked builds the common tree.
        If ShowAll.Checked Then
            ActLoadAll()
        Else
            ActLoadCommon()
        End If
    End Sub

    ''' <summary>
    ''' Builds the full set of actions for the current device and mode. Categories are added with
    ''' Nodes.Add(key, text). Each later Find(key, True)(0) searches every level and takes the first
    ''' node with that key. A category must therefore be added before its children, or Find returns
    ''' an empty array and indexing it throws.
    ''' </summary>
    Private Sub ActLoadAll()

        Dim j As Integer

        ' Clearing first keeps repeated rebuilds from stacking duplicate categories. A duplicate
        ' key would make Find return the older node.
        RefTree.Nodes.Clear()

        ' The key is the untranslated Spanish name and only the text is translated. Find matches
        ' keys, so the lookups below work in every language.
        RefTree.Nodes.Add("Macros", fLang.Translate("Macros"))
        ' There are 39 macros. Each node shows code j + 1 with macro number j, so macro 0 is
        ' action 1 and macro 38 is action 39. This matches Case 1 To 39 in the help text.
        For j = 0 To 38
            ' For example, j = 5 gives "6 - Ejecutar macro 5". Val later reads 6 from the start of
            ' that text.
            RefTree.Nodes.Find("Macros", True)(0).Nodes.Add((j + 1) & " - " & fLang.Translate("Ejecutar macro") & " " & j)
        Next j

        ' Always added, because the math channel reads below are unconditional. Every device
        ' therefore has at least those sixteen read actions.
        RefTree.Nodes.Add("Lectura", fLang.Translate("Lectura"))

        ' Models 1 and 16 get four analog read groups, codes 44 to 47. The four device ID branches
        ' here test different IDs, so at most one "Lectura_a" key is ever added and Find returns
        ' that one.
        If CurrentDevice.ID = 1 Or CurrentDevice.ID = 16 Then
            RefTree.Nodes.Find("Lectura", True)(0).Nodes.Add("Lectura_a", fLang.Translate("Entradas analógicas"))
            RefTree.Nodes.Find("Lectura_a", True)(0).Nodes.Add("44 - " & fLang.Translate("Leer grupo de analógicas") & " 0")
            RefTree.Nodes.Find("Lectura_a", True)(0).Nodes.Add("45 - " & fLang.Translate("Leer grupo de analógicas") & " 1")
            RefTree.Nodes.Find("Lectura_a", True)(0).Nodes.Add("46 - " & fLang.Translate("Leer grupo de analógicas") & " 2")
            RefTree.Nodes.Find("Lectura_a", True)(0).Nodes.Add("47 - " & fLang.Translate("Leer grupo de analógicas") & " 3")
        End If

        ' Models 10 and 14 get groups 0 and 1 at 44 and 45, and pressure at 46 in place of a third
        ' group.
        If CurrentDevice.ID = 10 Or CurrentDevice.ID = 14 Then
            RefTree.Nodes.Find("Lectura", True)(0).Nodes.Add("Lectura_a", fLang.Translate("Entradas analógicas"))
            RefTree.Nodes.Find("Lectura_a", True)(0).Nodes.Add("44 - " & fLang.Translate("Leer grupo de analógicas") & " 0")
            RefTree.Nodes.Find("Lectura_a", True)(0).Nodes.Add("45 - " & fLang.Translate("Leer grupo de analógicas") & " 1")
            ' Code 46 means pressure here but analog group 2 on models 1 and 16.
            ' RefTree_AfterSelect chooses help by number, so both show the analog group help text
            ' from Case 44 To 47.
            RefTree.Nodes.Find("Lectura_a", True)(0).Nodes.Add("46 - " & fLang.Translate("Leer presión"))
        End If

        ' Model 13 has only the pressure read, code 46, under its analog category.
        If CurrentDevice.ID = 13 Then
            RefTree.Nodes.Find("Lectura", True)(0).Nodes.Add("Lectura_a", fLang.Translate("Entradas analógicas"))
            RefTree.Nodes.Find("Lectura_a", True)(0).Nodes.Add("46 - " & fLang.Translate("Leer presión"))
        End If

        ' Model 18 gets the same three read actions as models 10 and 14.
        If CurrentDevice.ID = 18 Then
            RefTree.Nodes.Find("Lectura", True)(0).Nodes.Add("Lectura_a", fLang.Translate("Entradas analógicas"))
            RefTree.Nodes.Find("Lectura_a", True)(0).Nodes.Add("44 - " & fLang.Translate("Leer grupo de analógicas") & " 0")
            RefTree.Nodes.Find("Lectura_a", True)(0).Nodes.Add("45 - " & fLang.Translate("Leer grupo de analógicas") & " 1")
            RefTree.Nodes.Find("Lectura_a", True)(0).Nodes.Add("46 - " & fLang.Translate("Leer presión"))
        End If

        ' When the device has any MODBUS support, all four read groups plus "read all" are
        ' offered, whatever the value of MaxMB.
        If CurrentDevice.MaxMB > 0 Then
            ' Its own key, "Lectura_mb", keeps it apart from "Registro_mb" further down, though
            ' both show the same translated text.
            RefTree.Nodes.Find("Lectura", True)(0).Nodes.Add("Lectura_mb", fLang.Translate("MODBUS"))
            ' Code 70 reads every MODBUS channel. Codes 71 to 74 each read one group of eight
            ' channels, so group k covers channels 8k to 8k + 7. For example, code 73 is group 2,
            ' channels 16 to 23, matching its help text.
            RefTree.Nodes.Find("Lectura_mb", True)(0).Nodes.Add("70 - " & fLang.Translate("Leer MODBUS todo"))
            RefTree.Nodes.Find("Lectura_mb", True)(0).Nodes.Add("71 - " & fLang.Translate("Leer MODBUS grupo") & " 0")
            RefTree.Nodes.Find("Lectura_mb", True)(0).Nodes.Add("72 - " & fLang.Translate("Leer MODBUS grupo") & " 1")
            RefTree.Nodes.Find("Lectura_mb", True)(0).Nodes.Add("73 - " & fLang.Translate("Leer MODBUS grupo") & " 2")
            RefTree.Nodes.Find("Lectura_mb", True)(0).Nodes.Add("74 - " & fLang.Translate("Leer MODBUS grupo") & " 3")
        End If

        ' Sixteen math channel reads, added for every device and mode.
        RefTree.Nodes.Find("Lectura", True)(0).Nodes.Add("Lectura_mt", fLang.Translate("Canales matemáticos"))
        RefTree.Nodes.Find("Lectura_mt", True)(0).Nodes.Add("90 - " & fLang.Translate("Leer canal matemático") & " 0")
        RefTree.Nodes.Find("Lectura_mt", True)(0).Nodes.Add("91 - " & fLang.Translate("Leer canal matemático") & " 1")
        RefTree.Nodes.Find("Lectura_mt", True)(0).Nodes.Add("92 - " & fLang.Translate("Leer canal matemático") & " 2")
        RefTree.Nodes.Find("Lectura_mt", True)(0).Nodes.Add("93 - " & fLang.Translate("Leer canal matemático") & " 3")
        ' From channel 4 on, the codes continue at 126, not at 94, because 94 to 97 are the math
        ' channel record codes.
        RefTree.Nodes.Find("Lectura_mt", True)(0).Nodes.Add("126 - " & fLang.Translate("Leer canal matemático") & " 4")
        RefTree.Nodes.Find("Lectura_mt", True)(0).Nodes.Add("127 - " & fLang.Translate("Leer canal matemático") & " 5")
        RefTree.Nodes.Find("Lectura_mt", True)(0).Nodes.Add("128 - " & fLang.Translate("Leer canal matemático") & " 6")
        RefTree.Nodes.Find("Lectura_mt", True)(0).Nodes.Add("129 - " & fLang.Translate("Leer canal matemático") & " 7")
        RefTree.Nodes.Find("Lectura_mt", True)(0).Nodes.Add("130 - " & fLang.Translate("Leer canal matemático") & " 8")
        RefTree.Nodes.Find("Lectura_mt", True)(0).Nodes.Add("131 - " & fLang.Translate("Leer canal matemático") & " 9")
        RefTree.Nodes.Find("Lectura_mt", True)(0).Nodes.Add("132 - " & fLang.Translate("Leer canal matemático") & " 10")
        RefTree.Nodes.Find("Lectura_mt", True)(0).Nodes.Add("133 - " & fLang.Translate("Leer canal matemático") & " 11")
        RefTree.Nodes.Find("Lectura_mt", True)(0).Nodes.Add("134 - " & fLang.Translate("Leer canal matemático") & " 12")
        RefTree.Nodes.Find("Lectura_mt", True)(0).Nodes.Add("135 - " & fLang.Translate("Leer canal matemático") & " 13")
        RefTree.Nodes.Find("Lectura_mt", True)(0).Nodes.Add("136 - " & fLang.Translate("Leer canal matemático") & " 14")
        RefTree.Nodes.Find("Lectura_mt", True)(0).Nodes.Add("137 - " & fLang.Translate("Leer canal matemático") & " 15")

        ' Probe reads are offered only on battery-powered models that have probes. Probe
        ' recording, further down, needs only MaxOneW > 0.
        If CurrentDevice.MaxOneW > 0 And CurrentDevice.BatteryPowered = True Then
            ' Probe reads use codes 150 to 153, one per probe 0 to 3. No read codes are offered
            ' for probes 4 to 7.
            RefTree.Nodes.Find("Lectura", True)(0).Nodes.Add("Lectura_pb", fLang.Translate("Sondas"))
            RefTree.Nodes.Find("Lectura_pb", True)(0).Nodes.Add("150 - " & fLang.Translate("Leer sonda digital") & " 0")
            RefTree.Nodes.Find("Lectura_pb", True)(0).Nodes.Add("151 - " & fLang.Translate("Leer sonda digital") & " 1")
            RefTree.Nodes.Find("Lectura_pb", True)(0).Nodes.Add("152 - " & fLang.Translate("Leer sonda digital") & " 2")
            RefTree.Nodes.Find("Lectura_pb", True)(0).Nodes.Add("153 - " & fLang.Translate("Leer sonda digital") & " 3")
        End If

        ' Always added, and never left empty: the math channel and flag recording children below
        ' are unconditional.
        RefTree.Nodes.Add("Registro", fLang.Translate("Registro"))

        ' The "Registro_a" branches are keyed by disjoint sets of device IDs, so at most one is
        ' added and the Find calls under it reach that node. Devices in none of these sets get no
        ' analog recording category.
        If CurrentDevice.ID = 10 Or CurrentDevice.ID = 14 Then
            RefTree.Nodes.Find("Registro", True)(0).Nodes.Add("Registro_a", fLang.Translate("Entradas analógicas"))
            RefTree.Nodes.Find("Registro_a", True)(0).Nodes.Add("53 - " & fLang.Translate("Registrar grupo de analógicas") & " 0")
            RefTree.Nodes.Find("Registro_a", True)(0).Nodes.Add("54 - " & fLang.Translate("Registrar grupo de analógicas") & " 1")
            ' On models 10, 14, 13 and 18, code 55 is labelled as pressure. On the models in the
            ' AnGroup branch, the same code 55 is analog group 2. Because lookups match by number,
            ' a saved 55 is shown with whichever label the current model's tree gives it.
            RefTree.Nodes.Find("Registro_a", True)(0).Nodes.Add("55 - " & fLang.Translate("Registrar presión"))
        End If

        ' Model 13 records only pressure, code 55.
        If CurrentDevice.ID = 13 Then
            RefTree.Nodes.Find("Registro", True)(0).Nodes.Add("Registro_a", fLang.Translate("Entradas analógicas"))
            RefTree.Nodes.Find("Registro_a", True)(0).Nodes.Add("55 - " & fLang.Translate("Registrar presión"))
        End If

        ' Model 18 records the same three codes as models 10 and 14.
        If CurrentDevice.ID = 18 Then
            RefTree.Nodes.Find("Registro", True)(0).Nodes.Add("Registro_a", fLang.Translate("Entradas analógicas"))
            RefTree.Nodes.Find("Registro_a", True)(0).Nodes.Add("53 - " & fLang.Translate("Registrar grupo de analógicas") & " 0")
            RefTree.Nodes.Find("Registro_a", True)(0).Nodes.Add("54 - " & fLang.Translate("Registrar grupo de analógicas") & " 1")
            RefTree.Nodes.Find("Registro_a", True)(0).Nodes.Add("55 - " & fLang.Translate("Registrar presión"))
        End If

        ' The category is added for these models even when AnGroup is 0. In that case it stays
        ' without children.
        If CurrentDevice.ID = 2 Or CurrentDevice.ID = 6 Or CurrentDevice.ID = 7 Or CurrentDevice.ID = 9 Or CurrentDevice.ID = 17 Or CurrentDevice.ID = 1 Or CurrentDevice.ID = 16 Or CurrentDevice.ID = 15 Then
            RefTree.Nodes.Find("Registro", True)(0).Nodes.Add("Registro_a", fLang.Translate("Entradas analógicas"))

            ' Group k uses code 53 + k and is offered only when AnGroup > k. For example, AnGroup
            ' 2 gives 53 and 54.
            If CurrentDevice.AnGroup > 0 Then
                RefTree.Nodes.Find("Registro_a", True)(0).Nodes.Add("53 - " & fLang.Translate("Registrar grupo de analógicas") & " 0")
            End If
            If CurrentDevice.AnGroup > 1 Then
                RefTree.Nodes.Find("Registro_a", True)(0).Nodes.Add("54 - " & fLang.Translate("Registrar grupo de analógicas") & " 1")
            End If
            If CurrentDevice.AnGroup > 2 Then
                RefTree.Nodes.Find("Registro_a", True)(0).Nodes.Add("55 - " & fLang.Translate("Registrar grupo de analógicas") & " 2")
            End If
            If CurrentDevice.AnGroup > 3 Then
                RefTree.Nodes.Find("Registro_a", True)(0).Nodes.Add("56 - " & fLang.Translate("Registrar grupo de analógicas") & " 3")
            End If
        End If

        ' Counter k uses code 57 + k and is offered only when MaxFlow > k, up to eight counters.
        ' For example, MaxFlow 5 gives 57 to 61.
        If CurrentDevice.MaxFlow > 0 Then
            ' Counter k is recorded with code 57 + k.
            RefTree.Nodes.Find("Registro", True)(0).Nodes.Add("Registro_t", fLang.Translate("Totalizadores"))
            ' Counter 0 is always present once the device has any counters.
            RefTree.Nodes.Find("Registro_t", True)(0).Nodes.Add("57 - " & fLang.Translate("Registrar contador") & " 0")

            If CurrentDevice.MaxFlow > 1 Then
                RefTree.Nodes.Find("Registro_t", True)(0).Nodes.Add("58 - " & fLang.Translate("Registrar contador") & " 1")
            End If
            If CurrentDevice.MaxFlow > 2 Then
                RefTree.Nodes.Find("Registro_t", True)(0).Nodes.Add("59 - " & fLang.Translate("Registrar contador") & " 2")
            End If
            If CurrentDevice.MaxFlow > 3 Then
                RefTree.Nodes.Find("Registro_t", True)(0).Nodes.Add("60 - " & fLang.Translate("Registrar contador") & " 3")
            End If
            If CurrentDevice.MaxFlow > 4 Then
                RefTree.Nodes.Find("Registro_t", True)(0).Nodes.Add("61 - " & fLang.Translate("Registrar contador") & " 4")
            End If
            If CurrentDevice.MaxFlow > 5 Then
                RefTree.Nodes.Find("Registro_t", True)(0).Nodes.Add("62 - " & fLang.Translate("Registrar contador") & " 5")
            End If
            If CurrentDevice.MaxFlow > 6 Then
                RefTree.Nodes.Find("Registro_t", True)(0).Nodes.Add("63 - " & fLang.Translate("Registrar contador") & " 6")
            End If
            If CurrentDevice.MaxFlow > 7 Then
                ' MaxFlow values above 8 still stop at code 64, since no further counter codes
                ' exist.
                RefTree.Nodes.Find("Registro_t", True)(0).Nodes.Add("64 - " & fLang.Translate("Registrar contador") & " 7")
            End If
        End If

        ' Each flow node covers a pair of meters. The pair starting at meter 2k is offered when
        ' MaxFlow > 2k. For example, MaxFlow 3 gives 65 and 66.
        If CurrentDevice.MaxFlow > 0 Then
            ' Flow recording goes by pairs of meters, so a single meter still gets a node. For
            ' example, MaxFlow 1 gives only 65, the pair 0 and 1.
            RefTree.Nodes.Find("Registro", True)(0).Nodes.Add("Registro_q", fLang.Translate("Caudalímetros"))
            RefTree.Nodes.Find("Registro_q", True)(0).Nodes.Add("65 - " & fLang.Translate("Registrar caudal 0 y 1"))

            If CurrentDevice.MaxFlow > 2 Then
                RefTree.Nodes.Find("Registro_q", True)(0).Nodes.Add("66 - " & fLang.Translate("Registrar caudal 2 y 3"))
            End If
            If CurrentDevice.MaxFlow > 4 Then
                RefTree.Nodes.Find("Registro_q", True)(0).Nodes.Add("67 - " & fLang.Translate("Registrar caudal 4 y 5"))
            End If
            If CurrentDevice.MaxFlow > 6 Then
                RefTree.Nodes.Find("Registro_q", True)(0).Nodes.Add("68 - " & fLang.Translate("Registrar caudal 6 y 7"))
            End If
        End If

        ' Recording uses codes 75 to 78, one per group. By the help texts, group k covers channels
        ' 8k to 8k + 7, matching the read codes 71 to 74.
        If CurrentDevice.MaxMB > 0 Then
            RefTree.Nodes.Find("Registro", True)(0).Nodes.Add("Registro_mb", fLang.Translate("MODBUS"))
            RefTree.Nodes.Find("Registro_mb", True)(0).Nodes.Add("75 - " & fLang.Translate("Registrar MODBUS grupo") & " 0")
            RefTree.Nodes.Find("Registro_mb", True)(0).Nodes.Add("76 - " & fLang.Translate("Registrar MODBUS grupo") & " 1")
            RefTree.Nodes.Find("Registro_mb", True)(0).Nodes.Add("77 - " & fLang.Translate("Registrar MODBUS grupo") & " 2")
            RefTree.Nodes.Find("Registro_mb", True)(0).Nodes.Add("78 - " & fLang.Translate("Registrar MODBUS grupo") & " 3")
        End If

        ' Offered for every device: 16 single channel codes, split into 94 to 97 and 138 to 149,
        ' plus eight math group codes, 168 to 175.
        RefTree.Nodes.Find("Registro", True)(0).Nodes.Add("Registro_mt", fLang.Translate("Canales matemáticos"))
        RefTree.Nodes.Find("Registro_mt", True)(0).Nodes.Add("94 - " & fLang.Translate("Registrar canal matemático") & " 0")
        RefTree.Nodes.Find("Registro_mt", True)(0).Nodes.Add("95 - " & fLang.Translate("Registrar canal matemático") & " 1")
        RefTree.Nodes.Find("Registro_mt", True)(0).Nodes.Add("96 - " & fLang.Translate("Registrar canal matemático") & " 2")
        RefTree.Nodes.Find("Registro_mt", True)(0).Nodes.Add("97 - " & fLang.Translate("Registrar canal matemático") & " 3")
        RefTree.Nodes.Find("Registro_mt", True)(0).Nodes.Add("138 - " & fLang.Translate("Registrar canal matemático") & " 4")
        RefTree.Nodes.Find("Registro_mt", True)(0).Nodes.Add("139 - " & fLang.Translate("Registrar canal matemático") & " 5")
        RefTree.Nodes.Find("Registro_mt", True)(0).Nodes.Add("140 - " & fLang.Translate("Registrar canal matemático") & " 6")
        RefTree.Nodes.Find("Registro_mt", True)(0).Nodes.Add("141 - " & fLang.Translate("Registrar canal matemático") & " 7")
        RefTree.Nodes.Find("Registro_mt", True)(0).Nodes.Add("142 - " & fLang.Translate("Registrar canal matemático") & " 8")
        RefTree.Nodes.Find("Registro_mt", True)(0).Nodes.Add("143 - " & fLang.Translate("Registrar canal matemático") & " 9")
        RefTree.Nodes.Find("Registro_mt", True)(0).Nodes.Add("144 - " & fLang.Translate("Registrar canal matemático") & " 10")
        RefTree.Nodes.Find("Registro_mt", True)(0).Nodes.Add("145 - " & fLang.Translate("Registrar canal matemático") & " 11")
        RefTree.Nodes.Find("Registro_mt", True)(0).Nodes.Add("146 - " & fLang.Translate("Registrar canal matemático") & " 12")
        RefTree.Nodes.Find("Registro_mt", True)(0).Nodes.Add("147 - " & fLang.Translate("Registrar canal matemático") & " 13")
        RefTree.Nodes.Find("Registro_mt", True)(0).Nodes.Add("148 - " & fLang.Translate("Registrar canal matemático") & " 14")
        RefTree.Nodes.Find("Registro_mt", True)(0).Nodes.Add("149 - " & fLang.Translate("Registrar canal matemático") & " 15")
        ' Group k is recorded with code 168 + k. For example, group 3 is 171.
        RefTree.Nodes.Find("Registro_mt", True)(0).Nodes.Add("168 - " & fLang.Translate("Registrar grupo de canales matemáticos") & " 0")
        RefTree.Nodes.Find("Registro_mt", True)(0).Nodes.Add("169 - " & fLang.Translate("Registrar grupo de canales matemáticos") & " 1")
        RefTree.Nodes.Find("Registro_mt", True)(0).Nodes.Add("170 - " & fLang.Translate("Registrar grupo de canales matemáticos") & " 2")
        RefTree.Nodes.Find("Registro_mt", True)(0).Nodes.Add("171 - " & fLang.Translate("Registrar grupo de canales matemáticos") & " 3")
        RefTree.Nodes.Find("Registro_mt", True)(0).Nodes.Add("172 - " & fLang.Translate("Registrar grupo de canales matemáticos") & " 4")
        RefTree.Nodes.Find("Registro_mt", True)(0).Nodes.Add("173 - " & fLang.Translate("Registrar grupo de canales matemáticos") & " 5")
        RefTree.Nodes.Find("Registro_mt", True)(0).Nodes.Add("174 - " & fLang.Translate("Registrar grupo de canales matemáticos") & " 6")
        RefTree.Nodes.Find("Registro_mt", True)(0).Nodes.Add("175 - " & fLang.Translate("Registrar grupo de canales matemáticos") & " 7")

        ' The key "Registro_fl" differs from the top-level key "Flags" added later, though both
        ' show "Flags". Since Find searches every level and takes the first match, sharing a key
        ' would send the flag action nodes into this category.
        RefTree.Nodes.Find("Registro", True)(0).Nodes.Add("Registro_fl", fLang.Translate("Flags"))
        ' Recording covers flags 0 to 15 in two blocks of eight, while the top-level Flags
        ' category can only set or clear flags 0 to 3.
        RefTree.Nodes.Find("Registro_fl", True)(0).Nodes.Add("176 - " & fLang.Translate("Registrar flags 0 a 7"))
        RefTree.Nodes.Find("Registro_fl", True)(0).Nodes.Add("177 - " & fLang.Translate("Registrar flags 8 a 15"))

        ' Probes 0 to 3 are recorded with codes 98 to 101. MaxOneW between 1 and 7 gives only
        ' these four.
        If CurrentDevice.MaxOneW > 0 Then
            RefTree.Nodes.Find("Registro", True)(0).Nodes.Add("Registro_pb", fLang.Translate("Sondas"))
            RefTree.Nodes.Find("Registro_pb", True)(0).Nodes.Add("98 - " & fLang.Translate("Registrar sonda") & " 0")
            RefTree.Nodes.Find("Registro_pb", True)(0).Nodes.Add("99 - " & fLang.Translate("Registrar sonda") & " 1")
            RefTree.Nodes.Find("Registro_pb", True)(0).Nodes.Add("100 - " & fLang.Translate("Registrar sonda") & " 2")
            RefTree.Nodes.Find("Registro_pb", True)(0).Nodes.Add("101 - " & fLang.Translate("Registrar sonda") & " 3")
        End If

        ' Relies on the "Registro_pb" node added just above. MaxOneW >= 8 implies MaxOneW > 0, so
        ' Find always returns that node here. Probes 4 to 7 continue at codes 155 to 158, not at
        ' 102.
        If CurrentDevice.MaxOneW >= 8 Then
            RefTree.Nodes.Find("Registro_pb", True)(0).Nodes.Add("155 - " & fLang.Translate("Registrar sonda") & " 4")
            RefTree.Nodes.Find("Registro_pb", True)(0).Nodes.Add("156 - " & fLang.Translate("Registrar sonda") & " 5")
            RefTree.Nodes.Find("Registro_pb", True)(0).Nodes.Add("157 - " & fLang.Translate("Registrar sonda") & " 6")
            RefTree.Nodes.Find("Registro_pb", True)(0).Nodes.Add("158 - " & fLang.Translate("Registrar sonda") & " 7")
        End If

        ' Digital input k uses code 102 + k and is offered when MaxDI > k, up to eight inputs.
        If CurrentDevice.MaxDI > 0 Then
            ' For example, MaxDI 3 gives codes 102, 103 and 104.
            RefTree.Nodes.Find("Registro", True)(0).Nodes.Add("Registro_d", fLang.Translate("Entradas digitales"))
            RefTree.Nodes.Find("Registro_d", True)(0).Nodes.Add("102 - " & fLang.Translate("Registrar entrada digital") & " 0")
            If CurrentDevice.MaxDI > 1 Then
                RefTree.Nodes.Find("Registro_d", True)(0).Nodes.Add("103 - " & fLang.Translate("Registrar entrada digital") & " 1")
            End If
            If CurrentDevice.MaxDI > 2 Then
                RefTree.Nodes.Find("Registro_d", True)(0).Nodes.Add("104 - " & fLang.Translate("Registrar entrada digital") & " 2")
            End If
            If CurrentDevice.MaxDI > 3 Then
                RefTree.Nodes.Find("Registro_d", True)(0).Nodes.Add("105 - " & fLang.Translate("Registrar entrada digital") & " 3")
            End If
            If CurrentDevice.MaxDI > 4 Then
                RefTree.Nodes.Find("Registro_d", True)(0).Nodes.Add("106 - " & fLang.Translate("Registrar entrada digital") & " 4")
            End If
            If CurrentDevice.MaxDI > 5 Then
                RefTree.Nodes.Find("Registro_d", True)(0).Nodes.Add("107 - " & fLang.Translate("Registrar entrada digital") & " 5")
            End If
            If CurrentDevice.MaxDI > 6 Then
                RefTree.Nodes.Find("Registro_d", True)(0).Nodes.Add("108 - " & fLang.Translate("Registrar entrada digital") & " 6")
            End If
            If CurrentDevice.MaxDI > 7 Then
                ' MaxDI above 8 still stops at code 109.
                RefTree.Nodes.Find("Registro_d", True)(0).Nodes.Add("109 - " & fLang.Translate("Registrar entrada digital") & " 7")
            End If
        End If

        ' Only models 6, 9 and 17 get the sixteen expansion groups. Group k is recorded with code
        ' 110 + k, so group 15 is 125.
        If CurrentDevice.ID = 6 Or CurrentDevice.ID = 9 Or CurrentDevice.ID = 17 Then
            RefTree.Nodes.Find("Registro", True)(0).Nodes.Add("Registro_x", fLang.Translate("Expansiones"))
            RefTree.Nodes.Find("Registro_x", True)(0).Nodes.Add("110 - " & fLang.Translate("Registrar grupo de expansiones") & " 0")
            RefTree.Nodes.Find("Registro_x", True)(0).Nodes.Add("111 - " & fLang.Translate("Registrar grupo de expansiones") & " 1")
            RefTree.Nodes.Find("Registro_x", True)(0).Nodes.Add("112 - " & fLang.Translate("Registrar grupo de expansiones") & " 2")
            RefTree.Nodes.Find("Registro_x", True)(0).Nodes.Add("113 - " & fLang.Translate("Registrar grupo de expansiones") & " 3")
            RefTree.Nodes.Find("Registro_x", True)(0).Nodes.Add("114 - " & fLang.Translate("Registrar grupo de expansiones") & " 4")
            RefTree.Nodes.Find("Registro_x", True)(0).Nodes.Add("115 - " & fLang.Translate("Registrar grupo de expansiones") & " 5")
            RefTree.Nodes.Find("Registro_x", True)(0).Nodes.Add("116 - " & fLang.Translate("Registrar grupo de expansiones") & " 6")
            RefTree.Nodes.Find("Registro_x", True)(0).Nodes.Add("117 - " & fLang.Translate("Registrar grupo de expansiones") & " 7")
            RefTree.Nodes.Find("Registro_x", True)(0).Nodes.Add("118 - " & fLang.Translate("Registrar grupo de expansiones") & " 8")
            RefTree.Nodes.Find("Registro_x", True)(0).Nodes.Add("119 - " & fLang.Translate("Registrar grupo de expansiones") & " 9")
            RefTree.Nodes.Find("Registro_x", True)(0).Nodes.Add("120 - " & fLang.Translate("Registrar grupo de expansiones") & " 10")
            RefTree.Nodes.Find("Registro_x", True)(0).Nodes.Add("121 - " & fLang.Translate("Registrar grupo de expansiones") & " 11")
            RefTree.Nodes.Find("Registro_x", True)(0).Nodes.Add("122 - " & fLang.Translate("Registrar grupo de expansiones") & " 12")
            RefTree.Nodes.Find("Registro_x", True)(0).Nodes.Add("123 - " & fLang.Translate("Registrar grupo de expansiones") & " 13")
            RefTree.Nodes.Find("Registro_x", True)(0).Nodes.Add("124 - " & fLang.Translate("Registrar grupo de expansiones") & " 14")
            RefTree.Nodes.Find("Registro_x", True)(0).Nodes.Add("125 - " & fLang.Translate("Registrar grupo de expansiones") & " 15")
        End If

        ' Recording an alarm (80) or an event (154) uses the value of the channel that runs the
        ' action. That is why these two are offered only in alarm mode.
        If Alarm = True Then
            ' Both are added straight under "Registro" rather than in a subcategory, so their text
            ' is the node ActText finds.
            RefTree.Nodes.Find("Registro", True)(0).Nodes.Add("80 - " & fLang.Translate("Registrar alarma"))
            RefTree.Nodes.Find("Registro", True)(0).Nodes.Add("154 - " & fLang.Translate("Registrar evento"))
        End If

        ' Both key and text are "Flags" and the text is not translated. Flag k is set with code
        ' 160 + k and cleared with 164 + k. For example, clearing flag 2 is 166.
        RefTree.Nodes.Add("Flags", "Flags")
        RefTree.Nodes.Find("Flags", True)(0).Nodes.Add("160 - " & fLang.Translate("Activar flag") & " 0")
        RefTree.Nodes.Find("Flags", True)(0).Nodes.Add("161 - " & fLang.Translate("Activar flag") & " 1")
        RefTree.Nodes.Find("Flags", True)(0).Nodes.Add("162 - " & fLang.Translate("Activar flag") & " 2")
        RefTree.Nodes.Find("Flags", True)(0).Nodes.Add("163 - " & fLang.Translate("Activar flag") & " 3")
        RefTree.Nodes.Find("Flags", True)(0).Nodes.Add("164 - " & fLang.Translate("Desactivar flag") & " 0")
        RefTree.Nodes.Find("Flags", True)(0).Nodes.Add("165 - " & fLang.Translate("Desactivar flag") & " 1")
        RefTree.Nodes.Find("Flags", True)(0).Nodes.Add("166 - " & fLang.Translate("Desactivar flag") & " 2")
        RefTree.Nodes.Find("Flags", True)(0).Nodes.Add("167 - " & fLang.Translate("Desactivar flag") & " 3")

        ' Always added, because codes 69, 79 and 89 below are unconditional.
        RefTree.Nodes.Add("Comunicación", fLang.Translate("Comunicación"))

        ' The timed GSM power-on actions exist only on battery-powered models.
        If CurrentDevice.BatteryPowered = True Then
            ' Durations map to codes that are not consecutive: 43 is 5 minutes, then 50, 51 and 52
            ' are 10, 20 and 30. RefTree_AfterSelect lists the same four codes in one Case.
            RefTree.Nodes.Find("Comunicación", True)(0).Nodes.Add("43 - " & fLang.Translate("Encender GSM durante 5m"))
            RefTree.Nodes.Find("Comunicación", True)(0).Nodes.Add("50 - " & fLang.Translate("Encender GSM durante 10m"))
            RefTree.Nodes.Find("Comunicación", True)(0).Nodes.Add("51 - " & fLang.Translate("Encender GSM durante 20m"))
            RefTree.Nodes.Find("Comunicación", True)(0).Nodes.Add("52 - " & fLang.Translate("Encender GSM durante 30m"))
        End If

        ' History download is 69 over MQTT and 89 over ftp. Both appear only in the full tree, so
        ' a saved 69 or 89 makes ActEdit_Load switch to "Todas".
        RefTree.Nodes.Find("Comunicación", True)(0).Nodes.Add("69 - " & fLang.Translate("Descargar histórico por MQTT"))
        RefTree.Nodes.Find("Comunicación", True)(0).Nodes.Add("79 - " & fLang.Translate("Conectar/refrescar datos en Zenrilin"))
        RefTree.Nodes.Find("Comunicación", True)(0).Nodes.Add("89 - " & fLang.Translate("Descargar histórico por ftp"))

        ' Clock sync (42) and GSM location (159) are offered only for weekly and monthly timers,
        ' not for cyclic timers or alarms.
        If WeekTimer Or MonthTimer Then
            ' The "Sistema" category is built only here, never in ActLoadCommon. A saved 42 or 159
            ' therefore always sends ActEdit_Load to the full tree, and is dropped from the list
            ' for cyclic timers and alarms.
            RefTree.Nodes.Add("Sistema", fLang.Translate("Sistema"))
            RefTree.Nodes.Find("Sistema", True)(0).Nodes.Add("42 - " & fLang.Translate("Sincronizar reloj"))
            RefTree.Nodes.Find("Sistema", True)(0).Nodes.Add("159 - " & fLang.Translate("Obtener localización GSM"))
        End If

    End Sub

    ''' <summary>
    ''' Builds the reduced "Comunes" tree. Its alarm branch and its timer branch share nothing but
    ''' the "Registro" key, and every code here also appears in ActLoadAll for the same device and
    ''' mode. A code present here but not in ActLoadAll would still load, but would vanish from the
    ''' tree after switching to "Todas".
    ''' </summary>
    Private Sub ActLoadCommon()

        Dim j As Integer

        ' Same reason as in ActLoadAll: without the clear, categories would repeat on each
        ' rebuild.
        RefTree.Nodes.Clear()

        ' In alarm mode the common set is only macros, alarm recording and the flag actions. The
        ' method returns early, so none of the timer sections below are added.
        If Alarm = True Then
            ' Built exactly as in ActLoadAll, so macro j is code j + 1 in both views.
            RefTree.Nodes.Add("Macros", fLang.Translate("Macros"))
            For j = 0 To 38
                RefTree.Nodes.Find("Macros", True)(0).Nodes.Add((j + 1) & " - " & fLang.Translate("Ejecutar macro") & " " & j)
            Next j

            RefTree.Nodes.Add("Registro", fLang.Translate("Registro"))
            ' Only the alarm record, 80. Event recording, 154, is left to the full tree, so a
            ' saved 154 makes ActEdit_Load switch to "Todas".
            RefTree.Nodes.Find("Registro", True)(0).Nodes.Add("80 - " & fLang.Translate("Registrar alarma"))

            ' Same set and flag to code mapping as the top-level Flags category in ActLoadAll.
            RefTree.Nodes.Add("Flags", "Flags")
            RefTree.Nodes.Find("Flags", True)(0).Nodes.Add("160 - " & fLang.Translate("Activar flag") & " 0")
            RefTree.Nodes.Find("Flags", True)(0).Nodes.Add("161 - " & fLang.Translate("Activar flag") & " 1")
            RefTree.Nodes.Find("Flags", True)(0).Nodes.Add("162 - " & fLang.Translate("Activar flag") & " 2")
            RefTree.Nodes.Find("Flags", True)(0).Nodes.Add("163 - " & fLang.Translate("Activar flag") & " 3")
            RefTree.Nodes.Find("Flags", True)(0).Nodes.Add("164 - " & fLang.Translate("Desactivar flag") & " 0")
            RefTree.Nodes.Find("Flags", True)(0).Nodes.Add("165 - " & fLang.Translate("Desactivar flag") & " 1")
            RefTree.Nodes.Find("Flags", True)(0).Nodes.Add("166 - " & fLang.Translate("Desactivar flag") & " 2")
            RefTree.Nodes.Find("Flags", True)(0).Nodes.Add("167 - " & fLang.Translate("Desactivar flag") & " 3")
            ' Leaving here keeps the timer-only "Registro" children and the "Comunicación"
            ' category out of the alarm tree.
            Exit Sub
        End If

        ' For timers, the common set is the same "Registro" branch as in the full tree, plus the
        ' Zenrilin connection. No macros, reads or flag actions are included.
        RefTree.Nodes.Add("Registro", fLang.Translate("Registro"))
        ' From here to the end of the "Registro" children, this mirrors ActLoadAll branch for
        ' branch. Any code or condition changed in one must be changed in the other, or stored
        ' actions could load under one view and not the other.
        If CurrentDevice.ID = 10 Or CurrentDevice.ID = 14 Then
            RefTree.Nodes.Find("Registro", True)(0).Nodes.Add("Registro_a", fLang.Translate("Entradas analógicas"))
            RefTree.Nodes.Find("Registro_a", True)(0).Nodes.Add("53 - " & fLang.Translate("Registrar grupo de analógicas") & " 0")
            RefTree.Nodes.Find("Registro_a", True)(0).Nodes.Add("54 - " & fLang.Translate("Registrar grupo de analógicas") & " 1")
            RefTree.Nodes.Find("Registro_a", True)(0).Nodes.Add("55 - " & fLang.Translate("Registrar presión"))
        End If

        If CurrentDevice.ID = 13 Then
            RefTree.Nodes.Find("Registro", True)(0).Nodes.Add("Registro_a", fLang.Translate("Entradas analógicas"))
            RefTree.Nodes.Find("Registro_a", True)(0).Nodes.Add("55 - " & fLang.Translate("Registrar presión"))
        End If

        If CurrentDevice.ID = 18 Then
            RefTree.Nodes.Find("Registro", True)(0).Nodes.Add("Registro_a", fLang.Translate("Entradas analógicas"))
            RefTree.Nodes.Find("Registro_a", True)(0).Nodes.Add("53 - " & fLang.Translate("Registrar grupo de analógicas") & " 0")
            RefTree.Nodes.Find("Registro_a", True)(0).Nodes.Add("54 - " & fLang.Translate("Registrar grupo de analógicas") & " 1")
            RefTree.Nodes.Find("Registro_a", True)(0).Nodes.Add("55 - " & fLang.Translate("Registrar presión"))
        End If

        ' The same device ID list and AnGroup thresholds as in ActLoadAll, so group k is code 53 +
        ' k in both views.
        If CurrentDevice.ID = 2 Or CurrentDevice.ID = 6 Or CurrentDevice.ID = 7 Or CurrentDevice.ID = 9 Or CurrentDevice.ID = 17 Or CurrentDevice.ID = 1 Or CurrentDevice.ID = 16 Or CurrentDevice.ID = 15 Then
            RefTree.Nodes.Find("Registro", True)(0).Nodes.Add("Registro_a", fLang.Translate("Entradas analógicas"))
            If CurrentDevice.AnGroup > 0 Then
                RefTree.Nodes.Find("Registro_a", True)(0).Nodes.Add("53 - " & fLang.Translate("Registrar grupo de analógicas") & " 0")
            End If
            If CurrentDevice.AnGroup > 1 Then
                RefTree.Nodes.Find("Registro_a", True)(0).Nodes.Add("54 - " & fLang.Translate("Registrar grupo de analógicas") & " 1")
            End If
            If CurrentDevice.AnGroup > 2 Then
                RefTree.Nodes.Find("Registro_a", True)(0).Nodes.Add("55 - " & fLang.Translate("Registrar grupo de analógicas") & " 2")
            End If
            If CurrentDevice.AnGroup > 3 Then
                RefTree.Nodes.Find("Registro_a", True)(0).Nodes.Add("56 - " & fLang.Translate("Registrar grupo de analógicas") & " 3")
            End If
        End If

        ' Counter k is code 57 + k, as in the full tree.
        If CurrentDevice.MaxFlow > 0 Then

            RefTree.Nodes.Find("Registro", True)(0).Nodes.Add("Registro_t", fLang.Translate("Totalizadores"))
            RefTree.Nodes.Find("Registro_t", True)(0).Nodes.Add("57 - " & fLang.Translate("Registrar contador") & " 0")

            If CurrentDevice.MaxFlow > 1 Then
                RefTree.Nodes.Find("Registro_t", True)(0).Nodes.Add("58 - " & fLang.Translate("Registrar contador") & " 1")
            End If
            If CurrentDevice.MaxFlow > 2 Then
                RefTree.Nodes.Find("Registro_t", True)(0).Nodes.Add("59 - " & fLang.Translate("Registrar contador") & " 2")
            End If
            If CurrentDevice.MaxFlow > 3 Then
                RefTree.Nodes.Find("Registro_t", True)(0).Nodes.Add("60 - " & fLang.Translate("Registrar contador") & " 3")
            End If
            If CurrentDevice.MaxFlow > 4 Then
                RefTree.Nodes.Find("Registro_t", True)(0).Nodes.Add("61 - " & fLang.Translate("Registrar contador") & " 4")
            End If
            If CurrentDevice.MaxFlow > 5 Then
                RefTree.Nodes.Find("Registro_t", True)(0).Nodes.Add("62 - " & fLang.Translate("Registrar contador") & " 5")
            End If
            If CurrentDevice.MaxFlow > 6 Then
                RefTree.Nodes.Find("Registro_t", True)(0).Nodes.Add("63 - " & fLang.Translate("Registrar contador") & " 6")
            End If
            If CurrentDevice.MaxFlow > 7 Then
                RefTree.Nodes.Find("Registro_t", True)(0).Nodes.Add("64 - " & fLang.Translate("Registrar contador") & " 7")
            End If
        End If

        ' Meter pairs use 65 to 68 with the same MaxFlow thresholds as the full tree.
        If CurrentDevice.MaxFlow > 0 Then
            RefTree.Nodes.Find("Registro", True)(0).Nodes.Add("Registro_q", fLang.Translate("Caudalímetros"))
            RefTree.Nodes.Find("Registro_q", True)(0).Nodes.Add("65 - " & fLang.Translate("Registrar caudal 0 y 1"))

            If CurrentDevice.MaxFlow > 2 Then
                RefTree.Nodes.Find("Registro_q", True)(0).Nodes.Add("66 - " & fLang.Translate("Registrar caudal 2 y 3"))
            End If
            If CurrentDevice.MaxFlow > 4 Then
                RefTree.Nodes.Find("Registro_q", True)(0).Nodes.Add("67 - " & fLang.Translate("Registrar caudal 4 y 5"))
            End If
            If CurrentDevice.MaxFlow > 6 Then
                RefTree.Nodes.Find("Registro_q", True)(0).Nodes.Add("68 - " & fLang.Translate("Registrar caudal 6 y 7"))
            End If
        End If

        ' The same four MODBUS record groups as in ActLoadAll. MODBUS reads, 70 to 74, are not
        ' offered here.
        If CurrentDevice.MaxMB > 0 Then
            RefTree.Nodes.Find("Registro", True)(0).Nodes.Add("Registro_mb", fLang.Translate("MODBUS"))
            RefTree.Nodes.Find("Registro_mb", True)(0).Nodes.Add("75 - " & fLang.Translate("Registrar MODBUS grupo") & " 0")
            RefTree.Nodes.Find("Registro_mb", True)(0).Nodes.Add("76 - " & fLang.Translate("Registrar MODBUS grupo") & " 1")
            RefTree.Nodes.Find("Registro_mb", True)(0).Nodes.Add("77 - " & fLang.Translate("Registrar MODBUS grupo") & " 2")
            RefTree.Nodes.Find("Registro_mb", True)(0).Nodes.Add("78 - " & fLang.Translate("Registrar MODBUS grupo") & " 3")
        End If

        ' All sixteen math channel records and eight math group records, unconditionally, as in
        ' ActLoadAll.
        RefTree.Nodes.Find("Registro", True)(0).Nodes.Add("Registro_mt", fLang.Translate("Canales matemáticos"))
        RefTree.Nodes.Find("Registro_mt", True)(0).Nodes.Add("94 - " & fLang.Translate("Registrar canal matemático") & " 0")
        RefTree.Nodes.Find("Registro_mt", True)(0).Nodes.Add("95 - " & fLang.Translate("Registrar canal matemático") & " 1")
        RefTree.Nodes.Find("Registro_mt", True)(0).Nodes.Add("96 - " & fLang.Translate("Registrar canal matemático") & " 2")
        RefTree.Nodes.Find("Registro_mt", True)(0).Nodes.Add("97 - " & fLang.Translate("Registrar canal matemático") & " 3")
        RefTree.Nodes.Find("Registro_mt", True)(0).Nodes.Add("138 - " & fLang.Translate("Registrar canal matemático") & " 4")
        RefTree.Nodes.Find("Registro_mt", True)(0).Nodes.Add("139 - " & fLang.Translate("Registrar canal matemático") & " 5")
        RefTree.Nodes.Find("Registro_mt", True)(0).Nodes.Add("140 - " & fLang.Translate("Registrar canal matemático") & " 6")
        RefTree.Nodes.Find("Registro_mt", True)(0).Nodes.Add("141 - " & fLang.Translate("Registrar canal matemático") & " 7")
        RefTree.Nodes.Find("Registro_mt", True)(0).Nodes.Add("142 - " & fLang.Translate("Registrar canal matemático") & " 8")
        RefTree.Nodes.Find("Registro_mt", True)(0).Nodes.Add("143 - " & fLang.Translate("Registrar canal matemático") & " 9")
        RefTree.Nodes.Find("Registro_mt", True)(0).Nodes.Add("144 - " & fLang.Translate("Registrar canal matemático") & " 10")
        RefTree.Nodes.Find("Registro_mt", True)(0).Nodes.Add("145 - " & fLang.Translate("Registrar canal matemático") & " 11")
        RefTree.Nodes.Find("Registro_mt", True)(0).Nodes.Add("146 - " & fLang.Translate("Registrar canal matemático") & " 12")
        RefTree.Nodes.Find("Registro_mt", True)(0).Nodes.Add("147 - " & fLang.Translate("Registrar canal matemático") & " 13")
        RefTree.Nodes.Find("Registro_mt", True)(0).Nodes.Add("148 - " & fLang.Translate("Registrar canal matemático") & " 14")
        RefTree.Nodes.Find("Registro_mt", True)(0).Nodes.Add("149 - " & fLang.Translate("Registrar canal matemático") & " 15")
        RefTree.Nodes.Find("Registro_mt", True)(0).Nodes.Add("168 - " & fLang.Translate("Registrar grupo de canales matemáticos") & " 0")
        RefTree.Nodes.Find("Registro_mt", True)(0).Nodes.Add("169 - " & fLang.Translate("Registrar grupo de canales matemáticos") & " 1")
        RefTree.Nodes.Find("Registro_mt", True)(0).Nodes.Add("170 - " & fLang.Translate("Registrar grupo de canales matemáticos") & " 2")
        RefTree.Nodes.Find("Registro_mt", True)(0).Nodes.Add("171 - " & fLang.Translate("Registrar grupo de canales matemáticos") & " 3")
        RefTree.Nodes.Find("Registro_mt", True)(0).Nodes.Add("172 - " & fLang.Translate("Registrar grupo de canales matemáticos") & " 4")
        RefTree.Nodes.Find("Registro_mt", True)(0).Nodes.Add("173 - " & fLang.Translate("Registrar grupo de canales matemáticos") & " 5")
        RefTree.Nodes.Find("Registro_mt", True)(0).Nodes.Add("174 - " & fLang.Translate("Registrar grupo de canales matemáticos") & " 6")
        RefTree.Nodes.Find("Registro_mt", True)(0).Nodes.Add("175 - " & fLang.Translate("Registrar grupo de canales matemáticos") & " 7")


        ' Keyed "Registro_fl" for the same reason as in ActLoadAll. This tree has no top-level
        ' "Flags" key in timer mode, but the key stays aligned.
        RefTree.Nodes.Find("Registro", True)(0).Nodes.Add("Registro_fl", fLang.Translate("Flags"))
        RefTree.Nodes.Find("Registro_fl", True)(0).Nodes.Add("176 - " & fLang.Translate("Registrar flags 0 a 7"))
        RefTree.Nodes.Find("Registro_fl", True)(0).Nodes.Add("177 - " & fLang.Translate("Registrar flags 8 a 15"))

        ' Probe recording needs only MaxOneW > 0, as in the full tree. Probe reads, 150 to 153,
        ' are never in the common view.
        If CurrentDevice.MaxOneW > 0 Then
            RefTree.Nodes.Find("Registro", True)(0).Nodes.Add("Registro_pb", fLang.Translate("Sondas"))
            RefTree.Nodes.Find("Registro_pb", True)(0).Nodes.Add("98 - " & fLang.Translate("Registrar sonda") & " 0")
            RefTree.Nodes.Find("Registro_pb", True)(0).Nodes.Add("99 - " & fLang.Translate("Registrar sonda") & " 1")
            RefTree.Nodes.Find("Registro_pb", True)(0).Nodes.Add("100 - " & fLang.Translate("Registrar sonda") & " 2")
            RefTree.Nodes.Find("Registro_pb", True)(0).Nodes.Add("101 - " & fLang.Translate("Registrar sonda") & " 3")
        End If

        ' This relies on "Registro_pb" added just above, which exists whenever MaxOneW is 8 or
        ' more.
        If CurrentDevice.MaxOneW >= 8 Then
            RefTree.Nodes.Find("Registro_pb", True)(0).Nodes.Add("155 - " & fLang.Translate("Registrar sonda") & " 4")
            RefTree.Nodes.Find("Registro_pb", True)(0).Nodes.Add("156 - " & fLang.Translate("Registrar sonda") & " 5")
            RefTree.Nodes.Find("Registro_pb", True)(0).Nodes.Add("157 - " & fLang.Translate("Registrar sonda") & " 6")
            RefTree.Nodes.Find("Registro_pb", True)(0).Nodes.Add("158 - " & fLang.Translate("Registrar sonda") & " 7")
        End If

        ' The same digital input thresholds as in ActLoadAll, codes 102 + k.
        If CurrentDevice.MaxDI > 0 Then
            RefTree.Nodes.Find("Registro", True)(0).Nodes.Add("Registro_d", fLang.Translate("Entradas digitales"))
            RefTree.Nodes.Find("Registro_d", True)(0).Nodes.Add("102 - " & fLang.Translate("Registrar entrada digital") & " 0")
            If CurrentDevice.MaxDI > 1 Then
                RefTree.Nodes.Find("Registro_d", True)(0).Nodes.Add("103 - " & fLang.Translate("Registrar entrada digital") & " 1")
            End If
            If CurrentDevice.MaxDI > 2 Then
                RefTree.Nodes.Find("Registro_d", True)(0).Nodes.Add("104 - " & fLang.Translate("Registrar entrada digital") & " 2")
            End If
            If CurrentDevice.MaxDI > 3 Then
                RefTree.Nodes.Find("Registro_d", True)(0).Nodes.Add("105 - " & fLang.Translate("Registrar entrada digital") & " 3")
            End If
            If CurrentDevice.MaxDI > 4 Then
                RefTree.Nodes.Find("Registro_d", True)(0).Nodes.Add("106 - " & fLang.Translate("Registrar entrada digital") & " 4")
            End If
            If CurrentDevice.MaxDI > 5 Then
                RefTree.Nodes.Find("Registro_d", True)(0).Nodes.Add("107 - " & fLang.Translate("Registrar entrada digital") & " 5")
            End If
            If CurrentDevice.MaxDI > 6 Then
                RefTree.Nodes.Find("Registro_d", True)(0).Nodes.Add("108 - " & fLang.Translate("Registrar entrada digital") & " 6")
            End If
            If CurrentDevice.MaxDI > 7 Then
                RefTree.Nodes.Find("Registro_d", True)(0).Nodes.Add("109 - " & fLang.Translate("Registrar entrada digital") & " 7")
            End If
        End If

        ' Expansion groups for models 6, 9 and 17, codes 110 to 125, as in ActLoadAll.
        If CurrentDevice.ID = 6 Or CurrentDevice.ID = 9 Or CurrentDevice.ID = 17 Then
            RefTree.Nodes.Find("Registro", True)(0).Nodes.Add("Registro_x", fLang.Translate("Expansiones"))
            RefTree.Nodes.Find("Registro_x", True)(0).Nodes.Add("110 - " & fLang.Translate("Registrar grupo de expansiones") & " 0")
            RefTree.Nodes.Find("Registro_x", True)(0).Nodes.Add("111 - " & fLang.Translate("Registrar grupo de expansiones") & " 1")
            RefTree.Nodes.Find("Registro_x", True)(0).Nodes.Add("112 - " & fLang.Translate("Registrar grupo de expansiones") & " 2")
            RefTree.Nodes.Find("Registro_x", True)(0).Nodes.Add("113 - " & fLang.Translate("Registrar grupo de expansiones") & " 3")
            RefTree.Nodes.Find("Registro_x", True)(0).Nodes.Add("114 - " & fLang.Translate("Registrar grupo de expansiones") & " 4")
            RefTree.Nodes.Find("Registro_x", True)(0).Nodes.Add("115 - " & fLang.Translate("Registrar grupo de expansiones") & " 5")
            RefTree.Nodes.Find("Registro_x", True)(0).Nodes.Add("116 - " & fLang.Translate("Registrar grupo de expansiones") & " 6")
            RefTree.Nodes.Find("Registro_x", True)(0).Nodes.Add("117 - " & fLang.Translate("Registrar grupo de expansiones") & " 7")
            RefTree.Nodes.Find("Registro_x", True)(0).Nodes.Add("118 - " & fLang.Translate("Registrar grupo de expansiones") & " 8")
            RefTree.Nodes.Find("Registro_x", True)(0).Nodes.Add("119 - " & fLang.Translate("Registrar grupo de expansiones") & " 9")
            RefTree.Nodes.Find("Registro_x", True)(0).Nodes.Add("120 - " & fLang.Translate("Registrar grupo de expansiones") & " 10")
            RefTree.Nodes.Find("Registro_x", True)(0).Nodes.Add("121 - " & fLang.Translate("Registrar grupo de expansiones") & " 11")
            RefTree.Nodes.Find("Registro_x", True)(0).Nodes.Add("122 - " & fLang.Translate("Registrar grupo de expansiones") & " 12")
            RefTree.Nodes.Find("Registro_x", True)(0).Nodes.Add("123 - " & fLang.Translate("Registrar grupo de expansiones") & " 13")
            RefTree.Nodes.Find("Registro_x", True)(0).Nodes.Add("124 - " & fLang.Translate("Registrar grupo de expansiones") & " 14")
            RefTree.Nodes.Find("Registro_x", True)(0).Nodes.Add("125 - " & fLang.Translate("Registrar grupo de expansiones") & " 15")
        End If


        ' Only code 79 is common. The timed GSM actions and both history downloads need the full
        ' tree.
        RefTree.Nodes.Add("Comunicación", fLang.Translate("Comunicación"))
        RefTree.Nodes.Find("Comunicación", True)(0).Nodes.Add("79 - " & fLang.Translate("Conectar/refrescar datos en Zenrilin"))

    End Sub

    ''' <summary>
    ''' Replaces the designer texts with translated ones each time the form loads.
    ''' </summary>
    Private Sub LoadText()
        ' Text is the form caption. TituloVentana gets the same string for the title bar, which
        ' handles the dragging.
        Text = fLang.Translate("Editar acciones")
        ShowCommon.Text = fLang.Translate("Comunes")
        ShowAll.Text = fLang.Translate("Todas")
        TituloVentana.Text = fLang.Translate("Editar acciones")
        AddButton.Text = fLang.Translate("Añadir --->")
        CancelarButton.Text = fLang.Translate("Cancelar")
        DelButton.Text = fLang.Translate("Eliminar")
        LabelDevice.Text = fLang.Translate("Acciones a ejecutar:")
        LabelRef.Text = fLang.Translate("Acciones disponibles:")
        OKButton.Text = fLang.Translate("Aceptar")
    End Sub

    ''' <summary>
    ''' Returns the text of the first tree node whose leading code equals Act, in depth-first order.
    ''' It returns an empty string when the current tree has no such code. Act is only read, never
    ''' changed. Exit Function returns the value last assigned to ActText.
    ''' </summary>
    Private Function ActText(ByRef Act As Short) As String
        ' Top-level categories are searched in the order the builders added them. In the trees
        ' built here no code appears twice for a given device and mode, so the first match is the
        ' only one.
        For Each node As TreeNode In RefTree.Nodes
            ' Assigning to the function name sets the value that Exit Function will return.
            ActText = ActTextRecursive(Act, node)
            If ActText <> "" Then
                Exit Function
            End If
        Next
        ' Reached when no category holds the code, including when the tree is empty.
        Return ""
    End Function

    ''' <summary>
    ''' Only nodes whose text contains " - " are treated as actions. Category nodes such as
    ''' "Registro" or "Sondas" are skipped but still searched for children. The node itself is
    ''' checked before its children.
    ''' </summary>
    Private Function ActTextRecursive(ByRef Act As Short, ByVal nodo_aux As TreeNode) As String
        ' Holds a child's result so that a match deep in the tree ends the search at every level
        ' above it.
        Dim temp As String

        ' For example, "Entradas analógicas" fails this test and is only descended into, while "57
        ' - Registrar contador 0" goes on to the number check.
        If nodo_aux.Text.Contains(" - ") Then
            ' Val returns a Double, so the compare is numeric. For example, "126 - Leer canal
            ' matemático 4" matches Act = 126 and not 12, because Val reads all leading digits.
            If Val(nodo_aux.Text) = Act Then
                Return nodo_aux.Text
            End If
        End If

        ' The loop variable has no declared type and is cast to TreeNode on the next line. Its
        ' enumerator comes from the original node's Nodes, so reusing the parameter below does not
        ' change what is iterated.
        For Each other In nodo_aux.Nodes
            ' nodo_aux is ByVal, so overwriting it here affects neither the caller nor the running
            ' loop.
            nodo_aux = CType(other, TreeNode)
            temp = ActTextRecursive(Act, nodo_aux)
            If temp <> "" Then
                Return temp
            End If
        Next

        Return ""
    End Function

    ''' <summary>
    ''' The selected node's text is copied as is, and GetList parses the leading code from it only
    ''' when Aceptar is pressed.
    ''' </summary>
    Private Sub AddButton_Click(sender As Object, e As EventArgs) Handles AddButton.Click
        ' With nothing selected in the tree, pressing Añadir does nothing.
        If Not RefTree.SelectedNode Is Nothing Then
            ' Category nodes have no " - " in their text, so selecting one and pressing Añadir
            ' does nothing.
            If RefTree.SelectedNode.Text.Contains(" - ") Then
                ' The limit of 8 matches the eight Actions slots filled by GetList. The same
                ' action can be added more than once.
                If DeviceList.Items.Count < 8 Then
                    DeviceList.Items.Add(RefTree.SelectedNode.Text)
                Else
                    ' The count is written as the literal 8 between two translated pieces. The
                    ' model name serves as the message box title.
                    MsgBox(fLang.Translate("No se pueden añadir más de") & " " & 8 & fLang.Translate(" acciones"),, CurrentDevice.ModelName)
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' With no selection, SelectedIndex is -1 and nothing is removed. After a removal, every later
    ''' item moves up one position, so GetList stores it one slot lower.
    ''' </summary>
    Private Sub DelButton_Click(sender As Object, e As EventArgs) Handles DelButton.Click
        If DeviceList.SelectedIndex <> -1 Then
            ' Removing the item clears the selection, so a second press does nothing until another
            ' item is chosen.
            DeviceList.Items.RemoveAt(DeviceList.SelectedIndex)
        End If
    End Sub

    ''' <summary>
    ''' Only Aceptar writes the list back into Actions. Closing in any other way leaves Actions as
    ''' it was when the form opened. Enter also triggers this, because OKButton is the form's
    ''' AcceptButton.
    ''' </summary>
    Private Sub OKButton_Click(sender As Object, e As EventArgs) Handles OKButton.Click
        ' GetList must run before Close, while DeviceList still holds the edited items. Actions is
        ' changed only at this point.
        GetList()
        Close()
    End Sub

    ''' <summary>
    ''' Closes without calling GetList, so the edits are discarded.
    ''' </summary>
    Private Sub CancelarButton_Click(sender As Object, e As EventArgs) Handles CancelarButton.Click
        ' Actions still holds what it held when the form opened, since GetList is never called on
        ' this path.
        Close()
    End Sub

    Private Sub BtnDesplazarAccionArriba_Click(sender As Object, e As EventArgs) Handles BtnDesplazarAccionArriba.Click
        ' A test of > 0 excludes both no selection (-1) and the first item, which cannot move up.
        If DeviceList.SelectedIndex > 0 Then
            ' The index is saved before the item is removed, because removing it clears the
            ' selection. After the move, the selection follows the moved item.
            Dim tmpid As Integer = DeviceList.SelectedIndex
            ' The item object is kept so the same text is put back. The list keeps strings, so no
            ' code is lost or changed by the move.
            Dim tmpaccion = DeviceList.SelectedItem
            DeviceList.Items.RemoveAt(tmpid)
            ' For example, moving index 3 up removes it and inserts it at 2, so the item that was
            ' at 2 moves to 3.
            DeviceList.Items.Insert(tmpid - 1, tmpaccion)
            DeviceList.SelectedIndex = tmpid - 1
        End If
    End Sub

    Private Sub BtnDesplazarAccionAbajo_Click(sender As Object, e As EventArgs) Handles BtnDesplazarAccionAbajo.Click
        ' The check excludes both "no selection" (-1) and the last entry, which cannot move down.
        If DeviceList.SelectedIndex < DeviceList.Items.Count - 1 AndAlso DeviceList.SelectedIndex <> -1 Then
            ' For example, with four items and index 1 selected, 1 < 3 passes the check. The item
            ' is removed, leaving three, and inserted at 2. The highest index allowed, Count - 2,
            ' is inserted at the end of the shortened list.
            Dim tmpid As Integer = DeviceList.SelectedIndex
            Dim tmpaccion = DeviceList.SelectedItem
            DeviceList.Items.RemoveAt(tmpid)
            DeviceList.Items.Insert(tmpid + 1, tmpaccion)
            ' Keeping the moved item selected lets repeated presses carry it step by step to the
            ' end.
            DeviceList.SelectedIndex = tmpid + 1
        End If
    End Sub

    ''' <summary>
    ''' Shows help for the selected action, chosen only by its leading code. Categories, nothing
    ''' selected, and codes with no Case all leave the help box empty.
    ''' </summary>
    Private Sub RefTree_AfterSelect(sender As Object, e As TreeViewEventArgs) Handles RefTree.AfterSelect
        Dim tmptext As String

        ' SelectedNode can be Nothing, for instance when the tree is cleared during a rebuild, so
        ' help is cleared then.
        If Not RefTree.SelectedNode Is Nothing Then
            ' Category nodes have no " - " and get no help text.
            If RefTree.SelectedNode.Text.Contains(" - ") Then
                ' Help is chosen by the numeric code, not by the label. These ranges must stay in
                ' step with the codes used in ActLoadAll and ActLoadCommon. The texts are the
                ' Spanish source strings, and they are passed through fLang.Translate below.
                Select Case Val(RefTree.SelectedNode.Text)
                    ' Macro codes 1 to 39 share one text, so the macro number is not repeated in
                    ' the help.
                    Case 1 To 39
                        tmptext = "Ejecuta la macro especificada."
                    Case 42
                        tmptext = "Sincroniza el reloj con la hora de la red GSM. Requiere el envío de un SMS."
                    Case 43, 50, 51, 52
                        tmptext = "Enciende el módem GSM el tiempo especificado para abrir la ventana de comunicación."
                    ' This range covers both analog group reads and the pressure read, which some
                    ' models place at 46.
                    Case 44 To 47
                        tmptext = "Lee grupo de entradas analógicas especificado. En caso de encontrarse el valor fuera de rango, se enviará la alarma correspondiente."
                    ' As with reads, this range covers analog groups and the pressure record at 55
                    ' on models 10, 13, 14 and 18.
                    Case 53 To 56
                        tmptext = "Lee y registra el grupo de entradas analógicas especificado."
                    Case 57 To 64
                        tmptext = "Registra el contador totalizador especificado."
                    Case 65 To 68
                        tmptext = "Registra el par de caudalímetros especificados."
                    Case 69
                        tmptext = "Descarga el histórico al broker MQTT."
                    ' MODBUS reads are listed one Case per code, because each help text names its
                    ' own channel range.
                    Case 70
                        tmptext = "Lee todos los canales MODBUS."
                    Case 71
                        tmptext = "Lee los canales MODBUS 0 a 7. En caso de encontrarse el valor fuera de rango, se enviará la alarma correspondiente."
                    Case 72
                        tmptext = "Lee los canales MODBUS 8 a 15. En caso de encontrarse el valor fuera de rango, se enviará la alarma correspondiente."
                    Case 73
                        tmptext = "Lee los canales MODBUS 16 a 23. En caso de encontrarse el valor fuera de rango, se enviará la alarma correspondiente."
                    Case 74
                        tmptext = "Lee los canales MODBUS 24 a 31. En caso de encontrarse el valor fuera de rango, se enviará la alarma correspondiente."
                    Case 75
                        tmptext = "Registra los canales MODBUS 0 a 7."
                    Case 76
                        tmptext = "Registra los canales MODBUS 8 a 15."
                    Case 77
                        tmptext = "Registra los canales MODBUS 16 a 23."
                    Case 78
                        tmptext = "Registra los canales MODBUS 24 a 31."
                    Case 79
                        tmptext = "Conecta al servidor Zenrilin por GPRS."
                    Case 80
                        tmptext = "Registra en el histórico como alarma el valor del canal desde el que se ejecuta."
                    Case 81 To 84
                        tmptext = "Registra el canal auxiliar especificado."
                    Case 85 To 88
                        tmptext = "Lee el canal auxiliar especificado. En caso de encontrarse el valor fuera de rango, se enviará la alarma correspondiente."
                    Case 89
                        tmptext = "Descarga el histórico al servidor ftp."
                    ' Math channels 0 to 3 use codes 90 to 93, and channels 4 to 15 continue at
                    ' 126. For example, reading channel 4 is 126 and reading channel 15 is 137.
                    ' Recording follows the same split: 94 to 97, then 138 to 149.
                    Case 90 To 93, 126 To 137
                        tmptext = "Lee el canal matemático especificado. En caso de encontrarse el valor fuera de rango, se enviará la alarma."
                    Case 94 To 97, 138 To 149
                        tmptext = "Registra el canal matemático especificado."
                    Case 98 To 101, 155 To 158
                        tmptext = "Registra la sonda de temperatura o humedad especificada."
                    Case 102 To 109
                        tmptext = "Registra el valor lógico de la entrada digital especificada."
                    ' One text for all sixteen expansion groups, 110 to 125.
                    Case 110 To 125
                        tmptext = "Registra el grupo de canales de expansión especificado."
                    Case 150 To 153
                        tmptext = "Lee la sonda indicada. Si el valor está fuera de rango, se enviara la alarma correspondiente."
                    Case 154
                        tmptext = "Registra un evento de usuario con el valor del canal desde que se ejecuta."
                    Case 159
                        tmptext = "Actualiza la localización del dispositivo mediante triangulación GSM"
                    ' Flag setting, 160 to 163, and clearing, 164 to 167, need separate Cases
                    ' because their texts differ.
                    Case 160 To 163
                        tmptext = "Activa el flag especificado."
                    Case 164 To 167
                        tmptext = "Desactiva el flag especificado."
                    Case 168 To 175
                        tmptext = "Registra el grupo de canales matemáticos especificado."
                    Case 176 To 177
                        tmptext = "Registra los flags en el rango especificado."
                    ' A code with no Case here gets an empty help box and not an error.
                    Case Else
                        tmptext = ""
                End Select
            Else
                tmptext = ""
            End If
        Else
            tmptext = ""
        End If

        ' Only non-empty text is translated, so the empty string is never passed to
        ' fLang.Translate.
        If tmptext <> "" Then
            HelpText.Text = fLang.Translate(tmptext)
        Else
            HelpText.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' A double-click reuses the Añadir logic, so the same rules apply. Double-clicking a category
    ''' only expands or collapses it.
    ''' </summary>
    Private Sub RefTree_NodeMouseDoubleClick(sender As Object, e As TreeNodeMouseClickEventArgs) Handles RefTree.NodeMouseDoubleClick
        ' AddButton_Click reads RefTree.SelectedNode and not the node in e, and it ignores the
        ' sender passed here.
        AddButton_Click(AddButton, New EventArgs())
    End Sub

    ''' <summary>
    ''' Behaves like Cancelar: the list is not written back.
    ''' </summary>
    Private Sub BtnCerrar_Click(sender As Object, e As EventArgs) Handles BtnCerrar.Click
        ' Like Cancelar, this closes without GetList, so Actions keeps what it held on opening.
        Close()
    End Sub

    ''' <summary>
    ''' The form has no standard border, so the title bar panel starts a window drag itself. It
    ''' releases mouse capture and sends WM_NCLBUTTONDOWN (&amp;HA1) with HTCAPTION (2). Windows
    ''' then moves the window as if the caption had been grabbed.
    ''' </summary>
    Private Sub BarraTituloVentana_MouseDown(sender As Object, e As MouseEventArgs) Handles BarraTituloVentana.MouseDown
        ' Only a single left click starts the drag.
        If (e.Clicks = 1 And e.Button = Windows.Forms.MouseButtons.Left) Then
            ' The panel takes mouse capture on mouse down. Releasing it first lets the form
            ' receive the mouse for the drag.
            BarraTituloVentana.Capture = False
            ' The message is built for Me.Handle, the form, not the panel, so the whole window
            ' moves. DefWndProc hands it straight to the default window procedure.
            Dim msg As Message = Message.Create(Me.Handle, WM_NCLBUTTONDOWN, New IntPtr(HTCAPTION), IntPtr.Zero)
            Me.DefWndProc(msg)
        End If
    End Sub

    ''' <summary>
    ''' Same drag handling for the title label, which covers part of the bar.
    ''' </summary>
    Private Sub TituloVentana_MouseDown(sender As Object, e As MouseEventArgs) Handles TituloVentana.MouseDown
        ' The same single left click test as the bar panel, so a double-click on the title starts
        ' no drag.
        If (e.Clicks = 1 And e.Button = Windows.Forms.MouseButtons.Left) Then
            ' The label also holds capture after mouse down, so it must release it before the form
            ' takes over the drag.
            TituloVentana.Capture = False
            Dim msg As Message = Message.Create(Me.Handle, WM_NCLBUTTONDOWN, New IntPtr(HTCAPTION), IntPtr.Zero)
            Me.DefWndProc(msg)
        End If
    End Sub

    ''' <summary>
    ''' It has no Handles clause. ShowCommon's CheckedChanged is handled by ShowAll_CheckedChanged,
    ''' which rebuilds the tree for both buttons.
    ''' </summary>
    Private Sub ShowCommon_CheckedChanged(sender As Object, e As EventArgs)

    End Sub
End Class
End Namespace
