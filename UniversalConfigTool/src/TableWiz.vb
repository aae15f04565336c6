' Fills fMacros.Tbl with 32 rows of water depth and flow, worked out with Manning's equation for a
' circular, rectangular or trapezoidal channel. LoadText sets the captions and binds both combo
' boxes to key/value lists. A timer runs only while the form is active and calls FormLogicMan,
' which shows the inputs for the chosen section and fixes n from the chosen material.
' OKButton_Click checks the boxes, then steps the depth from 0 to h, calls the geometry helpers
' and Manning at each step, and closes the form.
Namespace UniversalConfigTool
Public Class TableWiz

    ''' <summary>
    ''' These values are stored as the combo box values and compared against them in both
    ''' OKButton_Click and FormLogicMan.
    ''' </summary>
    Enum Seccion
        Circular
        Rectangular
        Trapezoidal
    End Enum

    Private Sub TableWiz_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadText()
    End Sub

    Public Sub LoadText()
        Text = fLang.Translate("Asistente Manning", -1)
        TituloVentana.Text = fLang.Translate("Asistente Manning", -1)
        LabelSeccion.Text = fLang.Translate("Sección:", -1)
        LabelRugosidad.Text = fLang.Translate("Rugosidad:", -1)
        LabelPendiente.Text = fLang.Translate("Pendiente:", -1)
        GroupNotice.Text = fLang.Translate("Nota", -1)
        LabelNotice.Text = fLang.Translate("Este asistente generara una tabla de conversión de altura de lámina de agua a caudal en m3/s. La tabla contendrá 32 valores de altura de lamina desde 0 hasta la altura máxima 'h'.", -1)
        OKButton.Text = fLang.Translate("Generar tabla", -1)
        CancelarButton.Text = fLang.Translate("Cancelar", -1)


        'Cargamos secciones
        ComboBoxSeccion.DataSource = New BindingSource(Nothing, "")
        Dim ComboListSections As New List(Of KeyValuePair(Of String, Int32))()
        ComboListSections.Add(New KeyValuePair(Of String, Int32)(fLang.Translate("Circular", -1), Seccion.Circular))
        ComboListSections.Add(New KeyValuePair(Of String, Int32)(fLang.Translate("Rectangular", -1), Seccion.Rectangular))
        ComboListSections.Add(New KeyValuePair(Of String, Int32)(fLang.Translate("Trapezoidal", -1), Seccion.Trapezoidal))
        ComboBoxSeccion.DataSource = New BindingSource(ComboListSections, "")
        ComboBoxSeccion.DisplayMember = "Key"
        ComboBoxSeccion.ValueMember = "Value"

        'Secciones de rugosidad
        ComboBoxRugosidad.DataSource = New BindingSource(Nothing, "")
        ' Each value is a Manning roughness n. The "Otra" entry has 0, which FormLogicMan treats
        ' as a signal to let the user type n.
        Dim ComboListRug As New List(Of KeyValuePair(Of String, Single))()
        ComboListRug.Add(New KeyValuePair(Of String, Single)(fLang.Translate("Cemento", -1), 0.013))
        ComboListRug.Add(New KeyValuePair(Of String, Single)(fLang.Translate("Hormigon", -1), 0.015))
        ComboListRug.Add(New KeyValuePair(Of String, Single)(fLang.Translate("Hierro", -1), 0.013))
        ComboListRug.Add(New KeyValuePair(Of String, Single)("PVC", 0.01))
        ComboListRug.Add(New KeyValuePair(Of String, Single)(fLang.Translate("Otra", -1), 0))
        ComboBoxRugosidad.DataSource = New BindingSource(ComboListRug, "")
        ComboBoxRugosidad.DisplayMember = "Key"
        ComboBoxRugosidad.ValueMember = "Value"

    End Sub

    Private Sub OKButton_Click(sender As Object, e As EventArgs) Handles OKButton.Click

        ' Empty boxes skip the format check, except n, which must not be empty.
        Dim check As Boolean = (nBox.Text <> "")
        If (Not check) Or (Not CheckNum(nBox.Text)) Then
            MsgBox(fLang.Translate("Por favor, introduzca un valor correcto para", -1) + " 'n'", MsgBoxStyle.Exclamation, CurrentDevice.ModelName)
            nBox.Focus()
            Return
        End If

        check = (DBox.Text <> "")
        ' An empty D, b, z, h or S passes this check, and Val("") later turns it into 0 for the
        ' calculation.
        If check And (Not CheckNum(DBox.Text)) Then
            MsgBox(fLang.Translate("Por favor, introduzca un valor correcto para", -1) + " 'D'", MsgBoxStyle.Exclamation, CurrentDevice.ModelName)
            DBox.Focus()
            Return
        End If

        check = (bBox.Text <> "")
        If check And (Not CheckNum(bBox.Text)) Then
            MsgBox(fLang.Translate("Por favor, introduzca un valor correcto para", -1) + " 'b'", MsgBoxStyle.Exclamation, CurrentDevice.ModelName)
            bBox.Focus()
            Return
        End If

        check = (zBox.Text <> "")
        If check And (Not CheckNum(zBox.Text)) Then
            MsgBox(fLang.Translate("Por favor, introduzca un valor correcto para", -1) + " 'z'", MsgBoxStyle.Exclamation, CurrentDevice.ModelName)
            zBox.Focus()
            Return
        End If

        check = (hBox.Text <> "")
        If check And (Not CheckNum(hBox.Text)) Then
            MsgBox(fLang.Translate("Por favor, introduzca un valor correcto para", -1) + " 'h'", MsgBoxStyle.Exclamation, CurrentDevice.ModelName)
            hBox.Focus()
            Return
        End If

        check = (SBox.Text <> "")
        If check And (Not CheckNum(SBox.Text)) Then
            MsgBox(fLang.Translate("Por favor, introduzca un valor correcto para", -1) + " 'S'", MsgBoxStyle.Exclamation, CurrentDevice.ModelName)
            SBox.Focus()
            Return
        End If


        Dim Q, A, Rh, P, b, D, z, y, n, S, Add As Double

        y = 0
        Q = 0
        Dim t As ListViewItem

        fMacros.Tbl.Items.Clear()

        S = Val(SBox.Text)
        n = Val(nBox.Text)
        ' P holds the maximum depth h here, not a perimeter.
        P = Val(hBox.Text)
        ' A step of h/31 gives 32 depths from 0 to h inclusive. For example, h = 0.62 gives rows
        ' at 0, 0.02, … 0.62.
        Add = P / 31

        For i = 0 To 31

            ' SelectedItem is a KeyValuePair, so Value is late-bound and gives the section enum
            ' value. It is read again on every iteration.
            Select Case ComboBoxSeccion.SelectedItem.Value

                Case Seccion.Circular

                    D = Val(DBox.Text)
                    Rh = PipeCalc(D, y, True)
                    A = PipeCalc(D, y, False)
                    Q = Manning(y, A, Rh, S, n)

                Case Seccion.Rectangular

                    b = Val(bBox.Text)
                    A = RecArea(b, y)
                    Rh = RecHR(b, y)
                    Q = Manning(y, A, Rh, S, n)

                Case Seccion.Trapezoidal

                    b = Val(bBox.Text)
                    z = Val(zBox.Text)
                    A = TraArea(b, z, y)
                    Rh = TraHR(b, z, y)
                    Q = Manning(y, A, Rh, S, n)

            End Select


            ' Replacing the comma keeps a dot as the decimal separator whatever the culture. The
            ' first row has y = 0. In a circular pipe this gives area 0 and perimeter 0, so Rh is
            ' 0/0 = NaN and Q is NaN, which the next line turns into 0.
            t = New ListViewItem(y.ToString("0.0000").Replace(",", "."))
            If Double.IsNaN(Q) Then Q = 0
            t.SubItems.Add(Q.ToString("0.0000").Replace(",", "."))
            fMacros.Tbl.Items.Add(t)

            ' Math.Min keeps rounding error in the running sum from pushing the last rows past h.
            y = Math.Min(y + Add, P)

        Next

        Me.Close()

    End Sub

    Private Sub BtnCerrar_Click(sender As Object, e As EventArgs) Handles BtnCerrar.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' The timer runs only while this form is active, so FormLogicMan is not polled in the
    ''' background.
    ''' </summary>
    Private Sub TableWiz_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        Timer1.Enabled = True
    End Sub
    Private Sub TableWiz_Deactivate(sender As Object, e As EventArgs) Handles Me.Deactivate
        Timer1.Enabled = False
    End Sub
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Call FormLogicMan()
    End Sub
    Private Sub FormLogicMan()

        ' Static locals keep the last applied values between ticks. Starting at -1, which matches
        ' no list value, forces the first tick to apply the layout and n.
        Static Rugosidad As Single = -1
        Static Seccio As Integer = -1

        If Seccio <> ComboBoxSeccion.SelectedItem.Value Then

            Seccio = ComboBoxSeccion.SelectedItem.Value

            ' Every section-specific control is hidden first, and then only the set for the chosen
            ' section is shown again.
            PictureBoxCircular.Visible = False
            PictureBoxRectangular.Visible = False
            PictureBoxTrapezoidal.Visible = False
            LabelD.Visible = False
            DBox.Visible = False
            LabelmmD.Visible = False
            Labelb.Visible = False
            bBox.Visible = False
            Labelmmb.Visible = False
            Labelz.Visible = False
            zBox.Visible = False

            Select Case ComboBoxSeccion.SelectedItem.Value

                Case Seccion.Circular

                    PictureBoxCircular.Visible = True
                    LabelD.Visible = True
                    DBox.Visible = True
                    LabelmmD.Visible = True

                Case Seccion.Rectangular

                    PictureBoxRectangular.Visible = True
                    Labelb.Visible = True
                    bBox.Visible = True
                    Labelmmb.Visible = True

                Case Seccion.Trapezoidal

                    PictureBoxTrapezoidal.Visible = True
                    Labelb.Visible = True
                    bBox.Visible = True
                    Labelmmb.Visible = True
                    Labelz.Visible = True
                    zBox.Visible = True

            End Select

        End If

        If Rugosidad <> ComboBoxRugosidad.SelectedItem.Value Then

            Rugosidad = ComboBoxRugosidad.SelectedItem.Value

            ' A listed material fills nBox with its n and locks it. "Otra" (0) unlocks the box and
            ' leaves its text for the user to edit.
            If ComboBoxRugosidad.SelectedItem.Value > 0 Then
                nBox.Enabled = False
                nBox.Text = Str(ComboBoxRugosidad.SelectedItem.Value)
            Else
                nBox.Enabled = True
            End If

        End If

        ' Every tick, each input box is passed to BoxError with the "float" type.
        Call BoxError(nBox, "float")
        Call BoxError(SBox, "float")
        Call BoxError(DBox, "float")
        Call BoxError(bBox, "float")
        Call BoxError(zBox, "float")
        Call BoxError(hBox, "float")

    End Sub

    ''' <summary>
    ''' Q = (1/n)·A·Rh^(2/3)·√S. For example, a rectangle with b = 1 and y = 0.5 has A = 0.5 and Rh
    ''' = 0.25; with n = 0.013 and S = 0.001 this gives Q ≈ 76.92·0.5·0.397·0.0316 ≈ 0.483.
    ''' </summary>
    Private Function Manning(H As Double, Area As Double, HR As Double, Slope As Double, n As Double) As Double
        Manning = (1 / n) * Area * (HR ^ (2 / 3)) * Math.Sqrt(Slope)
    End Function
    ''' <summary>
    ''' Hydraulic radius is area divided by the wetted perimeter, which is the base plus both walls
    ''' (Base + 2H).
    ''' </summary>
    Private Function RecHR(Base As Double, H As Double)
        RecHR = (Base * H) / (Base + 2 * H)
    End Function
    Private Function RecArea(Base As Double, H As Double)
        RecArea = Base * H
    End Function
    ''' <summary>
    ''' For side slope z, the wetted perimeter is b + 2y√(1+z²), and the area matches TraArea.
    ''' </summary>
    Private Function TraHR(b As Double, z As Double, y As Double) As Double
        TraHR = (b * y + z * y ^ 2) / (b + 2 * y * (1 + z ^ 2) ^ (1 / 2))
    End Function
    Private Function TraArea(b As Double, z As Double, y As Double) As Double
        TraArea = b * y + z * y ^ 2
    End Function

    ''' <summary>
    ''' Returns the hydraulic radius when RH_Area is True and the flow area otherwise. Both come
    ''' from the circular-segment geometry below.
    ''' </summary>
    Private Function PipeCalc(D As Double, Depth As Double, RH_Area As Boolean) As Double

        Dim R, Area, P As Double
        R = (D / 2)
        Dim H As Double
        ' At or above half full, the dry segment of height D − Depth is computed instead and later
        ' subtracted from the full circle.
        If Depth < R Then
            H = Depth
        Else
            H = (D - Depth)
        End If
        ' Theta is the central angle of the segment. If Depth exceeds D, the Acos argument leaves
        ' [-1, 1] and the result is NaN, which the caller turns into a flow of 0.
        Dim Theta As Double = 2 * Math.Acos((R - H) / R)
        Dim FlowArea As Double = R ^ 2 * (Theta - Math.Sin(Theta)) / 2
        Dim Len_Renamed As Double = R * Theta
        ' Example with D = 1 and Depth = 0.5: H = 0.5 and Theta = π. Area = π·0.25 − 0.3927 =
        ' 0.3927 and P = π − π/2 ≈ 1.571, so Rh = 0.25.
        If Depth < R Then
            Area = FlowArea
            P = Len_Renamed
        Else
            Area = Math.PI * R ^ 2 - FlowArea
            P = 2 * Math.PI * R - Len_Renamed
        End If
        If RH_Area Then
            PipeCalc = Area / P
        Else
            PipeCalc = Area
        End If
    End Function

    ''' <summary>
    ''' Releasing mouse capture and sending WM_NCLBUTTONDOWN with HTCAPTION makes Windows treat the
    ''' press as a click on the caption, so dragging this bar moves the form.
    ''' </summary>
    Private Sub BarraTituloVentana_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles BarraTituloVentana.MouseDown
        If e.Clicks = 1 Then
            If e.Button = MouseButtons.Left Then
                Me.BarraTituloVentana.Capture = False
                Dim msg As System.Windows.Forms.Message = System.Windows.Forms.Message.Create(Me.Handle, WM_NCLBUTTONDOWN, New System.IntPtr(HTCAPTION), System.IntPtr.Zero)
                Me.DefWndProc(msg)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Does the same caption-drag trick for the title label, so dragging on the text also moves the
    ''' window.
    ''' </summary>
    Private Sub TituloVentana_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TituloVentana.MouseDown
        If e.Clicks = 1 Then
            If e.Button = MouseButtons.Left Then
                Me.TituloVentana.Capture = False
                Dim msg As System.Windows.Forms.Message = System.Windows.Forms.Message.Create(Me.Handle, WM_NCLBUTTONDOWN, New System.IntPtr(HTCAPTION), System.IntPtr.Zero)
                Me.DefWndProc(msg)
            End If
        End If
    End Sub
End Class
End Namespace
