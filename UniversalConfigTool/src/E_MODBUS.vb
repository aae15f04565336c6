' Declares a Windows Forms dialog with its child controls as event-bound fields and a few state
' fields. The constructor creates the controls, and the Dispose override releases the designer's
' component container before the base form cleans up.
Imports System.Windows.Forms
Imports System.Threading
Imports System.ComponentModel

Imports System.Net.Sockets
Imports System.IO.Ports

Namespace UniversalConfigTool
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class E_MODBUS
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handler methods attach to these controls through Handles clauses; each field
    ''' stays Nothing until InitializeComponent assigns it.
    ''' </summary>
    Friend WithEvents Linea2 As System.Windows.Forms.Panel
    Friend WithEvents mbTCP As CustomRadioButton
    Friend WithEvents mbRTU As CustomRadioButton
    Friend WithEvents PanelRTU As System.Windows.Forms.Panel
    Friend WithEvents ComboServIndex As System.Windows.Forms.ComboBox
    Friend WithEvents LabelServer As System.Windows.Forms.Label
    Friend WithEvents GroupBoxConfigGeneralModbusTcp As System.Windows.Forms.GroupBox
    Friend WithEvents ListaServidores As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents LabelServIP As System.Windows.Forms.Label
    Friend WithEvents Borrar As System.Windows.Forms.Button
    Friend WithEvents Anadir As System.Windows.Forms.Button
    Friend WithEvents LabelServName As System.Windows.Forms.Label
    Friend WithEvents BoxServName As System.Windows.Forms.TextBox
    Friend WithEvents BoxServIP As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mbDisable As CustomRadioButton
    Friend WithEvents mbServTCP As CustomRadioButton
    Friend WithEvents LabelMbTo As System.Windows.Forms.Label
    Friend WithEvents ComboTO As System.Windows.Forms.ComboBox

    Dim Index As Short
    Dim ConfSelect As Short

    Private DataLock As New Object()

    Private mbSrvSocketNum As Integer

    ''' <summary>
    ''' InitializeComponent must run before any code touches the control fields.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block ensures the base form is disposed even if disposing the container
        ' throws.
        Try
            ' When disposing is False, the call comes from finalization, so managed components are
            ' left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
End Namespace
