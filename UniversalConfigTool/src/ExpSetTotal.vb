' Dialog that shows the current value of one indexed entry and writes a new non-negative number to
' it through fComms. The caller must call SetIndex before the form is used, because both the timer
' readout and the write address the entry by that stored Index. Load translates every caption and
' shows whether fComms is online, while a timer keeps LabelPreValue refreshed from
' RealTime.ModuleIn. Left single-clicks on BarraTituloVentana or TituloVentana drag the window.
Option Strict On
Option Explicit On

Namespace UniversalConfigTool
Public Class ExpSetTotal

    ''' <summary>
    ''' Entry number shared by the timer readout and OKButton's write; it stays 0 until SetIndex is
    ''' called.
    ''' </summary>
    Private Index As Short

    Private Sub ExpSetTotal_Load(sender As Object, e As EventArgs) Handles MyBase.Load
      
        Me.Text = fLang.Translate("Introduzca el nuevo valor")

        Me.TituloVentana.Text = fLang.Translate("Introduzca el nuevo valor")

        Me.Icon = New Icon(PICON)
        OKButton.Text = fLang.Translate("Actualizar")
        CancelarButton.Text = fLang.Translate("Salir")
        LabelActual.Text = fLang.Translate("Valor actual:")
        LabelNuevo.Text = fLang.Translate("Nuevo valor:")
        If fComms.OnLine Then
            LabelEstado.Text = fLang.Translate("Preparado")
        Else
            LabelEstado.Text = fLang.Translate("Sin comunicación")
        End If
       

    End Sub

    Public Sub SetIndex(ByRef NewIndex As Short)
        Index = NewIndex
    End Sub

    Private Sub CancelarButton_Click(sender As Object, e As EventArgs) Handles CancelarButton.Click
        Me.Close()
    End Sub

    Private Sub OKButton_Click(sender As Object, e As EventArgs) Handles OKButton.Click
        On Error Resume Next

        Dim ReadState As Boolean
        Dim NewValue As Double

        ' Or does not short-circuit, so both checks run: "-3" can pass CheckNum and still fail Val
        ' < 0, while "0" is accepted.
        If CheckNum(TextNew.Text) = False Or Val(TextNew.Text) < 0 Then
            MsgBox(fLang.Translate("Escriba un valor numérico válido"), MsgBoxStyle.OkOnly, CurrentDevice.ModelName)
            Exit Sub
        End If

        If fComms.OnLine Then

            NewValue = Val(TextNew.Text)

            LabelEstado.Text = fLang.Translate("Escribiendo...")
            ' The status label becomes Ok or Error! from the Boolean returned here, and
            ' ReadRealTime is called whether or not the write succeeded.
            ReadState = fComms.SetExpValue(Index, NewValue)
            fComms.ReadRealTime()
            If ReadState = True Then
                LabelEstado.Text = fLang.Translate("Ok")
            Else
                LabelEstado.Text = fLang.Translate("Error!")
            End If
        Else
            MsgBox(fLang.Translate("No hay comunicación con el dispositivo"), MsgBoxStyle.OkOnly, CurrentDevice.ModelName)
        End If

    End Sub


    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        ' Reads on every tick, so the displayed value keeps updating without pressing OK.
        LabelPreValue.Text = RealTime.ModuleIn(Me.Index)

    End Sub


    Private Sub BtnCerrar_Click(sender As Object, e As EventArgs) Handles BtnCerrar.Click
        Me.Close()
    End Sub

    Private Sub BarraTituloVentana_MouseDown(sender As Object, e As MouseEventArgs) Handles BarraTituloVentana.MouseDown

        If (e.Clicks = 1) Then
            If e.Button = MouseButtons.Left Then
                BarraTituloVentana.Capture = False
                ' Sending the press as a caption hit lets Windows move the window. Capture is
                ' released first so the label does not keep the mouse.
                Call DefWndProc(Message.Create(Handle, Globales.WM_NCLBUTTONDOWN, New IntPtr(HTCAPTION), IntPtr.Zero))
            End If
        End If

    End Sub

    Private Sub TituloVentana_MouseDown(sender As Object, e As MouseEventArgs) Handles TituloVentana.MouseDown


        If (e.Clicks = 1) Then
            If e.Button = MouseButtons.Left Then
                TituloVentana.Capture = False
                ' Same drag behaviour for presses on the title text itself.
                Call DefWndProc(Message.Create(Handle, Globales.WM_NCLBUTTONDOWN, New IntPtr(HTCAPTION), IntPtr.Zero))
            End If
        End If


    End Sub

End Class
End Namespace
