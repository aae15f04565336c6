Namespace UniversalConfigTool
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Pub_Sub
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Pub_Sub))
        Me.FramePub = New System.Windows.Forms.GroupBox()
        Me.Pass = New System.Windows.Forms.TextBox()
        Me.LabelPass = New System.Windows.Forms.Label()
        Me.ComboPubPol = New System.Windows.Forms.ComboBox()
        Me.LabelPubPol = New System.Windows.Forms.Label()
        Me.FrameSub = New System.Windows.Forms.GroupBox()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.ZID_M3 = New System.Windows.Forms.TextBox()
        Me.LabelM3 = New System.Windows.Forms.Label()
        Me.ComboM3 = New System.Windows.Forms.ComboBox()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.ZID_M2 = New System.Windows.Forms.TextBox()
        Me.LabelM2 = New System.Windows.Forms.Label()
        Me.ComboM2 = New System.Windows.Forms.ComboBox()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.ZID_M1 = New System.Windows.Forms.TextBox()
        Me.LabelM1 = New System.Windows.Forms.Label()
        Me.ComboM1 = New System.Windows.Forms.ComboBox()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.ZID_M0 = New System.Windows.Forms.TextBox()
        Me.LabelM0 = New System.Windows.Forms.Label()
        Me.ComboM0 = New System.Windows.Forms.ComboBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.ZID_M7 = New System.Windows.Forms.TextBox()
        Me.LabelM7 = New System.Windows.Forms.Label()
        Me.ComboM7 = New System.Windows.Forms.ComboBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.ZID_M6 = New System.Windows.Forms.TextBox()
        Me.LabelM6 = New System.Windows.Forms.Label()
        Me.ComboM6 = New System.Windows.Forms.ComboBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.ZID_M5 = New System.Windows.Forms.TextBox()
        Me.LabelM5 = New System.Windows.Forms.Label()
        Me.ComboM5 = New System.Windows.Forms.ComboBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ZID_M4 = New System.Windows.Forms.TextBox()
        Me.LabelM4 = New System.Windows.Forms.Label()
        Me.ComboM4 = New System.Windows.Forms.ComboBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ZID_Ok0 = New System.Windows.Forms.PictureBox()
        Me.ZID_Ok1 = New System.Windows.Forms.PictureBox()
        Me.ZID_Ok2 = New System.Windows.Forms.PictureBox()
        Me.ZID_Ok3 = New System.Windows.Forms.PictureBox()
        Me.ZID_Ok4 = New System.Windows.Forms.PictureBox()
        Me.ZID_Ok5 = New System.Windows.Forms.PictureBox()
        Me.ZID_Ok6 = New System.Windows.Forms.PictureBox()
        Me.ZID_Ok7 = New System.Windows.Forms.PictureBox()
        Me.ZID_NOk0 = New System.Windows.Forms.PictureBox()
        Me.ZID_NOk1 = New System.Windows.Forms.PictureBox()
        Me.ZID_NOk2 = New System.Windows.Forms.PictureBox()
        Me.ZID_NOk3 = New System.Windows.Forms.PictureBox()
        Me.ZID_NOk4 = New System.Windows.Forms.PictureBox()
        Me.ZID_NOk5 = New System.Windows.Forms.PictureBox()
        Me.ZID_NOk6 = New System.Windows.Forms.PictureBox()
        Me.ZID_NOk7 = New System.Windows.Forms.PictureBox()
        Me.PubInfo = New System.Windows.Forms.Label()
        Me.CheckF3 = New UniversalConfigTool.CustomCheckBox()
        Me.CheckM3 = New UniversalConfigTool.CustomCheckBox()
        Me.CheckF2 = New UniversalConfigTool.CustomCheckBox()
        Me.CheckM2 = New UniversalConfigTool.CustomCheckBox()
        Me.CheckF1 = New UniversalConfigTool.CustomCheckBox()
        Me.CheckM1 = New UniversalConfigTool.CustomCheckBox()
        Me.CheckF0 = New UniversalConfigTool.CustomCheckBox()
        Me.CheckM0 = New UniversalConfigTool.CustomCheckBox()
        Me.CheckF7 = New UniversalConfigTool.CustomCheckBox()
        Me.CheckM7 = New UniversalConfigTool.CustomCheckBox()
        Me.CheckF6 = New UniversalConfigTool.CustomCheckBox()
        Me.CheckM6 = New UniversalConfigTool.CustomCheckBox()
        Me.CheckF5 = New UniversalConfigTool.CustomCheckBox()
        Me.CheckM5 = New UniversalConfigTool.CustomCheckBox()
        Me.CheckF4 = New UniversalConfigTool.CustomCheckBox()
        Me.CheckM4 = New UniversalConfigTool.CustomCheckBox()
        Me.FramePub.SuspendLayout()
        Me.FrameSub.SuspendLayout()
        CType(Me.ZID_Ok0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZID_Ok1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZID_Ok2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZID_Ok3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZID_Ok4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZID_Ok5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZID_Ok6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZID_Ok7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZID_NOk0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZID_NOk1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZID_NOk2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZID_NOk3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZID_NOk4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZID_NOk5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZID_NOk6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZID_NOk7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FramePub
        '
        Me.FramePub.BackColor = System.Drawing.Color.Transparent
        Me.FramePub.BackgroundImage = CType(resources.GetObject("FramePub.BackgroundImage"), System.Drawing.Image)
        Me.FramePub.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FramePub.Controls.Add(Me.PubInfo)
        Me.FramePub.Controls.Add(Me.Pass)
        Me.FramePub.Controls.Add(Me.LabelPass)
        Me.FramePub.Controls.Add(Me.ComboPubPol)
        Me.FramePub.Controls.Add(Me.LabelPubPol)
        Me.FramePub.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FramePub.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FramePub.ForeColor = System.Drawing.Color.White
        Me.FramePub.Location = New System.Drawing.Point(25, 12)
        Me.FramePub.Name = "FramePub"
        Me.FramePub.Size = New System.Drawing.Size(540, 543)
        Me.FramePub.TabIndex = 440
        Me.FramePub.TabStop = False
        Me.FramePub.Text = "Publicacion"
        '
        'Pass
        '
        Me.Pass.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Pass.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pass.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pass.ForeColor = System.Drawing.Color.White
        Me.Pass.Location = New System.Drawing.Point(268, 259)
        Me.Pass.MaxLength = 8
        Me.Pass.Name = "Pass"
        Me.Pass.Size = New System.Drawing.Size(91, 23)
        Me.Pass.TabIndex = 470
        Me.Pass.Text = "0"
        Me.Pass.Visible = False
        '
        'LabelPass
        '
        Me.LabelPass.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPass.Location = New System.Drawing.Point(99, 262)
        Me.LabelPass.Name = "LabelPass"
        Me.LabelPass.Size = New System.Drawing.Size(163, 20)
        Me.LabelPass.TabIndex = 469
        Me.LabelPass.Text = "Contraseña:"
        Me.LabelPass.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LabelPass.Visible = False
        '
        'ComboPubPol
        '
        Me.ComboPubPol.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ComboPubPol.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboPubPol.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboPubPol.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboPubPol.ForeColor = System.Drawing.Color.White
        Me.ComboPubPol.FormattingEnabled = True
        Me.ComboPubPol.Location = New System.Drawing.Point(268, 227)
        Me.ComboPubPol.Name = "ComboPubPol"
        Me.ComboPubPol.Size = New System.Drawing.Size(144, 23)
        Me.ComboPubPol.TabIndex = 25
        '
        'LabelPubPol
        '
        Me.LabelPubPol.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPubPol.Location = New System.Drawing.Point(49, 230)
        Me.LabelPubPol.Name = "LabelPubPol"
        Me.LabelPubPol.Size = New System.Drawing.Size(213, 20)
        Me.LabelPubPol.TabIndex = 24
        Me.LabelPubPol.Text = "Publicar los canales de esta estación:"
        Me.LabelPubPol.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'FrameSub
        '
        Me.FrameSub.BackColor = System.Drawing.Color.Transparent
        Me.FrameSub.BackgroundImage = CType(resources.GetObject("FrameSub.BackgroundImage"), System.Drawing.Image)
        Me.FrameSub.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FrameSub.Controls.Add(Me.ZID_NOk7)
        Me.FrameSub.Controls.Add(Me.ZID_NOk6)
        Me.FrameSub.Controls.Add(Me.ZID_NOk5)
        Me.FrameSub.Controls.Add(Me.ZID_NOk4)
        Me.FrameSub.Controls.Add(Me.ZID_NOk3)
        Me.FrameSub.Controls.Add(Me.ZID_NOk2)
        Me.FrameSub.Controls.Add(Me.ZID_NOk1)
        Me.FrameSub.Controls.Add(Me.ZID_NOk0)
        Me.FrameSub.Controls.Add(Me.ZID_Ok7)
        Me.FrameSub.Controls.Add(Me.ZID_Ok6)
        Me.FrameSub.Controls.Add(Me.ZID_Ok5)
        Me.FrameSub.Controls.Add(Me.ZID_Ok4)
        Me.FrameSub.Controls.Add(Me.ZID_Ok3)
        Me.FrameSub.Controls.Add(Me.ZID_Ok2)
        Me.FrameSub.Controls.Add(Me.ZID_Ok1)
        Me.FrameSub.Controls.Add(Me.ZID_Ok0)
        Me.FrameSub.Controls.Add(Me.CheckF3)
        Me.FrameSub.Controls.Add(Me.Panel9)
        Me.FrameSub.Controls.Add(Me.Panel10)
        Me.FrameSub.Controls.Add(Me.CheckM3)
        Me.FrameSub.Controls.Add(Me.ZID_M3)
        Me.FrameSub.Controls.Add(Me.LabelM3)
        Me.FrameSub.Controls.Add(Me.ComboM3)
        Me.FrameSub.Controls.Add(Me.CheckF2)
        Me.FrameSub.Controls.Add(Me.Panel11)
        Me.FrameSub.Controls.Add(Me.Panel12)
        Me.FrameSub.Controls.Add(Me.CheckM2)
        Me.FrameSub.Controls.Add(Me.ZID_M2)
        Me.FrameSub.Controls.Add(Me.LabelM2)
        Me.FrameSub.Controls.Add(Me.ComboM2)
        Me.FrameSub.Controls.Add(Me.CheckF1)
        Me.FrameSub.Controls.Add(Me.Panel13)
        Me.FrameSub.Controls.Add(Me.Panel14)
        Me.FrameSub.Controls.Add(Me.CheckM1)
        Me.FrameSub.Controls.Add(Me.ZID_M1)
        Me.FrameSub.Controls.Add(Me.LabelM1)
        Me.FrameSub.Controls.Add(Me.ComboM1)
        Me.FrameSub.Controls.Add(Me.CheckF0)
        Me.FrameSub.Controls.Add(Me.Panel15)
        Me.FrameSub.Controls.Add(Me.Panel16)
        Me.FrameSub.Controls.Add(Me.CheckM0)
        Me.FrameSub.Controls.Add(Me.ZID_M0)
        Me.FrameSub.Controls.Add(Me.LabelM0)
        Me.FrameSub.Controls.Add(Me.ComboM0)
        Me.FrameSub.Controls.Add(Me.CheckF7)
        Me.FrameSub.Controls.Add(Me.Panel7)
        Me.FrameSub.Controls.Add(Me.Panel8)
        Me.FrameSub.Controls.Add(Me.CheckM7)
        Me.FrameSub.Controls.Add(Me.ZID_M7)
        Me.FrameSub.Controls.Add(Me.LabelM7)
        Me.FrameSub.Controls.Add(Me.ComboM7)
        Me.FrameSub.Controls.Add(Me.CheckF6)
        Me.FrameSub.Controls.Add(Me.Panel5)
        Me.FrameSub.Controls.Add(Me.Panel6)
        Me.FrameSub.Controls.Add(Me.CheckM6)
        Me.FrameSub.Controls.Add(Me.ZID_M6)
        Me.FrameSub.Controls.Add(Me.LabelM6)
        Me.FrameSub.Controls.Add(Me.ComboM6)
        Me.FrameSub.Controls.Add(Me.CheckF5)
        Me.FrameSub.Controls.Add(Me.Panel3)
        Me.FrameSub.Controls.Add(Me.Panel4)
        Me.FrameSub.Controls.Add(Me.CheckM5)
        Me.FrameSub.Controls.Add(Me.ZID_M5)
        Me.FrameSub.Controls.Add(Me.LabelM5)
        Me.FrameSub.Controls.Add(Me.ComboM5)
        Me.FrameSub.Controls.Add(Me.CheckF4)
        Me.FrameSub.Controls.Add(Me.Panel1)
        Me.FrameSub.Controls.Add(Me.Panel2)
        Me.FrameSub.Controls.Add(Me.CheckM4)
        Me.FrameSub.Controls.Add(Me.ZID_M4)
        Me.FrameSub.Controls.Add(Me.LabelM4)
        Me.FrameSub.Controls.Add(Me.ComboM4)
        Me.FrameSub.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameSub.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameSub.ForeColor = System.Drawing.Color.White
        Me.FrameSub.Location = New System.Drawing.Point(635, 12)
        Me.FrameSub.Name = "FrameSub"
        Me.FrameSub.Size = New System.Drawing.Size(540, 543)
        Me.FrameSub.TabIndex = 441
        Me.FrameSub.TabStop = False
        Me.FrameSub.Text = "Suscripcion"
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.Panel9.Location = New System.Drawing.Point(51, 266)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(25, 1)
        Me.Panel9.TabIndex = 530
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.Panel10.Location = New System.Drawing.Point(51, 246)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(1, 20)
        Me.Panel10.TabIndex = 531
        '
        'ZID_M3
        '
        Me.ZID_M3.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ZID_M3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ZID_M3.Enabled = False
        Me.ZID_M3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZID_M3.ForeColor = System.Drawing.Color.White
        Me.ZID_M3.Location = New System.Drawing.Point(396, 224)
        Me.ZID_M3.MaxLength = 8
        Me.ZID_M3.Name = "ZID_M3"
        Me.ZID_M3.Size = New System.Drawing.Size(92, 23)
        Me.ZID_M3.TabIndex = 528
        Me.ZID_M3.Text = "0"
        '
        'LabelM3
        '
        Me.LabelM3.Enabled = False
        Me.LabelM3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelM3.Location = New System.Drawing.Point(230, 227)
        Me.LabelM3.Name = "LabelM3"
        Me.LabelM3.Size = New System.Drawing.Size(163, 20)
        Me.LabelM3.TabIndex = 527
        Me.LabelM3.Text = "de la estacion con Zenrilin ID:"
        Me.LabelM3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ComboM3
        '
        Me.ComboM3.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ComboM3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboM3.Enabled = False
        Me.ComboM3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboM3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboM3.ForeColor = System.Drawing.Color.White
        Me.ComboM3.FormattingEnabled = True
        Me.ComboM3.Location = New System.Drawing.Point(77, 224)
        Me.ComboM3.Name = "ComboM3"
        Me.ComboM3.Size = New System.Drawing.Size(150, 23)
        Me.ComboM3.TabIndex = 526
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.Panel11.Location = New System.Drawing.Point(51, 206)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(25, 1)
        Me.Panel11.TabIndex = 523
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.Panel12.Location = New System.Drawing.Point(51, 186)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(1, 20)
        Me.Panel12.TabIndex = 524
        '
        'ZID_M2
        '
        Me.ZID_M2.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ZID_M2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ZID_M2.Enabled = False
        Me.ZID_M2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZID_M2.ForeColor = System.Drawing.Color.White
        Me.ZID_M2.Location = New System.Drawing.Point(396, 164)
        Me.ZID_M2.MaxLength = 8
        Me.ZID_M2.Name = "ZID_M2"
        Me.ZID_M2.Size = New System.Drawing.Size(92, 23)
        Me.ZID_M2.TabIndex = 521
        Me.ZID_M2.Text = "0"
        '
        'LabelM2
        '
        Me.LabelM2.Enabled = False
        Me.LabelM2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelM2.Location = New System.Drawing.Point(230, 167)
        Me.LabelM2.Name = "LabelM2"
        Me.LabelM2.Size = New System.Drawing.Size(163, 20)
        Me.LabelM2.TabIndex = 520
        Me.LabelM2.Text = "de la estacion con Zenrilin ID:"
        Me.LabelM2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ComboM2
        '
        Me.ComboM2.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ComboM2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboM2.Enabled = False
        Me.ComboM2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboM2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboM2.ForeColor = System.Drawing.Color.White
        Me.ComboM2.FormattingEnabled = True
        Me.ComboM2.Location = New System.Drawing.Point(77, 164)
        Me.ComboM2.Name = "ComboM2"
        Me.ComboM2.Size = New System.Drawing.Size(150, 23)
        Me.ComboM2.TabIndex = 519
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.Panel13.Location = New System.Drawing.Point(51, 146)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(25, 1)
        Me.Panel13.TabIndex = 516
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.Panel14.Location = New System.Drawing.Point(51, 126)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(1, 20)
        Me.Panel14.TabIndex = 517
        '
        'ZID_M1
        '
        Me.ZID_M1.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ZID_M1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ZID_M1.Enabled = False
        Me.ZID_M1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZID_M1.ForeColor = System.Drawing.Color.White
        Me.ZID_M1.Location = New System.Drawing.Point(396, 104)
        Me.ZID_M1.MaxLength = 8
        Me.ZID_M1.Name = "ZID_M1"
        Me.ZID_M1.Size = New System.Drawing.Size(92, 23)
        Me.ZID_M1.TabIndex = 514
        Me.ZID_M1.Text = "0"
        '
        'LabelM1
        '
        Me.LabelM1.Enabled = False
        Me.LabelM1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelM1.Location = New System.Drawing.Point(230, 107)
        Me.LabelM1.Name = "LabelM1"
        Me.LabelM1.Size = New System.Drawing.Size(163, 20)
        Me.LabelM1.TabIndex = 513
        Me.LabelM1.Text = "de la estacion con Zenrilin ID:"
        Me.LabelM1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ComboM1
        '
        Me.ComboM1.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ComboM1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboM1.Enabled = False
        Me.ComboM1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboM1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboM1.ForeColor = System.Drawing.Color.White
        Me.ComboM1.FormattingEnabled = True
        Me.ComboM1.Location = New System.Drawing.Point(77, 104)
        Me.ComboM1.Name = "ComboM1"
        Me.ComboM1.Size = New System.Drawing.Size(150, 23)
        Me.ComboM1.TabIndex = 512
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.Panel15.Location = New System.Drawing.Point(51, 86)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(25, 1)
        Me.Panel15.TabIndex = 510
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.Panel16.Location = New System.Drawing.Point(51, 66)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(1, 20)
        Me.Panel16.TabIndex = 509
        '
        'ZID_M0
        '
        Me.ZID_M0.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ZID_M0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ZID_M0.Enabled = False
        Me.ZID_M0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZID_M0.ForeColor = System.Drawing.Color.White
        Me.ZID_M0.Location = New System.Drawing.Point(396, 44)
        Me.ZID_M0.MaxLength = 8
        Me.ZID_M0.Name = "ZID_M0"
        Me.ZID_M0.Size = New System.Drawing.Size(92, 23)
        Me.ZID_M0.TabIndex = 507
        Me.ZID_M0.Text = "0"
        '
        'LabelM0
        '
        Me.LabelM0.Enabled = False
        Me.LabelM0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelM0.Location = New System.Drawing.Point(230, 47)
        Me.LabelM0.Name = "LabelM0"
        Me.LabelM0.Size = New System.Drawing.Size(163, 20)
        Me.LabelM0.TabIndex = 506
        Me.LabelM0.Text = "de la estacion con Zenrilin ID:"
        Me.LabelM0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ComboM0
        '
        Me.ComboM0.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ComboM0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboM0.Enabled = False
        Me.ComboM0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboM0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboM0.ForeColor = System.Drawing.Color.White
        Me.ComboM0.FormattingEnabled = True
        Me.ComboM0.Location = New System.Drawing.Point(77, 44)
        Me.ComboM0.Name = "ComboM0"
        Me.ComboM0.Size = New System.Drawing.Size(150, 23)
        Me.ComboM0.TabIndex = 505
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.Panel7.Location = New System.Drawing.Point(51, 506)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(25, 1)
        Me.Panel7.TabIndex = 502
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.Panel8.Location = New System.Drawing.Point(51, 486)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(1, 20)
        Me.Panel8.TabIndex = 503
        '
        'ZID_M7
        '
        Me.ZID_M7.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ZID_M7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ZID_M7.Enabled = False
        Me.ZID_M7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZID_M7.ForeColor = System.Drawing.Color.White
        Me.ZID_M7.Location = New System.Drawing.Point(396, 464)
        Me.ZID_M7.MaxLength = 8
        Me.ZID_M7.Name = "ZID_M7"
        Me.ZID_M7.Size = New System.Drawing.Size(92, 23)
        Me.ZID_M7.TabIndex = 500
        Me.ZID_M7.Text = "0"
        '
        'LabelM7
        '
        Me.LabelM7.Enabled = False
        Me.LabelM7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelM7.Location = New System.Drawing.Point(230, 467)
        Me.LabelM7.Name = "LabelM7"
        Me.LabelM7.Size = New System.Drawing.Size(163, 20)
        Me.LabelM7.TabIndex = 499
        Me.LabelM7.Text = "de la estacion con Zenrilin ID:"
        Me.LabelM7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ComboM7
        '
        Me.ComboM7.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ComboM7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboM7.Enabled = False
        Me.ComboM7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboM7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboM7.ForeColor = System.Drawing.Color.White
        Me.ComboM7.FormattingEnabled = True
        Me.ComboM7.Location = New System.Drawing.Point(77, 464)
        Me.ComboM7.Name = "ComboM7"
        Me.ComboM7.Size = New System.Drawing.Size(150, 23)
        Me.ComboM7.TabIndex = 498
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.Panel5.Location = New System.Drawing.Point(51, 446)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(25, 1)
        Me.Panel5.TabIndex = 495
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.Panel6.Location = New System.Drawing.Point(51, 426)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(1, 20)
        Me.Panel6.TabIndex = 496
        '
        'ZID_M6
        '
        Me.ZID_M6.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ZID_M6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ZID_M6.Enabled = False
        Me.ZID_M6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZID_M6.ForeColor = System.Drawing.Color.White
        Me.ZID_M6.Location = New System.Drawing.Point(396, 404)
        Me.ZID_M6.MaxLength = 8
        Me.ZID_M6.Name = "ZID_M6"
        Me.ZID_M6.Size = New System.Drawing.Size(92, 23)
        Me.ZID_M6.TabIndex = 493
        Me.ZID_M6.Text = "0"
        '
        'LabelM6
        '
        Me.LabelM6.Enabled = False
        Me.LabelM6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelM6.Location = New System.Drawing.Point(230, 407)
        Me.LabelM6.Name = "LabelM6"
        Me.LabelM6.Size = New System.Drawing.Size(163, 20)
        Me.LabelM6.TabIndex = 492
        Me.LabelM6.Text = "de la estacion con Zenrilin ID:"
        Me.LabelM6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ComboM6
        '
        Me.ComboM6.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ComboM6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboM6.Enabled = False
        Me.ComboM6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboM6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboM6.ForeColor = System.Drawing.Color.White
        Me.ComboM6.FormattingEnabled = True
        Me.ComboM6.Location = New System.Drawing.Point(77, 404)
        Me.ComboM6.Name = "ComboM6"
        Me.ComboM6.Size = New System.Drawing.Size(150, 23)
        Me.ComboM6.TabIndex = 491
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.Panel3.Location = New System.Drawing.Point(51, 386)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(25, 1)
        Me.Panel3.TabIndex = 488
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.Panel4.Location = New System.Drawing.Point(51, 366)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1, 20)
        Me.Panel4.TabIndex = 489
        '
        'ZID_M5
        '
        Me.ZID_M5.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ZID_M5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ZID_M5.Enabled = False
        Me.ZID_M5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZID_M5.ForeColor = System.Drawing.Color.White
        Me.ZID_M5.Location = New System.Drawing.Point(396, 344)
        Me.ZID_M5.MaxLength = 8
        Me.ZID_M5.Name = "ZID_M5"
        Me.ZID_M5.Size = New System.Drawing.Size(92, 23)
        Me.ZID_M5.TabIndex = 486
        Me.ZID_M5.Text = "0"
        '
        'LabelM5
        '
        Me.LabelM5.Enabled = False
        Me.LabelM5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelM5.Location = New System.Drawing.Point(230, 347)
        Me.LabelM5.Name = "LabelM5"
        Me.LabelM5.Size = New System.Drawing.Size(163, 20)
        Me.LabelM5.TabIndex = 485
        Me.LabelM5.Text = "de la estacion con Zenrilin ID:"
        Me.LabelM5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ComboM5
        '
        Me.ComboM5.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ComboM5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboM5.Enabled = False
        Me.ComboM5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboM5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboM5.ForeColor = System.Drawing.Color.White
        Me.ComboM5.FormattingEnabled = True
        Me.ComboM5.Location = New System.Drawing.Point(77, 344)
        Me.ComboM5.Name = "ComboM5"
        Me.ComboM5.Size = New System.Drawing.Size(150, 23)
        Me.ComboM5.TabIndex = 484
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.Panel1.Location = New System.Drawing.Point(51, 326)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(25, 1)
        Me.Panel1.TabIndex = 482
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.Panel2.Location = New System.Drawing.Point(51, 306)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1, 20)
        Me.Panel2.TabIndex = 482
        '
        'ZID_M4
        '
        Me.ZID_M4.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ZID_M4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ZID_M4.Enabled = False
        Me.ZID_M4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZID_M4.ForeColor = System.Drawing.Color.White
        Me.ZID_M4.Location = New System.Drawing.Point(396, 284)
        Me.ZID_M4.MaxLength = 8
        Me.ZID_M4.Name = "ZID_M4"
        Me.ZID_M4.Size = New System.Drawing.Size(92, 23)
        Me.ZID_M4.TabIndex = 479
        Me.ZID_M4.Text = "0"
        '
        'LabelM4
        '
        Me.LabelM4.Enabled = False
        Me.LabelM4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelM4.Location = New System.Drawing.Point(230, 287)
        Me.LabelM4.Name = "LabelM4"
        Me.LabelM4.Size = New System.Drawing.Size(163, 20)
        Me.LabelM4.TabIndex = 478
        Me.LabelM4.Text = "de la estacion con Zenrilin ID:"
        Me.LabelM4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ComboM4
        '
        Me.ComboM4.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ComboM4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboM4.Enabled = False
        Me.ComboM4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboM4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboM4.ForeColor = System.Drawing.Color.White
        Me.ComboM4.FormattingEnabled = True
        Me.ComboM4.Location = New System.Drawing.Point(77, 284)
        Me.ComboM4.Name = "ComboM4"
        Me.ComboM4.Size = New System.Drawing.Size(150, 23)
        Me.ComboM4.TabIndex = 477
        '
        'Timer1
        '
        '
        'ZID_Ok0
        '
        Me.ZID_Ok0.BackColor = System.Drawing.Color.Transparent
        Me.ZID_Ok0.Cursor = System.Windows.Forms.Cursors.Default
        Me.ZID_Ok0.Image = CType(resources.GetObject("ZID_Ok0.Image"), System.Drawing.Image)
        Me.ZID_Ok0.Location = New System.Drawing.Point(497, 44)
        Me.ZID_Ok0.Name = "ZID_Ok0"
        Me.ZID_Ok0.Size = New System.Drawing.Size(21, 23)
        Me.ZID_Ok0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ZID_Ok0.TabIndex = 533
        Me.ZID_Ok0.TabStop = False
        Me.ZID_Ok0.Visible = False
        '
        'ZID_Ok1
        '
        Me.ZID_Ok1.BackColor = System.Drawing.Color.Transparent
        Me.ZID_Ok1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ZID_Ok1.Image = CType(resources.GetObject("ZID_Ok1.Image"), System.Drawing.Image)
        Me.ZID_Ok1.Location = New System.Drawing.Point(497, 104)
        Me.ZID_Ok1.Name = "ZID_Ok1"
        Me.ZID_Ok1.Size = New System.Drawing.Size(21, 23)
        Me.ZID_Ok1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ZID_Ok1.TabIndex = 534
        Me.ZID_Ok1.TabStop = False
        Me.ZID_Ok1.Visible = False
        '
        'ZID_Ok2
        '
        Me.ZID_Ok2.BackColor = System.Drawing.Color.Transparent
        Me.ZID_Ok2.Cursor = System.Windows.Forms.Cursors.Default
        Me.ZID_Ok2.Image = CType(resources.GetObject("ZID_Ok2.Image"), System.Drawing.Image)
        Me.ZID_Ok2.Location = New System.Drawing.Point(497, 164)
        Me.ZID_Ok2.Name = "ZID_Ok2"
        Me.ZID_Ok2.Size = New System.Drawing.Size(21, 23)
        Me.ZID_Ok2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ZID_Ok2.TabIndex = 535
        Me.ZID_Ok2.TabStop = False
        Me.ZID_Ok2.Visible = False
        '
        'ZID_Ok3
        '
        Me.ZID_Ok3.BackColor = System.Drawing.Color.Transparent
        Me.ZID_Ok3.Cursor = System.Windows.Forms.Cursors.Default
        Me.ZID_Ok3.Image = CType(resources.GetObject("ZID_Ok3.Image"), System.Drawing.Image)
        Me.ZID_Ok3.Location = New System.Drawing.Point(497, 224)
        Me.ZID_Ok3.Name = "ZID_Ok3"
        Me.ZID_Ok3.Size = New System.Drawing.Size(21, 23)
        Me.ZID_Ok3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ZID_Ok3.TabIndex = 536
        Me.ZID_Ok3.TabStop = False
        Me.ZID_Ok3.Visible = False
        '
        'ZID_Ok4
        '
        Me.ZID_Ok4.BackColor = System.Drawing.Color.Transparent
        Me.ZID_Ok4.Cursor = System.Windows.Forms.Cursors.Default
        Me.ZID_Ok4.Image = CType(resources.GetObject("ZID_Ok4.Image"), System.Drawing.Image)
        Me.ZID_Ok4.Location = New System.Drawing.Point(497, 284)
        Me.ZID_Ok4.Name = "ZID_Ok4"
        Me.ZID_Ok4.Size = New System.Drawing.Size(21, 23)
        Me.ZID_Ok4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ZID_Ok4.TabIndex = 537
        Me.ZID_Ok4.TabStop = False
        Me.ZID_Ok4.Visible = False
        '
        'ZID_Ok5
        '
        Me.ZID_Ok5.BackColor = System.Drawing.Color.Transparent
        Me.ZID_Ok5.Cursor = System.Windows.Forms.Cursors.Default
        Me.ZID_Ok5.Image = CType(resources.GetObject("ZID_Ok5.Image"), System.Drawing.Image)
        Me.ZID_Ok5.Location = New System.Drawing.Point(497, 344)
        Me.ZID_Ok5.Name = "ZID_Ok5"
        Me.ZID_Ok5.Size = New System.Drawing.Size(21, 23)
        Me.ZID_Ok5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ZID_Ok5.TabIndex = 538
        Me.ZID_Ok5.TabStop = False
        Me.ZID_Ok5.Visible = False
        '
        'ZID_Ok6
        '
        Me.ZID_Ok6.BackColor = System.Drawing.Color.Transparent
        Me.ZID_Ok6.Cursor = System.Windows.Forms.Cursors.Default
        Me.ZID_Ok6.Image = CType(resources.GetObject("ZID_Ok6.Image"), System.Drawing.Image)
        Me.ZID_Ok6.Location = New System.Drawing.Point(497, 404)
        Me.ZID_Ok6.Name = "ZID_Ok6"
        Me.ZID_Ok6.Size = New System.Drawing.Size(21, 23)
        Me.ZID_Ok6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ZID_Ok6.TabIndex = 539
        Me.ZID_Ok6.TabStop = False
        Me.ZID_Ok6.Visible = False
        '
        'ZID_Ok7
        '
        Me.ZID_Ok7.BackColor = System.Drawing.Color.Transparent
        Me.ZID_Ok7.Cursor = System.Windows.Forms.Cursors.Default
        Me.ZID_Ok7.Image = CType(resources.GetObject("ZID_Ok7.Image"), System.Drawing.Image)
        Me.ZID_Ok7.Location = New System.Drawing.Point(497, 464)
        Me.ZID_Ok7.Name = "ZID_Ok7"
        Me.ZID_Ok7.Size = New System.Drawing.Size(21, 23)
        Me.ZID_Ok7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ZID_Ok7.TabIndex = 540
        Me.ZID_Ok7.TabStop = False
        Me.ZID_Ok7.Visible = False
        '
        'ZID_NOk0
        '
        Me.ZID_NOk0.BackColor = System.Drawing.Color.Transparent
        Me.ZID_NOk0.Cursor = System.Windows.Forms.Cursors.Default
        Me.ZID_NOk0.Image = CType(resources.GetObject("ZID_NOk0.Image"), System.Drawing.Image)
        Me.ZID_NOk0.Location = New System.Drawing.Point(497, 44)
        Me.ZID_NOk0.Name = "ZID_NOk0"
        Me.ZID_NOk0.Size = New System.Drawing.Size(21, 23)
        Me.ZID_NOk0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ZID_NOk0.TabIndex = 541
        Me.ZID_NOk0.TabStop = False
        Me.ZID_NOk0.Visible = False
        '
        'ZID_NOk1
        '
        Me.ZID_NOk1.BackColor = System.Drawing.Color.Transparent
        Me.ZID_NOk1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ZID_NOk1.Image = CType(resources.GetObject("ZID_NOk1.Image"), System.Drawing.Image)
        Me.ZID_NOk1.Location = New System.Drawing.Point(497, 104)
        Me.ZID_NOk1.Name = "ZID_NOk1"
        Me.ZID_NOk1.Size = New System.Drawing.Size(21, 23)
        Me.ZID_NOk1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ZID_NOk1.TabIndex = 542
        Me.ZID_NOk1.TabStop = False
        Me.ZID_NOk1.Visible = False
        '
        'ZID_NOk2
        '
        Me.ZID_NOk2.BackColor = System.Drawing.Color.Transparent
        Me.ZID_NOk2.Cursor = System.Windows.Forms.Cursors.Default
        Me.ZID_NOk2.Image = CType(resources.GetObject("ZID_NOk2.Image"), System.Drawing.Image)
        Me.ZID_NOk2.Location = New System.Drawing.Point(497, 164)
        Me.ZID_NOk2.Name = "ZID_NOk2"
        Me.ZID_NOk2.Size = New System.Drawing.Size(21, 23)
        Me.ZID_NOk2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ZID_NOk2.TabIndex = 543
        Me.ZID_NOk2.TabStop = False
        Me.ZID_NOk2.Visible = False
        '
        'ZID_NOk3
        '
        Me.ZID_NOk3.BackColor = System.Drawing.Color.Transparent
        Me.ZID_NOk3.Cursor = System.Windows.Forms.Cursors.Default
        Me.ZID_NOk3.Image = CType(resources.GetObject("ZID_NOk3.Image"), System.Drawing.Image)
        Me.ZID_NOk3.Location = New System.Drawing.Point(497, 224)
        Me.ZID_NOk3.Name = "ZID_NOk3"
        Me.ZID_NOk3.Size = New System.Drawing.Size(21, 23)
        Me.ZID_NOk3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ZID_NOk3.TabIndex = 544
        Me.ZID_NOk3.TabStop = False
        Me.ZID_NOk3.Visible = False
        '
        'ZID_NOk4
        '
        Me.ZID_NOk4.BackColor = System.Drawing.Color.Transparent
        Me.ZID_NOk4.Cursor = System.Windows.Forms.Cursors.Default
        Me.ZID_NOk4.Image = CType(resources.GetObject("ZID_NOk4.Image"), System.Drawing.Image)
        Me.ZID_NOk4.Location = New System.Drawing.Point(497, 284)
        Me.ZID_NOk4.Name = "ZID_NOk4"
        Me.ZID_NOk4.Size = New System.Drawing.Size(21, 23)
        Me.ZID_NOk4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ZID_NOk4.TabIndex = 545
        Me.ZID_NOk4.TabStop = False
        Me.ZID_NOk4.Visible = False
        '
        'ZID_NOk5
        '
        Me.ZID_NOk5.BackColor = System.Drawing.Color.Transparent
        Me.ZID_NOk5.Cursor = System.Windows.Forms.Cursors.Default
        Me.ZID_NOk5.Image = CType(resources.GetObject("ZID_NOk5.Image"), System.Drawing.Image)
        Me.ZID_NOk5.Location = New System.Drawing.Point(497, 344)
        Me.ZID_NOk5.Name = "ZID_NOk5"
        Me.ZID_NOk5.Size = New System.Drawing.Size(21, 23)
        Me.ZID_NOk5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ZID_NOk5.TabIndex = 546
        Me.ZID_NOk5.TabStop = False
        Me.ZID_NOk5.Visible = False
        '
        'ZID_NOk6
        '
        Me.ZID_NOk6.BackColor = System.Drawing.Color.Transparent
        Me.ZID_NOk6.Cursor = System.Windows.Forms.Cursors.Default
        Me.ZID_NOk6.Image = CType(resources.GetObject("ZID_NOk6.Image"), System.Drawing.Image)
        Me.ZID_NOk6.Location = New System.Drawing.Point(497, 404)
        Me.ZID_NOk6.Name = "ZID_NOk6"
        Me.ZID_NOk6.Size = New System.Drawing.Size(21, 23)
        Me.ZID_NOk6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ZID_NOk6.TabIndex = 547
        Me.ZID_NOk6.TabStop = False
        Me.ZID_NOk6.Visible = False
        '
        'ZID_NOk7
        '
        Me.ZID_NOk7.BackColor = System.Drawing.Color.Transparent
        Me.ZID_NOk7.Cursor = System.Windows.Forms.Cursors.Default
        Me.ZID_NOk7.Image = CType(resources.GetObject("ZID_NOk7.Image"), System.Drawing.Image)
        Me.ZID_NOk7.Location = New System.Drawing.Point(497, 464)
        Me.ZID_NOk7.Name = "ZID_NOk7"
        Me.ZID_NOk7.Size = New System.Drawing.Size(21, 23)
        Me.ZID_NOk7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ZID_NOk7.TabIndex = 548
        Me.ZID_NOk7.TabStop = False
        Me.ZID_NOk7.Visible = False
        '
        'PubInfo
        '
        Me.PubInfo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PubInfo.Location = New System.Drawing.Point(52, 326)
        Me.PubInfo.Name = "PubInfo"
        Me.PubInfo.Size = New System.Drawing.Size(426, 83)
        Me.PubInfo.TabIndex = 479
        '
        'CheckF3
        '
        Me.CheckF3.AutoSize = True
        Me.CheckF3.BackColor = System.Drawing.Color.Transparent
        Me.CheckF3.Enabled = False
        Me.CheckF3.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckF3.FillImage = Nothing
        Me.CheckF3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckF3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckF3.Location = New System.Drawing.Point(79, 257)
        Me.CheckF3.Name = "CheckF3"
        Me.CheckF3.Size = New System.Drawing.Size(259, 19)
        Me.CheckF3.TabIndex = 532
        Me.CheckF3.Text = "F3 = verdadero si estacion remota conectada"
        Me.CheckF3.UseVisualStyleBackColor = True
        '
        'CheckM3
        '
        Me.CheckM3.AutoSize = True
        Me.CheckM3.BackColor = System.Drawing.Color.Transparent
        Me.CheckM3.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckM3.FillImage = Nothing
        Me.CheckM3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckM3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckM3.Location = New System.Drawing.Point(24, 227)
        Me.CheckM3.Name = "CheckM3"
        Me.CheckM3.Size = New System.Drawing.Size(51, 19)
        Me.CheckM3.TabIndex = 529
        Me.CheckM3.Text = "M3 ="
        Me.CheckM3.UseVisualStyleBackColor = True
        '
        'CheckF2
        '
        Me.CheckF2.AutoSize = True
        Me.CheckF2.BackColor = System.Drawing.Color.Transparent
        Me.CheckF2.Enabled = False
        Me.CheckF2.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckF2.FillImage = Nothing
        Me.CheckF2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckF2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckF2.Location = New System.Drawing.Point(79, 197)
        Me.CheckF2.Name = "CheckF2"
        Me.CheckF2.Size = New System.Drawing.Size(259, 19)
        Me.CheckF2.TabIndex = 525
        Me.CheckF2.Text = "F2 = verdadero si estacion remota conectada"
        Me.CheckF2.UseVisualStyleBackColor = True
        '
        'CheckM2
        '
        Me.CheckM2.AutoSize = True
        Me.CheckM2.BackColor = System.Drawing.Color.Transparent
        Me.CheckM2.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckM2.FillImage = Nothing
        Me.CheckM2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckM2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckM2.Location = New System.Drawing.Point(24, 167)
        Me.CheckM2.Name = "CheckM2"
        Me.CheckM2.Size = New System.Drawing.Size(51, 19)
        Me.CheckM2.TabIndex = 522
        Me.CheckM2.Text = "M2 ="
        Me.CheckM2.UseVisualStyleBackColor = True
        '
        'CheckF1
        '
        Me.CheckF1.AutoSize = True
        Me.CheckF1.BackColor = System.Drawing.Color.Transparent
        Me.CheckF1.Enabled = False
        Me.CheckF1.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckF1.FillImage = Nothing
        Me.CheckF1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckF1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckF1.Location = New System.Drawing.Point(79, 137)
        Me.CheckF1.Name = "CheckF1"
        Me.CheckF1.Size = New System.Drawing.Size(259, 19)
        Me.CheckF1.TabIndex = 518
        Me.CheckF1.Text = "F1 = verdadero si estacion remota conectada"
        Me.CheckF1.UseVisualStyleBackColor = True
        '
        'CheckM1
        '
        Me.CheckM1.AutoSize = True
        Me.CheckM1.BackColor = System.Drawing.Color.Transparent
        Me.CheckM1.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckM1.FillImage = Nothing
        Me.CheckM1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckM1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckM1.Location = New System.Drawing.Point(24, 107)
        Me.CheckM1.Name = "CheckM1"
        Me.CheckM1.Size = New System.Drawing.Size(51, 19)
        Me.CheckM1.TabIndex = 515
        Me.CheckM1.Text = "M1 ="
        Me.CheckM1.UseVisualStyleBackColor = True
        '
        'CheckF0
        '
        Me.CheckF0.AutoSize = True
        Me.CheckF0.BackColor = System.Drawing.Color.Transparent
        Me.CheckF0.Enabled = False
        Me.CheckF0.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckF0.FillImage = Nothing
        Me.CheckF0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckF0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckF0.Location = New System.Drawing.Point(79, 77)
        Me.CheckF0.Name = "CheckF0"
        Me.CheckF0.Size = New System.Drawing.Size(259, 19)
        Me.CheckF0.TabIndex = 511
        Me.CheckF0.Text = "F0 = verdadero si estacion remota conectada"
        Me.CheckF0.UseVisualStyleBackColor = True
        '
        'CheckM0
        '
        Me.CheckM0.AutoSize = True
        Me.CheckM0.BackColor = System.Drawing.Color.Transparent
        Me.CheckM0.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckM0.FillImage = Nothing
        Me.CheckM0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckM0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckM0.Location = New System.Drawing.Point(24, 47)
        Me.CheckM0.Name = "CheckM0"
        Me.CheckM0.Size = New System.Drawing.Size(51, 19)
        Me.CheckM0.TabIndex = 508
        Me.CheckM0.Text = "M0 ="
        Me.CheckM0.UseVisualStyleBackColor = True
        '
        'CheckF7
        '
        Me.CheckF7.AutoSize = True
        Me.CheckF7.BackColor = System.Drawing.Color.Transparent
        Me.CheckF7.Enabled = False
        Me.CheckF7.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckF7.FillImage = Nothing
        Me.CheckF7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckF7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckF7.Location = New System.Drawing.Point(79, 497)
        Me.CheckF7.Name = "CheckF7"
        Me.CheckF7.Size = New System.Drawing.Size(259, 19)
        Me.CheckF7.TabIndex = 504
        Me.CheckF7.Text = "F7 = verdadero si estacion remota conectada"
        Me.CheckF7.UseVisualStyleBackColor = True
        '
        'CheckM7
        '
        Me.CheckM7.AutoSize = True
        Me.CheckM7.BackColor = System.Drawing.Color.Transparent
        Me.CheckM7.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckM7.FillImage = Nothing
        Me.CheckM7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckM7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckM7.Location = New System.Drawing.Point(24, 467)
        Me.CheckM7.Name = "CheckM7"
        Me.CheckM7.Size = New System.Drawing.Size(51, 19)
        Me.CheckM7.TabIndex = 501
        Me.CheckM7.Text = "M7 ="
        Me.CheckM7.UseVisualStyleBackColor = True
        '
        'CheckF6
        '
        Me.CheckF6.AutoSize = True
        Me.CheckF6.BackColor = System.Drawing.Color.Transparent
        Me.CheckF6.Enabled = False
        Me.CheckF6.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckF6.FillImage = Nothing
        Me.CheckF6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckF6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckF6.Location = New System.Drawing.Point(79, 437)
        Me.CheckF6.Name = "CheckF6"
        Me.CheckF6.Size = New System.Drawing.Size(259, 19)
        Me.CheckF6.TabIndex = 497
        Me.CheckF6.Text = "F6 = verdadero si estacion remota conectada"
        Me.CheckF6.UseVisualStyleBackColor = True
        '
        'CheckM6
        '
        Me.CheckM6.AutoSize = True
        Me.CheckM6.BackColor = System.Drawing.Color.Transparent
        Me.CheckM6.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckM6.FillImage = Nothing
        Me.CheckM6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckM6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckM6.Location = New System.Drawing.Point(24, 407)
        Me.CheckM6.Name = "CheckM6"
        Me.CheckM6.Size = New System.Drawing.Size(51, 19)
        Me.CheckM6.TabIndex = 494
        Me.CheckM6.Text = "M6 ="
        Me.CheckM6.UseVisualStyleBackColor = True
        '
        'CheckF5
        '
        Me.CheckF5.AutoSize = True
        Me.CheckF5.BackColor = System.Drawing.Color.Transparent
        Me.CheckF5.Enabled = False
        Me.CheckF5.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckF5.FillImage = Nothing
        Me.CheckF5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckF5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckF5.Location = New System.Drawing.Point(79, 377)
        Me.CheckF5.Name = "CheckF5"
        Me.CheckF5.Size = New System.Drawing.Size(259, 19)
        Me.CheckF5.TabIndex = 490
        Me.CheckF5.Text = "F5 = verdadero si estacion remota conectada"
        Me.CheckF5.UseVisualStyleBackColor = True
        '
        'CheckM5
        '
        Me.CheckM5.AutoSize = True
        Me.CheckM5.BackColor = System.Drawing.Color.Transparent
        Me.CheckM5.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckM5.FillImage = Nothing
        Me.CheckM5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckM5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckM5.Location = New System.Drawing.Point(24, 347)
        Me.CheckM5.Name = "CheckM5"
        Me.CheckM5.Size = New System.Drawing.Size(51, 19)
        Me.CheckM5.TabIndex = 487
        Me.CheckM5.Text = "M5 ="
        Me.CheckM5.UseVisualStyleBackColor = True
        '
        'CheckF4
        '
        Me.CheckF4.AutoSize = True
        Me.CheckF4.BackColor = System.Drawing.Color.Transparent
        Me.CheckF4.Enabled = False
        Me.CheckF4.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckF4.FillImage = Nothing
        Me.CheckF4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckF4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckF4.Location = New System.Drawing.Point(79, 317)
        Me.CheckF4.Name = "CheckF4"
        Me.CheckF4.Size = New System.Drawing.Size(259, 19)
        Me.CheckF4.TabIndex = 483
        Me.CheckF4.Text = "F4 = verdadero si estacion remota conectada"
        Me.CheckF4.UseVisualStyleBackColor = True
        '
        'CheckM4
        '
        Me.CheckM4.AutoSize = True
        Me.CheckM4.BackColor = System.Drawing.Color.Transparent
        Me.CheckM4.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckM4.FillImage = Nothing
        Me.CheckM4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckM4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckM4.Location = New System.Drawing.Point(24, 287)
        Me.CheckM4.Name = "CheckM4"
        Me.CheckM4.Size = New System.Drawing.Size(51, 19)
        Me.CheckM4.TabIndex = 480
        Me.CheckM4.Text = "M4 ="
        Me.CheckM4.UseVisualStyleBackColor = True
        '
        'Pub_Sub
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1200, 567)
        Me.Controls.Add(Me.FrameSub)
        Me.Controls.Add(Me.FramePub)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Pub_Sub"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Blank"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.FramePub.ResumeLayout(False)
        Me.FramePub.PerformLayout()
        Me.FrameSub.ResumeLayout(False)
        Me.FrameSub.PerformLayout()
        CType(Me.ZID_Ok0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZID_Ok1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZID_Ok2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZID_Ok3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZID_Ok4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZID_Ok5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZID_Ok6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZID_Ok7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZID_NOk0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZID_NOk1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZID_NOk2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZID_NOk3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZID_NOk4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZID_NOk5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZID_NOk6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZID_NOk7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents FramePub As GroupBox
    Friend WithEvents FrameSub As GroupBox
    Friend WithEvents Pass As TextBox
    Friend WithEvents LabelPass As Label
    Friend WithEvents ComboPubPol As ComboBox
    Friend WithEvents LabelPubPol As Label
    Friend WithEvents CheckM4 As CustomCheckBox
    Friend WithEvents ZID_M4 As TextBox
    Friend WithEvents LabelM4 As Label
    Friend WithEvents ComboM4 As ComboBox
    Friend WithEvents CheckF4 As CustomCheckBox
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents CheckF7 As CustomCheckBox
    Friend WithEvents Panel7 As Panel
    Friend WithEvents Panel8 As Panel
    Friend WithEvents CheckM7 As CustomCheckBox
    Friend WithEvents ZID_M7 As TextBox
    Friend WithEvents LabelM7 As Label
    Friend WithEvents ComboM7 As ComboBox
    Friend WithEvents CheckF6 As CustomCheckBox
    Friend WithEvents Panel5 As Panel
    Friend WithEvents Panel6 As Panel
    Friend WithEvents CheckM6 As CustomCheckBox
    Friend WithEvents ZID_M6 As TextBox
    Friend WithEvents LabelM6 As Label
    Friend WithEvents ComboM6 As ComboBox
    Friend WithEvents CheckF5 As CustomCheckBox
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Panel4 As Panel
    Friend WithEvents CheckM5 As CustomCheckBox
    Friend WithEvents ZID_M5 As TextBox
    Friend WithEvents LabelM5 As Label
    Friend WithEvents ComboM5 As ComboBox
    Friend WithEvents CheckF3 As CustomCheckBox
    Friend WithEvents Panel9 As Panel
    Friend WithEvents Panel10 As Panel
    Friend WithEvents CheckM3 As CustomCheckBox
    Friend WithEvents ZID_M3 As TextBox
    Friend WithEvents LabelM3 As Label
    Friend WithEvents ComboM3 As ComboBox
    Friend WithEvents CheckF2 As CustomCheckBox
    Friend WithEvents Panel11 As Panel
    Friend WithEvents Panel12 As Panel
    Friend WithEvents CheckM2 As CustomCheckBox
    Friend WithEvents ZID_M2 As TextBox
    Friend WithEvents LabelM2 As Label
    Friend WithEvents ComboM2 As ComboBox
    Friend WithEvents CheckF1 As CustomCheckBox
    Friend WithEvents Panel13 As Panel
    Friend WithEvents Panel14 As Panel
    Friend WithEvents CheckM1 As CustomCheckBox
    Friend WithEvents ZID_M1 As TextBox
    Friend WithEvents LabelM1 As Label
    Friend WithEvents ComboM1 As ComboBox
    Friend WithEvents CheckF0 As CustomCheckBox
    Friend WithEvents Panel15 As Panel
    Friend WithEvents Panel16 As Panel
    Friend WithEvents CheckM0 As CustomCheckBox
    Friend WithEvents ZID_M0 As TextBox
    Friend WithEvents LabelM0 As Label
    Friend WithEvents ComboM0 As ComboBox
    Friend WithEvents Timer1 As Timer
    Public WithEvents ZID_Ok7 As PictureBox
    Public WithEvents ZID_Ok6 As PictureBox
    Public WithEvents ZID_Ok5 As PictureBox
    Public WithEvents ZID_Ok4 As PictureBox
    Public WithEvents ZID_Ok3 As PictureBox
    Public WithEvents ZID_Ok2 As PictureBox
    Public WithEvents ZID_Ok1 As PictureBox
    Public WithEvents ZID_Ok0 As PictureBox
    Public WithEvents ZID_NOk7 As PictureBox
    Public WithEvents ZID_NOk6 As PictureBox
    Public WithEvents ZID_NOk5 As PictureBox
    Public WithEvents ZID_NOk4 As PictureBox
    Public WithEvents ZID_NOk3 As PictureBox
    Public WithEvents ZID_NOk2 As PictureBox
    Public WithEvents ZID_NOk1 As PictureBox
    Public WithEvents ZID_NOk0 As PictureBox
    Friend WithEvents PubInfo As Label
End Class
End Namespace
