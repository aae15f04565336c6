' A dialog that registers the connected device with a remote account, using either a username and
' password or a user ID, through fComms.RegisterNewDevice. Load selects the credentials mode, sets
' captions (mostly translated through fLang) and enables OK. Toggling the mode enables only the
' chosen mode's fields. After a successful registration on channel 0 or 2, it rereads the device
' info and copies the new ZID to GeneralConf and the general form. Dragging the title bar or title
' label moves the window.
Namespace UniversalConfigTool
Public Class Register

    Private Sub PWForm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Int_UserPass.Checked = True
        LoadText()
        OKButton.Enabled = True
    End Sub

    Public Sub LoadText()

        Me.Text = fLang.Translate("Alta en Zenrilin", -1)
        TituloVentana.Text = fLang.Translate("Alta en Zenrilin", -1)

        ' These option and UID labels are fixed text and are not passed through translation.
        Int_UserPass.Text = "Zenrilin login"
        Int_UID.Text = "User ID"

        GroupBoxPass.Text = fLang.Translate("Credenciales a utilizar", -1)

        LabelUsuario.Text = fLang.Translate("Usuario:", -1)
        LabelPass.Text = fLang.Translate("Contraseña:", -1)

        LabelUID.Text = "User ID:"

        OKButton.Text = fLang.Translate("Registrar", -1)
        CancelarButton.Text = fLang.Translate("Salir", -1)

        LabelInfo.Text = fLang.Translate("Nota: No repita el alta para un equipo ya registrado o se duplicará en la cuenta de usuario.", -1)
    End Sub

    ''' <summary>
    ''' Both radio buttons share this handler, so each group of fields follows its own button's
    ''' current state.
    ''' </summary>
    Private Sub Int_UserPass_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Int_UserPass.CheckedChanged, Int_UID.CheckedChanged
        Dim user_pass, uidChecked As Boolean

        user_pass = Int_UserPass.Checked
        uidChecked = Int_UID.Checked

        Usuario.Enabled = user_pass
        LabelUsuario.Enabled = user_pass
        Pass.Enabled = user_pass
        LabelPass.Enabled = user_pass

        UID.Enabled = uidChecked
        LabelUID.Enabled = uidChecked
    End Sub

    Private Sub OKButton_Click(sender As System.Object, e As System.EventArgs) Handles OKButton.Click

        Me.Cursor = Cursors.WaitCursor

        Dim result As Boolean = False

        ' On channel 1 the link closes during registration, so the note and the disabled OK come
        ' before the call; the result is not used afterwards.
        If (fComms.ComChannel = 1) Then
            LabelInfo.Text = fLang.Translate("La conexión se cerrará mientras el dispositivo realiza el alta en Zenrilin. Si desea conocer el resultado, envíe un SMS con el comando 'ZREG?'.", -1)
            OKButton.Enabled = False
        End If

        If Int_UserPass.Checked Then
            ' An empty field skips the call and leaves result False, so nothing below changes.
            If ((Usuario.Text <> "") And (Pass.Text <> "")) Then
                result = fComms.RegisterNewDevice("", Usuario.Text, Pass.Text, LabelInfo)
            End If

        Else

            If (UID.Text <> "") Then
                result = fComms.RegisterNewDevice(UID.Text, "", "", LabelInfo)
            End If
        End If

        ' On success, OK is disabled so the device is not registered twice, and ReadInfo refreshes
        ' CurrentDevice so its ZID holds the newly assigned ID.
        If fComms.ComChannel = 0 Or fComms.ComChannel = 2 Then

            If result = True Then
                OKButton.Enabled = False
                fComms.ReadInfo()

                GeneralConf.ZID = CurrentDevice.ZID

                fGeneral.ZID.Text = CurrentDevice.ZID

            End If

        End If
        Me.Cursor = Cursors.Default


    End Sub

    Private Sub BtnCerrar_Click(sender As System.Object, e As System.EventArgs) Handles BtnCerrar.Click
        Close()
    End Sub

    Private Sub BarraTituloVentana_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles BarraTituloVentana.MouseDown
        If e.Clicks = 1 Then
            If e.Button = Windows.Forms.MouseButtons.Left Then
                BarraTituloVentana.Capture = False
                ' Releases mouse capture, then passes a non-client left-button-down on the caption
                ' to the default window procedure, so the system drags the form as if its real
                ' title bar had been grabbed.
                Dim m As Message = Message.Create(Me.Handle, WM_NCLBUTTONDOWN, New IntPtr(HTCAPTION), IntPtr.Zero)
                Me.DefWndProc(m)
            End If
        End If
    End Sub

    Private Sub TituloVentana_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TituloVentana.MouseDown
        If e.Clicks = 1 Then
            If e.Button = Windows.Forms.MouseButtons.Left Then
                TituloVentana.Capture = False
                ' Same drag behaviour as the title bar, so the title label does not block moving
                ' the window.
                Dim m As Message = Message.Create(Me.Handle, WM_NCLBUTTONDOWN, New IntPtr(HTCAPTION), IntPtr.Zero)
                Me.DefWndProc(m)
            End If
        End If
    End Sub

End Class
End Namespace
