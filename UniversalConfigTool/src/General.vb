' Declares part of a Windows Forms form. The constructor builds the designer controls, and Dispose
' frees the designer's component container before the base form cleans up. The remaining fields
' hold controls for APN, FTP and Wi-Fi settings, plus flags and values for serial or Bluetooth
' communication, a two-level table of mobile operators, fixed server endpoints and a lock object.
Imports System.ComponentModel
Imports System.Web

Imports iTalk.iTalk_SerialCom
Imports wclBluetooth
Imports wclCommon
Imports wclCommunication

Namespace UniversalConfigTool
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class General
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent must run before any code touches the control fields, because fields
    ''' declared without New stay Nothing until they are assigned.
    ''' </summary>
    Public Sub New()
        ' Llamada necesaria para el diseñador.
        InitializeComponent()
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
    End Sub

    ' Descargar después de desechar.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(disposing As Boolean)
        ' The Finally block makes sure the base form is disposed even if disposing the container
        ' throws.
        Try
            ' Components are freed only on explicit disposal (disposing True), and only if the
            ' container was ever created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    ' Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer
    ' Holds the map of ConfigurarPosicionGeografica, which shows and hides it.
    Friend PanelContenedorMapa As New System.Windows.Forms.Panel
    ''' <summary>
    ''' WithEvents lets Handles clauses attach to these controls, and assigning a new control to a
    ''' field moves those handlers to it.
    ''' </summary>
    Friend WithEvents ComboBoxCountryOperators As System.Windows.Forms.ComboBox
    Friend WithEvents TextAPNUserName As System.Windows.Forms.TextBox
    Friend WithEvents TextAPNServer As System.Windows.Forms.TextBox
    Friend WithEvents TextAPNPassword As System.Windows.Forms.TextBox
    Friend WithEvents LabelAPNPassword As System.Windows.Forms.Label
    Friend WithEvents LabelAPNUserName As System.Windows.Forms.Label
    Friend WithEvents LabelOwn As System.Windows.Forms.Label
    Friend WithEvents TextFTPUser As System.Windows.Forms.TextBox
    Friend WithEvents LabelFTPUser As System.Windows.Forms.Label
    Friend WithEvents LabelPort As System.Windows.Forms.Label
    Friend WithEvents TextPort As System.Windows.Forms.TextBox
    Friend WithEvents CheckFTPS As UniversalConfigTool.CustomCheckBox
    Friend WithEvents LinkFW9 As System.Windows.Forms.LinkLabel
    Friend WithEvents ImagenWifi1 As System.Windows.Forms.PictureBox
    Friend WithEvents ImagenWifi2 As System.Windows.Forms.PictureBox
    Friend WithEvents ImagenWifi3 As System.Windows.Forms.PictureBox
    Friend WithEvents LabelWifi As System.Windows.Forms.Label
    Friend WithEvents ImagenWifi0 As System.Windows.Forms.PictureBox
    Friend WithEvents imgShowPass As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBoxInfoNoCon As System.Windows.Forms.GroupBox
    Friend WithEvents LabelOperNoCon As System.Windows.Forms.Label
    Friend WithEvents ButtonBatRst As System.Windows.Forms.Button

    ' Comunicaciones
    Private ReadConfFlag As Boolean
    Private WriteConfFlag As Boolean
    Private StartCommsFlag As Boolean
    Private CloseCommsFlag As Boolean
    Private BtDiscoverInProgress As Boolean
    Private UpdateForm As Boolean

    Private COM_BLE As Boolean
    Private RaltefenBleDev As New Dictionary(Of Integer, Integer)
    Private ComPort As Byte
    Private ModemAddress As String


    '--------------------------------
    '       BASE DE DATOS
    '--------------------------------

    Private MobileOperatorsData As New Dictionary(Of String, Dictionary(Of String, MobileOperatorData))

    'DATOS MODEM GSM que tenemos que extraer por consola
    Private ComStatText As String
    Private ComStatProgress As Integer

    ' Thread cerrado correctamente
    Private ComThreadClose As Boolean = False

    ' SERVER URLs
#Region "Server Urls"
    ''' <summary>
    ''' Ports are kept as strings, so they can be joined with the host without conversion.
    ''' </summary>
    Private Const IP_ZenrilinWebRaltefen As String = "config-server.example"
    Private Const Port_NoTLS_ZenrilinWebRaltefen As String = "8080"
    Private Const Port_TLS_ZenrilinWebRaltefen As String = "4040"

    Private Const IP_ZenrilinWebCymeto As String = "203.0.113.34"
    Private Const Port_NoTLS_ZenrilinWebCymeto As String = "80"

#End Region


    ' Locks
    Private DataLock As New Object

End Class
End Namespace
