Namespace UniversalConfigTool
Public Class Alertas

    ''' <summary>
    ''' Number of alerts added since the last Clear; only Clear resets it.
    ''' </summary>
    Dim AlertCounter As Short
    ''' <summary>
    ''' Set by each Anadir call and cleared when the window is activated or cleared.
    ''' </summary>
    Dim UnReadFlag As Boolean

    Private Sub Alertas_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Icon = New System.Drawing.Icon(Globales.PICON)

        ' The window title and the TituloVentana label use the same translated caption.
        Me.Text = Globales.fLang.Translate("Alertas", -1)
        TituloVentana.Text = Globales.fLang.Translate("Alertas", -1)
        CommandClose.Text = Globales.fLang.Translate("Cerrar", -1)
        CommandDel.Text = Globales.fLang.Translate("Borrar", -1)

    End Sub

    Private Sub Alertas_Activated(sender As Object, e As EventArgs) Handles Me.Activated

        ' Activating the window counts as reading the alerts, so UnRead returns False until the
        ' next Anadir.
        UnReadFlag = False
    End Sub

    Public Sub Anadir(ByRef Texto As String, ByRef ShowMe As Boolean)

        ' Text accumulates; each alert is followed by Chr(10) and Chr(13).
        TextWin.Text = TextWin.Text + Texto + Chr(10) + Chr(13)

        AlertCounter = AlertCounter + 1
        UnReadFlag = True

        If ShowMe Then
            Me.Show()
        End If
    End Sub

    Private Sub CommandClose_Click(sender As Object, e As EventArgs) Handles CommandClose.Click

        ' Hiding keeps the instance and its text, so later Anadir calls keep adding to the same
        ' list.
        Me.Hide()

    End Sub

    Private Sub CommandDel_Click(sender As Object, e As EventArgs) Handles CommandDel.Click

        ' Reuses Clear so the counter and unread flag reset together with the text.
        Clear()

    End Sub

    Public Function Counter() As Short

        Return AlertCounter

    End Function

    Public Function UnRead() As Boolean

        Return UnReadFlag

    End Function

    Public Sub Clear()

        TextWin.Text = ""
        AlertCounter = 0
        UnReadFlag = False

    End Sub

#Region "Movimiento Ventana"

    ' IMPLEMENTACION DEL MOVIMIENTO DE LA VENTANA POR LA BARRA DE TITULO !!!
    Private Sub BtnCerrar_Click(sender As Object, e As EventArgs) Handles BtnCerrar.Click
        Me.Close()
    End Sub

    Private Sub BarraTituloVentana_MouseDown(sender As Object, e As MouseEventArgs) Handles BarraTituloVentana.MouseDown
        ' Only a single left click starts a drag.
        If e.Clicks = 1 AndAlso e.Button = System.Windows.Forms.MouseButtons.Left Then
            ' Capture is released so the window, not the title bar, receives the synthetic
            ' WM_NCLBUTTONDOWN/HTCAPTION message, which lets Windows move the form as if its
            ' caption were dragged.
            BarraTituloVentana.Capture = False
            Dim msg As System.Windows.Forms.Message
            msg = System.Windows.Forms.Message.Create(Me.Handle, WM_NCLBUTTONDOWN, New System.IntPtr(HTCAPTION), System.IntPtr.Zero)
            Me.DefWndProc(msg)
        End If
    End Sub

    Private Sub TituloVentana_MouseDown(sender As Object, e As MouseEventArgs) Handles TituloVentana.MouseDown
        ' Same drag logic as the title bar, so dragging the title label also moves the window.
        If e.Clicks = 1 AndAlso e.Button = System.Windows.Forms.MouseButtons.Left Then
            TituloVentana.Capture = False
            Dim msg As System.Windows.Forms.Message
            msg = System.Windows.Forms.Message.Create(Me.Handle, WM_NCLBUTTONDOWN, New System.IntPtr(HTCAPTION), System.IntPtr.Zero)
            Me.DefWndProc(msg)
        End If
    End Sub

#End Region

End Class
End Namespace
