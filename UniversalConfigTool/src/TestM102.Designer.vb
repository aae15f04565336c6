Namespace UniversalConfigTool
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TestM102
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TestM102))
        Me.Titulo = New System.Windows.Forms.Label()
        Me.Frame3 = New System.Windows.Forms.GroupBox()
        Me.ComboBoxModel = New System.Windows.Forms.ComboBox()
        Me.LabelStatID = New System.Windows.Forms.Label()
        Me.DigitSerial = New System.Windows.Forms.Label()
        Me.DigitVin = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LabelTest = New System.Windows.Forms.Label()
        Me.Command1 = New System.Windows.Forms.Button()
        Me.Command2 = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.BackgroundWorkerComms = New System.ComponentModel.BackgroundWorker()
        Me.LabelAlias = New System.Windows.Forms.Label()
        Me.Frame3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Titulo
        '
        Me.Titulo.BackColor = System.Drawing.Color.Transparent
        Me.Titulo.Location = New System.Drawing.Point(131, 9)
        Me.Titulo.Name = "Titulo"
        Me.Titulo.Size = New System.Drawing.Size(496, 29)
        Me.Titulo.TabIndex = 0
        Me.Titulo.Text = "TEST"
        Me.Titulo.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Frame3
        '
        Me.Frame3.BackColor = System.Drawing.Color.Transparent
        Me.Frame3.Controls.Add(Me.LabelAlias)
        Me.Frame3.Controls.Add(Me.ComboBoxModel)
        Me.Frame3.Controls.Add(Me.LabelStatID)
        Me.Frame3.Controls.Add(Me.DigitSerial)
        Me.Frame3.Controls.Add(Me.DigitVin)
        Me.Frame3.Controls.Add(Me.ProgressBar1)
        Me.Frame3.Controls.Add(Me.Label5)
        Me.Frame3.Controls.Add(Me.Label4)
        Me.Frame3.Controls.Add(Me.Label3)
        Me.Frame3.Controls.Add(Me.LabelTest)
        Me.Frame3.Controls.Add(Me.Command1)
        Me.Frame3.Controls.Add(Me.Command2)
        Me.Frame3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Frame3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.Frame3.Location = New System.Drawing.Point(27, 87)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.Size = New System.Drawing.Size(710, 241)
        Me.Frame3.TabIndex = 1
        Me.Frame3.TabStop = False
        Me.Frame3.Text = "Test"
        '
        'ComboBoxModel
        '
        Me.ComboBoxModel.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ComboBoxModel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxModel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBoxModel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.ComboBoxModel.FormattingEnabled = True
        Me.ComboBoxModel.Location = New System.Drawing.Point(459, 27)
        Me.ComboBoxModel.Name = "ComboBoxModel"
        Me.ComboBoxModel.Size = New System.Drawing.Size(235, 23)
        Me.ComboBoxModel.TabIndex = 33
        '
        'LabelStatID
        '
        Me.LabelStatID.Location = New System.Drawing.Point(159, 30)
        Me.LabelStatID.Name = "LabelStatID"
        Me.LabelStatID.Size = New System.Drawing.Size(111, 16)
        Me.LabelStatID.TabIndex = 30
        Me.LabelStatID.Text = "Preparado"
        '
        'DigitSerial
        '
        Me.DigitSerial.BackColor = System.Drawing.Color.Black
        Me.DigitSerial.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DigitSerial.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DigitSerial.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DigitSerial.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.DigitSerial.Location = New System.Drawing.Point(159, 138)
        Me.DigitSerial.Name = "DigitSerial"
        Me.DigitSerial.Size = New System.Drawing.Size(157, 28)
        Me.DigitSerial.TabIndex = 28
        Me.DigitSerial.Text = "0"
        Me.DigitSerial.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DigitVin
        '
        Me.DigitVin.BackColor = System.Drawing.Color.Black
        Me.DigitVin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DigitVin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DigitVin.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DigitVin.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.DigitVin.Location = New System.Drawing.Point(159, 175)
        Me.DigitVin.Name = "DigitVin"
        Me.DigitVin.Size = New System.Drawing.Size(101, 28)
        Me.DigitVin.TabIndex = 27
        Me.DigitVin.Text = "0.0"
        Me.DigitVin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(159, 212)
        Me.ProgressBar1.Maximum = 32
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(157, 20)
        Me.ProgressBar1.TabIndex = 25
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(100, 213)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(51, 15)
        Me.Label5.TabIndex = 26
        Me.Label5.Text = "Gsm:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(121, 182)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(30, 15)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "VIn:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(112, 147)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(42, 15)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Serial:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelTest
        '
        Me.LabelTest.Location = New System.Drawing.Point(159, 55)
        Me.LabelTest.Name = "LabelTest"
        Me.LabelTest.Size = New System.Drawing.Size(346, 66)
        Me.LabelTest.TabIndex = 2
        Me.LabelTest.Text = "Preparado"
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.Command1.BackgroundImage = CType(resources.GetObject("Command1.BackgroundImage"), System.Drawing.Image)
        Me.Command1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Command1.FlatAppearance.BorderSize = 0
        Me.Command1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.Command1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.Command1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command1.Location = New System.Drawing.Point(19, 90)
        Me.Command1.Name = "Command1"
        Me.Command1.Size = New System.Drawing.Size(113, 38)
        Me.Command1.TabIndex = 1
        Me.Command1.Text = "Iniciar Test"
        Me.Command1.UseVisualStyleBackColor = False
        '
        'Command2
        '
        Me.Command2.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.Command2.BackgroundImage = CType(resources.GetObject("Command2.BackgroundImage"), System.Drawing.Image)
        Me.Command2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Command2.FlatAppearance.BorderSize = 0
        Me.Command2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.Command2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.Command2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command2.Location = New System.Drawing.Point(19, 30)
        Me.Command2.Name = "Command2"
        Me.Command2.Size = New System.Drawing.Size(113, 48)
        Me.Command2.TabIndex = 0
        Me.Command2.Text = "Iniciar/ Parar Comunicacion"
        Me.Command2.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'BackgroundWorkerComms
        '
        Me.BackgroundWorkerComms.WorkerReportsProgress = True
        '
        'LabelAlias
        '
        Me.LabelAlias.Location = New System.Drawing.Point(459, 62)
        Me.LabelAlias.Name = "LabelAlias"
        Me.LabelAlias.Size = New System.Drawing.Size(235, 16)
        Me.LabelAlias.TabIndex = 34
        '
        'TestM102
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1200, 567)
        Me.Controls.Add(Me.Frame3)
        Me.Controls.Add(Me.Titulo)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "TestM102"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Blank"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Frame3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Titulo As System.Windows.Forms.Label
    Friend WithEvents Frame3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LabelTest As System.Windows.Forms.Label
    Friend WithEvents Command1 As System.Windows.Forms.Button
    Friend WithEvents Command2 As System.Windows.Forms.Button
    Friend WithEvents DigitSerial As System.Windows.Forms.Label
    Friend WithEvents DigitVin As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents LabelStatID As System.Windows.Forms.Label
    Friend WithEvents BackgroundWorkerComms As System.ComponentModel.BackgroundWorker
    Friend WithEvents ComboBoxModel As System.Windows.Forms.ComboBox
    Friend WithEvents LabelAlias As System.Windows.Forms.Label
End Class
End Namespace
