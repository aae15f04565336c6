' Declares a Windows Forms dialog made of group boxes, labels, an edit button and two sets of
' custom check boxes, told apart by a _2 or _3 suffix. Each control sits in a WithEvents field so
' event handlers can attach through Handles clauses. The constructor runs InitializeComponent, and
' these fields stay Nothing until it has run. Dispose releases the component container and then
' hands off to the base form.
Namespace UniversalConfigTool
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MTimer
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes MyBase.Dispose run even if disposing the container throws.
        Try
            ' The container is released only on explicit disposal (disposing True), not from a
            ' finalizer. The Nothing check covers a form whose container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' With WithEvents, assigning a new control to one of these fields moves its Handles-bound
    ''' handlers to that control.
    ''' </summary>
    Friend WithEvents _Check10_3 As CustomCheckBox
    Friend WithEvents _Check9_3 As CustomCheckBox
    Friend WithEvents _Check8_3 As CustomCheckBox
    Friend WithEvents _Check7_3 As CustomCheckBox
    Friend WithEvents _Check6_3 As CustomCheckBox
    Friend WithEvents _Check5_3 As CustomCheckBox
    Friend WithEvents _Check4_3 As CustomCheckBox
    Friend WithEvents _Check3_3 As CustomCheckBox
    Friend WithEvents _Check2_3 As CustomCheckBox
    Friend WithEvents _Check1_3 As CustomCheckBox
    Friend WithEvents _Label5_3 As System.Windows.Forms.Label
    Friend WithEvents _TimerHabil_3 As CustomCheckBox
    Friend WithEvents _FrameTimer_2 As System.Windows.Forms.GroupBox
    Friend WithEvents _FrameAcciones_2 As System.Windows.Forms.GroupBox
    Friend WithEvents _BotonEditar_2 As System.Windows.Forms.Button
    Friend WithEvents _FrameHorario_2 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The _2 set holds thirty-two numbered check boxes, while the _3 set holds ten.
    ''' </summary>
    Friend WithEvents _Check32_2 As CustomCheckBox
    Friend WithEvents _Check31_2 As CustomCheckBox
    Friend WithEvents _Check30_2 As CustomCheckBox
    Friend WithEvents _Check29_2 As CustomCheckBox
    Friend WithEvents _Check28_2 As CustomCheckBox
    Friend WithEvents _Check27_2 As CustomCheckBox
    Friend WithEvents _Check26_2 As CustomCheckBox
    Friend WithEvents _Check25_2 As CustomCheckBox
    Friend WithEvents _Check24_2 As CustomCheckBox
    Friend WithEvents _Check23_2 As CustomCheckBox
    Friend WithEvents _Check22_2 As CustomCheckBox
    Friend WithEvents _Check21_2 As CustomCheckBox
    Friend WithEvents _Check20_2 As CustomCheckBox
    Friend WithEvents _Check19_2 As CustomCheckBox
    Friend WithEvents _Check18_2 As CustomCheckBox
    Friend WithEvents _Check17_2 As CustomCheckBox
    Friend WithEvents _Check16_2 As CustomCheckBox
    Friend WithEvents _Check15_2 As CustomCheckBox
    Friend WithEvents _Check14_2 As CustomCheckBox
    Friend WithEvents _Check13_2 As CustomCheckBox
    Friend WithEvents _Check12_2 As CustomCheckBox
    Friend WithEvents _Check11_2 As CustomCheckBox
    Friend WithEvents _Check10_2 As CustomCheckBox
    Friend WithEvents _Check9_2 As CustomCheckBox
    Friend WithEvents _Check8_2 As CustomCheckBox
    Friend WithEvents _Check7_2 As CustomCheckBox
    Friend WithEvents _Check6_2 As CustomCheckBox
    Friend WithEvents _Check5_2 As CustomCheckBox
    Friend WithEvents _Check4_2 As CustomCheckBox
    Friend WithEvents _Check3_2 As CustomCheckBox
    Friend WithEvents _Check2_2 As CustomCheckBox
    Friend WithEvents _Check1_2 As CustomCheckBox
    Friend WithEvents _Label5_2 As System.Windows.Forms.Label
    Friend WithEvents _TimerHabil_2 As CustomCheckBox

    ''' <summary>
    ''' As a Short, Index starts at 0 and is limited to -32768 through 32767.
    ''' </summary>
    Private Index As Short
    ''' <summary>
    ''' Each form instance gets its own lock object, so a SyncLock on it does not block other
    ''' instances.
    ''' </summary>
    Private DataLock As New Object

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
End Namespace
