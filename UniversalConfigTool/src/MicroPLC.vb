' Edits, stores and transfers a MicroPLC script that is split into numbered pages. Each page is
' kept in ScriptConf.Page as one string, with its lines joined by "$" and 1024 characters of
' space. SaveData copies edits in the Script list box back into that string, and LoadData rebuilds
' the list from it for the page chosen by Index; PageFreeSize then recomputes the space figures.
' Pages are moved to and from an ini file, a text file with [PAGE n] headers, and the device.
' Device commands run on BackgroundWorkerComms with a Worker code as their argument, while Timer1
' polls connection state to enable controls, send version changes and set the run/stop LEDs.
Imports System.IO
Imports System.ComponentModel
Namespace UniversalConfigTool
Public Class MicroPLC
    ''' <summary>
    ''' Error codes that errString turns into messages. They run from 0 upward in declaration order,
    ''' so EXEV_SINTAX_ERROR is 1 and EXEV_PROP_ALIAS is 12.
    ''' </summary>
    Enum Err As Integer
        EXEV_NO_ERROR = 0
        EXEV_SINTAX_ERROR
        EXEV_OUT_OF_RESOURCES
        EXEV_INVALID_VAR_NAME
        EXEV_UNKNOWN_IDENTIFIER
        EXEV_ALREADY_EXIST
        EXEV_READ_ONLY_VAR
        EXEV_INVALID_VAR_PROPERTY
        EXEV_INDEX_OUT_OF_RANGE
        EXEV_ALIAS_REDEFINITION
        EXEV_PAR_NUM_ERROR
        EXEV_NOT_FOUND
        EXEV_PROP_ALIAS
    End Enum
    ''' <summary>
    ''' Page currently shown and edited. LoadData, SaveData, AddLine and PageFreeSize all act on
    ''' ScriptConf.Page(Index).
    ''' </summary>
    Private Index As Int16
    ''' <summary>
    ''' Free space per page, set by PageFreeSize as 1024 minus the page length. AddLine checks new
    ''' lines against it.
    ''' </summary>
    Private Free(8) As Int16
    ''' <summary>
    ''' Share of each page already used, as a whole percentage, set by PageFreeSize.
    ''' </summary>
    Private FreePercent(8) As Int16
    Private DataLock As New Object
    ''' <summary>
    ''' Set when a version radio button is clicked. Timer1_Tick sends the new version to the device
    ''' and then clears the flag.
    ''' </summary>
    Private FlagSwitchVer As Boolean
    ''' <summary>
    ''' True after any edit that has not been written. Timer1_Tick enables WrBut only while it is
    ''' set, and a successful SEND_SCRIPT clears it.
    ''' </summary>
    Private FlagScriptModified As Boolean
    ''' <summary>
    ''' Number of errors from the last verify, or 0 after a write starts. ListBoxVerify_Click jumps
    ''' to an error only while this is positive.
    ''' </summary>
    Private ErrorCount As Integer
    ''' <summary>
    ''' Parallel arrays filled by fComms.plcVerify. Entry i describes the error shown as the i-th
    ''' line of ListBoxVerify.
    ''' </summary>
    Private verifyErrorType(), verifyErrorPage(), verifyErrorLine(), verifyErrorCol() As Integer
    ''' <summary>
    ''' Passed to fComms.WriteMicroPLC and copied into PBar on each timer tick.
    ''' </summary>
    Private Progress As Integer
    ''' <summary>
    ''' Commands passed as the BackgroundWorkerComms argument and dispatched in DoWork.
    ''' </summary>
    Enum Worker As Integer
        SEND_SCRIPT = 0
        SEND_RUN
        SEND_STOP
        SEND_PLCV1
        SEND_PLCV2
        VERIFY
    End Enum
    Private Sub E_Digital_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        LoadText()
    End Sub


    ''' <summary>
    ''' Texts are also reloaded on every activation, so a language chosen elsewhere shows up when
    ''' the form regains focus.
    ''' </summary>
    Private Sub MicroPLC_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        LoadText()
    End Sub

    Public Sub LoadText()
        ImportBut.Text = fLang.Translate("Importar")
        ExportBut.Text = fLang.Translate("Exportar")
        WrBut.Text = fLang.Translate("Escribir")
        ButtonWLine.Text = fLang.Translate("Linea en blanco")
        LabelClickToEdit.Text = fLang.Translate("Doble click para editar:")
        FrameVersion.Text = fLang.Translate("Versión")
        FrameControl.Text = fLang.Translate("Panel control MicroPLC")
        ButtonVerify.Text = fLang.Translate("Verificar")
        ButtonSimul.Text = fLang.Translate("Monitor")
        ButtonPageDel.Text = fLang.Translate("Borrar página")
        LinkManMPLC2.Text = fLang.Translate("Manual de MicroPLC-II")
    End Sub

    ''' <summary>
    ''' Only selects the page. The list is not reloaded here, so LoadData is needed to show the new
    ''' page.
    ''' </summary>
    Public Sub ChangeIndex(ByRef NewIndex As Int16)
        Index = NewIndex
    End Sub

    'Borra TODA la configuracion en memoria del script
    Public Sub Clear()
        ' Empties pages 0 to 7 and resets the version to 2 before LoadData shows the now empty
        ' current page.
        Script.Items.Clear()
        Input.Text = ""

        Dim I As Integer
        For I = 0 To 7
            ScriptConf.Page(I) = ""
        Next I
        ScriptConf.Ver = 2
        LoadData()

    End Sub

    'Carga los datos de la configuracion a los controles
    Public Sub LoadData()
        ' Rebuilds the list from the stored page: each "$"-separated segment becomes one item. An
        ' empty page string adds no items.
        Script.Items.Clear()

        If ScriptConf.Page(Index) <> "" Then
            Dim strings As String() = ScriptConf.Page(Index).Split("$")
            If strings.Length > 0 Then
                For Each Str As String In strings
                    Script.Items.Add(Str)
                Next
            End If
        End If

        ' Version 2 selects the MicroPLC-II option, and any other value selects the first version.
        If (ScriptConf.Ver = 2) Then
            opPLC2.Checked = True
        Else
            opPLC.Checked = True
        End If
        ' Keeps the free-space label, the circle and the navigation subtitles in step with the
        ' page just loaded.
        PageFreeSize()

    End Sub

    'Actualiza la configuracion con los datos contenidos en los
    'controles seleccionados
    Public Sub SaveData()
        ' Rebuilds the page string from the list, with "$" between items and none at the end. For
        ' example, items "A" and "B" give "A$B".
        Dim I As Integer
        ScriptConf.Page(Index) = ""
        For I = 0 To Script.Items.Count - 1
            If (I > 0) Then
                ScriptConf.Page(Index) = ScriptConf.Page(Index) & "$"
            End If
            ScriptConf.Page(Index) = ScriptConf.Page(Index) & Script.Items(I)
        Next I

        ' The version follows the radio buttons: 2 for MicroPLC-II, otherwise 0.
        If (opPLC2.Checked) Then
            ScriptConf.Ver = 2
        Else
            ScriptConf.Ver = 0
        End If
        PageFreeSize()
    End Sub

    'Salva la configuracion en inifile
    Public Sub SaveConf(ByRef ini As IniFile)
        ' Writes one ini section per page, named SCRIPT plus the page number, holding LINE_COUNT
        ' and one LINEn key per segment.
        Dim I As Integer
        Dim Pos As Integer
        Dim split As String()
        Dim Seg As String

        ini.SetKeyValue(ScriptConf.Ver, "SCRIPT" & I, "PLCVER")
        For I = 0 To CurrentDevice.MaxPlcPage - 1
            'crea subsecciones por linea e incluye una clave para el
            'titulo (LINE_COUNT) y otra por cada subitem de la pagina
            split = ScriptConf.Page(I).Split("$")

            ' An empty page still splits into one empty segment, so it is saved with LINE_COUNT 1
            ' and an empty LINE0.
            ini.SetKeyValue(split.Count, "SCRIPT" & I, "LINE_COUNT")

            Pos = 0
            For Each Seg In split
                ini.SetKeyValue(Seg, "SCRIPT" & I, "LINE" & Pos)
                Pos += 1
            Next
        Next


    End Sub

    'Recupera la configuracion del inifile
    Public Sub RestoreConf()
        ' Rebuilds every page from CurrentInifile after Clear has emptied them. The ini argument
        ' of SaveConf is not used here.
        Dim I As Integer, str As String, Num As Integer, x As Integer

        Clear()
        ' x is still 0 here, so PLCVER is read from section SCRIPT0, which is where SaveConf
        ' writes it.
        ScriptConf.Ver = Val(CurrentInifile.GetKeyValue("SCRIPT" & x, "PLCVER"))
        For x = 0 To CurrentDevice.MaxPlcPage - 1
            Num = Val(CurrentInifile.GetKeyValue("SCRIPT" & x, "LINE_COUNT"))

            If Num > 0 Then
                ' Reads keys LINE0 through LINE{Num}. Empty values are skipped, so a saved empty
                ' page is restored as empty.
                For I = 0 To Num
                    str = CurrentInifile.GetKeyValue("SCRIPT" & x, "LINE" & I)
                    If str <> "" Then
                        ' Each line is followed by "$", so the restored page string ends with the
                        ' separator, unlike the strings built by SaveData.
                        ScriptConf.Page(x) = ScriptConf.Page(x) & str & "$"
                    End If
                Next I
            End If
        Next x
    End Sub

    'Intro en la caja de edicion, anade la linea actual
    Private Sub Input_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Input.KeyDown
        ' The box is cleared only when AddLine accepts the line, so rejected text stays there to
        ' be corrected.
        If (e.KeyCode = Keys.Enter) Then
            If AddLine(Input.Text) Then
                Input.Text = ""
            End If
        End If
    End Sub

    'Boton linea en blaco
    Private Sub ButtonWLine_Click(sender As System.Object, e As System.EventArgs) Handles ButtonWLine.Click
        ' Uses ";" because AddLine ignores empty lines, so a blank row needs some visible content.
        AddLine(";")
    End Sub

    ''' <summary>
    ''' Returns True only when the trimmed line was added and saved. Empty or all-space input
    ''' returns False without a message.
    ''' </summary>
    Private Function AddLine(ByVal Line As String) As Boolean
        AddLine = False
        Line = Line.Trim
        If (Line <> "") Then
            Dim Msg As String
            ' The trimmed line length, plus its "$" separator on a non-empty page, is checked
            ' against the page's free space. Lines
            ' containing "$" are refused because "$" separates lines in the stored page.
            If Line.Length + If(Script.Items.Count > 0, 1, 0) > Free(Index) Then
                ' Example: a page of 1000 characters has 24 free. A 24-character line on a page
                ' that already has lines needs 25, so it is refused.
                Msg = fLang.Translate("Sin espacio en la página actual")
                MsgBox(Msg, vbOKOnly, CurrentDevice.ModelName)
            ElseIf Line.Contains("$") Then
                Msg = fLang.Translate("Caracter $ no permitido")
                MsgBox(Msg, vbOKOnly, CurrentDevice.ModelName)
            Else
                ' With a line selected below the first, the new line goes in before it. With no
                ' selection or the first line selected, it is appended. Editing a line through a
                ' double-click therefore adds a copy and keeps the old line.
                If (Script.SelectedIndex > 0) Then
                    Script.Items.Insert(Script.SelectedIndex, Line)
                Else
                    Script.Items.Add(Line)
                End If
                SaveData()
                FlagScriptModified = True
                AddLine = True
            End If
        End If

    End Function
    'Boton borrar página : Botón añadido para borrar cada página.
    Private Sub ButtonPageDel_Click(sender As System.Object, e As System.EventArgs) Handles ButtonPageDel.Click
        Dim Msg As String = fLang.Translate("¿Realmente desea borrar la página actual?")
        If MsgBox(Msg, vbYesNo, CurrentDevice.ModelName) = MsgBoxResult.Yes Then
            Script.Items.Clear()
            FlagScriptModified = True
            ' Saving the empty list sets the stored page to "" and frees all 1024 characters.
            SaveData()
        End If
    End Sub

    '"X" Boton borrar linea.
    Private Sub DelBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DelBut.Click
        If (Script.SelectedIndex <> -1) Then
            Script.Items.RemoveAt(Script.SelectedIndex)
            FlagScriptModified = True
        End If
        ' Saves even when nothing was selected, so the page string and free space are refreshed
        ' either way.
        SaveData()
    End Sub

    'Doble click en un item añade su contenido a la caja de edicion
    Private Sub Script_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Script.DoubleClick
        ' Copies the line into the edit box. Pressing Enter then adds it again as a new line and
        ' does not replace the selected one.
        Dim str As String = Script.SelectedItem
        If str IsNot Nothing Then Input.Text = str
    End Sub

    'Boton desplazar arriba
    Private Sub BtnDesplazarArriba_Click(sender As Object, e As EventArgs) Handles BtnDesplazarArriba.Click
        ' Swaps the selected line with the one above it, and the selection moves with the line.
        ' The first line has nothing above it, so nothing is swapped.
        Dim Indice = Script.SelectedIndex
        If Indice > 0 Then
            Dim Temp1 As String = Script.Items.Item(Indice)
            Dim Temp2 As String = Script.Items.Item(Indice - 1)

            Script.Items.Item(Indice) = Temp2
            Script.Items.Item(Indice - 1) = Temp1
            Script.SelectedIndex = Script.SelectedIndex - 1

            FlagScriptModified = True
        End If
        SaveData()
    End Sub

    'Boton desplazar abajo
    Private Sub BtnDesplazarAbajo_Click(sender As Object, e As EventArgs) Handles BtnDesplazarAbajo.Click
        ' Swaps the selected line with the one below it. Nothing happens when no line is selected
        ' or the last line is selected.
        Dim Indice = Script.SelectedIndex
        If Indice <> -1 Then
            If Indice < (Script.Items.Count - 1) Then
                Dim Temp1 As String = Script.Items.Item(Indice)
                Dim Temp2 As String = Script.Items.Item(Indice + 1)

                Script.Items.Item(Indice) = Temp2
                Script.Items.Item(Indice + 1) = Temp1
                Script.SelectedIndex = Script.SelectedIndex + 1

                FlagScriptModified = True

            End If
        End If
        SaveData()
    End Sub

    Private Sub Script_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Script.TextChanged

    End Sub

    ''' <summary>
    ''' Owner-draws each line. The #INIT and #END_INIT markers are drawn in orange, and other lines
    ''' are drawn one ";"-separated piece at a time in colours chosen by keyword.
    ''' </summary>
    Private Sub Script_DrawItem(sender As Object, e As DrawItemEventArgs) Handles Script.DrawItem

        e.DrawBackground()

        If e.Index >= 0 Then

            Dim StrFormat As String = FormatCode(Script.Items(e.Index).ToString())

            If StrFormat = "#INIT" Then
                e.Graphics.DrawString(StrFormat, e.Font, Brushes.Orange, New PointF(e.Bounds.X, e.Bounds.Y))
            ElseIf StrFormat = "#END_INIT" Then
                e.Graphics.DrawString(StrFormat, e.Font, Brushes.Orange, New PointF(e.Bounds.X, e.Bounds.Y))
            Else
                Dim stra() As String
                ' The text is split at ";", and each piece is drawn with the ";" put back after
                ' it. Only a piece that the whole string ends with gets no ";".
                stra = Split(StrFormat, ";")


                Dim StartpX As Integer
                StartpX = e.Bounds.X

                For Each MyString As String In stra

                    Dim ForeColor As Brush = Brushes.White

                    ' A piece containing IF as a separate word is drawn light blue, and REM
                    ' overrides this with gold.
                    If MyString.StartsWith("IF ") Or MyString.Contains(" IF ") Then ForeColor = Brushes.LightSkyBlue
                    If MyString.StartsWith("REM ") Or MyString.Contains(" REM ") Then ForeColor = Brushes.Gold

                    e.Graphics.DrawString(MyString & If(StrFormat.EndsWith(MyString) = True, "", ";"), e.Font, ForeColor, New PointF(StartpX, e.Bounds.Y))
                    ' The next piece starts where this piece's measured width ends, so the pieces
                    ' line up in a row.
                    StartpX += e.Graphics.MeasureString(MyString, e.Font).Width
                Next

            End If

            e.DrawFocusRectangle()
        End If

    End Sub

    ''' <summary>
    ''' Returns the line with spaces around punctuation and operators, for display only. The stored
    ''' text is not changed.
    ''' </summary>
    Private Function FormatCode(ByVal MyString As String)

        MyString = MyString.Replace(";", "; ")
        MyString = MyString.Replace(",", ", ")
        MyString = MyString.Replace(":", " : ")

        MyString = MyString.Replace("+", " + ")
        MyString = MyString.Replace("-", " - ")
        MyString = MyString.Replace("*", " * ")
        MyString = MyString.Replace("/", " / ")
        MyString = MyString.Replace("^", " ^ ")
        MyString = MyString.Replace("\", " \ ")
        MyString = MyString.Replace("&", " & ")
        MyString = MyString.Replace("|", " | ")

        ' Two-character comparisons are first swapped for "$1" to "$5" placeholders. Otherwise the
        ' single = > < replacements below would split them, turning ">=" into " >  = ". Stored
        ' lines cannot contain "$" because it separates lines, so the placeholders cannot collide
        ' with script text.
        MyString = MyString.Replace(">=", "$1")
        MyString = MyString.Replace("<=", "$2")
        MyString = MyString.Replace("=>", "$3")
        MyString = MyString.Replace("=<", "$4")
        MyString = MyString.Replace("<>", "$5")

        MyString = MyString.Replace("=", " = ")
        MyString = MyString.Replace(">", " > ")
        MyString = MyString.Replace("<", " < ")

        MyString = MyString.Replace("$1", " >= ")
        MyString = MyString.Replace("$2", " <= ")
        MyString = MyString.Replace("$3", " => ")
        MyString = MyString.Replace("$4", " =< ")
        MyString = MyString.Replace("$5", " <> ")

        ' Collapses the doubled spaces created by the padding. For example, "A=B" becomes "A = B",
        ' and "A = B" first becomes "A  =  B" and then returns to "A = B".
        MyString = MyString.Replace("    ", " ")
        MyString = MyString.Replace("   ", " ")
        MyString = MyString.Replace("  ", " ")

        FormatCode = MyString
    End Function

    ''' <summary>
    ''' Updates every page, not just the current one, because the navigation subtitles show all
    ''' pages. Example: a 300-character page gives Free 724 and FreePercent 30000/1024 = 29.3,
    ''' stored as 29.
    ''' </summary>
    Private Sub PageFreeSize()
        Dim I As Integer
        Dim U As Integer
        For I = 0 To CurrentDevice.MaxPlcPage - 1
            U = ScriptConf.Page(I).Length
            Free(I) = 1024 - U
            FreePercent(I) = U * 100 / 1024
        Next I

        FreeMem.Text = fLang.Translate("Memoria restante") & " " & Free(Index)
        PCircle.Percentage = (FreePercent(Index))
        ActualizarSubtituloBotonSubnavegacion()
    End Sub
    Private Sub ActualizarSubtituloBotonSubnavegacion()

        Dim subtitulo As String = ""
        For u As Integer = 0 To CurrentDevice.MaxPlcPage - 1
            subtitulo = FreePercent(u) & "%"
            ' Each page's navigation button is addressed by the name MicroPLC_ plus the page
            ' number plus subtitulo.
            Principal.cambiar_subtitulo_boton_subnavegacion("MicroPLC_" & u & "subtitulo", subtitulo)
        Next

    End Sub

    ' Funcion auxiliar de importacion de script
    Private Sub ImportBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportBut.Click
        OpenFileDialog1.Filter = fLang.Translate("Fichero de texto (*.txt)|*.txt|Todos los ficheros (*.*)|*.*")
        OpenFileDialog1.FilterIndex = 1
        OpenFileDialog1.CheckFileExists = True
        OpenFileDialog1.CheckPathExists = True
        Dim FileContents As String
        If (OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK) Then
            Dim fich As String

            fich = OpenFileDialog1.FileName
            FileContents = My.Computer.FileSystem.ReadAllText(fich)

            ' Splits the file on LF and strips CR, so files with either Windows or Unix line
            ' endings are read the same way.
            Dim lines As String() = FileContents.Split(vbLf)
            Dim Sub_Index As Integer = 0

            ' Clear empties every page and resets the version to 2, so the import replaces the
            ' whole script.
            Clear()

            For Each Line In lines
                Dim Buffer As String = Line
                Buffer = Buffer.Replace(vbCr, "")

                If Buffer <> "" Then

                    ' A [PAGE n] header switches the target page. Lines before any header go to
                    ' page 0, and every other non-empty line is appended with a trailing "$".
                    Select Case Buffer
                        Case "[PAGE 0]"
                            Sub_Index = 0
                        Case "[PAGE 1]"
                            Sub_Index = 1
                        Case "[PAGE 2]"
                            Sub_Index = 2
                        Case "[PAGE 3]"
                            Sub_Index = 3
                        Case "[PAGE 4]"
                            Sub_Index = 4
                        Case "[PAGE 5]"
                            Sub_Index = 5
                        Case "[PAGE 6]"
                            Sub_Index = 6
                        Case "[PAGE 7]"
                            Sub_Index = 7
                        Case Else
                            ScriptConf.Page(Sub_Index) = ScriptConf.Page(Sub_Index) & Buffer & "$"
                    End Select
                End If
            Next

            ' Lines are added without checking the 1024-character space, so an imported page can
            ' exceed it, which leaves Free negative.
            LoadData()
            FlagScriptModified = True

        End If
    End Sub

    ' Funcion auxiliar de exportacion de script
    Private Sub ExportBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportBut.Click
        Dim s As String()
        Dim str As String
        Dim DlgResult As System.Windows.Forms.DialogResult
        Dim fich As String
        Dim I As Integer
        Dim File As StreamWriter


        Dim nf As Short = FreeFile()
        SaveFileDialog1.FileName = "Script.txt"
        SaveFileDialog1.Filter = fLang.Translate("Fichero de texto (*.txt)|*.txt|Todos los ficheros (*.*)|*.*")
        SaveFileDialog1.FilterIndex = 1
        SaveFileDialog1.OverwritePrompt = True

        If SaveFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            fich = SaveFileDialog1.FileName

            If Not fich = "" Then
                File = New StreamWriter(fich, False)
                ' Writes a [PAGE n] header for each page and then its non-empty lines, which is
                ' the format ImportBut_Click reads back.
                For I = 0 To CurrentDevice.MaxPlcPage - 1
                    File.WriteLine("[PAGE " & I & "]")
                    s = ScriptConf.Page(I).Split("$")
                    For Each str In s
                        If str <> "" Then
                            File.WriteLine(str)
                        End If
                    Next
                Next I
                File.Close()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Link el manual
    ''' </summary>
    Private Sub LinkManMPLC2_LinkClicked(sender As System.Object,
                                         e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) _
        Handles LinkManMPLC2.LinkClicked
        ' Language 1 opens the Spanish manual, and any other language opens the English one.
        ' Errors while opening the file are ignored.
        Select Case (fLang.LangSel)
            Case 1

                Try
                    Process.Start(My.Application.Info.DirectoryPath + "\microPLC-II_ES.pdf")

                Catch ex As Exception

                End Try

            Case 2
                Try
                    Process.Start(My.Application.Info.DirectoryPath + "\microPLC-II_EN.pdf")

                Catch ex As Exception

                End Try
            Case Else

                Try
                    Process.Start(My.Application.Info.DirectoryPath + "\microPLC-II_EN.pdf")

                Catch ex As Exception

                End Try
        End Select

    End Sub

#Region "Comunicaciones"

    ' Boton de escritura al MicroPLC
    Private Sub WrBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WrBut.Click

        ' RunWorkerAsync throws when the worker is already running, so every command is started
        ' only when it is idle.
        If Not BackgroundWorkerComms.IsBusy = True Then
            ListBoxVerify.Items.Clear()
            ' Resetting ErrorCount stops clicks on the write messages from jumping to errors of an
            ' earlier verify.
            ErrorCount = 0

            PBar.Visible = True
            ' The button is not re-enabled on completion. Timer1_Tick enables it again only while
            ' there are unsaved edits and the device is online.
            WrBut.Enabled = False
            BackgroundWorkerComms.RunWorkerAsync(Worker.SEND_SCRIPT)
        End If

    End Sub

    Private Sub ButtonRun_Click(sender As Object, e As EventArgs) Handles ButtonRun.Click
        If Not BackgroundWorkerComms.IsBusy = True Then
            ButtonRun.Enabled = False
            BackgroundWorkerComms.RunWorkerAsync(Worker.SEND_RUN)
        End If
    End Sub

    Private Sub ButtonStop_Click(sender As Object, e As EventArgs) Handles ButtonStop.Click
        If Not BackgroundWorkerComms.IsBusy = True Then
            ButtonStop.Enabled = False
            BackgroundWorkerComms.RunWorkerAsync(Worker.SEND_STOP)
        End If
    End Sub

    Private Sub ButtonVerify_Click(sender As Object, e As EventArgs) Handles ButtonVerify.Click
        Dim Msg As String
        ' Verification is refused while the device is in run mode.
        If (CurrentDevice.plcRun = True) Then
            Msg = fLang.Translate("MicroPLC en modo STOP para verificar.")
            MsgBox(Msg, vbOKOnly, CurrentDevice.ModelName)
        Else
            If Not BackgroundWorkerComms.IsBusy = True Then
                ListBoxVerify.Items.Clear()
                ButtonVerify.Enabled = False
                BackgroundWorkerComms.RunWorkerAsync(Worker.VERIFY)
            End If
        End If
    End Sub

    Private Sub ButtonSimul_Click(sender As Object, e As EventArgs) Handles ButtonSimul.Click
        fMonitor.Owner = Principal
        fMonitor.cargar_textos()
        fMonitor.Show()
    End Sub

    ''' <summary>
    ''' Only a user click marks a version change. Timer1_Tick checks the radio buttons itself, and
    ''' those changes do not set the flag.
    ''' </summary>
    Private Sub opPLC2_MouseClick(sender As Object, e As EventArgs) Handles opPLC2.MouseClick
        FlagSwitchVer = True
    End Sub

    Private Sub opPLC_MouseClick(sender As Object, e As EventArgs) Handles opPLC.MouseClick
        FlagSwitchVer = True
    End Sub

#End Region

    Private Function errString(ByVal ErrorType As Integer, ByVal ErrorPage As Integer,
                               ByVal ErrorLine As Integer, ByVal ErrorCol As Integer) As String
        errString = ""
        Select Case ErrorType
            Case Err.EXEV_ALREADY_EXIST
                errString = fLang.Translate("Nombre de variable o alias ya existe")
            Case Err.EXEV_INDEX_OUT_OF_RANGE
                errString = fLang.Translate("Índice fuera de rango")
            Case Err.EXEV_INVALID_VAR_NAME
                errString = fLang.Translate("Nombre de variable o alias no valido")
            Case Err.EXEV_INVALID_VAR_PROPERTY
                errString = fLang.Translate("Propiedad invalida")
            Case Err.EXEV_OUT_OF_RESOURCES
                errString = fLang.Translate("Sin memoria para la variable")
            Case Err.EXEV_READ_ONLY_VAR
                errString = fLang.Translate("Variable de solo lectura")
            Case Err.EXEV_SINTAX_ERROR
                errString = fLang.Translate("Error sintáctico")
            Case Err.EXEV_UNKNOWN_IDENTIFIER
                errString = fLang.Translate("Identificador desconocido")
            Case Err.EXEV_ALIAS_REDEFINITION
                errString = fLang.Translate("Redefinición de variable")
            Case Err.EXEV_PAR_NUM_ERROR
                errString = fLang.Translate("Numero de parámetros invalido")
            Case Err.EXEV_NOT_FOUND
                errString = fLang.Translate("Parámetro no encontrado")
            Case Err.EXEV_PROP_ALIAS
                errString = fLang.Translate("Propiedad no permitida en definición de alias")
            Case Else
                errString = fLang.Translate("Error desconocido")
        End Select

        errString = "P:" & ErrorPage & " L:" & ErrorLine + 1 & " C:" & ErrorCol + 1 & ": " & errString

    End Function

    Private Sub ListBoxVerify_Click(sender As Object, e As EventArgs) Handles ListBoxVerify.Click
        ' Any error while jumping to the location is skipped.
        On Error Resume Next
        ' This Index is the selected message, not the page field. It matches error number Index
        ' because DoWork adds the error lines in array order.
        Dim Index As Integer = ListBoxVerify.SelectedIndex
        Dim ErrPage As Integer
        Dim ErrLine As Integer
        Dim ErrCol As Integer
        If Index >= 0 And ErrorCount > 0 Then
            ErrPage = verifyErrorPage(Index)
            ErrLine = verifyErrorLine(Index)
            ErrCol = verifyErrorCol(Index)

            ' Shows the error page by running the click handler of that page's navigation button,
            ' and then selects the failing line.
            fPrincipal.Click_en_boton_indice(fPrincipal.PanelNavegacionIndice.Controls(ErrPage).Controls(0), Nothing)
            Script.SelectedIndex = ErrLine
        End If
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Dim MicroPLC2 As Boolean
        Dim MicroPLC As Boolean
        ' The timer is stopped while the body runs and restarted at the end.
        Timer1.Enabled = False
        PBar.Value = Progress

        ' The Features3 flag decides whether the device supports the MicroPLC at all. Only version
        ' 2 also enables the run/stop panel.
        If (CurrentDevice.Features3 And FEATURE3_MICROPLC2) Then
            MicroPLC = True
            If (ScriptConf.Ver = 2) Then
                MicroPLC2 = True
            Else
                MicroPLC2 = False
            End If
        Else
            MicroPLC = False
            MicroPLC2 = False
        End If

        FrameVersion.Enabled = MicroPLC
        FrameControl.Enabled = MicroPLC And MicroPLC2 And fComms.OnLine
        WrBut.Enabled = FlagScriptModified And fComms.OnLine

        If MicroPLC Then
            If fComms.OnLine Then
                ' A pending switch is sent once the worker is idle. Until then the flag stays set
                ' and is checked again on the next tick.
                If FlagSwitchVer Then
                    If Not (BackgroundWorkerComms.IsBusy = True) Then
                        FlagSwitchVer = False
                        If (opPLC2.Checked) Then
                            BackgroundWorkerComms.RunWorkerAsync(Worker.SEND_PLCV2)
                            ScriptConf.Ver = 2
                        Else
                            BackgroundWorkerComms.RunWorkerAsync(Worker.SEND_PLCV1)
                            ScriptConf.Ver = 0
                        End If
                    End If
                Else
                    ' With no pending switch, the radio buttons follow ScriptConf.Ver, so version
                    ' changes made elsewhere are shown.
                    If (ScriptConf.Ver = 2) Then
                        opPLC2.Checked = True
                    Else
                        opPLC.Checked = True
                    End If
                End If
            Else
                ' When offline, a pending switch is dropped and the radio buttons set the stored
                ' version directly.
                FlagSwitchVer = False
                If (opPLC2.Checked) Then
                    ScriptConf.Ver = 2
                Else
                    ScriptConf.Ver = 0
                End If
            End If
        End If

        ' Green run LED or orange stop LED, based on CurrentDevice.plcRun. Both stay off unless
        ' the device is version 2 and online.
        If MicroPLC2 And fComms.OnLine Then
            If CurrentDevice.plcRun Then
                LedRun.BackColor = PatronLedVerde.BackColor
                LedStop.BackColor = PatronLedApagado.BackColor
            Else
                LedRun.BackColor = PatronLedApagado.BackColor
                LedStop.BackColor = PatronLedNaranja.BackColor
            End If
        Else
            LedRun.BackColor = PatronLedApagado.BackColor
            LedStop.BackColor = PatronLedApagado.BackColor
        End If
        Timer1.Enabled = True
    End Sub
    ' Control de los threads asincronos, algunos comandos del MicroPLC
    ' pueden ser mas o menos lentos, incluyendo las interacciones con SendOK
    ' que requiere esperar a que responda el MicroPLC. Si usaramos el thread principal
    ' esto congelaria la interface
    Private Sub BackgroundWorkerComms_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) _
        Handles BackgroundWorkerComms.DoWork
        ' Runs on a worker thread. Messages reach the UI only through ReportProgress, whose first
        ' argument is a code here and not a percentage.
        Dim workerBrd As BackgroundWorker = CType(sender, BackgroundWorker)
        Dim WorkerData As Object
        Dim I As Integer
        Const FREEFORMAT As Integer = 0

        WorkerData = e.Argument

        If (WorkerData = Worker.SEND_SCRIPT) Then

            workerBrd.ReportProgress(FREEFORMAT, fLang.Translate("Escribiendo MicroPLC..."))

            If (fComms.WriteMicroPLC(Progress)) Then
                workerBrd.ReportProgress(1, fLang.Translate("Escritura con éxito"))
                ' Clearing the flag makes Timer1_Tick disable WrBut after a successful write.
                FlagScriptModified = False
            Else
                workerBrd.ReportProgress(2, fLang.Translate("¡Error!"))
            End If

        ElseIf (WorkerData = Worker.SEND_RUN) Then

            fComms.SetPlcRun()
            CurrentDevice.plcRun = True

        ElseIf (WorkerData = Worker.SEND_STOP) Then

            fComms.SetPlcStop()
            CurrentDevice.plcRun = False

        ElseIf (WorkerData = Worker.SEND_PLCV1) Then

            fComms.SetPlcVer(0)
            ScriptConf.Ver = 0

        ElseIf (WorkerData = Worker.SEND_PLCV2) Then

            fComms.SetPlcVer(2)
            ScriptConf.Ver = 2

        ElseIf (WorkerData = Worker.VERIFY) Then

            ' A positive count lists one message per error, 0 reports no errors, and a negative
            ' count reports a general error.
            ErrorCount = fComms.plcVerify(verifyErrorType, verifyErrorPage, verifyErrorLine, verifyErrorCol)

            If (ErrorCount > 0) Then
                For I = 0 To ErrorCount - 1
                    workerBrd.ReportProgress(3, errString(verifyErrorType(I), verifyErrorPage(I), verifyErrorLine(I), verifyErrorCol(I)))
                Next
            ElseIf (ErrorCount = 0) Then
                workerBrd.ReportProgress(3, fLang.Translate("No se encontró ningún error"))
            Else
                workerBrd.ReportProgress(3, fLang.Translate("Error"))
            End If
        End If
    End Sub

    Private Sub BackgroundWorkerComms_ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs) _
        Handles BackgroundWorkerComms.ProgressChanged
        ' Raised on the UI thread. Only the message text is used, and it is appended to the verify
        ' list.
        ListBoxVerify.Items.Add(e.UserState)
    End Sub

    Private Sub BackgroundWorkerComms_RunWorkerCompleted(sender As Object,
                                                         e As System.ComponentModel.RunWorkerCompletedEventArgs) _
        Handles BackgroundWorkerComms.RunWorkerCompleted
        ' Re-enables the command buttons. WrBut is left to Timer1_Tick.
        PBar.Visible = False
        ButtonRun.Enabled = True
        ButtonStop.Enabled = True
        ButtonVerify.Enabled = True
    End Sub

    Private Sub Script_DragEnter(sender As Object, e As DragEventArgs)

        ' Sets the drop effect to Move whichever item is under the cursor.
        Dim index As Integer
        Dim Position As Point = Script.PointToClient(New Point(e.X, e.Y))

        index = GetItemIndexScriptListBox(Position)


        If index = Script.SelectedIndex Then
            e.Effect = DragDropEffects.Move
        Else
            e.Effect = DragDropEffects.Move
        End If

    End Sub

    Private Sub Script_DragDrop(sender As Object, e As DragEventArgs)
        Dim target As Integer
        Dim source As Integer

        source = Script.SelectedIndex

        target = GetItemIndexScriptListBox(Script.PointToClient(New Point(e.X, e.Y)))


        ' Removing the source shifts every later item up by one, so a later target moves up too.
        ' Example: source 1 and target 4 put the item at index 3.
        If target > source Then
            target -= 1
        End If


        Dim item = Script.SelectedItem
        Script.Items.Remove(item)
        ' A drop below all items gives -1 and appends the item at the end.
        If target = -1 Then
            Script.Items.Add(item)
        Else
            Script.Items.Insert(target, item)
        End If

        Script.SelectedItem = item
    End Sub

    Private Sub Script_MouseDown(sender As Object, e As MouseEventArgs)
        Dim index As Integer = GetItemIndexScriptListBox(e.Location)
        ' A drag starts only when the press lands on an item.
        If (index <> ListBox.NoMatches) Then
            Script.DoDragDrop(Script, DragDropEffects.Move)
        End If
    End Sub

    ''' <summary>
    ''' Returns the first item whose rectangle contains the point, or ListBox.NoMatches (-1) when
    ''' none does.
    ''' </summary>
    Private Function GetItemIndexScriptListBox(location As Point) As Integer
        Dim index As Integer = ListBox.NoMatches

        For i As Integer = 0 To Script.Items.Count - 1
            If (Script.GetItemRectangle(i).Contains(location)) Then
                index = i
                Exit For
            End If
        Next i
        Return index
    End Function
End Class
End Namespace
