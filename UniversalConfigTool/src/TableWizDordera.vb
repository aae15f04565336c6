' Builds a 32-row table that converts water level to flow in m3/s for a weir using the Poleni
' formula, and writes it into fMacros.Tbl. On load, every caption comes from fLang.Translate.
' Clicking a wall-shape picture puts a fixed coefficient into the coefficient box. The OK button
' checks the four text boxes, refills the table and then closes the form. While the form is
' active, a timer re-runs BoxError on each box, and the title bar and title label can be used to
' drag the window.
Namespace UniversalConfigTool
Public Class TableWizDordera
    Public Enum Seccion
        Circular
        Rectangular
        Trapezoidal
    End Enum

    Private Sub TableWiz_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadText()
    End Sub

    ''' <summary>
    ''' Chr(13) puts the coefficient range on its own line under each translated shape name. The
    ''' FluidWing label is the only shape caption not passed through fLang.Translate.
    ''' </summary>
    Public Sub LoadText()
        Text = fLang.Translate("Asistente Poleni", -1)
        TituloVentana.Text = fLang.Translate("Asistente Poleni", -1)

        LabelMuroCuadrado.Text = fLang.Translate("Cuadrado", -1) & Chr(13) & "u=0.49-0.51"
        LabelMuroRedondeado.Text = fLang.Translate("Redondeado", -1) & Chr(13) & "u=0.75"
        LabelMuroEnPico.Text = fLang.Translate("En pico", -1) & Chr(13) & "u=0.62"
        LabelMuroConPicoRedondeado.Text = fLang.Translate("Pico redondeado", -1) & Chr(13) & "u=0.79"
        LabelMuroConEsquinasEnCorte.Text = fLang.Translate("Esquinas en corte", -1) & Chr(13) & "u=0.50-0.55"
        LabelMuroConEsquinasEnDiagonal.Text = fLang.Translate("Esquina en diagon.", -1) & Chr(13) & "u=0.62-0.64"
        LabelMuroConEsquinasEnCorteYPlato.Text = fLang.Translate("Esquina en corte y plato", -1) & Chr(13) & "u=0.62"
        LabelMuroFuidWing.Text = "FluidWing" & Chr(13) & "u=0.75-0.85"
        GroupBoxDimension.Text = fLang.Translate("Características del muro", -1)
        LabelCDordera.Text = fLang.Translate("Coef. Poleni:", -1)
        LabelMaxH.Text = fLang.Translate("Cota máxima:", -1)
        LabelAltMuro.Text = fLang.Translate("Altura muro:", -1)
        LabelAnchoMuro.Text = fLang.Translate("Anchura muro:", -1)
        OKButton.Text = fLang.Translate("Generar tabla", -1)
        CancelarButton.Text = fLang.Translate("Cancelar", -1)
        GroupNotice.Text = fLang.Translate("Nota", -1)
        LabelNotice.Text = fLang.Translate("Este asistente generara una tabla de conversión de altura de lámina de agua a caudal en m3/s. La tabla contendrá 32 valores de altura de lámina desde la cota de alivio a la cota máxima.", -1)
    End Sub

    ''' <summary>
    ''' Each picture handler writes one value from the range printed on the matching label. For
    ''' example, "Esquinas en corte" shows 0.50-0.55 and writes 0.52. The user can still overwrite
    ''' the value by hand.
    ''' </summary>
    Private Sub PictureBoxCuadrado_Click(sender As Object, e As EventArgs) Handles PictureBoxCuadrado.Click
        TextBoxCDordera.Text = "0.5"
    End Sub

    Private Sub PictureBoxRedondeado_Click(sender As Object, e As EventArgs) Handles PictureBoxRedondeado.Click
        TextBoxCDordera.Text = "0.75"
    End Sub

    Private Sub PictureBoxEnPico_Click(sender As Object, e As EventArgs) Handles PictureBoxEnPico.Click
        TextBoxCDordera.Text = "0.62"
    End Sub

    Private Sub PictureBoxPicoRedondeado_Click(sender As Object, e As EventArgs) Handles PictureBoxPicoRedondeado.Click
        TextBoxCDordera.Text = "0.79"
    End Sub

    Private Sub PictureBoxEsquinasEnCorte_Click(sender As Object, e As EventArgs) Handles PictureBoxEsquinasEnCorte.Click
        TextBoxCDordera.Text = "0.52"
    End Sub

    Private Sub PictureBoxEsquinasEnDiagonal_Click(sender As Object, e As EventArgs) Handles PictureBoxEsquinasEnDiagonal.Click
        TextBoxCDordera.Text = "0.63"
    End Sub

    Private Sub PictureBoxEnCorteYPlato_Click(sender As Object, e As EventArgs) Handles PictureBoxEnCorteYPlato.Click
        TextBoxCDordera.Text = "0.62"
    End Sub

    Private Sub PictureBoxFludWing_Click(sender As Object, e As EventArgs) Handles PictureBoxFludWing.Click
        TextBoxCDordera.Text = "0.8"
    End Sub

    ''' <summary>
    ''' Validation runs first, then the table is rebuilt. Any failure shows a translated message and
    ''' leaves both the form and fMacros.Tbl untouched.
    ''' </summary>
    Private Sub OKButton_Click(sender As Object, e As EventArgs) Handles OKButton.Click
        Dim check As Boolean
        Dim PMuro, CDordera, MaxNivel, ACC, AnchoMuro As Double
        Dim values() As String
        Dim i As Integer
        Dim itm As ListViewItem

        ' An empty box passes this check. Val turns it into 0 below, so an empty coefficient,
        ' height or width is rejected by the zero checks, and an empty maximum level is judged by
        ' the comparison with the wall height.
        check = Not TextBoxCDordera.Text = ""
        If check And Not CheckNum(TextBoxCDordera.Text) Then
            MsgBox(fLang.Translate("Por favor, introduzca un valor correcto para el coeficiente de Poleni", -1), MsgBoxStyle.Exclamation, CurrentDevice.ModelName)
            TextBoxCDordera.Focus()
            Exit Sub
        End If

        check = Not TextBoxMaxH.Text = ""
        If check And Not CheckNum(TextBoxMaxH.Text) Then
            MsgBox(fLang.Translate("Por favor, introduzca un valor correcto para la cota máxima", -1), MsgBoxStyle.Exclamation, CurrentDevice.ModelName)
            TextBoxMaxH.Focus()
            Exit Sub
        End If

        check = Not TextBoxAltMuro.Text = ""
        If check And Not CheckNum(TextBoxAltMuro.Text) Then
            MsgBox(fLang.Translate("Por favor, introduzca un valor correcto para la altura del muro", -1), MsgBoxStyle.Exclamation, CurrentDevice.ModelName)
            TextBoxAltMuro.Focus()
            Exit Sub
        End If

        check = Not TextBoxAnchoMuro.Text = ""
        If check And Not CheckNum(TextBoxAnchoMuro.Text) Then
            MsgBox(fLang.Translate("Por favor, introduzca un valor correcto para la anchura del muro", -1), MsgBoxStyle.Exclamation, CurrentDevice.ModelName)
            TextBoxAnchoMuro.Focus()
            Exit Sub
        End If

        ' Val only accepts a period as the decimal separator and stops at the first character it
        ' can't read. A value like "1,5" therefore becomes 1.
        CDordera = Val(TextBoxCDordera.Text)
        MaxNivel = Val(TextBoxMaxH.Text)
        PMuro = Val(TextBoxAltMuro.Text)
        AnchoMuro = Val(TextBoxAnchoMuro.Text)

        If CDordera = 0 Then
            MsgBox(fLang.Translate("Error, el coeficiente de Poleni no puede ser 0", -1), MsgBoxStyle.Exclamation, CurrentDevice.ModelName)
            Exit Sub
        ElseIf PMuro = 0 Then
            MsgBox(fLang.Translate("Error, la altura del muro no puede ser 0", -1), MsgBoxStyle.Exclamation, CurrentDevice.ModelName)
            Exit Sub
        ElseIf AnchoMuro = 0 Then
            MsgBox(fLang.Translate("Error, la anchura del muro no puede ser 0", -1), MsgBoxStyle.Exclamation, CurrentDevice.ModelName)
            Exit Sub
        ElseIf MaxNivel <= PMuro Then
            MsgBox(fLang.Translate("Error, la cota máxima debe ser superior a la altura del muro", -1), MsgBoxStyle.Exclamation, CurrentDevice.ModelName)
            Exit Sub
        End If

        Dim Y As Double = PMuro, Q As Double = 0
        Dim dy As Double
        ' The previous table is cleared only once every input has passed, so a rejected entry
        ' never wipes existing rows.
        fMacros.Tbl.Items.Clear()
        ' The range is split into 31 steps to give 32 rows, with the first row at the crest and
        ' the last at the maximum level. For example, a 1.0 wall and a 4.1 maximum give dy = 0.1.
        dy = (MaxNivel - PMuro) / 31
        For i = 0 To 31
            ' This is Q = C·(2/3)·b·sqrt(2g)·h^1.5 with g = 9.8 and h = Y - PMuro. For example, C
            ' = 0.5, b = 2 and h = 1 give 0.5·2/3·2·4.4272 ≈ 2.9515, while the first row has h = 0
            ' and so Q = 0.
            Q = CDordera * 2 / 3 * AnchoMuro * (Math.Sqrt(2 * 9.8) * ((Y - PMuro) ^ (3 / 2)))
            ' The "0.0000" format uses the current culture's decimal sign. Replacing commas with
            ' periods keeps the table identical on any locale.
            itm = New ListViewItem(Y.ToString("0.0000").Replace(",", "."))
            With itm
                ' A negative base raised to the power 1.5 yields NaN. Such a result is written as
                ' 0 instead of appearing in the table.
                If Double.IsNaN(Q) Then Q = 0
                .SubItems.Add(Q.ToString("0.0000").Replace(",", "."))
            End With
            fMacros.Tbl.Items.Add(itm)
            ' Y grows by repeated addition, so the last row can differ from the entered maximum by
            ' floating-point rounding.
            Y += dy
        Next i
        ' The form closes only on this success path, leaving the filled table in fMacros.Tbl.
        Me.Close()
    End Sub


    Private Sub BtnCerrar_Click(sender As Object, e As EventArgs) Handles BtnCerrar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The timer runs only while this form has focus, so the per-tick checks stop when the user
    ''' switches away.
    ''' </summary>
    Private Sub TableWiz_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        Timer1.Enabled = True
    End Sub

    Private Sub TableWiz_Deactivate(sender As Object, e As EventArgs) Handles Me.Deactivate
        Timer1.Enabled = False
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        FormLogicMan()
    End Sub

    '###########################################################################################
    '###                                 LÓGICA DEL FORMULARIO                               ###
    '###########################################################################################

    Private Sub FormLogicMan()
        ' On every tick, each of the four inputs is passed to BoxError with the "float" rule.
        BoxError(TextBoxCDordera, "float")
        BoxError(TextBoxMaxH, "float")
        BoxError(TextBoxAltMuro, "float")
        BoxError(TextBoxAnchoMuro, "float")

    End Sub


    Private Sub BarraTituloVentana_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BarraTituloVentana.MouseDown
        ' Se detecta un click
        If e.Clicks = 1 Then
            ' Si se hizo click con el boton izquierdo  
            If e.Button = Windows.Forms.MouseButtons.Left Then
                ' Simular que se hizo click en la barra de titulo para poder mover la ventana
                BarraTituloVentana.Capture = False
                ' Capture is released above so the mouse is no longer held by the bar.
                ' WM_NCLBUTTONDOWN with HTCAPTION, sent through DefWndProc, then makes Windows
                ' start its normal window-drag loop.
                Dim m As Message = _
                    Message.Create(Me.Handle, WM_NCLBUTTONDOWN, New _
                    IntPtr(HTCAPTION), IntPtr.Zero)
                Me.DefWndProc(m)
            End If
        End If
    End Sub

    Private Sub TituloVentana_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TituloVentana.MouseDown
        ' Se detecta un click
        If e.Clicks = 1 Then
            ' Si se hizo click con el boton izquierdo  
            If e.Button = Windows.Forms.MouseButtons.Left Then
                ' Simular que se hizo click en la barra de titulo para poder mover la ventana
                TituloVentana.Capture = False
                ' This repeats the title-bar drag handling for the title label, so a drag starting
                ' on the text also moves the window.
                Dim m As Message = _
                    Message.Create(Me.Handle, WM_NCLBUTTONDOWN, New _
                    IntPtr(HTCAPTION), IntPtr.Zero)
                Me.DefWndProc(m)
            End If
        End If
    End Sub


End Class
End Namespace
