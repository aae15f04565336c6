Option Explicit On
Option Strict On
Namespace UniversalConfigTool
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Log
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Log))
        Me.PathBut = New System.Windows.Forms.Button()
        Me.Path = New System.Windows.Forms.TextBox()
        Me.LabelPath = New System.Windows.Forms.Label()
        Me.StarBut = New System.Windows.Forms.Button()
        Me.LabelInfo = New System.Windows.Forms.Label()
        Me.BackgroundWorkerDownload = New System.ComponentModel.BackgroundWorker()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.DatePicker = New System.Windows.Forms.DateTimePicker()
        Me.LabelFrom = New System.Windows.Forms.Label()
        Me.TimePicker = New UniversalConfigTool.CustomDateTimePicker()
        Me.PCircle = New UniversalConfigTool.ProgressCircle()
        Me.SuspendLayout()
        '
        'PathBut
        '
        Me.PathBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.PathBut.BackgroundImage = CType(resources.GetObject("PathBut.BackgroundImage"), System.Drawing.Image)
        Me.PathBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PathBut.FlatAppearance.BorderSize = 0
        Me.PathBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.PathBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.PathBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PathBut.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PathBut.ForeColor = System.Drawing.Color.White
        Me.PathBut.Location = New System.Drawing.Point(700, 277)
        Me.PathBut.Name = "PathBut"
        Me.PathBut.Size = New System.Drawing.Size(85, 29)
        Me.PathBut.TabIndex = 11
        Me.PathBut.Text = "Buscar"
        Me.PathBut.UseVisualStyleBackColor = False
        '
        'Path
        '
        Me.Path.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Path.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Path.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Path.ForeColor = System.Drawing.Color.White
        Me.Path.Location = New System.Drawing.Point(375, 280)
        Me.Path.Name = "Path"
        Me.Path.Size = New System.Drawing.Size(299, 23)
        Me.Path.TabIndex = 10
        '
        'LabelPath
        '
        Me.LabelPath.BackColor = System.Drawing.Color.Transparent
        Me.LabelPath.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPath.ForeColor = System.Drawing.Color.White
        Me.LabelPath.Location = New System.Drawing.Point(372, 262)
        Me.LabelPath.Name = "LabelPath"
        Me.LabelPath.Size = New System.Drawing.Size(166, 15)
        Me.LabelPath.TabIndex = 9
        Me.LabelPath.Text = "Ruta de descarga:"
        '
        'StarBut
        '
        Me.StarBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.StarBut.BackgroundImage = CType(resources.GetObject("StarBut.BackgroundImage"), System.Drawing.Image)
        Me.StarBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.StarBut.FlatAppearance.BorderSize = 0
        Me.StarBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.StarBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.StarBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StarBut.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StarBut.ForeColor = System.Drawing.Color.White
        Me.StarBut.Location = New System.Drawing.Point(375, 326)
        Me.StarBut.Name = "StarBut"
        Me.StarBut.Size = New System.Drawing.Size(299, 41)
        Me.StarBut.TabIndex = 12
        Me.StarBut.Text = "Iniciar"
        Me.StarBut.UseVisualStyleBackColor = False
        '
        'LabelInfo
        '
        Me.LabelInfo.AutoSize = True
        Me.LabelInfo.BackColor = System.Drawing.Color.Transparent
        Me.LabelInfo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInfo.ForeColor = System.Drawing.Color.White
        Me.LabelInfo.Location = New System.Drawing.Point(756, 339)
        Me.LabelInfo.Name = "LabelInfo"
        Me.LabelInfo.Size = New System.Drawing.Size(105, 15)
        Me.LabelInfo.TabIndex = 14
        Me.LabelInfo.Text = "Sin comunicación."
        '
        'BackgroundWorkerDownload
        '
        Me.BackgroundWorkerDownload.WorkerReportsProgress = True
        '
        'DatePicker
        '
        Me.DatePicker.CalendarFont = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DatePicker.Location = New System.Drawing.Point(375, 221)
        Me.DatePicker.Name = "DatePicker"
        Me.DatePicker.Size = New System.Drawing.Size(234, 23)
        Me.DatePicker.TabIndex = 59
        '
        'LabelFrom
        '
        Me.LabelFrom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelFrom.BackColor = System.Drawing.Color.Transparent
        Me.LabelFrom.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFrom.ForeColor = System.Drawing.Color.White
        Me.LabelFrom.Location = New System.Drawing.Point(372, 203)
        Me.LabelFrom.Name = "LabelFrom"
        Me.LabelFrom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelFrom.Size = New System.Drawing.Size(166, 15)
        Me.LabelFrom.TabIndex = 177
        Me.LabelFrom.Text = "Descargar histórico desde:"
        '
        'TimePicker
        '
        Me.TimePicker.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.TimePicker.CalendarTitleBackColor = System.Drawing.SystemColors.Control
        Me.TimePicker.CalendarTitleForeColor = System.Drawing.SystemColors.ControlText
        Me.TimePicker.CustomFormat = "HH:mm"
        Me.TimePicker.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimePicker.ForeColor = System.Drawing.Color.White
        Me.TimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.TimePicker.Location = New System.Drawing.Point(615, 221)
        Me.TimePicker.Name = "TimePicker"
        Me.TimePicker.ShowUpDown = True
        Me.TimePicker.Size = New System.Drawing.Size(59, 23)
        Me.TimePicker.TabIndex = 176
        Me.TimePicker.Value = New Date(2007, 8, 28, 0, 0, 0, 0)
        '
        'PCircle
        '
        Me.PCircle.BackColor = System.Drawing.Color.Transparent
        Me.PCircle.CircleWeight = 5
        Me.PCircle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCircle.ForeColor = System.Drawing.Color.White
        Me.PCircle.Location = New System.Drawing.Point(703, 321)
        Me.PCircle.Name = "PCircle"
        Me.PCircle.Percentage = 0
        Me.PCircle.ProgressColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.PCircle.RemainderColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.PCircle.Size = New System.Drawing.Size(50, 50)
        Me.PCircle.TabIndex = 38
        '
        'Log
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1200, 567)
        Me.Controls.Add(Me.LabelFrom)
        Me.Controls.Add(Me.TimePicker)
        Me.Controls.Add(Me.DatePicker)
        Me.Controls.Add(Me.PCircle)
        Me.Controls.Add(Me.LabelInfo)
        Me.Controls.Add(Me.StarBut)
        Me.Controls.Add(Me.PathBut)
        Me.Controls.Add(Me.Path)
        Me.Controls.Add(Me.LabelPath)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Log"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Blank"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PathBut As System.Windows.Forms.Button
    Friend WithEvents Path As System.Windows.Forms.TextBox
    Friend WithEvents LabelPath As System.Windows.Forms.Label
    Friend WithEvents StarBut As System.Windows.Forms.Button
    Friend WithEvents LabelInfo As System.Windows.Forms.Label
    Friend WithEvents BackgroundWorkerDownload As System.ComponentModel.BackgroundWorker
    Friend WithEvents PCircle As UniversalConfigTool.ProgressCircle
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents DatePicker As System.Windows.Forms.DateTimePicker
    Public WithEvents TimePicker As UniversalConfigTool.CustomDateTimePicker
    Friend WithEvents LabelFrom As System.Windows.Forms.Label
End Class
End Namespace
