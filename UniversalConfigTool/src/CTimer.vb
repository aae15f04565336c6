' Designer-managed part of a Windows Forms window, holding its component container and disposing
' it along with the form.
Imports <xmlns:ns="Config.xsd">
Imports WUC
Namespace UniversalConfigTool
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CTimer
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    ' Variables de clase
    Private Index As Short

    Dim DataLock As New Object()

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components stays Nothing when the designer adds none, so it is checked first.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base form is still disposed if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
End Namespace
