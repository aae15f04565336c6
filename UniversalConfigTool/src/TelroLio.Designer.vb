Namespace UniversalConfigTool
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TelroLio
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Titulo = New System.Windows.Forms.Label()
        Me.FrameOff = New System.Windows.Forms.GroupBox()
        Me.ComboSamples = New System.Windows.Forms.ComboBox()
        Me.ComboT_OFF = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LabelFreq = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LabelOff = New System.Windows.Forms.Label()
        Me.FrameRatio = New System.Windows.Forms.GroupBox()
        Me.TextRatio = New System.Windows.Forms.TextBox()
        Me.LabelRatio = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.FrameOff.SuspendLayout
        Me.FrameRatio.SuspendLayout
        Me.SuspendLayout
        '
        'Titulo
        '
        Me.Titulo.AutoSize = true
        Me.Titulo.BackColor = System.Drawing.Color.Transparent
        Me.Titulo.Location = New System.Drawing.Point(289, 9)
        Me.Titulo.Name = "Titulo"
        Me.Titulo.Size = New System.Drawing.Size(112, 15)
        Me.Titulo.TabIndex = 0
        Me.Titulo.Text = "Proteccion catodica"
        '
        'FrameOff
        '
        Me.FrameOff.BackColor = System.Drawing.Color.Transparent
        Me.FrameOff.Controls.Add(Me.ComboSamples)
        Me.FrameOff.Controls.Add(Me.ComboT_OFF)
        Me.FrameOff.Controls.Add(Me.Label3)
        Me.FrameOff.Controls.Add(Me.LabelFreq)
        Me.FrameOff.Controls.Add(Me.Label4)
        Me.FrameOff.Controls.Add(Me.LabelOff)
        Me.FrameOff.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameOff.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183,Byte),Integer), CType(CType(183,Byte),Integer), CType(CType(183,Byte),Integer))
        Me.FrameOff.Location = New System.Drawing.Point(28, 120)
        Me.FrameOff.Name = "FrameOff"
        Me.FrameOff.Size = New System.Drawing.Size(692, 93)
        Me.FrameOff.TabIndex = 1
        Me.FrameOff.TabStop = false
        Me.FrameOff.Text = "Configuración medidas OFF"
        '
        'ComboSamples
        '
        Me.ComboSamples.BackColor = System.Drawing.Color.FromArgb(CType(CType(72,Byte),Integer), CType(CType(72,Byte),Integer), CType(CType(72,Byte),Integer))
        Me.ComboSamples.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboSamples.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboSamples.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183,Byte),Integer), CType(CType(183,Byte),Integer), CType(CType(183,Byte),Integer))
        Me.ComboSamples.FormattingEnabled = true
        Me.ComboSamples.Location = New System.Drawing.Point(467, 37)
        Me.ComboSamples.Name = "ComboSamples"
        Me.ComboSamples.Size = New System.Drawing.Size(66, 23)
        Me.ComboSamples.TabIndex = 7
        '
        'ComboT_OFF
        '
        Me.ComboT_OFF.BackColor = System.Drawing.Color.FromArgb(CType(CType(72,Byte),Integer), CType(CType(72,Byte),Integer), CType(CType(72,Byte),Integer))
        Me.ComboT_OFF.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboT_OFF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboT_OFF.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183,Byte),Integer), CType(CType(183,Byte),Integer), CType(CType(183,Byte),Integer))
        Me.ComboT_OFF.FormattingEnabled = true
        Me.ComboT_OFF.Location = New System.Drawing.Point(168, 37)
        Me.ComboT_OFF.Name = "ComboT_OFF"
        Me.ComboT_OFF.Size = New System.Drawing.Size(56, 23)
        Me.ComboT_OFF.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.AutoSize = true
        Me.Label3.Location = New System.Drawing.Point(541, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(22, 15)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Hz"
        '
        'LabelFreq
        '
        Me.LabelFreq.Location = New System.Drawing.Point(320, 40)
        Me.LabelFreq.Name = "LabelFreq"
        Me.LabelFreq.Size = New System.Drawing.Size(148, 20)
        Me.LabelFreq.TabIndex = 4
        Me.LabelFreq.Text = "Frecuencia de muestreo:"
        Me.LabelFreq.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.AutoSize = true
        Me.Label4.Location = New System.Drawing.Point(233, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(26, 15)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Sec"
        '
        'LabelOff
        '
        Me.LabelOff.Location = New System.Drawing.Point(105, 40)
        Me.LabelOff.Name = "LabelOff"
        Me.LabelOff.Size = New System.Drawing.Size(64, 20)
        Me.LabelOff.TabIndex = 2
        Me.LabelOff.Text = "T_OFF:"
        Me.LabelOff.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'FrameRatio
        '
        Me.FrameRatio.BackColor = System.Drawing.Color.Transparent
        Me.FrameRatio.Controls.Add(Me.TextRatio)
        Me.FrameRatio.Controls.Add(Me.LabelRatio)
        Me.FrameRatio.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameRatio.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183,Byte),Integer), CType(CType(183,Byte),Integer), CType(CType(183,Byte),Integer))
        Me.FrameRatio.Location = New System.Drawing.Point(28, 249)
        Me.FrameRatio.Name = "FrameRatio"
        Me.FrameRatio.Size = New System.Drawing.Size(692, 93)
        Me.FrameRatio.TabIndex = 2
        Me.FrameRatio.TabStop = false
        Me.FrameRatio.Text = "Conversion voltaje shunt / amperios"
        '
        'TextRatio
        '
        Me.TextRatio.BackColor = System.Drawing.Color.FromArgb(CType(CType(72,Byte),Integer), CType(CType(72,Byte),Integer), CType(CType(72,Byte),Integer))
        Me.TextRatio.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextRatio.Font = New System.Drawing.Font("Segoe UI Semibold", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.TextRatio.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183,Byte),Integer), CType(CType(183,Byte),Integer), CType(CType(183,Byte),Integer))
        Me.TextRatio.Location = New System.Drawing.Point(345, 37)
        Me.TextRatio.Name = "TextRatio"
        Me.TextRatio.Size = New System.Drawing.Size(75, 23)
        Me.TextRatio.TabIndex = 4
        '
        'LabelRatio
        '
        Me.LabelRatio.Location = New System.Drawing.Point(261, 40)
        Me.LabelRatio.Name = "LabelRatio"
        Me.LabelRatio.Size = New System.Drawing.Size(73, 15)
        Me.LabelRatio.TabIndex = 3
        Me.LabelRatio.Text = "Coeficiente:"
        Me.LabelRatio.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'TelroLio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7!, 15!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(35,Byte),Integer), CType(CType(35,Byte),Integer), CType(CType(35,Byte),Integer))
        Me.ClientSize = New System.Drawing.Size(1200, 567)
        Me.Controls.Add(Me.FrameRatio)
        Me.Controls.Add(Me.FrameOff)
        Me.Controls.Add(Me.Titulo)
        Me.DoubleBuffered = true
        Me.Font = New System.Drawing.Font("Segoe UI Semibold", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183,Byte),Integer), CType(CType(183,Byte),Integer), CType(CType(183,Byte),Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "TelroLio"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Blank"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.FrameOff.ResumeLayout(false)
        Me.FrameOff.PerformLayout
        Me.FrameRatio.ResumeLayout(false)
        Me.FrameRatio.PerformLayout
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
    Friend WithEvents Titulo As System.Windows.Forms.Label
    Friend WithEvents FrameOff As System.Windows.Forms.GroupBox
    Friend WithEvents ComboSamples As System.Windows.Forms.ComboBox
    Friend WithEvents ComboT_OFF As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LabelFreq As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LabelOff As System.Windows.Forms.Label
    Friend WithEvents FrameRatio As System.Windows.Forms.GroupBox
    Friend WithEvents TextRatio As System.Windows.Forms.TextBox
    Friend WithEvents LabelRatio As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
End Namespace
