Namespace UniversalConfigTool
Partial Class Caudal
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Caudal))
        Me.FrameInterface = New System.Windows.Forms.GroupBox()
        Me.Int_Habil = New UniversalConfigTool.CustomRadioButton()
        Me.Int_NoHabil = New UniversalConfigTool.CustomRadioButton()
        Me.FrameNombre = New System.Windows.Forms.GroupBox()
        Me.ButtonNameWiz = New System.Windows.Forms.Button()
        Me.Nombre = New System.Windows.Forms.TextBox()
        Me.FrameUnidad = New System.Windows.Forms.GroupBox()
        Me.Unidad = New System.Windows.Forms.TextBox()
        Me.FrameTimeBase = New System.Windows.Forms.GroupBox()
        Me.ComboTimeBase = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.FrameConversion = New System.Windows.Forms.GroupBox()
        Me.LabelM3 = New System.Windows.Forms.Label()
        Me.ComboEq = New System.Windows.Forms.ComboBox()
        Me.LabelCaudalEn = New System.Windows.Forms.Label()
        Me.LabelRatio = New System.Windows.Forms.Label()
        Me.Ratio = New System.Windows.Forms.TextBox()
        Me.TextPulsos = New System.Windows.Forms.TextBox()
        Me.LabelPulsoPasan = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Ayuda = New System.Windows.Forms.GroupBox()
        Me.Help = New System.Windows.Forms.TextBox()
        Me.FrameAlarma = New System.Windows.Forms.GroupBox()
        Me.FrameFlag = New System.Windows.Forms.GroupBox()
        Me.FlagCombo = New System.Windows.Forms.ComboBox()
        Me.LabelFlag = New System.Windows.Forms.Label()
        Me.FrameHorario = New System.Windows.Forms.GroupBox()
        Me.LabelFinal = New System.Windows.Forms.Label()
        Me.HorarioHabil = New UniversalConfigTool.CustomCheckBox()
        Me.CheckDom = New UniversalConfigTool.CustomCheckBox()
        Me.CheckSab = New UniversalConfigTool.CustomCheckBox()
        Me.HoraFinal = New UniversalConfigTool.CustomDateTimePicker()
        Me.CheckVie = New UniversalConfigTool.CustomCheckBox()
        Me.CheckJue = New UniversalConfigTool.CustomCheckBox()
        Me.HoraInicio = New UniversalConfigTool.CustomDateTimePicker()
        Me.CheckMie = New UniversalConfigTool.CustomCheckBox()
        Me.CheckMar = New UniversalConfigTool.CustomCheckBox()
        Me.LabelInicio = New System.Windows.Forms.Label()
        Me.CheckLun = New UniversalConfigTool.CustomCheckBox()
        Me.ImagenAlarmaConfigurada_3 = New System.Windows.Forms.PictureBox()
        Me.ImagenAlarmaConfigurada_2 = New System.Windows.Forms.PictureBox()
        Me.ImagenAlarmaConfigurada_1 = New System.Windows.Forms.PictureBox()
        Me.ImagenAlarmaConfigurada_0 = New System.Windows.Forms.PictureBox()
        Me.Notice = New System.Windows.Forms.Label()
        Me.ReenvHabil = New UniversalConfigTool.CustomCheckBox()
        Me.RestHabil = New UniversalConfigTool.CustomCheckBox()
        Me.AlarmaHabil = New UniversalConfigTool.CustomCheckBox()
        Me.FrameAcciones = New System.Windows.Forms.GroupBox()
        Me.BotonBajo = New System.Windows.Forms.Button()
        Me.BotonNormal = New System.Windows.Forms.Button()
        Me.BotonAlto = New System.Windows.Forms.Button()
        Me.FrameConsigna = New System.Windows.Forms.GroupBox()
        Me.Asterisk = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Persist = New System.Windows.Forms.TextBox()
        Me.Histeresis = New System.Windows.Forms.TextBox()
        Me.Minimo = New System.Windows.Forms.TextBox()
        Me.Maximo = New System.Windows.Forms.TextBox()
        Me.FrameTexto = New System.Windows.Forms.GroupBox()
        Me.TextoAlarma = New System.Windows.Forms.TextBox()
        Me.FrameNotificacion = New System.Windows.Forms.GroupBox()
        Me.NotNone = New UniversalConfigTool.CustomRadioButton()
        Me.NotGPRSVoz = New UniversalConfigTool.CustomRadioButton()
        Me.NotGPRSSMS = New UniversalConfigTool.CustomRadioButton()
        Me.NotGPRS = New UniversalConfigTool.CustomRadioButton()
        Me.NotVoz = New UniversalConfigTool.CustomRadioButton()
        Me.NotSMS = New UniversalConfigTool.CustomRadioButton()
        Me.Config3 = New UniversalConfigTool.CustomRadioButton()
        Me.Config2 = New UniversalConfigTool.CustomRadioButton()
        Me.Config1 = New UniversalConfigTool.CustomRadioButton()
        Me.Config0 = New UniversalConfigTool.CustomRadioButton()
        Me._FrameTotal = New System.Windows.Forms.GroupBox()
        Me.LabelM3b = New System.Windows.Forms.Label()
        Me._LoadButton = New System.Windows.Forms.Button()
        Me.TotalRatio = New System.Windows.Forms.TextBox()
        Me._LabelT = New System.Windows.Forms.Label()
        Me.TotalNombre = New System.Windows.Forms.TextBox()
        Me._LabelNombre = New System.Windows.Forms.Label()
        Me.GroupBidir0 = New System.Windows.Forms.GroupBox()
        Me.LabelBidir0B = New System.Windows.Forms.Label()
        Me.LabelBidir0A = New System.Windows.Forms.Label()
        Me.CheckBidir0 = New UniversalConfigTool.CustomCheckBox()
        Me.GroupBidir2 = New System.Windows.Forms.GroupBox()
        Me.LabelBidir2B = New System.Windows.Forms.Label()
        Me.LabelBidir2A = New System.Windows.Forms.Label()
        Me.CheckBidir2 = New UniversalConfigTool.CustomCheckBox()
        Me.FrameInterface.SuspendLayout()
        Me.FrameNombre.SuspendLayout()
        Me.FrameUnidad.SuspendLayout()
        Me.FrameTimeBase.SuspendLayout()
        Me.FrameConversion.SuspendLayout()
        Me.Ayuda.SuspendLayout()
        Me.FrameAlarma.SuspendLayout()
        Me.FrameFlag.SuspendLayout()
        Me.FrameHorario.SuspendLayout()
        CType(Me.ImagenAlarmaConfigurada_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImagenAlarmaConfigurada_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImagenAlarmaConfigurada_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImagenAlarmaConfigurada_0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FrameAcciones.SuspendLayout()
        Me.FrameConsigna.SuspendLayout()
        Me.FrameTexto.SuspendLayout()
        Me.FrameNotificacion.SuspendLayout()
        Me._FrameTotal.SuspendLayout()
        Me.GroupBidir0.SuspendLayout()
        Me.GroupBidir2.SuspendLayout()
        Me.SuspendLayout()
        '
        'FrameInterface
        '
        Me.FrameInterface.BackColor = System.Drawing.Color.Transparent
        Me.FrameInterface.BackgroundImage = CType(resources.GetObject("FrameInterface.BackgroundImage"), System.Drawing.Image)
        Me.FrameInterface.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FrameInterface.Controls.Add(Me.Int_Habil)
        Me.FrameInterface.Controls.Add(Me.Int_NoHabil)
        Me.FrameInterface.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameInterface.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameInterface.ForeColor = System.Drawing.Color.White
        Me.FrameInterface.Location = New System.Drawing.Point(20, 18)
        Me.FrameInterface.Name = "FrameInterface"
        Me.FrameInterface.Size = New System.Drawing.Size(141, 57)
        Me.FrameInterface.TabIndex = 7
        Me.FrameInterface.TabStop = False
        Me.FrameInterface.Text = "Interfaz"
        '
        'Int_Habil
        '
        Me.Int_Habil.AutoSize = True
        Me.Int_Habil.BackColor = System.Drawing.Color.Transparent
        Me.Int_Habil.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Int_Habil.FillImage = Nothing
        Me.Int_Habil.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Int_Habil.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Int_Habil.Location = New System.Drawing.Point(9, 33)
        Me.Int_Habil.Name = "Int_Habil"
        Me.Int_Habil.Size = New System.Drawing.Size(55, 19)
        Me.Int_Habil.TabIndex = 9
        Me.Int_Habil.Text = "Habil."
        Me.Int_Habil.UseVisualStyleBackColor = True
        '
        'Int_NoHabil
        '
        Me.Int_NoHabil.AutoSize = True
        Me.Int_NoHabil.BackColor = System.Drawing.Color.Transparent
        Me.Int_NoHabil.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Int_NoHabil.FillImage = Nothing
        Me.Int_NoHabil.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Int_NoHabil.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Int_NoHabil.Location = New System.Drawing.Point(9, 14)
        Me.Int_NoHabil.Name = "Int_NoHabil"
        Me.Int_NoHabil.Size = New System.Drawing.Size(72, 19)
        Me.Int_NoHabil.TabIndex = 8
        Me.Int_NoHabil.Text = "No habil."
        Me.Int_NoHabil.UseVisualStyleBackColor = True
        '
        'FrameNombre
        '
        Me.FrameNombre.BackColor = System.Drawing.Color.Transparent
        Me.FrameNombre.BackgroundImage = CType(resources.GetObject("FrameNombre.BackgroundImage"), System.Drawing.Image)
        Me.FrameNombre.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FrameNombre.Controls.Add(Me.ButtonNameWiz)
        Me.FrameNombre.Controls.Add(Me.Nombre)
        Me.FrameNombre.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameNombre.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameNombre.ForeColor = System.Drawing.Color.White
        Me.FrameNombre.Location = New System.Drawing.Point(177, 18)
        Me.FrameNombre.Name = "FrameNombre"
        Me.FrameNombre.Size = New System.Drawing.Size(290, 57)
        Me.FrameNombre.TabIndex = 10
        Me.FrameNombre.TabStop = False
        Me.FrameNombre.Text = "Nombre"
        '
        'ButtonNameWiz
        '
        Me.ButtonNameWiz.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.ButtonNameWiz.BackgroundImage = CType(resources.GetObject("ButtonNameWiz.BackgroundImage"), System.Drawing.Image)
        Me.ButtonNameWiz.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonNameWiz.FlatAppearance.BorderSize = 0
        Me.ButtonNameWiz.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonNameWiz.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonNameWiz.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonNameWiz.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNameWiz.Location = New System.Drawing.Point(149, 0)
        Me.ButtonNameWiz.Name = "ButtonNameWiz"
        Me.ButtonNameWiz.Size = New System.Drawing.Size(123, 21)
        Me.ButtonNameWiz.TabIndex = 63
        Me.ButtonNameWiz.Text = "Asistente Nombre"
        Me.ButtonNameWiz.UseVisualStyleBackColor = False
        Me.ButtonNameWiz.Visible = False
        '
        'Nombre
        '
        Me.Nombre.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Nombre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Nombre.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nombre.ForeColor = System.Drawing.Color.White
        Me.Nombre.Location = New System.Drawing.Point(18, 21)
        Me.Nombre.MaxLength = 31
        Me.Nombre.Name = "Nombre"
        Me.Nombre.Size = New System.Drawing.Size(254, 23)
        Me.Nombre.TabIndex = 0
        '
        'FrameUnidad
        '
        Me.FrameUnidad.BackColor = System.Drawing.Color.Transparent
        Me.FrameUnidad.BackgroundImage = CType(resources.GetObject("FrameUnidad.BackgroundImage"), System.Drawing.Image)
        Me.FrameUnidad.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FrameUnidad.Controls.Add(Me.Unidad)
        Me.FrameUnidad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameUnidad.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameUnidad.ForeColor = System.Drawing.Color.White
        Me.FrameUnidad.Location = New System.Drawing.Point(481, 18)
        Me.FrameUnidad.Name = "FrameUnidad"
        Me.FrameUnidad.Size = New System.Drawing.Size(117, 57)
        Me.FrameUnidad.TabIndex = 11
        Me.FrameUnidad.TabStop = False
        Me.FrameUnidad.Text = "Unidad"
        '
        'Unidad
        '
        Me.Unidad.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Unidad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Unidad.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Unidad.ForeColor = System.Drawing.Color.White
        Me.Unidad.Location = New System.Drawing.Point(14, 21)
        Me.Unidad.MaxLength = 9
        Me.Unidad.Name = "Unidad"
        Me.Unidad.Size = New System.Drawing.Size(92, 23)
        Me.Unidad.TabIndex = 0
        '
        'FrameTimeBase
        '
        Me.FrameTimeBase.BackColor = System.Drawing.Color.Transparent
        Me.FrameTimeBase.BackgroundImage = CType(resources.GetObject("FrameTimeBase.BackgroundImage"), System.Drawing.Image)
        Me.FrameTimeBase.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FrameTimeBase.Controls.Add(Me.ComboTimeBase)
        Me.FrameTimeBase.Controls.Add(Me.Label8)
        Me.FrameTimeBase.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameTimeBase.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameTimeBase.ForeColor = System.Drawing.Color.White
        Me.FrameTimeBase.Location = New System.Drawing.Point(610, 18)
        Me.FrameTimeBase.Name = "FrameTimeBase"
        Me.FrameTimeBase.Size = New System.Drawing.Size(115, 57)
        Me.FrameTimeBase.TabIndex = 12
        Me.FrameTimeBase.TabStop = False
        Me.FrameTimeBase.Text = "Base de tiempo"
        '
        'ComboTimeBase
        '
        Me.ComboTimeBase.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ComboTimeBase.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboTimeBase.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboTimeBase.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboTimeBase.ForeColor = System.Drawing.Color.White
        Me.ComboTimeBase.FormattingEnabled = True
        Me.ComboTimeBase.Items.AddRange(New Object() {"60", "300", "600", "900", "1800", "3600"})
        Me.ComboTimeBase.Location = New System.Drawing.Point(16, 21)
        Me.ComboTimeBase.Name = "ComboTimeBase"
        Me.ComboTimeBase.Size = New System.Drawing.Size(54, 23)
        Me.ComboTimeBase.TabIndex = 5
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(72, 23)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(29, 15)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "Seg."
        '
        'FrameConversion
        '
        Me.FrameConversion.BackColor = System.Drawing.Color.Transparent
        Me.FrameConversion.BackgroundImage = CType(resources.GetObject("FrameConversion.BackgroundImage"), System.Drawing.Image)
        Me.FrameConversion.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FrameConversion.Controls.Add(Me.LabelM3)
        Me.FrameConversion.Controls.Add(Me.ComboEq)
        Me.FrameConversion.Controls.Add(Me.LabelCaudalEn)
        Me.FrameConversion.Controls.Add(Me.LabelRatio)
        Me.FrameConversion.Controls.Add(Me.Ratio)
        Me.FrameConversion.Controls.Add(Me.TextPulsos)
        Me.FrameConversion.Controls.Add(Me.LabelPulsoPasan)
        Me.FrameConversion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameConversion.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameConversion.ForeColor = System.Drawing.Color.White
        Me.FrameConversion.Location = New System.Drawing.Point(177, 81)
        Me.FrameConversion.Name = "FrameConversion"
        Me.FrameConversion.Size = New System.Drawing.Size(548, 84)
        Me.FrameConversion.TabIndex = 13
        Me.FrameConversion.TabStop = False
        Me.FrameConversion.Text = "Equivalencia pulsos - unidad de ingeniería"
        '
        'LabelM3
        '
        Me.LabelM3.AutoSize = True
        Me.LabelM3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelM3.Location = New System.Drawing.Point(289, 23)
        Me.LabelM3.Name = "LabelM3"
        Me.LabelM3.Size = New System.Drawing.Size(24, 15)
        Me.LabelM3.TabIndex = 6
        Me.LabelM3.Text = "m3"
        '
        'ComboEq
        '
        Me.ComboEq.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ComboEq.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboEq.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboEq.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboEq.ForeColor = System.Drawing.Color.White
        Me.ComboEq.FormattingEnabled = True
        Me.ComboEq.Location = New System.Drawing.Point(217, 49)
        Me.ComboEq.Name = "ComboEq"
        Me.ComboEq.Size = New System.Drawing.Size(122, 23)
        Me.ComboEq.TabIndex = 5
        '
        'LabelCaudalEn
        '
        Me.LabelCaudalEn.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCaudalEn.Location = New System.Drawing.Point(11, 52)
        Me.LabelCaudalEn.Name = "LabelCaudalEn"
        Me.LabelCaudalEn.Size = New System.Drawing.Size(205, 15)
        Me.LabelCaudalEn.TabIndex = 4
        Me.LabelCaudalEn.Text = "El caudal se debe expresar en:"
        Me.LabelCaudalEn.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelRatio
        '
        Me.LabelRatio.AutoSize = True
        Me.LabelRatio.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRatio.Location = New System.Drawing.Point(398, 18)
        Me.LabelRatio.Name = "LabelRatio"
        Me.LabelRatio.Size = New System.Drawing.Size(70, 15)
        Me.LabelRatio.TabIndex = 3
        Me.LabelRatio.Text = "Coeficiente:"
        '
        'Ratio
        '
        Me.Ratio.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Ratio.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ratio.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ratio.ForeColor = System.Drawing.Color.White
        Me.Ratio.Location = New System.Drawing.Point(401, 36)
        Me.Ratio.MaxLength = 12
        Me.Ratio.Name = "Ratio"
        Me.Ratio.Size = New System.Drawing.Size(98, 23)
        Me.Ratio.TabIndex = 1
        '
        'TextPulsos
        '
        Me.TextPulsos.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.TextPulsos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextPulsos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextPulsos.ForeColor = System.Drawing.Color.White
        Me.TextPulsos.Location = New System.Drawing.Point(217, 18)
        Me.TextPulsos.MaxLength = 8
        Me.TextPulsos.Name = "TextPulsos"
        Me.TextPulsos.Size = New System.Drawing.Size(66, 23)
        Me.TextPulsos.TabIndex = 0
        '
        'LabelPulsoPasan
        '
        Me.LabelPulsoPasan.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPulsoPasan.Location = New System.Drawing.Point(84, 23)
        Me.LabelPulsoPasan.Name = "LabelPulsoPasan"
        Me.LabelPulsoPasan.Size = New System.Drawing.Size(132, 15)
        Me.LabelPulsoPasan.TabIndex = 2
        Me.LabelPulsoPasan.Text = "Por cada pulso pasan:"
        Me.LabelPulsoPasan.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Ayuda
        '
        Me.Ayuda.BackColor = System.Drawing.Color.Transparent
        Me.Ayuda.BackgroundImage = CType(resources.GetObject("Ayuda.BackgroundImage"), System.Drawing.Image)
        Me.Ayuda.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ayuda.Controls.Add(Me.Help)
        Me.Ayuda.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Ayuda.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ayuda.ForeColor = System.Drawing.Color.White
        Me.Ayuda.Location = New System.Drawing.Point(774, 430)
        Me.Ayuda.Name = "Ayuda"
        Me.Ayuda.Size = New System.Drawing.Size(390, 125)
        Me.Ayuda.TabIndex = 45
        Me.Ayuda.TabStop = False
        Me.Ayuda.Text = "Ayuda"
        '
        'Help
        '
        Me.Help.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Help.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Help.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Help.ForeColor = System.Drawing.Color.White
        Me.Help.Location = New System.Drawing.Point(15, 22)
        Me.Help.Multiline = True
        Me.Help.Name = "Help"
        Me.Help.ReadOnly = True
        Me.Help.Size = New System.Drawing.Size(361, 86)
        Me.Help.TabIndex = 20
        '
        'FrameAlarma
        '
        Me.FrameAlarma.BackColor = System.Drawing.Color.Transparent
        Me.FrameAlarma.BackgroundImage = CType(resources.GetObject("FrameAlarma.BackgroundImage"), System.Drawing.Image)
        Me.FrameAlarma.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FrameAlarma.Controls.Add(Me.FrameFlag)
        Me.FrameAlarma.Controls.Add(Me.FrameHorario)
        Me.FrameAlarma.Controls.Add(Me.ImagenAlarmaConfigurada_3)
        Me.FrameAlarma.Controls.Add(Me.ImagenAlarmaConfigurada_2)
        Me.FrameAlarma.Controls.Add(Me.ImagenAlarmaConfigurada_1)
        Me.FrameAlarma.Controls.Add(Me.ImagenAlarmaConfigurada_0)
        Me.FrameAlarma.Controls.Add(Me.Notice)
        Me.FrameAlarma.Controls.Add(Me.ReenvHabil)
        Me.FrameAlarma.Controls.Add(Me.RestHabil)
        Me.FrameAlarma.Controls.Add(Me.AlarmaHabil)
        Me.FrameAlarma.Controls.Add(Me.FrameAcciones)
        Me.FrameAlarma.Controls.Add(Me.FrameConsigna)
        Me.FrameAlarma.Controls.Add(Me.FrameTexto)
        Me.FrameAlarma.Controls.Add(Me.FrameNotificacion)
        Me.FrameAlarma.Controls.Add(Me.Config3)
        Me.FrameAlarma.Controls.Add(Me.Config2)
        Me.FrameAlarma.Controls.Add(Me.Config1)
        Me.FrameAlarma.Controls.Add(Me.Config0)
        Me.FrameAlarma.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameAlarma.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameAlarma.ForeColor = System.Drawing.Color.White
        Me.FrameAlarma.Location = New System.Drawing.Point(20, 242)
        Me.FrameAlarma.Name = "FrameAlarma"
        Me.FrameAlarma.Size = New System.Drawing.Size(705, 313)
        Me.FrameAlarma.TabIndex = 46
        Me.FrameAlarma.TabStop = False
        Me.FrameAlarma.Text = "Alarmas"
        '
        'FrameFlag
        '
        Me.FrameFlag.BackColor = System.Drawing.Color.Transparent
        Me.FrameFlag.Controls.Add(Me.FlagCombo)
        Me.FrameFlag.Controls.Add(Me.LabelFlag)
        Me.FrameFlag.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameFlag.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.FrameFlag.ForeColor = System.Drawing.Color.White
        Me.FrameFlag.Location = New System.Drawing.Point(570, 25)
        Me.FrameFlag.Name = "FrameFlag"
        Me.FrameFlag.Size = New System.Drawing.Size(124, 80)
        Me.FrameFlag.TabIndex = 63
        Me.FrameFlag.TabStop = False
        Me.FrameFlag.Text = "Flag"
        '
        'FlagCombo
        '
        Me.FlagCombo.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.FlagCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FlagCombo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FlagCombo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FlagCombo.ForeColor = System.Drawing.Color.White
        Me.FlagCombo.FormattingEnabled = True
        Me.FlagCombo.Location = New System.Drawing.Point(16, 34)
        Me.FlagCombo.Name = "FlagCombo"
        Me.FlagCombo.Size = New System.Drawing.Size(94, 23)
        Me.FlagCombo.TabIndex = 6
        '
        'LabelFlag
        '
        Me.LabelFlag.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFlag.Location = New System.Drawing.Point(8, 16)
        Me.LabelFlag.Name = "LabelFlag"
        Me.LabelFlag.Size = New System.Drawing.Size(72, 15)
        Me.LabelFlag.TabIndex = 21
        Me.LabelFlag.Text = "Habilitar si"
        Me.LabelFlag.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'FrameHorario
        '
        Me.FrameHorario.BackColor = System.Drawing.Color.Transparent
        Me.FrameHorario.Controls.Add(Me.LabelFinal)
        Me.FrameHorario.Controls.Add(Me.HorarioHabil)
        Me.FrameHorario.Controls.Add(Me.CheckDom)
        Me.FrameHorario.Controls.Add(Me.CheckSab)
        Me.FrameHorario.Controls.Add(Me.HoraFinal)
        Me.FrameHorario.Controls.Add(Me.CheckVie)
        Me.FrameHorario.Controls.Add(Me.CheckJue)
        Me.FrameHorario.Controls.Add(Me.HoraInicio)
        Me.FrameHorario.Controls.Add(Me.CheckMie)
        Me.FrameHorario.Controls.Add(Me.CheckMar)
        Me.FrameHorario.Controls.Add(Me.LabelInicio)
        Me.FrameHorario.Controls.Add(Me.CheckLun)
        Me.FrameHorario.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameHorario.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.FrameHorario.ForeColor = System.Drawing.Color.White
        Me.FrameHorario.Location = New System.Drawing.Point(201, 25)
        Me.FrameHorario.Name = "FrameHorario"
        Me.FrameHorario.Size = New System.Drawing.Size(360, 80)
        Me.FrameHorario.TabIndex = 64
        Me.FrameHorario.TabStop = False
        Me.FrameHorario.Text = "Rango horario de habilitación"
        '
        'LabelFinal
        '
        Me.LabelFinal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFinal.Location = New System.Drawing.Point(183, 51)
        Me.LabelFinal.Name = "LabelFinal"
        Me.LabelFinal.Size = New System.Drawing.Size(48, 20)
        Me.LabelFinal.TabIndex = 177
        Me.LabelFinal.Text = "Final:"
        Me.LabelFinal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'HorarioHabil
        '
        Me.HorarioHabil.AutoSize = True
        Me.HorarioHabil.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.HorarioHabil.Checked = True
        Me.HorarioHabil.CheckState = System.Windows.Forms.CheckState.Checked
        Me.HorarioHabil.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.HorarioHabil.FillImage = Nothing
        Me.HorarioHabil.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HorarioHabil.ForeColor = System.Drawing.Color.White
        Me.HorarioHabil.Location = New System.Drawing.Point(220, 0)
        Me.HorarioHabil.Name = "HorarioHabil"
        Me.HorarioHabil.Size = New System.Drawing.Size(69, 19)
        Me.HorarioHabil.TabIndex = 22
        Me.HorarioHabil.Text = "Siempre"
        Me.HorarioHabil.UseVisualStyleBackColor = False
        '
        'CheckDom
        '
        Me.CheckDom.AutoSize = True
        Me.CheckDom.BackColor = System.Drawing.Color.Transparent
        Me.CheckDom.Checked = True
        Me.CheckDom.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckDom.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckDom.FillImage = Nothing
        Me.CheckDom.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckDom.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckDom.Location = New System.Drawing.Point(299, 23)
        Me.CheckDom.Name = "CheckDom"
        Me.CheckDom.Size = New System.Drawing.Size(49, 19)
        Me.CheckDom.TabIndex = 18
        Me.CheckDom.Text = "Dom"
        Me.CheckDom.UseVisualStyleBackColor = True
        '
        'CheckSab
        '
        Me.CheckSab.AutoSize = True
        Me.CheckSab.BackColor = System.Drawing.Color.Transparent
        Me.CheckSab.Checked = True
        Me.CheckSab.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckSab.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckSab.FillImage = Nothing
        Me.CheckSab.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckSab.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckSab.Location = New System.Drawing.Point(252, 23)
        Me.CheckSab.Name = "CheckSab"
        Me.CheckSab.Size = New System.Drawing.Size(42, 19)
        Me.CheckSab.TabIndex = 17
        Me.CheckSab.Text = "Sab"
        Me.CheckSab.UseVisualStyleBackColor = True
        '
        'HoraFinal
        '
        Me.HoraFinal.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.HoraFinal.CalendarTitleBackColor = System.Drawing.SystemColors.Control
        Me.HoraFinal.CalendarTitleForeColor = System.Drawing.SystemColors.ControlText
        Me.HoraFinal.CustomFormat = "HH:mm"
        Me.HoraFinal.Enabled = False
        Me.HoraFinal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HoraFinal.ForeColor = System.Drawing.Color.White
        Me.HoraFinal.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.HoraFinal.Location = New System.Drawing.Point(232, 47)
        Me.HoraFinal.Name = "HoraFinal"
        Me.HoraFinal.ShowUpDown = True
        Me.HoraFinal.Size = New System.Drawing.Size(55, 23)
        Me.HoraFinal.TabIndex = 176
        Me.HoraFinal.Value = New Date(2007, 8, 28, 0, 0, 0, 0)
        '
        'CheckVie
        '
        Me.CheckVie.AutoSize = True
        Me.CheckVie.BackColor = System.Drawing.Color.Transparent
        Me.CheckVie.Checked = True
        Me.CheckVie.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckVie.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckVie.FillImage = Nothing
        Me.CheckVie.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckVie.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckVie.Location = New System.Drawing.Point(206, 23)
        Me.CheckVie.Name = "CheckVie"
        Me.CheckVie.Size = New System.Drawing.Size(39, 19)
        Me.CheckVie.TabIndex = 16
        Me.CheckVie.Text = "Vie"
        Me.CheckVie.UseVisualStyleBackColor = True
        '
        'CheckJue
        '
        Me.CheckJue.AutoSize = True
        Me.CheckJue.BackColor = System.Drawing.Color.Transparent
        Me.CheckJue.Checked = True
        Me.CheckJue.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckJue.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckJue.FillImage = Nothing
        Me.CheckJue.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckJue.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckJue.Location = New System.Drawing.Point(159, 23)
        Me.CheckJue.Name = "CheckJue"
        Me.CheckJue.Size = New System.Drawing.Size(40, 19)
        Me.CheckJue.TabIndex = 15
        Me.CheckJue.Text = "Jue"
        Me.CheckJue.UseVisualStyleBackColor = True
        '
        'HoraInicio
        '
        Me.HoraInicio.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.HoraInicio.CalendarTitleBackColor = System.Drawing.SystemColors.Control
        Me.HoraInicio.CalendarTitleForeColor = System.Drawing.SystemColors.ControlText
        Me.HoraInicio.CustomFormat = "HH:mm"
        Me.HoraInicio.Enabled = False
        Me.HoraInicio.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HoraInicio.ForeColor = System.Drawing.Color.White
        Me.HoraInicio.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.HoraInicio.Location = New System.Drawing.Point(119, 47)
        Me.HoraInicio.Name = "HoraInicio"
        Me.HoraInicio.ShowUpDown = True
        Me.HoraInicio.Size = New System.Drawing.Size(55, 23)
        Me.HoraInicio.TabIndex = 175
        Me.HoraInicio.Value = New Date(2007, 8, 28, 0, 0, 0, 0)
        '
        'CheckMie
        '
        Me.CheckMie.AutoSize = True
        Me.CheckMie.BackColor = System.Drawing.Color.Transparent
        Me.CheckMie.Checked = True
        Me.CheckMie.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckMie.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckMie.FillImage = Nothing
        Me.CheckMie.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckMie.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckMie.Location = New System.Drawing.Point(112, 23)
        Me.CheckMie.Name = "CheckMie"
        Me.CheckMie.Size = New System.Drawing.Size(43, 19)
        Me.CheckMie.TabIndex = 14
        Me.CheckMie.Text = "Mie"
        Me.CheckMie.UseVisualStyleBackColor = True
        '
        'CheckMar
        '
        Me.CheckMar.AutoSize = True
        Me.CheckMar.BackColor = System.Drawing.Color.Transparent
        Me.CheckMar.Checked = True
        Me.CheckMar.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckMar.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckMar.FillImage = Nothing
        Me.CheckMar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckMar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckMar.Location = New System.Drawing.Point(66, 23)
        Me.CheckMar.Name = "CheckMar"
        Me.CheckMar.Size = New System.Drawing.Size(44, 19)
        Me.CheckMar.TabIndex = 13
        Me.CheckMar.Text = "Mar"
        Me.CheckMar.UseVisualStyleBackColor = True
        '
        'LabelInicio
        '
        Me.LabelInicio.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInicio.Location = New System.Drawing.Point(70, 51)
        Me.LabelInicio.Name = "LabelInicio"
        Me.LabelInicio.Size = New System.Drawing.Size(48, 20)
        Me.LabelInicio.TabIndex = 19
        Me.LabelInicio.Text = "Inicio:"
        Me.LabelInicio.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CheckLun
        '
        Me.CheckLun.AutoSize = True
        Me.CheckLun.BackColor = System.Drawing.Color.Transparent
        Me.CheckLun.Checked = True
        Me.CheckLun.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckLun.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckLun.FillImage = Nothing
        Me.CheckLun.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckLun.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckLun.Location = New System.Drawing.Point(19, 23)
        Me.CheckLun.Name = "CheckLun"
        Me.CheckLun.Size = New System.Drawing.Size(36, 19)
        Me.CheckLun.TabIndex = 12
        Me.CheckLun.Text = "Lu"
        Me.CheckLun.UseVisualStyleBackColor = True
        '
        'ImagenAlarmaConfigurada_3
        '
        Me.ImagenAlarmaConfigurada_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.ImagenAlarmaConfigurada_3.Image = CType(resources.GetObject("ImagenAlarmaConfigurada_3.Image"), System.Drawing.Image)
        Me.ImagenAlarmaConfigurada_3.Location = New System.Drawing.Point(509, 1)
        Me.ImagenAlarmaConfigurada_3.Margin = New System.Windows.Forms.Padding(0)
        Me.ImagenAlarmaConfigurada_3.Name = "ImagenAlarmaConfigurada_3"
        Me.ImagenAlarmaConfigurada_3.Size = New System.Drawing.Size(14, 16)
        Me.ImagenAlarmaConfigurada_3.TabIndex = 60
        Me.ImagenAlarmaConfigurada_3.TabStop = False
        Me.ImagenAlarmaConfigurada_3.Visible = False
        '
        'ImagenAlarmaConfigurada_2
        '
        Me.ImagenAlarmaConfigurada_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.ImagenAlarmaConfigurada_2.Image = CType(resources.GetObject("ImagenAlarmaConfigurada_2.Image"), System.Drawing.Image)
        Me.ImagenAlarmaConfigurada_2.Location = New System.Drawing.Point(369, 1)
        Me.ImagenAlarmaConfigurada_2.Margin = New System.Windows.Forms.Padding(0)
        Me.ImagenAlarmaConfigurada_2.Name = "ImagenAlarmaConfigurada_2"
        Me.ImagenAlarmaConfigurada_2.Size = New System.Drawing.Size(14, 16)
        Me.ImagenAlarmaConfigurada_2.TabIndex = 59
        Me.ImagenAlarmaConfigurada_2.TabStop = False
        Me.ImagenAlarmaConfigurada_2.Visible = False
        '
        'ImagenAlarmaConfigurada_1
        '
        Me.ImagenAlarmaConfigurada_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.ImagenAlarmaConfigurada_1.Image = CType(resources.GetObject("ImagenAlarmaConfigurada_1.Image"), System.Drawing.Image)
        Me.ImagenAlarmaConfigurada_1.Location = New System.Drawing.Point(229, 1)
        Me.ImagenAlarmaConfigurada_1.Margin = New System.Windows.Forms.Padding(0)
        Me.ImagenAlarmaConfigurada_1.Name = "ImagenAlarmaConfigurada_1"
        Me.ImagenAlarmaConfigurada_1.Size = New System.Drawing.Size(14, 16)
        Me.ImagenAlarmaConfigurada_1.TabIndex = 58
        Me.ImagenAlarmaConfigurada_1.TabStop = False
        Me.ImagenAlarmaConfigurada_1.Visible = False
        '
        'ImagenAlarmaConfigurada_0
        '
        Me.ImagenAlarmaConfigurada_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.ImagenAlarmaConfigurada_0.Image = CType(resources.GetObject("ImagenAlarmaConfigurada_0.Image"), System.Drawing.Image)
        Me.ImagenAlarmaConfigurada_0.Location = New System.Drawing.Point(89, 1)
        Me.ImagenAlarmaConfigurada_0.Margin = New System.Windows.Forms.Padding(0)
        Me.ImagenAlarmaConfigurada_0.Name = "ImagenAlarmaConfigurada_0"
        Me.ImagenAlarmaConfigurada_0.Size = New System.Drawing.Size(14, 16)
        Me.ImagenAlarmaConfigurada_0.TabIndex = 57
        Me.ImagenAlarmaConfigurada_0.TabStop = False
        Me.ImagenAlarmaConfigurada_0.Visible = False
        '
        'Notice
        '
        Me.Notice.BackColor = System.Drawing.Color.Transparent
        Me.Notice.Font = New System.Drawing.Font("Segoe UI Semilight", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Notice.Location = New System.Drawing.Point(600, 196)
        Me.Notice.Name = "Notice"
        Me.Notice.Size = New System.Drawing.Size(95, 101)
        Me.Notice.TabIndex = 16
        Me.Notice.Text = "* La persistencia se expresa en numero de lecturas del canal. La frecuencia de le" & _
    "ctura depende del temporizador configurado."
        Me.Notice.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'ReenvHabil
        '
        Me.ReenvHabil.BackColor = System.Drawing.Color.Transparent
        Me.ReenvHabil.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ReenvHabil.FillImage = Nothing
        Me.ReenvHabil.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ReenvHabil.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReenvHabil.Location = New System.Drawing.Point(31, 81)
        Me.ReenvHabil.Name = "ReenvHabil"
        Me.ReenvHabil.Size = New System.Drawing.Size(140, 20)
        Me.ReenvHabil.TabIndex = 10
        Me.ReenvHabil.Text = "Reenviar"
        Me.ReenvHabil.UseVisualStyleBackColor = True
        '
        'RestHabil
        '
        Me.RestHabil.BackColor = System.Drawing.Color.Transparent
        Me.RestHabil.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RestHabil.FillImage = Nothing
        Me.RestHabil.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RestHabil.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RestHabil.Location = New System.Drawing.Point(31, 55)
        Me.RestHabil.Name = "RestHabil"
        Me.RestHabil.Size = New System.Drawing.Size(140, 20)
        Me.RestHabil.TabIndex = 9
        Me.RestHabil.Text = "Mensaje restauración"
        Me.RestHabil.UseVisualStyleBackColor = True
        '
        'AlarmaHabil
        '
        Me.AlarmaHabil.BackColor = System.Drawing.Color.Transparent
        Me.AlarmaHabil.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AlarmaHabil.FillImage = Nothing
        Me.AlarmaHabil.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AlarmaHabil.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlarmaHabil.Location = New System.Drawing.Point(31, 28)
        Me.AlarmaHabil.Name = "AlarmaHabil"
        Me.AlarmaHabil.Size = New System.Drawing.Size(140, 20)
        Me.AlarmaHabil.TabIndex = 8
        Me.AlarmaHabil.Text = "Habilitar alarma"
        Me.AlarmaHabil.UseVisualStyleBackColor = True
        '
        'FrameAcciones
        '
        Me.FrameAcciones.BackColor = System.Drawing.Color.Transparent
        Me.FrameAcciones.Controls.Add(Me.BotonBajo)
        Me.FrameAcciones.Controls.Add(Me.BotonNormal)
        Me.FrameAcciones.Controls.Add(Me.BotonAlto)
        Me.FrameAcciones.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameAcciones.ForeColor = System.Drawing.Color.White
        Me.FrameAcciones.Location = New System.Drawing.Point(388, 185)
        Me.FrameAcciones.Name = "FrameAcciones"
        Me.FrameAcciones.Size = New System.Drawing.Size(206, 112)
        Me.FrameAcciones.TabIndex = 7
        Me.FrameAcciones.TabStop = False
        Me.FrameAcciones.Text = "Acciones a ejecutar por alarma"
        '
        'BotonBajo
        '
        Me.BotonBajo.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.BotonBajo.BackgroundImage = CType(resources.GetObject("BotonBajo.BackgroundImage"), System.Drawing.Image)
        Me.BotonBajo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BotonBajo.FlatAppearance.BorderSize = 0
        Me.BotonBajo.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.BotonBajo.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.BotonBajo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BotonBajo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonBajo.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BotonBajo.Location = New System.Drawing.Point(22, 78)
        Me.BotonBajo.Name = "BotonBajo"
        Me.BotonBajo.Size = New System.Drawing.Size(160, 23)
        Me.BotonBajo.TabIndex = 2
        Me.BotonBajo.Text = "Valor bajo"
        Me.BotonBajo.UseVisualStyleBackColor = False
        '
        'BotonNormal
        '
        Me.BotonNormal.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.BotonNormal.BackgroundImage = CType(resources.GetObject("BotonNormal.BackgroundImage"), System.Drawing.Image)
        Me.BotonNormal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BotonNormal.FlatAppearance.BorderSize = 0
        Me.BotonNormal.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.BotonNormal.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.BotonNormal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BotonNormal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonNormal.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BotonNormal.Location = New System.Drawing.Point(22, 50)
        Me.BotonNormal.Name = "BotonNormal"
        Me.BotonNormal.Size = New System.Drawing.Size(160, 23)
        Me.BotonNormal.TabIndex = 1
        Me.BotonNormal.Text = "Valor nominal"
        Me.BotonNormal.UseVisualStyleBackColor = False
        '
        'BotonAlto
        '
        Me.BotonAlto.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.BotonAlto.BackgroundImage = CType(resources.GetObject("BotonAlto.BackgroundImage"), System.Drawing.Image)
        Me.BotonAlto.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BotonAlto.FlatAppearance.BorderSize = 0
        Me.BotonAlto.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.BotonAlto.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.BotonAlto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BotonAlto.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonAlto.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BotonAlto.Location = New System.Drawing.Point(22, 21)
        Me.BotonAlto.Name = "BotonAlto"
        Me.BotonAlto.Size = New System.Drawing.Size(160, 23)
        Me.BotonAlto.TabIndex = 0
        Me.BotonAlto.Text = "Valor alto"
        Me.BotonAlto.UseVisualStyleBackColor = False
        '
        'FrameConsigna
        '
        Me.FrameConsigna.BackColor = System.Drawing.Color.Transparent
        Me.FrameConsigna.Controls.Add(Me.Asterisk)
        Me.FrameConsigna.Controls.Add(Me.Label6)
        Me.FrameConsigna.Controls.Add(Me.Label100)
        Me.FrameConsigna.Controls.Add(Me.Label101)
        Me.FrameConsigna.Controls.Add(Me.Label7)
        Me.FrameConsigna.Controls.Add(Me.Persist)
        Me.FrameConsigna.Controls.Add(Me.Histeresis)
        Me.FrameConsigna.Controls.Add(Me.Minimo)
        Me.FrameConsigna.Controls.Add(Me.Maximo)
        Me.FrameConsigna.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameConsigna.ForeColor = System.Drawing.Color.White
        Me.FrameConsigna.Location = New System.Drawing.Point(201, 185)
        Me.FrameConsigna.Name = "FrameConsigna"
        Me.FrameConsigna.Size = New System.Drawing.Size(169, 112)
        Me.FrameConsigna.TabIndex = 6
        Me.FrameConsigna.TabStop = False
        Me.FrameConsigna.Text = "Parámetros de consigna"
        '
        'Asterisk
        '
        Me.Asterisk.AutoSize = True
        Me.Asterisk.Location = New System.Drawing.Point(14, 86)
        Me.Asterisk.Name = "Asterisk"
        Me.Asterisk.Size = New System.Drawing.Size(12, 15)
        Me.Asterisk.TabIndex = 15
        Me.Asterisk.Text = "*"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(19, 83)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(64, 15)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Persisten:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label100
        '
        Me.Label100.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(19, 62)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(64, 15)
        Me.Label100.TabIndex = 6
        Me.Label100.Text = "Histéresis:"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label101
        '
        Me.Label101.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(19, 41)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(64, 15)
        Me.Label101.TabIndex = 5
        Me.Label101.Text = "Minimo:"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(19, 20)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(64, 15)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "Maximo:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Persist
        '
        Me.Persist.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Persist.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Persist.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Persist.ForeColor = System.Drawing.Color.White
        Me.Persist.Location = New System.Drawing.Point(84, 81)
        Me.Persist.MaxLength = 12
        Me.Persist.Name = "Persist"
        Me.Persist.Size = New System.Drawing.Size(67, 23)
        Me.Persist.TabIndex = 3
        '
        'Histeresis
        '
        Me.Histeresis.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Histeresis.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Histeresis.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Histeresis.ForeColor = System.Drawing.Color.White
        Me.Histeresis.Location = New System.Drawing.Point(84, 60)
        Me.Histeresis.MaxLength = 12
        Me.Histeresis.Name = "Histeresis"
        Me.Histeresis.Size = New System.Drawing.Size(67, 23)
        Me.Histeresis.TabIndex = 2
        '
        'Minimo
        '
        Me.Minimo.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Minimo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Minimo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Minimo.ForeColor = System.Drawing.Color.White
        Me.Minimo.Location = New System.Drawing.Point(84, 39)
        Me.Minimo.MaxLength = 12
        Me.Minimo.Name = "Minimo"
        Me.Minimo.Size = New System.Drawing.Size(67, 23)
        Me.Minimo.TabIndex = 1
        '
        'Maximo
        '
        Me.Maximo.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Maximo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Maximo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Maximo.ForeColor = System.Drawing.Color.White
        Me.Maximo.Location = New System.Drawing.Point(84, 18)
        Me.Maximo.MaxLength = 12
        Me.Maximo.Name = "Maximo"
        Me.Maximo.Size = New System.Drawing.Size(67, 23)
        Me.Maximo.TabIndex = 0
        '
        'FrameTexto
        '
        Me.FrameTexto.BackColor = System.Drawing.Color.Transparent
        Me.FrameTexto.Controls.Add(Me.TextoAlarma)
        Me.FrameTexto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameTexto.ForeColor = System.Drawing.Color.White
        Me.FrameTexto.Location = New System.Drawing.Point(201, 111)
        Me.FrameTexto.Name = "FrameTexto"
        Me.FrameTexto.Size = New System.Drawing.Size(493, 66)
        Me.FrameTexto.TabIndex = 5
        Me.FrameTexto.TabStop = False
        Me.FrameTexto.Text = "Texto de alarma"
        '
        'TextoAlarma
        '
        Me.TextoAlarma.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.TextoAlarma.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextoAlarma.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextoAlarma.ForeColor = System.Drawing.Color.White
        Me.TextoAlarma.Location = New System.Drawing.Point(17, 25)
        Me.TextoAlarma.MaxLength = 49
        Me.TextoAlarma.Name = "TextoAlarma"
        Me.TextoAlarma.Size = New System.Drawing.Size(462, 23)
        Me.TextoAlarma.TabIndex = 8
        '
        'FrameNotificacion
        '
        Me.FrameNotificacion.BackColor = System.Drawing.Color.Transparent
        Me.FrameNotificacion.Controls.Add(Me.NotNone)
        Me.FrameNotificacion.Controls.Add(Me.NotGPRSVoz)
        Me.FrameNotificacion.Controls.Add(Me.NotGPRSSMS)
        Me.FrameNotificacion.Controls.Add(Me.NotGPRS)
        Me.FrameNotificacion.Controls.Add(Me.NotVoz)
        Me.FrameNotificacion.Controls.Add(Me.NotSMS)
        Me.FrameNotificacion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameNotificacion.ForeColor = System.Drawing.Color.White
        Me.FrameNotificacion.Location = New System.Drawing.Point(22, 111)
        Me.FrameNotificacion.Name = "FrameNotificacion"
        Me.FrameNotificacion.Size = New System.Drawing.Size(164, 186)
        Me.FrameNotificacion.TabIndex = 4
        Me.FrameNotificacion.TabStop = False
        Me.FrameNotificacion.Text = "Notificación por"
        '
        'NotNone
        '
        Me.NotNone.BackColor = System.Drawing.Color.Transparent
        Me.NotNone.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.NotNone.FillImage = Nothing
        Me.NotNone.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NotNone.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NotNone.Location = New System.Drawing.Point(8, 148)
        Me.NotNone.Name = "NotNone"
        Me.NotNone.Size = New System.Drawing.Size(114, 19)
        Me.NotNone.TabIndex = 10
        Me.NotNone.Text = "No enviar aviso"
        Me.NotNone.UseVisualStyleBackColor = True
        '
        'NotGPRSVoz
        '
        Me.NotGPRSVoz.BackColor = System.Drawing.Color.Transparent
        Me.NotGPRSVoz.Enabled = False
        Me.NotGPRSVoz.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.NotGPRSVoz.FillImage = Nothing
        Me.NotGPRSVoz.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NotGPRSVoz.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NotGPRSVoz.Location = New System.Drawing.Point(8, 92)
        Me.NotGPRSVoz.Name = "NotGPRSVoz"
        Me.NotGPRSVoz.Size = New System.Drawing.Size(148, 19)
        Me.NotGPRSVoz.TabIndex = 9
        Me.NotGPRSVoz.Text = "GPRS, SMS y llamada"
        Me.NotGPRSVoz.UseVisualStyleBackColor = True
        '
        'NotGPRSSMS
        '
        Me.NotGPRSSMS.AutoSize = True
        Me.NotGPRSSMS.BackColor = System.Drawing.Color.Transparent
        Me.NotGPRSSMS.Enabled = False
        Me.NotGPRSSMS.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.NotGPRSSMS.FillImage = Nothing
        Me.NotGPRSSMS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NotGPRSSMS.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NotGPRSSMS.Location = New System.Drawing.Point(8, 74)
        Me.NotGPRSSMS.Name = "NotGPRSSMS"
        Me.NotGPRSSMS.Size = New System.Drawing.Size(87, 19)
        Me.NotGPRSSMS.TabIndex = 8
        Me.NotGPRSSMS.Text = "GPRS y SMS"
        Me.NotGPRSSMS.UseVisualStyleBackColor = True
        '
        'NotGPRS
        '
        Me.NotGPRS.AutoSize = True
        Me.NotGPRS.BackColor = System.Drawing.Color.Transparent
        Me.NotGPRS.Enabled = False
        Me.NotGPRS.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.NotGPRS.FillImage = Nothing
        Me.NotGPRS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NotGPRS.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NotGPRS.Location = New System.Drawing.Point(8, 55)
        Me.NotGPRS.Name = "NotGPRS"
        Me.NotGPRS.Size = New System.Drawing.Size(52, 19)
        Me.NotGPRS.TabIndex = 7
        Me.NotGPRS.Text = "GPRS"
        Me.NotGPRS.UseVisualStyleBackColor = True
        '
        'NotVoz
        '
        Me.NotVoz.AutoSize = True
        Me.NotVoz.BackColor = System.Drawing.Color.Transparent
        Me.NotVoz.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.NotVoz.FillImage = Nothing
        Me.NotVoz.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NotVoz.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NotVoz.Location = New System.Drawing.Point(8, 37)
        Me.NotVoz.Name = "NotVoz"
        Me.NotVoz.Size = New System.Drawing.Size(101, 19)
        Me.NotVoz.TabIndex = 6
        Me.NotVoz.Text = "SMS y llamada"
        Me.NotVoz.UseVisualStyleBackColor = True
        '
        'NotSMS
        '
        Me.NotSMS.AutoSize = True
        Me.NotSMS.BackColor = System.Drawing.Color.Transparent
        Me.NotSMS.Checked = True
        Me.NotSMS.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.NotSMS.FillImage = Nothing
        Me.NotSMS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NotSMS.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NotSMS.Location = New System.Drawing.Point(8, 18)
        Me.NotSMS.Name = "NotSMS"
        Me.NotSMS.Size = New System.Drawing.Size(47, 19)
        Me.NotSMS.TabIndex = 5
        Me.NotSMS.TabStop = True
        Me.NotSMS.Text = "SMS"
        Me.NotSMS.UseVisualStyleBackColor = True
        '
        'Config3
        '
        Me.Config3.AutoSize = True
        Me.Config3.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Config3.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Config3.FillImage = Nothing
        Me.Config3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Config3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Config3.Location = New System.Drawing.Point(525, 0)
        Me.Config3.Name = "Config3"
        Me.Config3.Size = New System.Drawing.Size(109, 19)
        Me.Config3.TabIndex = 3
        Me.Config3.Text = "Configuración 3"
        Me.Config3.UseVisualStyleBackColor = False
        '
        'Config2
        '
        Me.Config2.AutoSize = True
        Me.Config2.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Config2.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Config2.FillImage = Nothing
        Me.Config2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Config2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Config2.Location = New System.Drawing.Point(385, 0)
        Me.Config2.Name = "Config2"
        Me.Config2.Size = New System.Drawing.Size(109, 19)
        Me.Config2.TabIndex = 2
        Me.Config2.Text = "Configuración 2"
        Me.Config2.UseVisualStyleBackColor = False
        '
        'Config1
        '
        Me.Config1.AutoSize = True
        Me.Config1.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Config1.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Config1.FillImage = Nothing
        Me.Config1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Config1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Config1.Location = New System.Drawing.Point(245, 0)
        Me.Config1.Name = "Config1"
        Me.Config1.Size = New System.Drawing.Size(109, 19)
        Me.Config1.TabIndex = 1
        Me.Config1.Text = "Configuración 1"
        Me.Config1.UseVisualStyleBackColor = False
        '
        'Config0
        '
        Me.Config0.AutoSize = True
        Me.Config0.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.Config0.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Config0.FillImage = Nothing
        Me.Config0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Config0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Config0.Location = New System.Drawing.Point(105, 0)
        Me.Config0.Name = "Config0"
        Me.Config0.Size = New System.Drawing.Size(109, 19)
        Me.Config0.TabIndex = 0
        Me.Config0.Text = "Configuración 0"
        Me.Config0.UseVisualStyleBackColor = False
        '
        '_FrameTotal
        '
        Me._FrameTotal.BackColor = System.Drawing.Color.Transparent
        Me._FrameTotal.BackgroundImage = CType(resources.GetObject("_FrameTotal.BackgroundImage"), System.Drawing.Image)
        Me._FrameTotal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me._FrameTotal.Controls.Add(Me.LabelM3b)
        Me._FrameTotal.Controls.Add(Me._LoadButton)
        Me._FrameTotal.Controls.Add(Me.TotalRatio)
        Me._FrameTotal.Controls.Add(Me._LabelT)
        Me._FrameTotal.Controls.Add(Me.TotalNombre)
        Me._FrameTotal.Controls.Add(Me._LabelNombre)
        Me._FrameTotal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._FrameTotal.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._FrameTotal.ForeColor = System.Drawing.Color.White
        Me._FrameTotal.Location = New System.Drawing.Point(20, 171)
        Me._FrameTotal.Name = "_FrameTotal"
        Me._FrameTotal.Size = New System.Drawing.Size(705, 66)
        Me._FrameTotal.TabIndex = 47
        Me._FrameTotal.TabStop = False
        Me._FrameTotal.Text = "Totalizador 0"
        '
        'LabelM3b
        '
        Me.LabelM3b.AutoSize = True
        Me.LabelM3b.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelM3b.Location = New System.Drawing.Point(488, 32)
        Me.LabelM3b.Name = "LabelM3b"
        Me.LabelM3b.Size = New System.Drawing.Size(24, 15)
        Me.LabelM3b.TabIndex = 8
        Me.LabelM3b.Text = "m3"
        '
        '_LoadButton
        '
        Me._LoadButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me._LoadButton.BackgroundImage = CType(resources.GetObject("_LoadButton.BackgroundImage"), System.Drawing.Image)
        Me._LoadButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me._LoadButton.FlatAppearance.BorderSize = 0
        Me._LoadButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._LoadButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._LoadButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._LoadButton.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LoadButton.Location = New System.Drawing.Point(553, 24)
        Me._LoadButton.Name = "_LoadButton"
        Me._LoadButton.Size = New System.Drawing.Size(113, 28)
        Me._LoadButton.TabIndex = 4
        Me._LoadButton.Text = "Inicializar"
        Me._LoadButton.UseVisualStyleBackColor = False
        '
        'TotalRatio
        '
        Me.TotalRatio.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.TotalRatio.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalRatio.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalRatio.ForeColor = System.Drawing.Color.White
        Me.TotalRatio.Location = New System.Drawing.Point(410, 27)
        Me.TotalRatio.MaxLength = 8
        Me.TotalRatio.Name = "TotalRatio"
        Me.TotalRatio.Size = New System.Drawing.Size(72, 23)
        Me.TotalRatio.TabIndex = 7
        '
        '_LabelT
        '
        Me._LabelT.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelT.Location = New System.Drawing.Point(262, 32)
        Me._LabelT.Name = "_LabelT"
        Me._LabelT.Size = New System.Drawing.Size(148, 20)
        Me._LabelT.TabIndex = 2
        Me._LabelT.Text = "Un pulso equivale a:"
        Me._LabelT.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TotalNombre
        '
        Me.TotalNombre.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.TotalNombre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalNombre.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalNombre.ForeColor = System.Drawing.Color.White
        Me.TotalNombre.Location = New System.Drawing.Point(78, 27)
        Me.TotalNombre.MaxLength = 31
        Me.TotalNombre.Name = "TotalNombre"
        Me.TotalNombre.Size = New System.Drawing.Size(178, 23)
        Me.TotalNombre.TabIndex = 1
        '
        '_LabelNombre
        '
        Me._LabelNombre.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelNombre.Location = New System.Drawing.Point(9, 32)
        Me._LabelNombre.Name = "_LabelNombre"
        Me._LabelNombre.Size = New System.Drawing.Size(68, 20)
        Me._LabelNombre.TabIndex = 0
        Me._LabelNombre.Text = "Nombre:"
        Me._LabelNombre.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBidir0
        '
        Me.GroupBidir0.BackColor = System.Drawing.Color.Transparent
        Me.GroupBidir0.BackgroundImage = CType(resources.GetObject("GroupBidir0.BackgroundImage"), System.Drawing.Image)
        Me.GroupBidir0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBidir0.Controls.Add(Me.LabelBidir0B)
        Me.GroupBidir0.Controls.Add(Me.LabelBidir0A)
        Me.GroupBidir0.Controls.Add(Me.CheckBidir0)
        Me.GroupBidir0.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBidir0.ForeColor = System.Drawing.Color.White
        Me.GroupBidir0.Location = New System.Drawing.Point(774, 242)
        Me.GroupBidir0.Name = "GroupBidir0"
        Me.GroupBidir0.Size = New System.Drawing.Size(390, 70)
        Me.GroupBidir0.TabIndex = 49
        Me.GroupBidir0.TabStop = False
        Me.GroupBidir0.Text = "Caudal bidireccional en canal 0"
        '
        'LabelBidir0B
        '
        Me.LabelBidir0B.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBidir0B.Location = New System.Drawing.Point(140, 37)
        Me.LabelBidir0B.Name = "LabelBidir0B"
        Me.LabelBidir0B.Size = New System.Drawing.Size(150, 15)
        Me.LabelBidir0B.TabIndex = 12
        Me.LabelBidir0B.Text = "ED1 entrada direccion."
        Me.LabelBidir0B.Visible = False
        '
        'LabelBidir0A
        '
        Me.LabelBidir0A.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBidir0A.Location = New System.Drawing.Point(140, 22)
        Me.LabelBidir0A.Name = "LabelBidir0A"
        Me.LabelBidir0A.Size = New System.Drawing.Size(150, 15)
        Me.LabelBidir0A.TabIndex = 11
        Me.LabelBidir0A.Text = "ED0 entrada pulsos."
        Me.LabelBidir0A.Visible = False
        '
        'CheckBidir0
        '
        Me.CheckBidir0.BackColor = System.Drawing.Color.Transparent
        Me.CheckBidir0.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckBidir0.FillImage = Nothing
        Me.CheckBidir0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBidir0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBidir0.Location = New System.Drawing.Point(15, 22)
        Me.CheckBidir0.Name = "CheckBidir0"
        Me.CheckBidir0.Size = New System.Drawing.Size(70, 20)
        Me.CheckBidir0.TabIndex = 9
        Me.CheckBidir0.Text = "Habil."
        Me.CheckBidir0.UseVisualStyleBackColor = True
        '
        'GroupBidir2
        '
        Me.GroupBidir2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBidir2.BackgroundImage = CType(resources.GetObject("GroupBidir2.BackgroundImage"), System.Drawing.Image)
        Me.GroupBidir2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBidir2.Controls.Add(Me.LabelBidir2B)
        Me.GroupBidir2.Controls.Add(Me.LabelBidir2A)
        Me.GroupBidir2.Controls.Add(Me.CheckBidir2)
        Me.GroupBidir2.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBidir2.ForeColor = System.Drawing.Color.White
        Me.GroupBidir2.Location = New System.Drawing.Point(774, 318)
        Me.GroupBidir2.Name = "GroupBidir2"
        Me.GroupBidir2.Size = New System.Drawing.Size(390, 70)
        Me.GroupBidir2.TabIndex = 50
        Me.GroupBidir2.TabStop = False
        Me.GroupBidir2.Text = "Caudal bidireccional en canal 2"
        '
        'LabelBidir2B
        '
        Me.LabelBidir2B.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBidir2B.Location = New System.Drawing.Point(140, 37)
        Me.LabelBidir2B.Name = "LabelBidir2B"
        Me.LabelBidir2B.Size = New System.Drawing.Size(150, 15)
        Me.LabelBidir2B.TabIndex = 12
        Me.LabelBidir2B.Text = "ED3 entrada direccion."
        Me.LabelBidir2B.Visible = False
        '
        'LabelBidir2A
        '
        Me.LabelBidir2A.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBidir2A.Location = New System.Drawing.Point(140, 22)
        Me.LabelBidir2A.Name = "LabelBidir2A"
        Me.LabelBidir2A.Size = New System.Drawing.Size(150, 15)
        Me.LabelBidir2A.TabIndex = 11
        Me.LabelBidir2A.Text = "ED2 entrada pulsos."
        Me.LabelBidir2A.Visible = False
        '
        'CheckBidir2
        '
        Me.CheckBidir2.BackColor = System.Drawing.Color.Transparent
        Me.CheckBidir2.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckBidir2.FillImage = Nothing
        Me.CheckBidir2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBidir2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBidir2.Location = New System.Drawing.Point(15, 22)
        Me.CheckBidir2.Name = "CheckBidir2"
        Me.CheckBidir2.Size = New System.Drawing.Size(70, 20)
        Me.CheckBidir2.TabIndex = 9
        Me.CheckBidir2.Text = "Habil."
        Me.CheckBidir2.UseVisualStyleBackColor = True
        '
        'Caudal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1200, 567)
        Me.Controls.Add(Me.GroupBidir2)
        Me.Controls.Add(Me.GroupBidir0)
        Me.Controls.Add(Me._FrameTotal)
        Me.Controls.Add(Me.FrameAlarma)
        Me.Controls.Add(Me.Ayuda)
        Me.Controls.Add(Me.FrameConversion)
        Me.Controls.Add(Me.FrameTimeBase)
        Me.Controls.Add(Me.FrameUnidad)
        Me.Controls.Add(Me.FrameNombre)
        Me.Controls.Add(Me.FrameInterface)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Caudal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Blank"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.FrameInterface.ResumeLayout(False)
        Me.FrameInterface.PerformLayout()
        Me.FrameNombre.ResumeLayout(False)
        Me.FrameNombre.PerformLayout()
        Me.FrameUnidad.ResumeLayout(False)
        Me.FrameUnidad.PerformLayout()
        Me.FrameTimeBase.ResumeLayout(False)
        Me.FrameTimeBase.PerformLayout()
        Me.FrameConversion.ResumeLayout(False)
        Me.FrameConversion.PerformLayout()
        Me.Ayuda.ResumeLayout(False)
        Me.Ayuda.PerformLayout()
        Me.FrameAlarma.ResumeLayout(False)
        Me.FrameAlarma.PerformLayout()
        Me.FrameFlag.ResumeLayout(False)
        Me.FrameHorario.ResumeLayout(False)
        Me.FrameHorario.PerformLayout()
        CType(Me.ImagenAlarmaConfigurada_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImagenAlarmaConfigurada_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImagenAlarmaConfigurada_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImagenAlarmaConfigurada_0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FrameAcciones.ResumeLayout(False)
        Me.FrameConsigna.ResumeLayout(False)
        Me.FrameConsigna.PerformLayout()
        Me.FrameTexto.ResumeLayout(False)
        Me.FrameTexto.PerformLayout()
        Me.FrameNotificacion.ResumeLayout(False)
        Me.FrameNotificacion.PerformLayout()
        Me._FrameTotal.ResumeLayout(False)
        Me._FrameTotal.PerformLayout()
        Me.GroupBidir0.ResumeLayout(False)
        Me.GroupBidir2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
