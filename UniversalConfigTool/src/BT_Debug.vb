Namespace UniversalConfigTool
Public Class BT_Debug
    Private Sub Alertas_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
    '=========================================
    ' Añadimos una nueva información al texto
    '=========================================

    Public Sub Anadir(ByRef Texto As String)
        ' Any error while appending is ignored and that entry is lost.
        On Error Resume Next

        TextWin.Text = TextWin.Text & Texto & vbCrLf

    End Sub
    '=====================================
    ' Borra la información de la pantalla
    '=====================================

    Public Sub Clear()
        TextWin.Text = ""
    End Sub
    '=====================================================================================
    '  Si pulsamos el boton de cerrar solo escondemos la ventana (se puede seguir usando)
    '=====================================================================================
    Private Sub CommandClose_Click(sender As Object, e As EventArgs) Handles CommandClose.Click
        ' Hiding keeps the form and its log, so Anadir can keep writing to it.
        Hide()
    End Sub
    '----------------------------------------------------------------------------------------------------------------------------
    '  El evento que controla el click en el boton continuar. De momento solo borramos la informacion que hubiese en la pantalla
    '----------------------------------------------------------------------------------------------------------------------------
    Private Sub ButtonContinue_Click(sender As Object, e As EventArgs) Handles ButtonContinue.Click
        Clear()
    End Sub
    Private Sub BtnCerrar_Click(sender As Object, e As EventArgs) Handles BtnCerrar.Click
        ' Unlike CommandClose, this closes the form rather than hiding it.
        Close()
    End Sub

    Private Sub BarraTituloVentana_MouseDown(sender As Object, e As MouseEventArgs) Handles BarraTituloVentana.MouseDown
        ' Only single left clicks start a drag; double clicks are ignored.
        If e.Clicks = 1 And e.Button = MouseButtons.Left Then
            ' Capture must be released first, or the panel keeps the mouse and the system drag
            ' never starts.
            BarraTituloVentana.Capture = False
            ' WM_NCLBUTTONDOWN with HTCAPTION makes Windows treat the press as a title-bar press,
            ' so the borderless form is dragged by the system.
            Dim m As Message = Message.Create(Handle, WM_NCLBUTTONDOWN, New IntPtr(HTCAPTION), IntPtr.Zero)
            Me.DefWndProc(m)
        End If
    End Sub

    Private Sub TituloVentana_MouseDown(sender As Object, e As MouseEventArgs) Handles TituloVentana.MouseDown
        If e.Clicks = 1 And e.Button = MouseButtons.Left Then
            TituloVentana.Capture = False
            Dim m As Message = Message.Create(Handle, WM_NCLBUTTONDOWN, New IntPtr(HTCAPTION), IntPtr.Zero)
            Me.DefWndProc(m)
        End If
    End Sub
End Class
End Namespace
