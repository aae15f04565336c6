' Edits a channel name made of a three-character tag such as "<A>" followed by free text. The
' caller sets chName before showing the form. On load, the Tipo combo is filled with "Otro" plus
' every key of diccionario_canalesGU, and SetName splits chName into a selected type and a
' description. OK rebuilds chName as the dictionary value of the chosen type plus the description,
' and Cancel sets it to empty, so chName serves as both input and result.
Namespace UniversalConfigTool
Public Class NameWizard

    Dim Total As Integer
    Dim NewVal As Integer
    Public chName As String

    Private Sub SetTotal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Text = "Asistente nombre"
        Me.TituloVentana.Text = "Asistente nombre"
        Me.Icon = New Icon(PICON)
        Me.OKButton.Text = "OK"
        Me.CancelarButton.Text = "Salir"
        Me.LabelTipo.Text = "Tipo:"
        Me.LabelDesc.Text = "Descripción"
        Tipo.Items.Clear()
        Tipo.Items.Add("Otro")

        ' The keys are added after "Otro", so "Otro" stays at index 0 and the keys follow in the
        ' dictionary's enumeration order.
        For Each NameKey As String In diccionario_canalesGU.Keys
            Tipo.Items.Add(NameKey)
        Next
        ' This must run after the combo is filled, because SetName selects a type by matching the
        ' combo's items.
        SetName(chName)

    End Sub
    ''' <summary>
    ''' Works as a reverse lookup: it finds the key whose dictionary value equals the name's tag and
    ''' selects the combo item equal to that key. A name without a tag maps to "Otro", with the
    ''' whole name as the description.
    ''' </summary>
    Private Sub SetName(ByVal Name As String)
        On Error Resume Next
        Dim strTag As String
        strTag = GetTag(Name)
        If (strTag <> "") Then
            For Each Key As String In diccionario_canalesGU.Keys
                If strTag = diccionario_canalesGU(Key) Then
                    If (Tipo.Items.Count > 0) Then
                        For i = 0 To Tipo.Items.Count - 1
                            If Key = Tipo.Items(i) Then
                                Tipo.Text = Tipo.Items(i)
                                Exit For
                            End If
                        Next
                        Exit For
                    Else
                        Exit For
                    End If
                End If
            Next

            ' Mid is 1-based, so start 4 skips the three tag characters: "<A>Motor" gives "Motor".
            ' This runs even when no key matched the tag, leaving the combo text unchanged.
            TextDesc.Text = Mid(Name, 4)
        Else
            Tipo.Text = "Otro"
            TextDesc.Text = Name
        End If

    End Sub

    ''' <summary>
    ''' Returns the first three characters when they have the form "&lt;x&gt;", otherwise an empty
    ''' string. Because And evaluates both index checks, Name needs at least three characters.
    ''' </summary>
    Private Function GetTag(ByVal Name As String) As String
        Dim strTag As String = ""
        If Name(0) = "<" And Name(2) = ">" Then strTag = Name(0) & Name(1) & Name(2)
        Return (strTag)
    End Function

    Private Sub CancelarButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelarButton.Click
        chName = ""
        Me.Close()
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Try
            ' The chosen type's dictionary value becomes the tag prefix. If the lookup throws, for
            ' example for a type text that is not a key, the result is an empty name.
            chName = diccionario_canalesGU(Tipo.Text) & TextDesc.Text
        Catch ex As Exception
            chName = ""
        End Try
        Me.Close()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
    End Sub

    Private Sub BtnCerrar_Click(sender As Object, e As EventArgs) Handles BtnCerrar.Click
        Me.Close()
    End Sub

    Private Sub BarraTituloVentana_MouseDown(sender As Object, e As MouseEventArgs) Handles BarraTituloVentana.MouseDown
        If (e.Clicks = 1 AndAlso (e.Button = MouseButtons.Left)) Then
            ' Releasing capture and sending a non-client left-button-down on HTCAPTION to the
            ' default window procedure lets Windows drag the borderless form as if its title bar
            ' were grabbed.
            Me.BarraTituloVentana.Capture = False
            Dim m As Message = Message.Create(Me.Handle, WM_NCLBUTTONDOWN, New IntPtr(HTCAPTION), IntPtr.Zero)
            Me.DefWndProc(m)
        End If
    End Sub

    Private Sub TituloVentana_MouseDown(sender As Object, e As MouseEventArgs) Handles TituloVentana.MouseDown
        If (e.Clicks = 1 AndAlso (e.Button = MouseButtons.Left)) Then
            ' Uses the same drag handling as the title bar, so dragging the title label also moves
            ' the window.
            Me.TituloVentana.Capture = False
            Dim m As Message = Message.Create(Me.Handle, WM_NCLBUTTONDOWN, New IntPtr(HTCAPTION), IntPtr.Zero)
            Me.DefWndProc(m)
        End If
    End Sub

    Private Sub PanelContenedorFormulario_Paint(sender As Object, e As PaintEventArgs) Handles PanelContenedorFormulario.Paint

    End Sub
End Class
End Namespace
