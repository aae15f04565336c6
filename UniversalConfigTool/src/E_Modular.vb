Imports System.IO.Ports
Imports System.Data.OleDb
Imports System.Threading
Imports System.Web
Imports System.ComponentModel
Imports System.Windows.Forms.DataVisualization.Charting


Namespace UniversalConfigTool
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class E_Modular
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents T_CheckJue As UniversalConfigTool.CustomCheckBox
    Friend WithEvents T_CheckMie As UniversalConfigTool.CustomCheckBox
    Friend WithEvents T_CheckMar As UniversalConfigTool.CustomCheckBox
    Friend WithEvents T_LabelInicio As System.Windows.Forms.Label
    Friend WithEvents T_CheckLun As UniversalConfigTool.CustomCheckBox
    ''' <summary>
    ''' The AO_ conversion fields repeat the A_ set, IE, FE, EqIE and EqFE, so the two pages can be
    ''' read and filled by matching names. AO_ has no alarm, flag or schedule controls.
    ''' </summary>
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents AO_FrameNombre As System.Windows.Forms.GroupBox
    Friend WithEvents AO_Nombre As System.Windows.Forms.TextBox
    Friend WithEvents AO_FrameUnidad As System.Windows.Forms.GroupBox
    Friend WithEvents AO_Unidad As System.Windows.Forms.TextBox
    Friend WithEvents AO_FrameConversion As System.Windows.Forms.GroupBox
    Friend WithEvents AO_EqFE As System.Windows.Forms.TextBox
    Friend WithEvents AO_EqIE As System.Windows.Forms.TextBox
    Friend WithEvents AO_Label4 As System.Windows.Forms.Label
    Friend WithEvents AO_Label3 As System.Windows.Forms.Label
    Friend WithEvents AO_FE As System.Windows.Forms.TextBox
    Friend WithEvents AO_Label2 As System.Windows.Forms.Label
    Friend WithEvents AO_IE As System.Windows.Forms.TextBox
    Friend WithEvents AO_Label1 As System.Windows.Forms.Label

#Region "Variables globales"

    ''' <summary>
    ''' This starts as False when the form is created, until code sets it.
    ''' </summary>
    Private FocusOnMe As Boolean 'Para marcar si la ventana está en primer plano o no
    ''' <summary>
    ''' One Short holds the number for all three input kinds, so only one input can be tracked at a
    ''' time, and no number above 32767 fits.
    ''' </summary>
    Private Index As Short       'Aquí almaceno el número de la E_Analog/E_Qdi/E_Digital que estoy testeando
    ''' <summary>
    ''' This starts at 0 when the form is created, as do the Q_, A_ and T_ selections below.
    ''' </summary>
    Private D_ConfSelect As Short    'Aquí guardo la configuración elegida por el usuario para la entrada digital
    ''' <summary>
    ''' This starts as False, so until it is set the input is treated as not normally closed.
    ''' </summary>
    Private D_NormalyClosed As Boolean
    Private Q_ConfSelect As Short    'Aquí guardo la configuración elegida por el usuario para el caudalímetro
    Private A_ConfSelect As Short    'Aquí guardo la configuración elegida por el usuario para la analógica
    ''' <summary>
    ''' The field starts at 0, which is neither 1 nor 2, so code that reads it before an interface
    ''' has been chosen gets a value that matches neither option.
    ''' </summary>
    Private A_IntSelect As Short  'Sólo para REC835. Aquí almaceno el tipo de entrada. 1 = 0-10; 2 = 4-20
    Private T_ConfSelect As Short    'Aquí guardo la configuración elegida por el usuario para la tarifa

    ''' <summary>
    ''' This starts as False, so no total edit is assumed until the user asks for one.
    ''' </summary>
    Private TotalEdit As Boolean 'Booleano que va a indicar si el usuario quiere hacer la suma total o no
    ''' <summary>
    ''' Nothing is assigned to DataLock here. SyncLock throws on Nothing, so an object has to be
    ''' stored in it before any SyncLock uses it, and it must not be replaced while a lock on it is
    ''' held.
    ''' </summary>
    Private DataLock As Object
    ''' <summary>
    ''' This starts as False when the form is created.
    ''' </summary>
    Private DO_primera_vez_cargado2 As Boolean
#End Region

End Class
End Namespace
