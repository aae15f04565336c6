' Declares the controls of a Windows Forms window and handles its disposal; it is one partial part
' of the form class. The constructor calls InitializeComponent before anything else, so the
' control fields below are set only after that call. Disposal releases the components container
' first and then the base form.
Namespace UniversalConfigTool
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class E_OneWire
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on an explicit Dispose, where disposing is True, and
            ' only if the container was ever created, so it may be Nothing.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs in Finally, so the base form and its child controls are still disposed even if
            ' disposing the container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets other parts of this partial class attach event handlers to these controls
    ''' with Handles clauses.
    ''' </summary>
    Friend WithEvents _Digit_MAT_15 As System.Windows.Forms.Label
    Friend WithEvents _Digit_RMAT_0 As System.Windows.Forms.Label
    Friend WithEvents _Digit_RMAT_1 As System.Windows.Forms.Label
    Friend WithEvents _Digit_RMAT_2 As System.Windows.Forms.Label
    Friend WithEvents _Digit_RMAT_3 As System.Windows.Forms.Label
    Friend WithEvents _Digit_RMAT_4 As System.Windows.Forms.Label
    Friend WithEvents _Digit_RMAT_5 As System.Windows.Forms.Label
    Friend WithEvents _Digit_RMAT_6 As System.Windows.Forms.Label
    Friend WithEvents _Digit_RMAT_7 As System.Windows.Forms.Label
    Friend WithEvents _Digit_RMAT_8 As System.Windows.Forms.Label
    Friend WithEvents _Digit_RMAT_9 As System.Windows.Forms.Label
    Friend WithEvents _Digit_RMAT_10 As System.Windows.Forms.Label
    Friend WithEvents _Digit_RMAT_11 As System.Windows.Forms.Label
    Friend WithEvents _Digit_RMAT_12 As System.Windows.Forms.Label
    Friend WithEvents _Digit_RMAT_13 As System.Windows.Forms.Label
    Friend WithEvents _Digit_RMAT_14 As System.Windows.Forms.Label
    Friend WithEvents _Digit_RMAT_15 As System.Windows.Forms.Label
    Friend WithEvents FrameAlturaSondaNivel As System.Windows.Forms.GroupBox
    Friend WithEvents T1 As System.Windows.Forms.Label
    Friend WithEvents ComboFiltrado As System.Windows.Forms.ComboBox
    Friend WithEvents LabelFiltrado As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents AlturaSondaNivel As System.Windows.Forms.TextBox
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

    ''' <summary>
    ''' These Short fields start at zero for each new form instance until code assigns them.
    ''' </summary>
    Dim Index As Short
    Dim ConfSelect As Short
    Dim IntSelect As Short
    ''' <summary>
    ''' Each form instance gets its own new object here, so any SyncLock on it serialises work only
    ''' within that one form.
    ''' </summary>
    Dim DataLock As New Object

    Public Sub New()
        InitializeComponent()
    End Sub
End Class
End Namespace
