' Declares a Windows Forms window whose fields hold its combo boxes, labels, group boxes, panels,
' buttons and CustomCheckBox controls, plus three private Short values and a lock object. The
' constructor runs InitializeComponent. Dispose releases the components container before the base
' form does its own cleanup.
Namespace UniversalConfigTool
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class E_Analog
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents fields stay Nothing, and their Handles clauses stay inactive, until assigned, so
    ''' InitializeComponent must run before any control field is used.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The container is disposed only on an explicit Dispose call, where disposing is True;
            ' on the finalizer path other managed objects may already be finalized, so it is left
            ' alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The Finally makes the base Form release its handle and child controls even if
            ' disposing the container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers bind through Handles clauses to whatever control is assigned to
    ''' each field.
    ''' </summary>
    Friend WithEvents ComboSensitivity As System.Windows.Forms.ComboBox
    Friend WithEvents LabelSensitivity As System.Windows.Forms.Label
    Friend WithEvents LabelTransient As System.Windows.Forms.Label
    Friend WithEvents Ayuda As System.Windows.Forms.GroupBox
    Friend WithEvents Help As System.Windows.Forms.TextBox
    Friend WithEvents Linea1 As System.Windows.Forms.Panel
    Friend WithEvents Linea2 As System.Windows.Forms.Panel
    Friend WithEvents Linea3 As System.Windows.Forms.Panel
    Friend WithEvents ComboPeriodoGrupoSeleccionado As System.Windows.Forms.ComboBox
    Friend WithEvents FrameFlag As System.Windows.Forms.GroupBox
    Friend WithEvents FlagCombo As System.Windows.Forms.ComboBox
    Friend WithEvents LabelFlag As System.Windows.Forms.Label
    Friend WithEvents FrameHorario As System.Windows.Forms.GroupBox
    Friend WithEvents LabelFinal As System.Windows.Forms.Label
    Friend WithEvents HorarioHabil As CustomCheckBox
    Friend WithEvents CheckDom As CustomCheckBox
    Friend WithEvents CheckSab As CustomCheckBox
    Friend WithEvents CheckVie As CustomCheckBox
    Friend WithEvents CheckJue As CustomCheckBox
    Friend WithEvents CheckMie As CustomCheckBox
    Friend WithEvents CheckMar As CustomCheckBox
    Friend WithEvents LabelInicio As System.Windows.Forms.Label
    Friend WithEvents CheckLun As CustomCheckBox
    Friend WithEvents ButtonWiz As System.Windows.Forms.Button
    Friend WithEvents FrameConversionP As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxFE_Press As System.Windows.Forms.ComboBox
    Friend WithEvents LabelUnitPress As System.Windows.Forms.Label
    Friend WithEvents LabelFE_Press As System.Windows.Forms.Label
    Friend WithEvents ComboBoxUnitPress As System.Windows.Forms.ComboBox
    Private Index As Short
    Private ConfSelect As Short
    Private IntSelect As Short 'Interface al EfectoSel que usa ConfSelect
    ''' <summary>
    ''' DataLock is a separate Object per form instance, so any SyncLock on it excludes only threads
    ''' working on this same form.
    ''' </summary>
    Private DataLock As New Object
    Friend WithEvents FrameConvAux As GroupBox
    Friend WithEvents ButtonCal As Button
    Friend WithEvents Linea10 As Panel
    Friend WithEvents Linea11 As Panel
    Friend WithEvents Linea12 As Panel
    Friend WithEvents ButtonNameWiz As Button
End Class
End Namespace
