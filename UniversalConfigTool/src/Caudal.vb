' Declares a Windows Forms form whose constructor builds its controls through InitializeComponent
' and whose Dispose frees the component container before disposing the base form. Its controls are
' declared WithEvents, so event handlers can attach to them.
Option Strict On
Option Explicit On

Namespace UniversalConfigTool
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Caudal
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes sure the base form is disposed even if freeing the components throws.
        Try
            ' The container is freed only on an explicit Dispose, not during finalization, and
            ' only if it was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LabelInicio As Label
    Friend WithEvents CheckLun As CustomCheckBox
    Friend WithEvents ButtonNameWiz As Button
    Friend WithEvents GroupBidir0 As GroupBox
    Friend WithEvents LabelBidir0B As Label
    Friend WithEvents LabelBidir0A As Label
    Friend WithEvents CheckBidir0 As CustomCheckBox
    Friend WithEvents GroupBidir2 As GroupBox
    Friend WithEvents LabelBidir2B As Label
    Friend WithEvents LabelBidir2A As Label
    Friend WithEvents CheckBidir2 As CustomCheckBox

#Region "Variables"

    Private Index As Short
    Private ConfSelect As Short
    Private IntSelect As Short
    Private PreOnLine As Boolean
    Private TotalEdit As Boolean

    ''' <summary>
    ''' A private object created once per form instance, usable as a SyncLock target.
    ''' </summary>
    Private DataLock As Object = New Object()

    ''' <summary>
    ''' Five distinct consecutive values, 0 through 4.
    ''' </summary>
    Private Const P1L As Short = 0
    Private Const P10L As Short = 1
    Private Const P100L As Short = 2
    Private Const P1m3 As Short = 3
    Private Const P10m3 As Short = 4

#End Region
End Class
End Namespace
