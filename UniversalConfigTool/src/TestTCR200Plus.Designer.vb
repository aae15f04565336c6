Namespace UniversalConfigTool
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TestTCR200Plus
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TestTCR200Plus))
        Me.Titulo = New System.Windows.Forms.Label()
        Me.Frame3 = New System.Windows.Forms.GroupBox()
        Me.LabelAlias = New System.Windows.Forms.Label()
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
        Me.Command3 = New System.Windows.Forms.Button()
        Me.BackgroundWorkerComms = New System.ComponentModel.BackgroundWorker()
        Me.NSBox = New System.Windows.Forms.TextBox()
        Me.OS0 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.OS1 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.OS2 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.OS3 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.AvI = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.AvV = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Volt3 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Volt2 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Volt1 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Volt0 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Cur3 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Cur2 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Cur1 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Cur0 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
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
        Me.Frame3.Controls.Add(Me.Cur3)
        Me.Frame3.Controls.Add(Me.Label19)
        Me.Frame3.Controls.Add(Me.Cur2)
        Me.Frame3.Controls.Add(Me.Label21)
        Me.Frame3.Controls.Add(Me.Cur1)
        Me.Frame3.Controls.Add(Me.Label23)
        Me.Frame3.Controls.Add(Me.Cur0)
        Me.Frame3.Controls.Add(Me.Label25)
        Me.Frame3.Controls.Add(Me.Volt3)
        Me.Frame3.Controls.Add(Me.Label7)
        Me.Frame3.Controls.Add(Me.Volt2)
        Me.Frame3.Controls.Add(Me.Label11)
        Me.Frame3.Controls.Add(Me.Volt1)
        Me.Frame3.Controls.Add(Me.Label13)
        Me.Frame3.Controls.Add(Me.Volt0)
        Me.Frame3.Controls.Add(Me.Label16)
        Me.Frame3.Controls.Add(Me.AvI)
        Me.Frame3.Controls.Add(Me.Label100)
        Me.Frame3.Controls.Add(Me.AvV)
        Me.Frame3.Controls.Add(Me.Label18)
        Me.Frame3.Controls.Add(Me.OS3)
        Me.Frame3.Controls.Add(Me.Label10)
        Me.Frame3.Controls.Add(Me.OS2)
        Me.Frame3.Controls.Add(Me.Label8)
        Me.Frame3.Controls.Add(Me.OS1)
        Me.Frame3.Controls.Add(Me.Label6)
        Me.Frame3.Controls.Add(Me.OS0)
        Me.Frame3.Controls.Add(Me.Label2)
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
        Me.Frame3.Location = New System.Drawing.Point(24, 128)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.Size = New System.Drawing.Size(962, 248)
        Me.Frame3.TabIndex = 1
        Me.Frame3.TabStop = False
        Me.Frame3.Text = "Test"
        '
        'LabelAlias
        '
        Me.LabelAlias.Location = New System.Drawing.Point(429, 55)
        Me.LabelAlias.Name = "LabelAlias"
        Me.LabelAlias.Size = New System.Drawing.Size(235, 16)
        Me.LabelAlias.TabIndex = 36
        '
        'ComboBoxModel
        '
        Me.ComboBoxModel.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ComboBoxModel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxModel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBoxModel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.ComboBoxModel.FormattingEnabled = True
        Me.ComboBoxModel.Location = New System.Drawing.Point(432, 22)
        Me.ComboBoxModel.Name = "ComboBoxModel"
        Me.ComboBoxModel.Size = New System.Drawing.Size(272, 23)
        Me.ComboBoxModel.TabIndex = 35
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
        'Command3
        '
        Me.Command3.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.Command3.BackgroundImage = CType(resources.GetObject("Command3.BackgroundImage"), System.Drawing.Image)
        Me.Command3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Command3.FlatAppearance.BorderSize = 0
        Me.Command3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.Command3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.Command3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command3.Location = New System.Drawing.Point(43, 395)
        Me.Command3.Name = "Command3"
        Me.Command3.Size = New System.Drawing.Size(104, 38)
        Me.Command3.TabIndex = 2
        Me.Command3.Text = "Obtener NS"
        Me.Command3.UseVisualStyleBackColor = False
        '
        'BackgroundWorkerComms
        '
        Me.BackgroundWorkerComms.WorkerReportsProgress = True
        '
        'NSBox
        '
        Me.NSBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.NSBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NSBox.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NSBox.ForeColor = System.Drawing.Color.White
        Me.NSBox.Location = New System.Drawing.Point(183, 402)
        Me.NSBox.MaxLength = 49
        Me.NSBox.Name = "NSBox"
        Me.NSBox.Size = New System.Drawing.Size(157, 23)
        Me.NSBox.TabIndex = 3
        '
        'OS0
        '
        Me.OS0.BackColor = System.Drawing.Color.Black
        Me.OS0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OS0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OS0.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OS0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.OS0.Location = New System.Drawing.Point(602, 80)
        Me.OS0.Name = "OS0"
        Me.OS0.Size = New System.Drawing.Size(101, 21)
        Me.OS0.TabIndex = 38
        Me.OS0.Text = "0.0"
        Me.OS0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(518, 82)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(83, 15)
        Me.Label2.TabIndex = 37
        Me.Label2.Text = "OS0:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'OS1
        '
        Me.OS1.BackColor = System.Drawing.Color.Black
        Me.OS1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OS1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OS1.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OS1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.OS1.Location = New System.Drawing.Point(602, 100)
        Me.OS1.Name = "OS1"
        Me.OS1.Size = New System.Drawing.Size(101, 21)
        Me.OS1.TabIndex = 40
        Me.OS1.Text = "0.0"
        Me.OS1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(518, 102)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(83, 15)
        Me.Label6.TabIndex = 39
        Me.Label6.Text = "OS1:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'OS2
        '
        Me.OS2.BackColor = System.Drawing.Color.Black
        Me.OS2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OS2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OS2.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OS2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.OS2.Location = New System.Drawing.Point(602, 120)
        Me.OS2.Name = "OS2"
        Me.OS2.Size = New System.Drawing.Size(101, 21)
        Me.OS2.TabIndex = 42
        Me.OS2.Text = "0.0"
        Me.OS2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(518, 122)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(83, 15)
        Me.Label8.TabIndex = 41
        Me.Label8.Text = "OS2:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'OS3
        '
        Me.OS3.BackColor = System.Drawing.Color.Black
        Me.OS3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OS3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OS3.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OS3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.OS3.Location = New System.Drawing.Point(602, 139)
        Me.OS3.Name = "OS3"
        Me.OS3.Size = New System.Drawing.Size(101, 21)
        Me.OS3.TabIndex = 44
        Me.OS3.Text = "0.0"
        Me.OS3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(518, 141)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(83, 15)
        Me.Label10.TabIndex = 43
        Me.Label10.Text = "OS3:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'AvI
        '
        Me.AvI.BackColor = System.Drawing.Color.Black
        Me.AvI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AvI.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AvI.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AvI.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.AvI.Location = New System.Drawing.Point(602, 181)
        Me.AvI.Name = "AvI"
        Me.AvI.Size = New System.Drawing.Size(101, 21)
        Me.AvI.TabIndex = 48
        Me.AvI.Text = "0.0"
        Me.AvI.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label100
        '
        Me.Label100.Location = New System.Drawing.Point(518, 183)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(83, 15)
        Me.Label100.TabIndex = 47
        Me.Label100.Text = "AverageI:"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'AvV
        '
        Me.AvV.BackColor = System.Drawing.Color.Black
        Me.AvV.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AvV.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AvV.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AvV.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.AvV.Location = New System.Drawing.Point(602, 161)
        Me.AvV.Name = "AvV"
        Me.AvV.Size = New System.Drawing.Size(101, 21)
        Me.AvV.TabIndex = 46
        Me.AvV.Text = "0.0"
        Me.AvV.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(518, 163)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(83, 15)
        Me.Label18.TabIndex = 45
        Me.Label18.Text = "AverageV:"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Volt3
        '
        Me.Volt3.BackColor = System.Drawing.Color.Black
        Me.Volt3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Volt3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Volt3.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Volt3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.Volt3.Location = New System.Drawing.Point(822, 137)
        Me.Volt3.Name = "Volt3"
        Me.Volt3.Size = New System.Drawing.Size(101, 21)
        Me.Volt3.TabIndex = 56
        Me.Volt3.Text = "0.0"
        Me.Volt3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(738, 139)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(83, 15)
        Me.Label7.TabIndex = 55
        Me.Label7.Text = "V3:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Volt2
        '
        Me.Volt2.BackColor = System.Drawing.Color.Black
        Me.Volt2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Volt2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Volt2.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Volt2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.Volt2.Location = New System.Drawing.Point(822, 118)
        Me.Volt2.Name = "Volt2"
        Me.Volt2.Size = New System.Drawing.Size(101, 21)
        Me.Volt2.TabIndex = 54
        Me.Volt2.Text = "0.0"
        Me.Volt2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(738, 120)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(83, 15)
        Me.Label11.TabIndex = 53
        Me.Label11.Text = "V2:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Volt1
        '
        Me.Volt1.BackColor = System.Drawing.Color.Black
        Me.Volt1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Volt1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Volt1.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Volt1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.Volt1.Location = New System.Drawing.Point(822, 98)
        Me.Volt1.Name = "Volt1"
        Me.Volt1.Size = New System.Drawing.Size(101, 21)
        Me.Volt1.TabIndex = 52
        Me.Volt1.Text = "0.0"
        Me.Volt1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(738, 100)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(83, 15)
        Me.Label13.TabIndex = 51
        Me.Label13.Text = "V1:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Volt0
        '
        Me.Volt0.BackColor = System.Drawing.Color.Black
        Me.Volt0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Volt0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Volt0.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Volt0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.Volt0.Location = New System.Drawing.Point(822, 78)
        Me.Volt0.Name = "Volt0"
        Me.Volt0.Size = New System.Drawing.Size(101, 21)
        Me.Volt0.TabIndex = 50
        Me.Volt0.Text = "0.0"
        Me.Volt0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(738, 80)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(83, 15)
        Me.Label16.TabIndex = 49
        Me.Label16.Text = "V0:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Cur3
        '
        Me.Cur3.BackColor = System.Drawing.Color.Black
        Me.Cur3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cur3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cur3.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cur3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.Cur3.Location = New System.Drawing.Point(822, 218)
        Me.Cur3.Name = "Cur3"
        Me.Cur3.Size = New System.Drawing.Size(101, 21)
        Me.Cur3.TabIndex = 64
        Me.Cur3.Text = "0.0"
        Me.Cur3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(738, 220)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(83, 15)
        Me.Label19.TabIndex = 63
        Me.Label19.Text = "I3:"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Cur2
        '
        Me.Cur2.BackColor = System.Drawing.Color.Black
        Me.Cur2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cur2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cur2.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cur2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.Cur2.Location = New System.Drawing.Point(822, 199)
        Me.Cur2.Name = "Cur2"
        Me.Cur2.Size = New System.Drawing.Size(101, 21)
        Me.Cur2.TabIndex = 62
        Me.Cur2.Text = "0.0"
        Me.Cur2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(738, 201)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(83, 15)
        Me.Label21.TabIndex = 61
        Me.Label21.Text = "I2:"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Cur1
        '
        Me.Cur1.BackColor = System.Drawing.Color.Black
        Me.Cur1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cur1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cur1.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cur1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.Cur1.Location = New System.Drawing.Point(822, 179)
        Me.Cur1.Name = "Cur1"
        Me.Cur1.Size = New System.Drawing.Size(101, 21)
        Me.Cur1.TabIndex = 60
        Me.Cur1.Text = "0.0"
        Me.Cur1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(738, 181)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(83, 15)
        Me.Label23.TabIndex = 59
        Me.Label23.Text = "I1:"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Cur0
        '
        Me.Cur0.BackColor = System.Drawing.Color.Black
        Me.Cur0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cur0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cur0.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cur0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.Cur0.Location = New System.Drawing.Point(822, 159)
        Me.Cur0.Name = "Cur0"
        Me.Cur0.Size = New System.Drawing.Size(101, 21)
        Me.Cur0.TabIndex = 58
        Me.Cur0.Text = "0.0"
        Me.Cur0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(738, 161)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(83, 15)
        Me.Label25.TabIndex = 57
        Me.Label25.Text = "I0:"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TestTCR200Plus
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1200, 567)
        Me.Controls.Add(Me.NSBox)
        Me.Controls.Add(Me.Command3)
        Me.Controls.Add(Me.Frame3)
        Me.Controls.Add(Me.Titulo)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "TestTCR200Plus"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Blank"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Frame3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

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
    Friend WithEvents Command3 As System.Windows.Forms.Button
    Friend WithEvents LabelStatID As System.Windows.Forms.Label
    Friend WithEvents BackgroundWorkerComms As System.ComponentModel.BackgroundWorker
    Friend WithEvents NSBox As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxModel As System.Windows.Forms.ComboBox
    Friend WithEvents LabelAlias As System.Windows.Forms.Label
    Friend WithEvents OS0 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents AvI As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents AvV As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents OS3 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents OS2 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents OS1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Cur3 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Cur2 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Cur1 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Cur0 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Volt3 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Volt2 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Volt1 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Volt0 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
End Class
End Namespace
