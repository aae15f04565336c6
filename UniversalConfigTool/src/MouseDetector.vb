Namespace UniversalConfigTool
''' <summary>
''' Watches the mouse button presses that reach any window of the program, before the control
''' under the pointer gets them, and raises them on the UI thread that created the detector.
''' Dispose stops the watching.
''' </summary>
Public Class MouseDetector
    Implements IMessageFilter, IDisposable

    Public Event MouseLeftButtonClick(ByVal sender As Object, ByVal e As MouseEventArgs)
    Public Event MouseRightButtonClick(ByVal sender As Object, ByVal e As MouseEventArgs)

    Private Const WM_LBUTTONDOWN As Integer = &H201
    Private Const WM_RBUTTONDOWN As Integer = &H204
    Private Const WM_NCLBUTTONDOWN As Integer = &HA1
    Private Const WM_NCRBUTTONDOWN As Integer = &HA4

    Public Sub New()
        Application.AddMessageFilter(Me)
    End Sub

    ''' <summary>
    ''' Returns False always, so every message still reaches its control.
    ''' </summary>
    Public Function PreFilterMessage(ByRef m As Message) As Boolean Implements IMessageFilter.PreFilterMessage
        Select Case m.Msg
            Case WM_LBUTTONDOWN, WM_NCLBUTTONDOWN
                RaiseEvent MouseLeftButtonClick(Me, New MouseEventArgs(MouseButtons.Left, 1, Control.MousePosition.X, Control.MousePosition.Y, 0))
            Case WM_RBUTTONDOWN, WM_NCRBUTTONDOWN
                RaiseEvent MouseRightButtonClick(Me, New MouseEventArgs(MouseButtons.Right, 1, Control.MousePosition.X, Control.MousePosition.Y, 0))
        End Select
        Return False
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Application.RemoveMessageFilter(Me)
    End Sub
End Class
End Namespace
