' Guides the user through rescaling the full-scale end of one analog input's calibration. The form
' reads that input's range and equation endpoints from AnalogConf at AnalogInputIndex and shows
' the live reading from RealTime. When the user enters the true value, ButtonFE computes a new
' full-scale equation value, and ButtonWrite stores it in AnalogConf and sends it through fComms.
' WritePending marks a computed calibration that has not yet been written, so quitting asks for
' confirmation. AnalogInputIndex must be set before the form loads, because every handler indexes
' with it.
Namespace UniversalConfigTool
Public Class CalWizard
    Public AnalogInputIndex As Integer
    ''' <summary>
    ''' Endpoints to be written. UpdatedEqIE is seeded from the current configuration at load, so
    ''' writing keeps the initial end unchanged; UpdatedEqFE is set by ButtonFE.
    ''' </summary>
    Private UpdatedEqIE As Single
    Private UpdatedEqFE As Single
    ''' <summary>
    ''' Set after a full-scale value is computed and cleared only when the device write succeeds.
    ''' </summary>
    Private WritePending As Boolean

    ''' <summary>
    ''' ButtonWrite starts disabled, so nothing can be written before ButtonFE has produced
    ''' UpdatedEqFE. Refreshing is offered only for battery-powered devices.
    ''' </summary>
    Private Sub CalWizard_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        LoadText()
        UpdateForm()
        DrawChart(AnalogConf(AnalogInputIndex).EqIE, AnalogConf(AnalogInputIndex).EqFE)
        UpdatedEqIE = AnalogConf(AnalogInputIndex).EqIE
        ButtonWrite.Enabled = False
        ButtonRefresh.Enabled = CurrentDevice.BatteryPowered
    End Sub

    Public Sub LoadText()
        Me.Text = fLang.Translate("Asistente calibración", -1)
        Me.TituloVentana.Text = fLang.Translate("Asistente calibración", -1)
        Me.FrameIns.Text = fLang.Translate("Instrucciones", -1)
        Me.Ins1.Text = fLang.Translate("1. Lea la configuración del dispositivo", -1)
        Me.Ins2.Text = fLang.Translate("2. Actualice la lectura (solo Nemos)", -1)
        Me.Ins3.Text = fLang.Translate("3. Introduzca el valor real", -1)
        Me.Ins4.Text = fLang.Translate("4. Clique ajustar fondo/inicio escala", -1)
        Me.Ins5.Text = fLang.Translate("5. Escriba la calibración", -1)
        Me.FrameCalProccess.Text = fLang.Translate("Calibración", -1)
        Me.LabelMeas.Text = fLang.Translate("Lectura actual:", -1)
        Me.LabelRef.Text = fLang.Translate("Valor real:", -1)
        Me.ButtonRefresh.Text = fLang.Translate("Actualizar lectura", -1)
        Me.ButtonFE.Text = fLang.Translate("Ajustar fondo escala", -1)
        Me.ButtonWrite.Text = fLang.Translate("Escribir calibración", -1)
        Me.ButQuit.Text = fLang.Translate("Salir", -1)
    End Sub

    ''' <summary>
    ''' Takes the equation endpoints as parameters so a computed value can be previewed without
    ''' touching AnalogConf. The X labels show the input range and the Y labels show the equation
    ''' endpoints. Commas are replaced so the decimal separator always displays as a point, whatever
    ''' the culture.
    ''' </summary>
    Private Sub DrawChart(EqIE As Single, EqFE As Single)
        LabelXHi.Text = CStr(AnalogConf(AnalogInputIndex).FE).Replace(",", ".")
        LabelXLo.Text = CStr(AnalogConf(AnalogInputIndex).IE).Replace(",", ".")
        LabelYHi.Text = CStr(EqFE).Replace(",", ".")
        LabelYLo.Text = CStr(EqIE).Replace(",", ".")
    End Sub

    Private Sub UpdateForm()
        MeasDisp.Text = RealTime.AnalogIn(AnalogInputIndex)
    End Sub

    ''' <summary>
    ''' Builds a one-bit mask for the selected input, for example index 2 gives &amp;H4; any index
    ''' above 3 leaves Mask at 0. The button stays disabled while the request runs, and the display
    ''' is refreshed once it returns.
    ''' </summary>
    Private Sub ButtonRefresh_Click(sender As System.Object, e As System.EventArgs) Handles ButtonRefresh.Click
        Dim Mask As Integer

        ButtonRefresh.Enabled = False
        Select Case AnalogInputIndex
            Case 0
                Mask = &H1
            Case 1
                Mask = &H2
            Case 2
                Mask = &H4
            Case 3
                Mask = &H8
        End Select
        Cursor = Cursors.WaitCursor
        fComms.UpdateAnalogRequest(Mask)
        UpdateForm()
        Cursor = Cursors.Default
        ButtonRefresh.Enabled = True
    End Sub

    ''' <summary>
    ''' Scales the configured full-scale value by the ratio of the true value to the current
    ''' reading. For example, a true value of 50 with a reading of 40 gives a ratio of 1.25, so an
    ''' EqFE of 100 becomes 125. A zero reading is rejected before the division.
    ''' </summary>
    Private Sub ButtonFE_Click(sender As System.Object, e As System.EventArgs) Handles ButtonFE.Click
        Dim RefVal As Double
        Dim EqRatio As Double

        If BoxError(TextBoxRef, "float") = False Then
            MsgBox(fLang.Translate("El valor real introducido no es valido", -1), MsgBoxStyle.Exclamation, CurrentDevice.ModelName)
            Exit Sub
        End If

        If RealTime.AnalogInVal(AnalogInputIndex) = 0 Then
            MsgBox(fLang.Translate("La lectura actual no es valida", -1), MsgBoxStyle.Exclamation, CurrentDevice.ModelName)
            Exit Sub
        End If
        RefVal = Val(TextBoxRef.Text)
        EqRatio = RefVal / RealTime.AnalogInVal(AnalogInputIndex)
        UpdatedEqFE = CSng(EqRatio * AnalogConf(AnalogInputIndex).EqFE)
        DrawChart(AnalogConf(AnalogInputIndex).EqIE, UpdatedEqFE)
        ButtonWrite.Enabled = True
        ' Once disabled, nothing in this form enables the button again, so it computes one
        ' full-scale value per opening.
        ButtonFE.Enabled = False
        WritePending = True
    End Sub

    Private Sub ButtonIE_Click(sender As System.Object, e As System.EventArgs) Handles ButtonIE.Click

    End Sub

    ''' <summary>
    ''' Copies both endpoints into AnalogConf before sending them, and reloads the analog form so it
    ''' shows them. If the write fails, AnalogConf already holds the new values and WritePending
    ''' stays set.
    ''' </summary>
    Private Sub ButtonWrite_Click(sender As System.Object, e As System.EventArgs) Handles ButtonWrite.Click
        ButtonWrite.Enabled = False
        AnalogConf(AnalogInputIndex).EqIE = UpdatedEqIE
        AnalogConf(AnalogInputIndex).EqFE = UpdatedEqFE
        formulario_E_Analog.LoadData()
        If fComms.WriteAIConf(AnalogInputIndex) = True Then
            WritePending = False
        Else
            MsgBox(fLang.Translate("Error de comunicación", -1), MsgBoxStyle.Exclamation, CurrentDevice.ModelName)
        End If
        ButtonWrite.Enabled = True
    End Sub

    ''' <summary>
    ''' Asks for confirmation only while a computed calibration is unwritten.
    ''' </summary>
    Private Sub ButQuit_Click(sender As System.Object, e As System.EventArgs) Handles ButQuit.Click
        If WritePending = True Then
            If MsgBox(fLang.Translate("¿Está seguro de que desea salir sin escribir los datos de calibración?", -1), MsgBoxStyle.YesNo, CurrentDevice.ModelName) = MsgBoxResult.Yes Then
                Me.Close()
            End If
        Else
            Me.Close()
        End If
    End Sub

    Private Sub LevelWizard_GotFocus(sender As System.Object, e As System.EventArgs) Handles Me.GotFocus
        ButtonRefresh.Enabled = CurrentDevice.BatteryPowered
    End Sub

    ''' <summary>
    ''' Revalidates the reference box and refreshes the displayed reading on each tick.
    ''' </summary>
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        BoxError(TextBoxRef, "float")
        UpdateForm()
    End Sub

    Private Sub BtnCerrar_Click(sender As System.Object, e As System.EventArgs) Handles BtnCerrar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Releases mouse capture, then posts a non-client button-down with HTCAPTION, so Windows drags
    ''' the form as if its title bar had been clicked.
    ''' </summary>
    Private Sub BarraTituloVentana_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles BarraTituloVentana.MouseDown
        If (e.Clicks = 1 And e.Button = System.Windows.Forms.MouseButtons.Left) Then
            Me.BarraTituloVentana.Capture = False
            Dim m As System.Windows.Forms.Message = System.Windows.Forms.Message.Create(Me.Handle, WM_NCLBUTTONDOWN, New System.IntPtr(HTCAPTION), System.IntPtr.Zero)
            Me.DefWndProc(m)
        End If
    End Sub

    Private Sub TituloVentana_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TituloVentana.MouseDown
        If (e.Clicks = 1 And e.Button = System.Windows.Forms.MouseButtons.Left) Then
            Me.TituloVentana.Capture = False
            Dim m As System.Windows.Forms.Message = System.Windows.Forms.Message.Create(Me.Handle, WM_NCLBUTTONDOWN, New System.IntPtr(HTCAPTION), System.IntPtr.Zero)
            Me.DefWndProc(m)
        End If
    End Sub
End Class
End Namespace
