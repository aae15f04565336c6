Namespace UniversalConfigTool
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class JunoMP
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(JunoMP))
        Me.FrameRT = New System.Windows.Forms.GroupBox
        Me.ComStat = New System.Windows.Forms.Label
        Me.PCircle = New ProgressCircle
        Me.ButEncender = New System.Windows.Forms.Button
        Me.ButApagar = New System.Windows.Forms.Button
        Me.LedOn = New System.Windows.Forms.Panel
        Me.LabelOn = New System.Windows.Forms.Label
        Me._DataModulo_83 = New System.Windows.Forms.Label
        Me._DataModulo_82 = New System.Windows.Forms.Label
        Me._DataModulo_81 = New System.Windows.Forms.Label
        Me._LabelModulo_81 = New System.Windows.Forms.Label
        Me._LabelModulo_82 = New System.Windows.Forms.Label
        Me._LabelModulo_83 = New System.Windows.Forms.Label
        Me._DataModulo_80 = New System.Windows.Forms.Label
        Me._UnitModulo_75 = New System.Windows.Forms.Label
        Me._UnitModulo_74 = New System.Windows.Forms.Label
        Me._UnitModulo_73 = New System.Windows.Forms.Label
        Me.DatanA = New System.Windows.Forms.Label
        Me.DataDC = New System.Windows.Forms.Label
        Me.DataSN = New System.Windows.Forms.Label
        Me._UnitModulo_72 = New System.Windows.Forms.Label
        Me._UnitModulo_71 = New System.Windows.Forms.Label
        Me._UnitModulo_70 = New System.Windows.Forms.Label
        Me.DataPSU = New System.Windows.Forms.Label
        Me.DataFW = New System.Windows.Forms.Label
        Me.DataAV = New System.Windows.Forms.Label
        Me._UnitModulo_69 = New System.Windows.Forms.Label
        Me._UnitModulo_68 = New System.Windows.Forms.Label
        Me._UnitModulo_67 = New System.Windows.Forms.Label
        Me.DataRPM = New System.Windows.Forms.Label
        Me.DataTemp = New System.Windows.Forms.Label
        Me.DataORP = New System.Windows.Forms.Label
        Me._UnitModulo_66 = New System.Windows.Forms.Label
        Me._UnitModulo_65 = New System.Windows.Forms.Label
        Me._UnitModulo_64 = New System.Windows.Forms.Label
        Me.DataConduct = New System.Windows.Forms.Label
        Me.DatapH = New System.Windows.Forms.Label
        Me.DataChlorine = New System.Windows.Forms.Label
        Me.LabelChlorine = New System.Windows.Forms.Label
        Me.LabelpH = New System.Windows.Forms.Label
        Me.LabelConduct = New System.Windows.Forms.Label
        Me.LabelORP = New System.Windows.Forms.Label
        Me.LabelTemp = New System.Windows.Forms.Label
        Me.LabelRPM = New System.Windows.Forms.Label
        Me.LabelAV = New System.Windows.Forms.Label
        Me.LabelFW = New System.Windows.Forms.Label
        Me.LabelPSU = New System.Windows.Forms.Label
        Me.LabelSN = New System.Windows.Forms.Label
        Me.LabelDC = New System.Windows.Forms.Label
        Me.LabelnA = New System.Windows.Forms.Label
        Me._LabelModulo_80 = New System.Windows.Forms.Label
        Me.FrameCal = New System.Windows.Forms.GroupBox
        Me.CalVal = New System.Windows.Forms.TextBox
        Me.LabelCalVal = New System.Windows.Forms.Label
        Me.ButtonCalDef = New System.Windows.Forms.Button
        Me.ButtonpHCal = New System.Windows.Forms.Button
        Me.ButtonChlZero = New System.Windows.Forms.Button
        Me.ButtonFastCal = New System.Windows.Forms.Button
        Me.PatronLedApagado = New System.Windows.Forms.Panel
        Me.PatronLedEncendido = New System.Windows.Forms.Panel
        Me.BackgroundWorkerComms = New System.ComponentModel.BackgroundWorker
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerComms = New System.Windows.Forms.Timer(Me.components)
        Me.Label1 = New System.Windows.Forms.Label
        Me.FrameRT.SuspendLayout()
        Me.FrameCal.SuspendLayout()
        Me.SuspendLayout()
        '
        'FrameRT
        '
        Me.FrameRT.BackColor = System.Drawing.Color.Transparent
        Me.FrameRT.BackgroundImage = CType(resources.GetObject("FrameRT.BackgroundImage"), System.Drawing.Image)
        Me.FrameRT.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FrameRT.Controls.Add(Me.ComStat)
        Me.FrameRT.Controls.Add(Me.PCircle)
        Me.FrameRT.Controls.Add(Me.ButEncender)
        Me.FrameRT.Controls.Add(Me.ButApagar)
        Me.FrameRT.Controls.Add(Me.LedOn)
        Me.FrameRT.Controls.Add(Me.LabelOn)
        Me.FrameRT.Controls.Add(Me._DataModulo_83)
        Me.FrameRT.Controls.Add(Me._DataModulo_82)
        Me.FrameRT.Controls.Add(Me._DataModulo_81)
        Me.FrameRT.Controls.Add(Me._LabelModulo_81)
        Me.FrameRT.Controls.Add(Me._LabelModulo_82)
        Me.FrameRT.Controls.Add(Me._LabelModulo_83)
        Me.FrameRT.Controls.Add(Me._DataModulo_80)
        Me.FrameRT.Controls.Add(Me._UnitModulo_75)
        Me.FrameRT.Controls.Add(Me._UnitModulo_74)
        Me.FrameRT.Controls.Add(Me._UnitModulo_73)
        Me.FrameRT.Controls.Add(Me.DatanA)
        Me.FrameRT.Controls.Add(Me.DataDC)
        Me.FrameRT.Controls.Add(Me.DataSN)
        Me.FrameRT.Controls.Add(Me._UnitModulo_72)
        Me.FrameRT.Controls.Add(Me._UnitModulo_71)
        Me.FrameRT.Controls.Add(Me._UnitModulo_70)
        Me.FrameRT.Controls.Add(Me.DataPSU)
        Me.FrameRT.Controls.Add(Me.DataFW)
        Me.FrameRT.Controls.Add(Me.DataAV)
        Me.FrameRT.Controls.Add(Me._UnitModulo_69)
        Me.FrameRT.Controls.Add(Me._UnitModulo_68)
        Me.FrameRT.Controls.Add(Me._UnitModulo_67)
        Me.FrameRT.Controls.Add(Me.DataRPM)
        Me.FrameRT.Controls.Add(Me.DataTemp)
        Me.FrameRT.Controls.Add(Me.DataORP)
        Me.FrameRT.Controls.Add(Me._UnitModulo_66)
        Me.FrameRT.Controls.Add(Me._UnitModulo_65)
        Me.FrameRT.Controls.Add(Me._UnitModulo_64)
        Me.FrameRT.Controls.Add(Me.DataConduct)
        Me.FrameRT.Controls.Add(Me.DatapH)
        Me.FrameRT.Controls.Add(Me.DataChlorine)
        Me.FrameRT.Controls.Add(Me.LabelChlorine)
        Me.FrameRT.Controls.Add(Me.LabelpH)
        Me.FrameRT.Controls.Add(Me.LabelConduct)
        Me.FrameRT.Controls.Add(Me.LabelORP)
        Me.FrameRT.Controls.Add(Me.LabelTemp)
        Me.FrameRT.Controls.Add(Me.LabelRPM)
        Me.FrameRT.Controls.Add(Me.LabelAV)
        Me.FrameRT.Controls.Add(Me.LabelFW)
        Me.FrameRT.Controls.Add(Me.LabelPSU)
        Me.FrameRT.Controls.Add(Me.LabelSN)
        Me.FrameRT.Controls.Add(Me.LabelDC)
        Me.FrameRT.Controls.Add(Me.LabelnA)
        Me.FrameRT.Controls.Add(Me._LabelModulo_80)
        Me.FrameRT.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameRT.ForeColor = System.Drawing.Color.White
        Me.FrameRT.Location = New System.Drawing.Point(68, 120)
        Me.FrameRT.Name = "FrameRT"
        Me.FrameRT.Padding = New System.Windows.Forms.Padding(0)
        Me.FrameRT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrameRT.Size = New System.Drawing.Size(513, 228)
        Me.FrameRT.TabIndex = 105
        Me.FrameRT.TabStop = False
        Me.FrameRT.Text = "Datos instantáneos"
        '
        'ComStat
        '
        Me.ComStat.BackColor = System.Drawing.Color.Transparent
        Me.ComStat.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComStat.ForeColor = System.Drawing.Color.White
        Me.ComStat.Location = New System.Drawing.Point(328, 136)
        Me.ComStat.Name = "ComStat"
        Me.ComStat.Size = New System.Drawing.Size(167, 31)
        Me.ComStat.TabIndex = 109
        '
        'PCircle
        '
        Me.PCircle.BackColor = System.Drawing.Color.Transparent
        Me.PCircle.CircleWeight = 5
        Me.PCircle.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCircle.Location = New System.Drawing.Point(266, 117)
        Me.PCircle.Name = "PCircle"
        Me.PCircle.Percentage = 0
        Me.PCircle.ProgressColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PCircle.RemainderColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.PCircle.Size = New System.Drawing.Size(50, 50)
        Me.PCircle.TabIndex = 110
        '
        'ButEncender
        '
        Me.ButEncender.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ButEncender.BackgroundImage = CType(resources.GetObject("ButEncender.BackgroundImage"), System.Drawing.Image)
        Me.ButEncender.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButEncender.FlatAppearance.BorderSize = 0
        Me.ButEncender.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButEncender.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButEncender.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButEncender.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButEncender.Location = New System.Drawing.Point(265, 173)
        Me.ButEncender.Name = "ButEncender"
        Me.ButEncender.Size = New System.Drawing.Size(112, 40)
        Me.ButEncender.TabIndex = 1273
        Me.ButEncender.Text = "ON"
        Me.ButEncender.UseVisualStyleBackColor = False
        '
        'ButApagar
        '
        Me.ButApagar.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ButApagar.BackgroundImage = CType(resources.GetObject("ButApagar.BackgroundImage"), System.Drawing.Image)
        Me.ButApagar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButApagar.FlatAppearance.BorderSize = 0
        Me.ButApagar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButApagar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButApagar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButApagar.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButApagar.Location = New System.Drawing.Point(383, 173)
        Me.ButApagar.Name = "ButApagar"
        Me.ButApagar.Size = New System.Drawing.Size(112, 40)
        Me.ButApagar.TabIndex = 1274
        Me.ButApagar.Text = "OFF"
        Me.ButApagar.UseVisualStyleBackColor = False
        '
        'LedOn
        '
        Me.LedOn.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.LedOn.Location = New System.Drawing.Point(475, 93)
        Me.LedOn.Name = "LedOn"
        Me.LedOn.Size = New System.Drawing.Size(20, 8)
        Me.LedOn.TabIndex = 1272
        '
        'LabelOn
        '
        Me.LabelOn.AutoSize = True
        Me.LabelOn.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelOn.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelOn.Location = New System.Drawing.Point(445, 90)
        Me.LabelOn.Name = "LabelOn"
        Me.LabelOn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelOn.Size = New System.Drawing.Size(25, 15)
        Me.LabelOn.TabIndex = 1271
        Me.LabelOn.Text = "ON"
        '
        '_DataModulo_83
        '
        Me._DataModulo_83.BackColor = System.Drawing.Color.Black
        Me._DataModulo_83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_83.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_83.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_83.Location = New System.Drawing.Point(383, 68)
        Me._DataModulo_83.Name = "_DataModulo_83"
        Me._DataModulo_83.Size = New System.Drawing.Size(112, 17)
        Me._DataModulo_83.TabIndex = 1270
        Me._DataModulo_83.Text = "0.0"
        Me._DataModulo_83.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_82
        '
        Me._DataModulo_82.BackColor = System.Drawing.Color.Black
        Me._DataModulo_82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_82.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_82.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_82.Location = New System.Drawing.Point(383, 52)
        Me._DataModulo_82.Name = "_DataModulo_82"
        Me._DataModulo_82.Size = New System.Drawing.Size(112, 17)
        Me._DataModulo_82.TabIndex = 1269
        Me._DataModulo_82.Text = "0.0"
        Me._DataModulo_82.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_81
        '
        Me._DataModulo_81.BackColor = System.Drawing.Color.Black
        Me._DataModulo_81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_81.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_81.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_81.Location = New System.Drawing.Point(383, 36)
        Me._DataModulo_81.Name = "_DataModulo_81"
        Me._DataModulo_81.Size = New System.Drawing.Size(112, 17)
        Me._DataModulo_81.TabIndex = 1267
        Me._DataModulo_81.Text = "0.0"
        Me._DataModulo_81.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_81
        '
        Me._LabelModulo_81.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_81.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_81.Location = New System.Drawing.Point(263, 36)
        Me._LabelModulo_81.Name = "_LabelModulo_81"
        Me._LabelModulo_81.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_81.TabIndex = 1256
        Me._LabelModulo_81.Text = "Errors 1"
        Me._LabelModulo_81.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_82
        '
        Me._LabelModulo_82.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_82.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_82.Location = New System.Drawing.Point(263, 52)
        Me._LabelModulo_82.Name = "_LabelModulo_82"
        Me._LabelModulo_82.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_82.TabIndex = 1257
        Me._LabelModulo_82.Text = "Errors 2"
        Me._LabelModulo_82.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_83
        '
        Me._LabelModulo_83.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_83.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_83.Location = New System.Drawing.Point(263, 68)
        Me._LabelModulo_83.Name = "_LabelModulo_83"
        Me._LabelModulo_83.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_83.TabIndex = 1258
        Me._LabelModulo_83.Text = "Errors 3"
        Me._LabelModulo_83.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_80
        '
        Me._DataModulo_80.BackColor = System.Drawing.Color.Black
        Me._DataModulo_80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_80.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_80.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_80.Location = New System.Drawing.Point(383, 20)
        Me._DataModulo_80.Name = "_DataModulo_80"
        Me._DataModulo_80.Size = New System.Drawing.Size(112, 17)
        Me._DataModulo_80.TabIndex = 1211
        Me._DataModulo_80.Text = "0.0"
        Me._DataModulo_80.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_UnitModulo_75
        '
        Me._UnitModulo_75.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_75.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_75.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_75.Location = New System.Drawing.Point(193, 196)
        Me._UnitModulo_75.Name = "_UnitModulo_75"
        Me._UnitModulo_75.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_75.TabIndex = 1203
        Me._UnitModulo_75.Text = "nA"
        '
        '_UnitModulo_74
        '
        Me._UnitModulo_74.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_74.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_74.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_74.Location = New System.Drawing.Point(193, 180)
        Me._UnitModulo_74.Name = "_UnitModulo_74"
        Me._UnitModulo_74.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_74.TabIndex = 1202
        Me._UnitModulo_74.Text = "Waiting for data..."
        Me._UnitModulo_74.Visible = False
        '
        '_UnitModulo_73
        '
        Me._UnitModulo_73.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_73.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_73.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_73.Location = New System.Drawing.Point(193, 164)
        Me._UnitModulo_73.Name = "_UnitModulo_73"
        Me._UnitModulo_73.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_73.TabIndex = 1201
        Me._UnitModulo_73.Text = "Waiting for data..."
        Me._UnitModulo_73.Visible = False
        '
        'DatanA
        '
        Me.DatanA.BackColor = System.Drawing.Color.Black
        Me.DatanA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DatanA.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DatanA.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.DatanA.Location = New System.Drawing.Point(122, 196)
        Me.DatanA.Name = "DatanA"
        Me.DatanA.Size = New System.Drawing.Size(70, 17)
        Me.DatanA.TabIndex = 1200
        Me.DatanA.Text = "0.0"
        Me.DatanA.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'DataDC
        '
        Me.DataDC.BackColor = System.Drawing.Color.Black
        Me.DataDC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DataDC.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataDC.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.DataDC.Location = New System.Drawing.Point(122, 180)
        Me.DataDC.Name = "DataDC"
        Me.DataDC.Size = New System.Drawing.Size(70, 17)
        Me.DataDC.TabIndex = 1199
        Me.DataDC.Text = "0.0"
        Me.DataDC.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'DataSN
        '
        Me.DataSN.BackColor = System.Drawing.Color.Black
        Me.DataSN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DataSN.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataSN.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.DataSN.Location = New System.Drawing.Point(122, 164)
        Me.DataSN.Name = "DataSN"
        Me.DataSN.Size = New System.Drawing.Size(70, 17)
        Me.DataSN.TabIndex = 1198
        Me.DataSN.Text = "0.0"
        Me.DataSN.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_UnitModulo_72
        '
        Me._UnitModulo_72.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_72.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_72.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_72.Location = New System.Drawing.Point(193, 148)
        Me._UnitModulo_72.Name = "_UnitModulo_72"
        Me._UnitModulo_72.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_72.TabIndex = 1197
        Me._UnitModulo_72.Text = "Waiting for data..."
        Me._UnitModulo_72.Visible = False
        '
        '_UnitModulo_71
        '
        Me._UnitModulo_71.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_71.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_71.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_71.Location = New System.Drawing.Point(193, 132)
        Me._UnitModulo_71.Name = "_UnitModulo_71"
        Me._UnitModulo_71.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_71.TabIndex = 1196
        Me._UnitModulo_71.Text = "Waiting for data..."
        Me._UnitModulo_71.Visible = False
        '
        '_UnitModulo_70
        '
        Me._UnitModulo_70.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_70.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_70.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_70.Location = New System.Drawing.Point(193, 116)
        Me._UnitModulo_70.Name = "_UnitModulo_70"
        Me._UnitModulo_70.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_70.TabIndex = 1195
        Me._UnitModulo_70.Text = "mV"
        '
        'DataPSU
        '
        Me.DataPSU.BackColor = System.Drawing.Color.Black
        Me.DataPSU.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DataPSU.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataPSU.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.DataPSU.Location = New System.Drawing.Point(122, 148)
        Me.DataPSU.Name = "DataPSU"
        Me.DataPSU.Size = New System.Drawing.Size(70, 17)
        Me.DataPSU.TabIndex = 1194
        Me.DataPSU.Text = "0.0"
        Me.DataPSU.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'DataFW
        '
        Me.DataFW.BackColor = System.Drawing.Color.Black
        Me.DataFW.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DataFW.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataFW.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.DataFW.Location = New System.Drawing.Point(122, 132)
        Me.DataFW.Name = "DataFW"
        Me.DataFW.Size = New System.Drawing.Size(70, 17)
        Me.DataFW.TabIndex = 1193
        Me.DataFW.Text = "0.0"
        Me.DataFW.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'DataAV
        '
        Me.DataAV.BackColor = System.Drawing.Color.Black
        Me.DataAV.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DataAV.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataAV.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.DataAV.Location = New System.Drawing.Point(122, 116)
        Me.DataAV.Name = "DataAV"
        Me.DataAV.Size = New System.Drawing.Size(70, 17)
        Me.DataAV.TabIndex = 1192
        Me.DataAV.Text = "0.0"
        Me.DataAV.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_UnitModulo_69
        '
        Me._UnitModulo_69.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_69.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_69.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_69.Location = New System.Drawing.Point(193, 100)
        Me._UnitModulo_69.Name = "_UnitModulo_69"
        Me._UnitModulo_69.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_69.TabIndex = 1191
        Me._UnitModulo_69.Text = "RPM"
        '
        '_UnitModulo_68
        '
        Me._UnitModulo_68.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_68.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_68.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_68.Location = New System.Drawing.Point(193, 84)
        Me._UnitModulo_68.Name = "_UnitModulo_68"
        Me._UnitModulo_68.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_68.TabIndex = 1190
        Me._UnitModulo_68.Text = "⁰C"
        '
        '_UnitModulo_67
        '
        Me._UnitModulo_67.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_67.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_67.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_67.Location = New System.Drawing.Point(193, 68)
        Me._UnitModulo_67.Name = "_UnitModulo_67"
        Me._UnitModulo_67.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_67.TabIndex = 1189
        Me._UnitModulo_67.Text = "mV"
        '
        'DataRPM
        '
        Me.DataRPM.BackColor = System.Drawing.Color.Black
        Me.DataRPM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DataRPM.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataRPM.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.DataRPM.Location = New System.Drawing.Point(122, 100)
        Me.DataRPM.Name = "DataRPM"
        Me.DataRPM.Size = New System.Drawing.Size(70, 17)
        Me.DataRPM.TabIndex = 1188
        Me.DataRPM.Text = "0.0"
        Me.DataRPM.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'DataTemp
        '
        Me.DataTemp.BackColor = System.Drawing.Color.Black
        Me.DataTemp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DataTemp.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataTemp.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.DataTemp.Location = New System.Drawing.Point(122, 84)
        Me.DataTemp.Name = "DataTemp"
        Me.DataTemp.Size = New System.Drawing.Size(70, 17)
        Me.DataTemp.TabIndex = 1187
        Me.DataTemp.Text = "0.0"
        Me.DataTemp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'DataORP
        '
        Me.DataORP.BackColor = System.Drawing.Color.Black
        Me.DataORP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DataORP.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataORP.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.DataORP.Location = New System.Drawing.Point(122, 68)
        Me.DataORP.Name = "DataORP"
        Me.DataORP.Size = New System.Drawing.Size(70, 17)
        Me.DataORP.TabIndex = 1186
        Me.DataORP.Text = "0.0"
        Me.DataORP.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_UnitModulo_66
        '
        Me._UnitModulo_66.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_66.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_66.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_66.Location = New System.Drawing.Point(193, 52)
        Me._UnitModulo_66.Name = "_UnitModulo_66"
        Me._UnitModulo_66.Size = New System.Drawing.Size(52, 17)
        Me._UnitModulo_66.TabIndex = 1185
        Me._UnitModulo_66.Text = "uS/cm"
        '
        '_UnitModulo_65
        '
        Me._UnitModulo_65.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_65.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_65.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_65.Location = New System.Drawing.Point(193, 36)
        Me._UnitModulo_65.Name = "_UnitModulo_65"
        Me._UnitModulo_65.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_65.TabIndex = 1184
        Me._UnitModulo_65.Text = "Waiting for data..."
        Me._UnitModulo_65.Visible = False
        '
        '_UnitModulo_64
        '
        Me._UnitModulo_64.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_64.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_64.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_64.Location = New System.Drawing.Point(193, 20)
        Me._UnitModulo_64.Name = "_UnitModulo_64"
        Me._UnitModulo_64.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_64.TabIndex = 1183
        Me._UnitModulo_64.Text = "ppm"
        '
        'DataConduct
        '
        Me.DataConduct.BackColor = System.Drawing.Color.Black
        Me.DataConduct.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DataConduct.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataConduct.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.DataConduct.Location = New System.Drawing.Point(122, 52)
        Me.DataConduct.Name = "DataConduct"
        Me.DataConduct.Size = New System.Drawing.Size(70, 17)
        Me.DataConduct.TabIndex = 1182
        Me.DataConduct.Text = "0.0"
        Me.DataConduct.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'DatapH
        '
        Me.DatapH.BackColor = System.Drawing.Color.Black
        Me.DatapH.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DatapH.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DatapH.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.DatapH.Location = New System.Drawing.Point(122, 36)
        Me.DatapH.Name = "DatapH"
        Me.DatapH.Size = New System.Drawing.Size(70, 17)
        Me.DatapH.TabIndex = 1181
        Me.DatapH.Text = "0.0"
        Me.DatapH.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'DataChlorine
        '
        Me.DataChlorine.BackColor = System.Drawing.Color.Black
        Me.DataChlorine.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DataChlorine.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataChlorine.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.DataChlorine.Location = New System.Drawing.Point(122, 20)
        Me.DataChlorine.Name = "DataChlorine"
        Me.DataChlorine.Size = New System.Drawing.Size(70, 17)
        Me.DataChlorine.TabIndex = 1180
        Me.DataChlorine.Text = "0.0"
        Me.DataChlorine.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelChlorine
        '
        Me.LabelChlorine.BackColor = System.Drawing.Color.Transparent
        Me.LabelChlorine.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelChlorine.Location = New System.Drawing.Point(2, 20)
        Me.LabelChlorine.Name = "LabelChlorine"
        Me.LabelChlorine.Size = New System.Drawing.Size(120, 17)
        Me.LabelChlorine.TabIndex = 1163
        Me.LabelChlorine.Text = "Chlorine"
        Me.LabelChlorine.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelpH
        '
        Me.LabelpH.BackColor = System.Drawing.Color.Transparent
        Me.LabelpH.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelpH.Location = New System.Drawing.Point(2, 36)
        Me.LabelpH.Name = "LabelpH"
        Me.LabelpH.Size = New System.Drawing.Size(120, 17)
        Me.LabelpH.TabIndex = 1164
        Me.LabelpH.Text = "pH"
        Me.LabelpH.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelConduct
        '
        Me.LabelConduct.BackColor = System.Drawing.Color.Transparent
        Me.LabelConduct.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelConduct.Location = New System.Drawing.Point(2, 52)
        Me.LabelConduct.Name = "LabelConduct"
        Me.LabelConduct.Size = New System.Drawing.Size(120, 17)
        Me.LabelConduct.TabIndex = 1165
        Me.LabelConduct.Text = "Conductivity"
        Me.LabelConduct.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelORP
        '
        Me.LabelORP.BackColor = System.Drawing.Color.Transparent
        Me.LabelORP.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelORP.Location = New System.Drawing.Point(2, 68)
        Me.LabelORP.Name = "LabelORP"
        Me.LabelORP.Size = New System.Drawing.Size(120, 17)
        Me.LabelORP.TabIndex = 1166
        Me.LabelORP.Text = "ORP"
        Me.LabelORP.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelTemp
        '
        Me.LabelTemp.BackColor = System.Drawing.Color.Transparent
        Me.LabelTemp.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTemp.Location = New System.Drawing.Point(2, 84)
        Me.LabelTemp.Name = "LabelTemp"
        Me.LabelTemp.Size = New System.Drawing.Size(120, 17)
        Me.LabelTemp.TabIndex = 1167
        Me.LabelTemp.Text = "Temperature"
        Me.LabelTemp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelRPM
        '
        Me.LabelRPM.BackColor = System.Drawing.Color.Transparent
        Me.LabelRPM.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRPM.Location = New System.Drawing.Point(2, 100)
        Me.LabelRPM.Name = "LabelRPM"
        Me.LabelRPM.Size = New System.Drawing.Size(120, 17)
        Me.LabelRPM.TabIndex = 1168
        Me.LabelRPM.Text = "Motor RPM"
        Me.LabelRPM.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelAV
        '
        Me.LabelAV.BackColor = System.Drawing.Color.Transparent
        Me.LabelAV.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAV.Location = New System.Drawing.Point(2, 116)
        Me.LabelAV.Name = "LabelAV"
        Me.LabelAV.Size = New System.Drawing.Size(120, 17)
        Me.LabelAV.TabIndex = 1169
        Me.LabelAV.Text = "Aux Voltage"
        Me.LabelAV.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelFW
        '
        Me.LabelFW.BackColor = System.Drawing.Color.Transparent
        Me.LabelFW.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFW.Location = New System.Drawing.Point(2, 132)
        Me.LabelFW.Name = "LabelFW"
        Me.LabelFW.Size = New System.Drawing.Size(120, 17)
        Me.LabelFW.TabIndex = 1170
        Me.LabelFW.Text = "Firmware Version"
        Me.LabelFW.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelPSU
        '
        Me.LabelPSU.BackColor = System.Drawing.Color.Transparent
        Me.LabelPSU.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPSU.Location = New System.Drawing.Point(2, 148)
        Me.LabelPSU.Name = "LabelPSU"
        Me.LabelPSU.Size = New System.Drawing.Size(120, 17)
        Me.LabelPSU.TabIndex = 1171
        Me.LabelPSU.Text = "PSU"
        Me.LabelPSU.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelSN
        '
        Me.LabelSN.BackColor = System.Drawing.Color.Transparent
        Me.LabelSN.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSN.Location = New System.Drawing.Point(2, 164)
        Me.LabelSN.Name = "LabelSN"
        Me.LabelSN.Size = New System.Drawing.Size(120, 17)
        Me.LabelSN.TabIndex = 1172
        Me.LabelSN.Text = "Probe S/N"
        Me.LabelSN.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelDC
        '
        Me.LabelDC.BackColor = System.Drawing.Color.Transparent
        Me.LabelDC.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDC.Location = New System.Drawing.Point(2, 180)
        Me.LabelDC.Name = "LabelDC"
        Me.LabelDC.Size = New System.Drawing.Size(120, 17)
        Me.LabelDC.TabIndex = 1173
        Me.LabelDC.Text = "Probe Date Code"
        Me.LabelDC.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelnA
        '
        Me.LabelnA.BackColor = System.Drawing.Color.Transparent
        Me.LabelnA.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelnA.Location = New System.Drawing.Point(2, 196)
        Me.LabelnA.Name = "LabelnA"
        Me.LabelnA.Size = New System.Drawing.Size(120, 17)
        Me.LabelnA.TabIndex = 1174
        Me.LabelnA.Text = "nA Avg 2"
        Me.LabelnA.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_80
        '
        Me._LabelModulo_80.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_80.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_80.Location = New System.Drawing.Point(263, 20)
        Me._LabelModulo_80.Name = "_LabelModulo_80"
        Me._LabelModulo_80.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_80.TabIndex = 1179
        Me._LabelModulo_80.Text = "Errors 0"
        Me._LabelModulo_80.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'FrameCal
        '
        Me.FrameCal.BackColor = System.Drawing.Color.Transparent
        Me.FrameCal.BackgroundImage = CType(resources.GetObject("FrameCal.BackgroundImage"), System.Drawing.Image)
        Me.FrameCal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FrameCal.Controls.Add(Me.CalVal)
        Me.FrameCal.Controls.Add(Me.LabelCalVal)
        Me.FrameCal.Controls.Add(Me.ButtonCalDef)
        Me.FrameCal.Controls.Add(Me.ButtonpHCal)
        Me.FrameCal.Controls.Add(Me.ButtonChlZero)
        Me.FrameCal.Controls.Add(Me.ButtonFastCal)
        Me.FrameCal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameCal.ForeColor = System.Drawing.Color.White
        Me.FrameCal.Location = New System.Drawing.Point(620, 120)
        Me.FrameCal.Name = "FrameCal"
        Me.FrameCal.Padding = New System.Windows.Forms.Padding(0)
        Me.FrameCal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrameCal.Size = New System.Drawing.Size(513, 228)
        Me.FrameCal.TabIndex = 106
        Me.FrameCal.TabStop = False
        Me.FrameCal.Text = "Calibracion"
        '
        'CalVal
        '
        Me.CalVal.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.CalVal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CalVal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalVal.ForeColor = System.Drawing.Color.White
        Me.CalVal.Location = New System.Drawing.Point(244, 130)
        Me.CalVal.MaxLength = 10
        Me.CalVal.Name = "CalVal"
        Me.CalVal.Size = New System.Drawing.Size(47, 23)
        Me.CalVal.TabIndex = 1278
        '
        'LabelCalVal
        '
        Me.LabelCalVal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCalVal.Location = New System.Drawing.Point(70, 134)
        Me.LabelCalVal.Name = "LabelCalVal"
        Me.LabelCalVal.Size = New System.Drawing.Size(173, 15)
        Me.LabelCalVal.TabIndex = 1279
        Me.LabelCalVal.Text = "Calibration value:"
        Me.LabelCalVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ButtonCalDef
        '
        Me.ButtonCalDef.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ButtonCalDef.BackgroundImage = CType(resources.GetObject("ButtonCalDef.BackgroundImage"), System.Drawing.Image)
        Me.ButtonCalDef.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonCalDef.FlatAppearance.BorderSize = 0
        Me.ButtonCalDef.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonCalDef.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonCalDef.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonCalDef.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCalDef.Location = New System.Drawing.Point(377, 173)
        Me.ButtonCalDef.Name = "ButtonCalDef"
        Me.ButtonCalDef.Size = New System.Drawing.Size(112, 40)
        Me.ButtonCalDef.TabIndex = 1277
        Me.ButtonCalDef.Text = "Reset"
        Me.ButtonCalDef.UseVisualStyleBackColor = False
        '
        'ButtonpHCal
        '
        Me.ButtonpHCal.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ButtonpHCal.BackgroundImage = CType(resources.GetObject("ButtonpHCal.BackgroundImage"), System.Drawing.Image)
        Me.ButtonpHCal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonpHCal.FlatAppearance.BorderSize = 0
        Me.ButtonpHCal.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonpHCal.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonpHCal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonpHCal.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonpHCal.Location = New System.Drawing.Point(141, 173)
        Me.ButtonpHCal.Name = "ButtonpHCal"
        Me.ButtonpHCal.Size = New System.Drawing.Size(112, 40)
        Me.ButtonpHCal.TabIndex = 1276
        Me.ButtonpHCal.Text = "Cal. pH"
        Me.ButtonpHCal.UseVisualStyleBackColor = False
        '
        'ButtonChlZero
        '
        Me.ButtonChlZero.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ButtonChlZero.BackgroundImage = CType(resources.GetObject("ButtonChlZero.BackgroundImage"), System.Drawing.Image)
        Me.ButtonChlZero.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonChlZero.FlatAppearance.BorderSize = 0
        Me.ButtonChlZero.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonChlZero.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonChlZero.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonChlZero.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonChlZero.Location = New System.Drawing.Point(259, 173)
        Me.ButtonChlZero.Name = "ButtonChlZero"
        Me.ButtonChlZero.Size = New System.Drawing.Size(112, 40)
        Me.ButtonChlZero.TabIndex = 1275
        Me.ButtonChlZero.Text = "Cero Cloro"
        Me.ButtonChlZero.UseVisualStyleBackColor = False
        '
        'ButtonFastCal
        '
        Me.ButtonFastCal.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ButtonFastCal.BackgroundImage = CType(resources.GetObject("ButtonFastCal.BackgroundImage"), System.Drawing.Image)
        Me.ButtonFastCal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonFastCal.FlatAppearance.BorderSize = 0
        Me.ButtonFastCal.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonFastCal.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonFastCal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonFastCal.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonFastCal.Location = New System.Drawing.Point(23, 173)
        Me.ButtonFastCal.Name = "ButtonFastCal"
        Me.ButtonFastCal.Size = New System.Drawing.Size(112, 40)
        Me.ButtonFastCal.TabIndex = 1274
        Me.ButtonFastCal.Text = "Cal. Cloro"
        Me.ButtonFastCal.UseVisualStyleBackColor = False
        '
        'PatronLedApagado
        '
        Me.PatronLedApagado.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.PatronLedApagado.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PatronLedApagado.Location = New System.Drawing.Point(1149, 293)
        Me.PatronLedApagado.Name = "PatronLedApagado"
        Me.PatronLedApagado.Size = New System.Drawing.Size(20, 15)
        Me.PatronLedApagado.TabIndex = 108
        Me.PatronLedApagado.Visible = False
        '
        'PatronLedEncendido
        '
        Me.PatronLedEncendido.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.PatronLedEncendido.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PatronLedEncendido.Location = New System.Drawing.Point(1149, 284)
        Me.PatronLedEncendido.Name = "PatronLedEncendido"
        Me.PatronLedEncendido.Size = New System.Drawing.Size(20, 15)
        Me.PatronLedEncendido.TabIndex = 107
        Me.PatronLedEncendido.Visible = False
        '
        'BackgroundWorkerComms
        '
        Me.BackgroundWorkerComms.WorkerReportsProgress = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'TimerComms
        '
        Me.TimerComms.Enabled = True
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Black
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(841, 401)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 17)
        Me.Label1.TabIndex = 1181
        Me.Label1.Text = "0.0"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label1.Visible = False
        '
        'JunoMP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1200, 530)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PatronLedApagado)
        Me.Controls.Add(Me.PatronLedEncendido)
        Me.Controls.Add(Me.FrameCal)
        Me.Controls.Add(Me.FrameRT)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "JunoMP"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Blank"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.FrameRT.ResumeLayout(False)
        Me.FrameRT.PerformLayout()
        Me.FrameCal.ResumeLayout(False)
        Me.FrameCal.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents FrameRT As System.Windows.Forms.GroupBox
    Friend WithEvents _DataModulo_83 As System.Windows.Forms.Label
    Friend WithEvents _DataModulo_82 As System.Windows.Forms.Label
    Friend WithEvents _DataModulo_81 As System.Windows.Forms.Label
    Friend WithEvents _LabelModulo_81 As System.Windows.Forms.Label
    Friend WithEvents _LabelModulo_82 As System.Windows.Forms.Label
    Friend WithEvents _LabelModulo_83 As System.Windows.Forms.Label
    Friend WithEvents _DataModulo_80 As System.Windows.Forms.Label
    Friend WithEvents _UnitModulo_75 As System.Windows.Forms.Label
    Friend WithEvents _UnitModulo_74 As System.Windows.Forms.Label
    Friend WithEvents _UnitModulo_73 As System.Windows.Forms.Label
    Friend WithEvents DatanA As System.Windows.Forms.Label
    Friend WithEvents DataDC As System.Windows.Forms.Label
    Friend WithEvents DataSN As System.Windows.Forms.Label
    Friend WithEvents _UnitModulo_72 As System.Windows.Forms.Label
    Friend WithEvents _UnitModulo_71 As System.Windows.Forms.Label
    Friend WithEvents _UnitModulo_70 As System.Windows.Forms.Label
    Friend WithEvents DataPSU As System.Windows.Forms.Label
    Friend WithEvents DataFW As System.Windows.Forms.Label
    Friend WithEvents DataAV As System.Windows.Forms.Label
    Friend WithEvents _UnitModulo_69 As System.Windows.Forms.Label
    Friend WithEvents _UnitModulo_68 As System.Windows.Forms.Label
    Friend WithEvents _UnitModulo_67 As System.Windows.Forms.Label
    Friend WithEvents DataRPM As System.Windows.Forms.Label
    Friend WithEvents DataTemp As System.Windows.Forms.Label
    Friend WithEvents DataORP As System.Windows.Forms.Label
    Friend WithEvents _UnitModulo_66 As System.Windows.Forms.Label
    Friend WithEvents _UnitModulo_65 As System.Windows.Forms.Label
    Friend WithEvents _UnitModulo_64 As System.Windows.Forms.Label
    Friend WithEvents DataConduct As System.Windows.Forms.Label
    Friend WithEvents DatapH As System.Windows.Forms.Label
    Friend WithEvents DataChlorine As System.Windows.Forms.Label
    Friend WithEvents LabelChlorine As System.Windows.Forms.Label
    Friend WithEvents LabelpH As System.Windows.Forms.Label
    Friend WithEvents LabelConduct As System.Windows.Forms.Label
    Friend WithEvents LabelORP As System.Windows.Forms.Label
    Friend WithEvents LabelTemp As System.Windows.Forms.Label
    Friend WithEvents LabelRPM As System.Windows.Forms.Label
    Friend WithEvents LabelAV As System.Windows.Forms.Label
    Friend WithEvents LabelFW As System.Windows.Forms.Label
    Friend WithEvents LabelPSU As System.Windows.Forms.Label
    Friend WithEvents LabelSN As System.Windows.Forms.Label
    Friend WithEvents LabelDC As System.Windows.Forms.Label
    Friend WithEvents LabelnA As System.Windows.Forms.Label
    Friend WithEvents _LabelModulo_80 As System.Windows.Forms.Label
    Public WithEvents FrameCal As System.Windows.Forms.GroupBox
    Friend WithEvents PatronLedApagado As System.Windows.Forms.Panel
    Friend WithEvents PatronLedEncendido As System.Windows.Forms.Panel
    Friend WithEvents LedOn As System.Windows.Forms.Panel
    Public WithEvents LabelOn As System.Windows.Forms.Label
    Friend WithEvents ButEncender As System.Windows.Forms.Button
    Friend WithEvents ButApagar As System.Windows.Forms.Button
    Friend WithEvents BackgroundWorkerComms As System.ComponentModel.BackgroundWorker
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents TimerComms As System.Windows.Forms.Timer
    Friend WithEvents ButtonpHCal As System.Windows.Forms.Button
    Friend WithEvents ButtonChlZero As System.Windows.Forms.Button
    Friend WithEvents ButtonFastCal As System.Windows.Forms.Button
    Friend WithEvents ButtonCalDef As System.Windows.Forms.Button
    Friend WithEvents CalVal As System.Windows.Forms.TextBox
    Friend WithEvents LabelCalVal As System.Windows.Forms.Label
    Friend WithEvents ComStat As System.Windows.Forms.Label
    Friend WithEvents PCircle As UniversalConfigTool.ProgressCircle
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
End Namespace
