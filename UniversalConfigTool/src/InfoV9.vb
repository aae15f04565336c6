' A borderless, localized dialog that tells the user firmware v9 is supported and offers to open a
' guide to its new features. Yes tries to open a PDF chosen by language, and No does not. Both
' then save whether the dialog should appear again, taken from the checkbox, and close. The close
' button closes without saving. Mouse-downs on the title bar or its label let the user drag the
' window.
Namespace UniversalConfigTool
Public Class InfoV9
    Dim Index As Short
    Private Sub ExpSetTotal_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "Firmware v9"
        TituloVentana.Text = "Firmware v9"
        Me.Icon = New System.Drawing.Icon(PICON)
        ' Each caption goes through fLang.Translate with -1; the Yes/No pair answers the question
        ' shown in LabelInfo.
        OKButton.Text = fLang.Translate("Si", -1)
        CancelarButton.Text = fLang.Translate("No", -1)
        LabelInfo.Text = fLang.Translate("Esta versión de MicroConf soporta el nuevo firmware v9 para Hermes y Nemos. ¿Desea conocer las novedades?", -1)
        CheckNoShow.Text = fLang.Translate("No volver a mostrar", -1)
    End Sub
    Private Sub CancelarButton_Click(sender As Object, e As EventArgs) Handles CancelarButton.Click
        SaveSett()
        Me.Close()
    End Sub

    Private Sub OKButton_Click(sender As Object, e As EventArgs) Handles OKButton.Click
        ' LangSel 1 opens the Spanish guide, while 2 and any other value fall back to the English
        ' one.
        Select Case fLang.LangSel
            Case 1
                ' The empty Catch ignores a missing PDF or a missing viewer, so SaveSett and Close
                ' still run.
                Try
                    System.Diagnostics.Process.Start(My.Application.Info.DirectoryPath & "\MicroConf_FW9_ES.pdf")
                Catch ex As Exception
                End Try
            Case 2
                Try
                    System.Diagnostics.Process.Start(My.Application.Info.DirectoryPath & "\MicroConf_FW9_EN.pdf")
                Catch ex As Exception
                End Try
            Case Else
                Try
                    System.Diagnostics.Process.Start(My.Application.Info.DirectoryPath & "\MicroConf_FW9_EN.pdf")
                Catch ex As Exception
                End Try
        End Select
        ' Saving here, after the attempt, means Yes and No both store the checkbox state.
        SaveSett()
        Me.Close()
    End Sub
    Private Sub SaveSett()
        ' Checked stores ShowFW9 as False and unchecked stores True, so leaving it unchecked
        ' re-enables the dialog.
        If CheckNoShow.Checked = True Then
            My.Settings.ShowFW9 = False
        Else
            My.Settings.ShowFW9 = True
        End If
        My.Settings.Save()
    End Sub

    Private Sub BtnCerrar_Click(sender As Object, e As EventArgs) Handles BtnCerrar.Click
        Me.Close()
    End Sub
    Private Sub BarraTituloVentana_MouseDown(sender As Object, e As MouseEventArgs) Handles BarraTituloVentana.MouseDown
        If e.Clicks = 1 AndAlso e.Button = MouseButtons.Left Then
            ' With Clicks = 1, a double click does nothing here. Releasing capture and sending a
            ' caption hit to DefWndProc lets Windows drag the borderless form.
            BarraTituloVentana.Capture = False
            DefWndProc(Message.Create(Handle, WM_NCLBUTTONDOWN, New IntPtr(HTCAPTION), IntPtr.Zero))
        End If
    End Sub
    Private Sub TituloVentana_MouseDown(sender As Object, e As MouseEventArgs) Handles TituloVentana.MouseDown
        If e.Clicks = 1 AndAlso e.Button = MouseButtons.Left Then
            ' Same drag handling for clicks that land on the title label.
            TituloVentana.Capture = False
            DefWndProc(Message.Create(Handle, WM_NCLBUTTONDOWN, New IntPtr(HTCAPTION), IntPtr.Zero))
        End If
    End Sub
End Class
End Namespace
