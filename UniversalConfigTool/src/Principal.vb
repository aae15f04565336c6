Imports System.IO.Ports
Imports System.Threading
Imports System.Web
Imports System.ComponentModel
Imports System.ComponentModel.Design
Imports System.Windows.Forms.Design

Namespace UniversalConfigTool
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Principal
    Inherits System.Windows.Forms.Form

    ' Bibliografía utilizada: 
    '   https://www.youtube.com/watch?v=H9q4T9xLFJo
    '   https://www.youtube.com/watch?v=-GeixHXHY-U

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents BtnModeloNemosLPPlus As System.Windows.Forms.Button
    Friend WithEvents BtnModeloHermesM103 As System.Windows.Forms.Button
    Friend WithEvents BtnModeloNemosN100Plus As System.Windows.Forms.Button
    Friend WithEvents PanelIdioma As DoubleBufferFlowLayoutPanel
    Friend WithEvents BtnEspanol As Button
    Friend WithEvents BtnEnglish As Button
    Friend WithEvents BtnPortugues As Button
    Friend WithEvents BtnItaliano As Button
    Friend WithEvents BtnSeleccionIdioma As Button
    Friend WithEvents LedBusy As Panel
    Friend WithEvents Linea2 As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Panel1 As Panel
    ''' <summary>
    ''' This starts as Nothing, so any use has to allow for no form having been set yet.
    ''' </summary>
    Private formulario_actual_ As System.Windows.Forms.Form = Nothing
    Public Property formulario_actual As System.Windows.Forms.Form
        Get
            Return formulario_actual_
        End Get
        Set(value As System.Windows.Forms.Form)
            formulario_actual_ = value
            ' Mono raises a maximized MDI child with Activate, not with BringToFront. It raises
            ' Deactivate for the page on top only while that page has the focus, and Activated
            ' only while the new page has none of its controls focused: passing the focus through
            ' the new page to the page on top sees to both.
            If ActiveMdiChild IsNot Nothing AndAlso value IsNot Nothing AndAlso value.Visible Then
                ActiveControl = value
                ActiveControl = ActiveMdiChild
            End If
            If value IsNot Nothing AndAlso value.Visible Then value.Activate()
        End Set
    End Property

    Private LedTxDownC As Integer
    Private LedRxDownC As Integer

    Public RefreshCount As Int32        ' Contador para controlar el intervalo de actualización de parámetros. Coincide con el intervalo de tiempo del TimerLed
    Public RefreshShow As Boolean = False   ' Para conseguir que el estado del LED RX no quede parpadeando

    Private navegacion_activada As Boolean = True       ' Si no está activada, no se permite que el usuario pulse navegar
    Private permitir_cambio_modelo As Boolean = True    ' Si no está activada, no se permite que el usuario cambie de modelo

    ''' <summary>
    ''' Only this object's identity matters for locking. Reassigning it would let two callers lock
    ''' different objects and run at the same time.
    ''' </summary>
    Dim DataLock As Object = New Object()

    Dim LogoFocus As New PictureBox
    Dim LogoNoFocus As New PictureBox

#Region "Controles propios"

    Public ultima_version_disponible_online As String = "" ' Contiene el último resultado obtenido al consultar la última versión disponible online

#End Region

    Public CanalesGU As String = ""

    ''' <summary>
    ''' This reads a 32-bit window value, such as the style, for the given index. It goes through
    ''' the ANSI entry point with Integer marshalling.
    ''' </summary>
    Private Declare Function GetWindowLong Lib "user32" _
    Alias "GetWindowLongA" _
    (ByVal handle As IntPtr, _
    ByVal nIndex As Integer) As Integer

    ''' <summary>
    ''' This writes a 32-bit window value for the given index and returns the previous one. A return
    ''' of zero can also mean the call failed.
    ''' </summary>
    Private Declare Function SetWindowLong Lib "user32" _
    Alias "SetWindowLongA" (ByVal handle As IntPtr, _
     ByVal nIndex As Integer, _
      ByVal dwNewLong As Integer) As Integer

    ''' <summary>
    ''' InitializeComponent must come first, because every control field is Nothing until it runs.
    ''' Any code added here that touches a control has to go after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes the base Dispose run even if disposing the components throws, so the
        ' window handle is still released.
        Try
            ' components stays Nothing when no designer component needed a container, so it is
            ' checked before use.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
End Namespace
