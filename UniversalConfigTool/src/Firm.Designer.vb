Namespace UniversalConfigTool
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Firm
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Firm))
        Me.LabelFirm = New System.Windows.Forms.Label()
        Me.FirmPath = New System.Windows.Forms.TextBox()
        Me.FirmBut = New System.Windows.Forms.Button()
        Me.LoaderBut = New System.Windows.Forms.Button()
        Me.LoaderPath = New System.Windows.Forms.TextBox()
        Me.LabelLoader = New System.Windows.Forms.Label()
        Me.StarBut = New System.Windows.Forms.Button()
        Me.LabelInfo = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.BackgroundWorkerFirmware = New System.ComponentModel.BackgroundWorker()
        Me.PCircle = New UniversalConfigTool.ProgressCircle()
        Me.T0 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'LabelFirm
        '
        Me.LabelFirm.BackColor = System.Drawing.Color.Transparent
        Me.LabelFirm.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFirm.ForeColor = System.Drawing.Color.White
        Me.LabelFirm.Location = New System.Drawing.Point(314, 259)
        Me.LabelFirm.Name = "LabelFirm"
        Me.LabelFirm.Size = New System.Drawing.Size(303, 15)
        Me.LabelFirm.TabIndex = 6
        Me.LabelFirm.Text = "Ruta del archivo de firmware:"
        '
        'FirmPath
        '
        Me.FirmPath.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.FirmPath.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FirmPath.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirmPath.ForeColor = System.Drawing.Color.White
        Me.FirmPath.Location = New System.Drawing.Point(317, 277)
        Me.FirmPath.Name = "FirmPath"
        Me.FirmPath.Size = New System.Drawing.Size(300, 23)
        Me.FirmPath.TabIndex = 7
        '
        'FirmBut
        '
        Me.FirmBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.FirmBut.BackgroundImage = CType(resources.GetObject("FirmBut.BackgroundImage"), System.Drawing.Image)
        Me.FirmBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FirmBut.FlatAppearance.BorderSize = 0
        Me.FirmBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.FirmBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.FirmBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FirmBut.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirmBut.ForeColor = System.Drawing.Color.White
        Me.FirmBut.Location = New System.Drawing.Point(642, 275)
        Me.FirmBut.Name = "FirmBut"
        Me.FirmBut.Size = New System.Drawing.Size(85, 29)
        Me.FirmBut.TabIndex = 8
        Me.FirmBut.Text = "Buscar"
        Me.FirmBut.UseVisualStyleBackColor = False
        '
        'LoaderBut
        '
        Me.LoaderBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.LoaderBut.BackgroundImage = CType(resources.GetObject("LoaderBut.BackgroundImage"), System.Drawing.Image)
        Me.LoaderBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.LoaderBut.FlatAppearance.BorderSize = 0
        Me.LoaderBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.LoaderBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.LoaderBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LoaderBut.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoaderBut.ForeColor = System.Drawing.Color.White
        Me.LoaderBut.Location = New System.Drawing.Point(641, 323)
        Me.LoaderBut.Name = "LoaderBut"
        Me.LoaderBut.Size = New System.Drawing.Size(85, 29)
        Me.LoaderBut.TabIndex = 11
        Me.LoaderBut.Text = "Buscar"
        Me.LoaderBut.UseVisualStyleBackColor = False
        '
        'LoaderPath
        '
        Me.LoaderPath.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.LoaderPath.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LoaderPath.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoaderPath.ForeColor = System.Drawing.Color.White
        Me.LoaderPath.Location = New System.Drawing.Point(317, 327)
        Me.LoaderPath.Name = "LoaderPath"
        Me.LoaderPath.Size = New System.Drawing.Size(300, 23)
        Me.LoaderPath.TabIndex = 10
        '
        'LabelLoader
        '
        Me.LabelLoader.BackColor = System.Drawing.Color.Transparent
        Me.LabelLoader.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLoader.ForeColor = System.Drawing.Color.White
        Me.LabelLoader.Location = New System.Drawing.Point(314, 309)
        Me.LabelLoader.Name = "LabelLoader"
        Me.LabelLoader.Size = New System.Drawing.Size(303, 15)
        Me.LabelLoader.TabIndex = 9
        Me.LabelLoader.Text = "Ruta del archivo CopyFlash:"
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
        Me.StarBut.Location = New System.Drawing.Point(748, 275)
        Me.StarBut.Name = "StarBut"
        Me.StarBut.Size = New System.Drawing.Size(134, 77)
        Me.StarBut.TabIndex = 12
        Me.StarBut.Text = "Iniciar"
        Me.StarBut.UseVisualStyleBackColor = False
        '
        'LabelInfo
        '
        Me.LabelInfo.BackColor = System.Drawing.Color.Transparent
        Me.LabelInfo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInfo.ForeColor = System.Drawing.Color.White
        Me.LabelInfo.Location = New System.Drawing.Point(372, 368)
        Me.LabelInfo.Name = "LabelInfo"
        Me.LabelInfo.Size = New System.Drawing.Size(510, 50)
        Me.LabelInfo.TabIndex = 14
        Me.LabelInfo.Text = "Sin comunicación."
        Me.LabelInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BackgroundWorkerFirmware
        '
        Me.BackgroundWorkerFirmware.WorkerReportsProgress = True
        '
        'PCircle
        '
        Me.PCircle.BackColor = System.Drawing.Color.Transparent
        Me.PCircle.CircleWeight = 5
        Me.PCircle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCircle.ForeColor = System.Drawing.Color.White
        Me.PCircle.Location = New System.Drawing.Point(319, 368)
        Me.PCircle.Name = "PCircle"
        Me.PCircle.Percentage = 0
        Me.PCircle.ProgressColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.PCircle.RemainderColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.PCircle.Size = New System.Drawing.Size(50, 50)
        Me.PCircle.TabIndex = 38
        '
        'T0
        '
        Me.T0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T0.ForeColor = System.Drawing.Color.White
        Me.T0.Location = New System.Drawing.Point(316, 159)
        Me.T0.Name = "T0"
        Me.T0.Size = New System.Drawing.Size(568, 79)
        Me.T0.TabIndex = 58
        Me.T0.Text = "·La actualización del firmware borrará todos los datos de histórico y la configur" &
    "ación del dispositivo. Asegúrese de leer y guardar la configuración en disco ant" &
    "es de proceder con la actualización."
        '
        'Firm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1200, 567)
        Me.Controls.Add(Me.PCircle)
        Me.Controls.Add(Me.T0)
        Me.Controls.Add(Me.LabelInfo)
        Me.Controls.Add(Me.LabelLoader)
        Me.Controls.Add(Me.StarBut)
        Me.Controls.Add(Me.FirmBut)
        Me.Controls.Add(Me.LabelFirm)
        Me.Controls.Add(Me.LoaderPath)
        Me.Controls.Add(Me.LoaderBut)
        Me.Controls.Add(Me.FirmPath)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Firm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Blank"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LabelFirm As Label
    Friend WithEvents FirmPath As TextBox
    Friend WithEvents FirmBut As Button
    Friend WithEvents LoaderBut As Button
    Friend WithEvents LoaderPath As TextBox
    Friend WithEvents LabelLoader As Label
    Friend WithEvents StarBut As Button
    Friend WithEvents LabelInfo As Label
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents BackgroundWorkerFirmware As System.ComponentModel.BackgroundWorker
    Friend WithEvents PCircle As UniversalConfigTool.ProgressCircle
    Friend WithEvents T0 As Label
End Class
End Namespace
