' Turns a level probe's model, measuring range and mounting height into two calibration points for
' an analog input. The model and interface lists are refilled whenever the form gains focus or is
' shown. Picking a preset model locks the range and interface fields, while Other lets the user
' type them. Aceptar_Click fills in preset values, checks the text boxes, writes the points into
' the public fields and sets Success before closing. Those fields hold a new result only when
' Success is True; Cancelar leaves it False, and the title handlers let the window be dragged.
Namespace UniversalConfigTool
Public Class LevelWizard
    ''' <summary>
    ''' Set to False on Load and by Cancelar, and to True only after Aceptar_Click passes every
    ''' check; BtnCerrar closes without changing it.
    ''' </summary>
    Public Success As Boolean
    ''' <summary>
    ''' Results of Aceptar_Click: IE and FE are interface values (mA or V), EqFE is a height above
    ''' the minimum range, and EqIE is always 0.
    ''' </summary>
    Public IE, FE, EqIE, EqFE As Double
    Public Mode As String
    ''' <summary>
    ''' Per-model constants from the preset table; the Other choice sets both to 0.
    ''' </summary>
    Public WarmUpTime, SuppVolt As Integer
    ''' <summary>
    ''' Values match item positions in ComboInt, which lists 4/20mA first and 0-10V second.
    ''' </summary>
    Enum ElectricInterface
        Current = 0
        Voltage = 1
    End Enum
    ''' <summary>
    ''' Values match the order in which LevelWizard_GotFocus adds items to ComboModel, so
    ''' SelectedIndex is compared with them directly.
    ''' </summary>
    Enum Model
        Other = 0
        Y200 = 1
        Y200LP = 2
        Y201 = 3
        Y202 = 4
        C11_8M = 5
        C11_10M = 6
        C21 = 7
    End Enum

    Private Sub Aceptar_Click(sender As Object, e As EventArgs) Handles Aceptar.Click
        Dim m As Double
        Dim b As Double
        Dim IEaux As Double
        Dim FEaux As Double
        Dim Pendiente As Double
        Dim AlturaSonda As Double

        ' Preset cases overwrite the range text boxes, so the later Val calls read the preset;
        ' only Other checks them with CheckNum. With no model selected no case runs, the typed
        ' text is used and the interface limits stay 0.
        Select Case ComboModel.SelectedIndex
            Case Model.Other
                If Not CheckNum((Minimo.Text)) Then
                    MsgBox(fLang.Translate("Por favor, introduzca un valor correcto para rango mínimo", -1), vbExclamation, CurrentDevice.ModelName)
                    Minimo.Focus()
                    Exit Sub
                End If
                If Not CheckNum((Maximo.Text)) Then
                    MsgBox(fLang.Translate("Por favor, introduzca un valor correcto para rango máximo", -1), vbExclamation, CurrentDevice.ModelName)
                    Maximo.Focus()
                    Exit Sub
                End If
                ' If ComboInt has no selection, neither case runs, leaving both limits at 0 and
                ' Mode at its earlier value.
                Select Case ComboInt.SelectedIndex
                    Case ElectricInterface.Current
                        FEaux = 4 'valor mínimo de la interfaz eléctrica en mA
                        IEaux = 20 'valor máximo de la interfaz eléctrica en mA
                        Mode = "CURRENT"
                    Case ElectricInterface.Voltage
                        FEaux = 0 'valor mínimo de la interfaz eléctrica en V
                        IEaux = 10 'valor máximo de la interfaz eléctrica en V
                        Mode = "VOLTAGE"
                End Select
                WarmUpTime = 0
                SuppVolt = 0
            Case Model.Y200
                Minimo.Text = "0.2"
                Maximo.Text = "6"
                FEaux = 0 'valor mínimo de la interfaz eléctrica en V
                IEaux = 10 'valor máximo de la interfaz eléctrica en V
                Mode = "VOLTAGE"
                WarmUpTime = 10
                SuppVolt = 12
            Case Model.Y200LP
                Minimo.Text = "0.2"
                Maximo.Text = "6"
                ' Unlike Y200, this preset uses a 1 to 6 V span and a 1 second warm-up.
                FEaux = 1
                IEaux = 6
                Mode = "VOLTAGE"
                WarmUpTime = 1
                SuppVolt = 12
            Case Model.Y201
                Minimo.Text = "0.2"
                Maximo.Text = "6"
                FEaux = 4 'valor mínimo de la interfaz eléctrica en mA
                IEaux = 20 'valor máximo de la interfaz eléctrica en mA
                Mode = "CURRENT"
                WarmUpTime = 10
                SuppVolt = 12
            Case Model.Y202
                Minimo.Text = "0.4"
                Maximo.Text = "10"
                FEaux = 0 'valor mínimo de la interfaz eléctrica en V
                IEaux = 10 'valor máximo de la interfaz eléctrica en V
                Mode = "VOLTAGE"
                WarmUpTime = 10
                SuppVolt = 12
            Case Model.C11_8M
                Minimo.Text = "0"
                Maximo.Text = "8"
                FEaux = 4 'valor mínimo de la interfaz eléctrica en mA
                IEaux = 20 'valor máximo de la interfaz eléctrica en mA
                Mode = "CURRENT"
                WarmUpTime = 10
                SuppVolt = 13
            Case Model.C11_10M
                Minimo.Text = "0"
                Maximo.Text = "10"
                FEaux = 4 'valor mínimo de la interfaz eléctrica en mA
                IEaux = 20 'valor máximo de la interfaz eléctrica en mA
                Mode = "CURRENT"
                WarmUpTime = 10
                SuppVolt = 13
            Case Model.C21
                Minimo.Text = "0"
                Maximo.Text = "15"
                FEaux = 4 'valor mínimo de la interfaz eléctrica en mA
                IEaux = 20 'valor máximo de la interfaz eléctrica en mA
                Mode = "CURRENT"
                WarmUpTime = 10
                SuppVolt = 13
        End Select


        If Not CheckNum((AlturaSondaNivel.Text)) Then
            MsgBox(fLang.Translate("Por favor, introduzca un valor correcto para altura sonda", -1), vbExclamation, CurrentDevice.ModelName)
            AlturaSondaNivel.Focus()
            Exit Sub
        End If

        b = Val(Minimo.Text)
        m = Val(Maximo.Text)
        AlturaSonda = Val(AlturaSondaNivel.Text)

        ' Rejecting m <= b keeps the slope below from dividing by zero or turning negative.
        If m <= b Then
            MsgBox(fLang.Translate("Rango máximo debe ser superior a rango mínimo", -1), vbExclamation, CurrentDevice.ModelName)
            Exit Sub
        End If

        ' The probe height must lie in the half-open range (b, m]; a height equal to the maximum
        ' is accepted.
        If AlturaSonda <= b Then
            MsgBox(fLang.Translate("Altura de la sonda debe ser superior a rango mínimo", -1), vbExclamation, CurrentDevice.ModelName)
            Exit Sub
        ElseIf AlturaSonda > m Then
            MsgBox(fLang.Translate("Altura de la sonda debe ser inferior a rango máximo", -1), vbExclamation, CurrentDevice.ModelName)
            Exit Sub
        End If

        ' Slope in interface units per range unit. Example Y200 with height 3: b=0.2, m=6, limits
        ' 0 and 10, slope 10/5.8≈1.724, IE=(6-3)*1.724≈5.17 V, FE=10, EqFE=2.8, EqIE=0.
        Pendiente = (IEaux - FEaux) / (m - b)
        ' IE is the interface value the linear scale gives at range position b + (m -
        ' AlturaSonda); for Other, 4/20mA, range 0-10, height 5: slope 1.6, IE=5*1.6+4=12 mA, and
        ' EqFE=5.
        IE = (m - AlturaSonda) * Pendiente + FEaux 'calculamos el equivalente de la interfaz eléctrica en mA
        ' FE takes the interface upper limit and is paired with EqFE; IE is paired with EqIE,
        ' which is 0.
        FE = IEaux
        EqFE = AlturaSonda - b
        EqIE = 0

        Success = True
        Me.Close()
    End Sub


    Private Sub Cancelar_Click(sender As Object, e As EventArgs) Handles Cancelar.Click
        Success = False
        Me.Close()
    End Sub

    Private Sub LevelWizard_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Reset on every load so that closing by any path other than a successful Aceptar reports
        ' failure.
        Success = False
        LoadText()
    End Sub
    Public Sub LoadText()
        Me.Text = fLang.Translate("Asistente sonda nivel", -1)
        TituloVentana.Text = fLang.Translate("Asistente sonda nivel", -1)
        FrameChar.Text = fLang.Translate("Características de la sonda", -1)
        LabelModel.Text = fLang.Translate("Modelo:", -1)
        LabelInt.Text = fLang.Translate("Interfaz:", -1)
        LabelMin.Text = fLang.Translate("Rango mínimo", -1)
        LabelMax.Text = fLang.Translate("Rango máximo", -1)
        FrameAlturaSondaNivel.Text = fLang.Translate("Altura sonda", -1)
        Aceptar.Text = fLang.Translate("Aceptar", -1)
        Cancelar.Text = fLang.Translate("Cancelar", -1)
    End Sub

    ''' <summary>
    ''' Both lists are rebuilt each time the form gets focus (Mono raises Shown instead), and the
    ''' selection goes back to the first entry.
    ''' </summary>
    Private Sub LevelWizard_GotFocus(sender As Object, e As EventArgs) Handles Me.GotFocus, Me.Shown
        ComboInt.Items.Clear()
        ComboInt.Items.Add("4/20mA")
        ' 0-10V is offered only when the analog input form's Int_0_10 control is enabled, so index
        ' 1 (Voltage) exists only then.
        If formulario_E_Analog.Int_0_10.Enabled = True Then
            ComboInt.Items.Add("0-10V")
        End If
        ComboInt.SelectedIndex = 0
        ComboModel.Items.Clear()
        ComboModel.Items.Add(fLang.Translate("Otro", -1))
        ComboModel.Items.Add("Microcom Y200")
        ComboModel.Items.Add("Microcom Y200LP")
        ComboModel.Items.Add("Microcom Y201")
        ComboModel.Items.Add("Microcom Y202")
        ComboModel.Items.Add("Vegapuls C11 8m")
        ComboModel.Items.Add("Vegapuls C11 10m")
        ComboModel.Items.Add("Vegapuls C21/C22")
        ' Moving from the cleared state (-1) to 0 raises ComboModel_SelectedIndexChanged, which
        ' re-enables the range and interface fields.
        ComboModel.SelectedIndex = 0
    End Sub

    Private Sub ComboModel_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboModel.SelectedIndexChanged
        Dim bEnabled As Boolean
        ' Only Other (index 0) lets the user edit interface and range; for presets those values
        ' are written by Aceptar_Click when it runs, not on selection.
        If ComboModel.SelectedIndex = 0 Then
            bEnabled = True
        Else
            bEnabled = False
        End If
        ComboInt.Enabled = bEnabled
        Minimo.Enabled = bEnabled
        Maximo.Enabled = bEnabled
    End Sub
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Runs on every timer tick, passing each numeric box to BoxError with the float kind.
        BoxError(Minimo, "float")
        BoxError(Maximo, "float")
        BoxError(AlturaSondaNivel, "float")
    End Sub

    Private Sub BtnCerrar_Click(sender As Object, e As EventArgs) Handles BtnCerrar.Click
        Me.Close()
    End Sub
    Private Sub BarraTituloVentana_MouseDown(sender As Object, e As MouseEventArgs) Handles BarraTituloVentana.MouseDown
        ' Single left clicks only, so double clicks don't start a move.
        If e.Clicks = 1 AndAlso e.Button = Windows.Forms.MouseButtons.Left Then
            ' Releasing capture and sending WM_NCLBUTTONDOWN with HTCAPTION to the default window
            ' procedure makes the press act like one on a caption, so the window can be dragged by
            ' this bar.
            BarraTituloVentana.Capture = False
            Dim wpm As Message = Message.Create(Me.Handle, WM_NCLBUTTONDOWN, New IntPtr(HTCAPTION), IntPtr.Zero)
            Me.DefWndProc(wpm)
        End If
    End Sub
    Private Sub TituloVentana_MouseDown(sender As Object, e As MouseEventArgs) Handles TituloVentana.MouseDown
        If e.Clicks = 1 AndAlso e.Button = Windows.Forms.MouseButtons.Left Then
            ' Same drag behaviour as the title bar, for the title label that sits on it.
            TituloVentana.Capture = False
            Dim wpm As Message = Message.Create(Me.Handle, WM_NCLBUTTONDOWN, New IntPtr(HTCAPTION), IntPtr.Zero)
            Me.DefWndProc(wpm)
        End If
    End Sub

End Class
End Namespace
