Imports System.Threading
Imports wclCommunication
Imports System.Resources
Imports wclBluetooth

Namespace UniversalConfigTool
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class T_Real
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Being Private, only code in T_Real can read or set this flag. As a Boolean field it starts
    ''' as False.
    ''' </summary>
    Private FocusOnMe As Boolean

    'Se usan para avitar problemas de rearme durante las actualizaciones:
    Dim UpdateAnFlag, Update1WFlag, UpdateMBFlag As Boolean
End Class
End Namespace
