Namespace UniversalConfigTool
Partial Class E_OneWire
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(E_OneWire))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.FrameInterface = New System.Windows.Forms.GroupBox()
        Me.Int_1WLevel = New UniversalConfigTool.CustomRadioButton()
        Me.Int_1WHum = New UniversalConfigTool.CustomRadioButton()
        Me.Int_1WTemp = New UniversalConfigTool.CustomRadioButton()
        Me.Int_NoHabil = New UniversalConfigTool.CustomRadioButton()
        Me.FrameID = New System.Windows.Forms.GroupBox()
        Me.ID = New System.Windows.Forms.MaskedTextBox()
        Me.BotonLeerId = New System.Windows.Forms.Button()
        Me.OptionId = New UniversalConfigTool.CustomRadioButton()
        Me.OptionNoId = New UniversalConfigTool.CustomRadioButton()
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
        Me.ReenvHabil = New UniversalConfigTool.CustomCheckBox()
        Me.RestHabil = New UniversalConfigTool.CustomCheckBox()
        Me.AlarmaHabil = New UniversalConfigTool.CustomCheckBox()
        Me.FrameAcciones = New System.Windows.Forms.GroupBox()
        Me.BotonBajo = New System.Windows.Forms.Button()
        Me.BotonNormal = New System.Windows.Forms.Button()
        Me.BotonAlto = New System.Windows.Forms.Button()
        Me.FrameConsigna = New System.Windows.Forms.GroupBox()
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
        Me.FrameNombre = New System.Windows.Forms.GroupBox()
        Me.Nombre = New System.Windows.Forms.TextBox()
        Me.FrameUnidad = New System.Windows.Forms.GroupBox()
        Me.Unidad = New System.Windows.Forms.TextBox()
        Me.FrameAlturaSondaNivel = New System.Windows.Forms.GroupBox()
        Me.T1 = New System.Windows.Forms.Label()
        Me.ComboFiltrado = New System.Windows.Forms.ComboBox()
        Me.LabelFiltrado = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ImagenAlturaNivel = New System.Windows.Forms.PictureBox()
        Me.AlturaSondaNivel = New System.Windows.Forms.TextBox()
        Me._Digit_MAT_0 = New System.Windows.Forms.Label()
        Me._Digit_MAT_1 = New System.Windows.Forms.Label()
        Me._Digit_MAT_2 = New System.Windows.Forms.Label()
        Me._Digit_MAT_3 = New System.Windows.Forms.Label()
        Me._Digit_MAT_4 = New System.Windows.Forms.Label()
        Me._Digit_MAT_5 = New System.Windows.Forms.Label()
        Me._Digit_MAT_6 = New System.Windows.Forms.Label()
        Me._Digit_MAT_7 = New System.Windows.Forms.Label()
        Me._Digit_MAT_8 = New System.Windows.Forms.Label()
        Me._Digit_MAT_9 = New System.Windows.Forms.Label()
        Me._Digit_MAT_10 = New System.Windows.Forms.Label()
        Me._Digit_MAT_11 = New System.Windows.Forms.Label()
        Me._Digit_MAT_12 = New System.Windows.Forms.Label()
        Me._Digit_MAT_13 = New System.Windows.Forms.Label()
        Me._Digit_MAT_14 = New System.Windows.Forms.Label()
        Me._Label_MAT_Unit_15 = New System.Windows.Forms.Label()
        Me._Label_MAT_Unit_14 = New System.Windows.Forms.Label()
        Me._Label_MAT_Unit_13 = New System.Windows.Forms.Label()
        Me._Label_MAT_Unit_12 = New System.Windows.Forms.Label()
        Me._Label_MAT_Unit_11 = New System.Windows.Forms.Label()
        Me._Label_MAT_Unit_10 = New System.Windows.Forms.Label()
        Me._Label_MAT_Unit_9 = New System.Windows.Forms.Label()
        Me._Label_MAT_Unit_8 = New System.Windows.Forms.Label()
        Me._Label_MAT_Unit_7 = New System.Windows.Forms.Label()
        Me._Label_MAT_Unit_6 = New System.Windows.Forms.Label()
        Me._Label_MAT_Unit_5 = New System.Windows.Forms.Label()
        Me._Label_MAT_Unit_4 = New System.Windows.Forms.Label()
        Me._Label_MAT_Unit_3 = New System.Windows.Forms.Label()
        Me._Label_MAT_Unit_2 = New System.Windows.Forms.Label()
        Me._Label_MAT_Unit_1 = New System.Windows.Forms.Label()
        Me._Label_MAT_Unit_0 = New System.Windows.Forms.Label()
        Me._Label_MAT_Name_15 = New System.Windows.Forms.Label()
        Me._Label_MAT_Name_14 = New System.Windows.Forms.Label()
        Me._Label_MAT_Name_13 = New System.Windows.Forms.Label()
        Me._Label_MAT_Name_12 = New System.Windows.Forms.Label()
        Me._Label_MAT_Name_11 = New System.Windows.Forms.Label()
        Me._Label_MAT_Name_10 = New System.Windows.Forms.Label()
        Me._Label_MAT_Name_9 = New System.Windows.Forms.Label()
        Me._Label_MAT_Name_8 = New System.Windows.Forms.Label()
        Me._Label_MAT_Name_7 = New System.Windows.Forms.Label()
        Me._Label_MAT_Name_6 = New System.Windows.Forms.Label()
        Me._Label_MAT_Name_5 = New System.Windows.Forms.Label()
        Me._Label_MAT_Name_4 = New System.Windows.Forms.Label()
        Me._Label_MAT_Name_3 = New System.Windows.Forms.Label()
        Me._Label_MAT_Name_2 = New System.Windows.Forms.Label()
        Me._Label_MAT_Name_1 = New System.Windows.Forms.Label()
        Me._Label_MAT_Name_0 = New System.Windows.Forms.Label()
        Me._Digit_MAT_15 = New System.Windows.Forms.Label()
        Me._Label_RMAT_Name_15 = New System.Windows.Forms.Label()
        Me._Label_RMAT_Name_14 = New System.Windows.Forms.Label()
        Me._Label_RMAT_Name_13 = New System.Windows.Forms.Label()
        Me._Label_RMAT_Name_12 = New System.Windows.Forms.Label()
        Me._Label_RMAT_Name_11 = New System.Windows.Forms.Label()
        Me._Label_RMAT_Name_10 = New System.Windows.Forms.Label()
        Me._Label_RMAT_Name_9 = New System.Windows.Forms.Label()
        Me._Label_RMAT_Name_8 = New System.Windows.Forms.Label()
        Me._Label_RMAT_Name_7 = New System.Windows.Forms.Label()
        Me._Label_RMAT_Name_6 = New System.Windows.Forms.Label()
        Me._Label_RMAT_Name_5 = New System.Windows.Forms.Label()
        Me._Label_RMAT_Name_4 = New System.Windows.Forms.Label()
        Me._Label_RMAT_Name_3 = New System.Windows.Forms.Label()
        Me._Label_RMAT_Name_2 = New System.Windows.Forms.Label()
        Me._Label_RMAT_Name_1 = New System.Windows.Forms.Label()
        Me._Label_RMAT_Name_0 = New System.Windows.Forms.Label()
        Me._Digit_RMAT_0 = New System.Windows.Forms.Label()
        Me._Digit_RMAT_1 = New System.Windows.Forms.Label()
        Me._Digit_RMAT_2 = New System.Windows.Forms.Label()
        Me._Digit_RMAT_3 = New System.Windows.Forms.Label()
        Me._Digit_RMAT_4 = New System.Windows.Forms.Label()
        Me._Digit_RMAT_5 = New System.Windows.Forms.Label()
        Me._Digit_RMAT_6 = New System.Windows.Forms.Label()
        Me._Digit_RMAT_7 = New System.Windows.Forms.Label()
        Me._Digit_RMAT_8 = New System.Windows.Forms.Label()
        Me._Digit_RMAT_9 = New System.Windows.Forms.Label()
        Me._Digit_RMAT_10 = New System.Windows.Forms.Label()
        Me._Digit_RMAT_11 = New System.Windows.Forms.Label()
        Me._Digit_RMAT_12 = New System.Windows.Forms.Label()
        Me._Digit_RMAT_13 = New System.Windows.Forms.Label()
        Me._Digit_RMAT_14 = New System.Windows.Forms.Label()
        Me._Digit_RMAT_15 = New System.Windows.Forms.Label()
        Me.FrameInterface.SuspendLayout()
        Me.FrameID.SuspendLayout()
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
        Me.FrameNombre.SuspendLayout()
        Me.FrameUnidad.SuspendLayout()
        Me.FrameAlturaSondaNivel.SuspendLayout()
        CType(Me.ImagenAlturaNivel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FrameInterface
        '
        Me.FrameInterface.BackColor = System.Drawing.Color.Transparent
        Me.FrameInterface.BackgroundImage = CType(resources.GetObject("FrameInterface.BackgroundImage"), System.Drawing.Image)
        Me.FrameInterface.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FrameInterface.Controls.Add(Me.Int_1WLevel)
        Me.FrameInterface.Controls.Add(Me.Int_1WHum)
        Me.FrameInterface.Controls.Add(Me.Int_1WTemp)
        Me.FrameInterface.Controls.Add(Me.Int_NoHabil)
        Me.FrameInterface.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameInterface.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameInterface.ForeColor = System.Drawing.Color.White
        Me.FrameInterface.Location = New System.Drawing.Point(20, 18)
        Me.FrameInterface.Name = "FrameInterface"
        Me.FrameInterface.Size = New System.Drawing.Size(141, 147)
        Me.FrameInterface.TabIndex = 16
        Me.FrameInterface.TabStop = False
        Me.FrameInterface.Text = "Interfaz"
        '
        'Int_1WLevel
        '
        Me.Int_1WLevel.AutoSize = True
        Me.Int_1WLevel.BackColor = System.Drawing.Color.Transparent
        Me.Int_1WLevel.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Int_1WLevel.FillImage = Nothing
        Me.Int_1WLevel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Int_1WLevel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Int_1WLevel.Location = New System.Drawing.Point(9, 69)
        Me.Int_1WLevel.Name = "Int_1WLevel"
        Me.Int_1WLevel.Size = New System.Drawing.Size(51, 19)
        Me.Int_1WLevel.TabIndex = 11
        Me.Int_1WLevel.Text = "Nivel"
        Me.Int_1WLevel.UseVisualStyleBackColor = True
        '
        'Int_1WHum
        '
        Me.Int_1WHum.AutoSize = True
        Me.Int_1WHum.BackColor = System.Drawing.Color.Transparent
        Me.Int_1WHum.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Int_1WHum.FillImage = Nothing
        Me.Int_1WHum.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Int_1WHum.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Int_1WHum.Location = New System.Drawing.Point(9, 51)
        Me.Int_1WHum.Name = "Int_1WHum"
        Me.Int_1WHum.Size = New System.Drawing.Size(77, 19)
        Me.Int_1WHum.TabIndex = 10
        Me.Int_1WHum.Text = "Humedad"
        Me.Int_1WHum.UseVisualStyleBackColor = True
        '
        'Int_1WTemp
        '
        Me.Int_1WTemp.AutoSize = True
        Me.Int_1WTemp.BackColor = System.Drawing.Color.Transparent
        Me.Int_1WTemp.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Int_1WTemp.FillImage = Nothing
        Me.Int_1WTemp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Int_1WTemp.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Int_1WTemp.Location = New System.Drawing.Point(9, 33)
        Me.Int_1WTemp.Name = "Int_1WTemp"
        Me.Int_1WTemp.Size = New System.Drawing.Size(91, 19)
        Me.Int_1WTemp.TabIndex = 9
        Me.Int_1WTemp.Text = "Temperatura"
        Me.Int_1WTemp.UseVisualStyleBackColor = True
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
        'FrameID
        '
        Me.FrameID.BackColor = System.Drawing.Color.Transparent
        Me.FrameID.BackgroundImage = CType(resources.GetObject("FrameID.BackgroundImage"), System.Drawing.Image)
        Me.FrameID.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FrameID.Controls.Add(Me.ID)
        Me.FrameID.Controls.Add(Me.BotonLeerId)
        Me.FrameID.Controls.Add(Me.OptionId)
        Me.FrameID.Controls.Add(Me.OptionNoId)
        Me.FrameID.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameID.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameID.ForeColor = System.Drawing.Color.White
        Me.FrameID.Location = New System.Drawing.Point(177, 81)
        Me.FrameID.Name = "FrameID"
        Me.FrameID.Size = New System.Drawing.Size(546, 84)
        Me.FrameID.TabIndex = 21
        Me.FrameID.TabStop = False
        Me.FrameID.Text = "Dirección"
        '
        'ID
        '
        Me.ID.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ID.CutCopyMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        Me.ID.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ID.ForeColor = System.Drawing.Color.White
        Me.ID.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.ID.Location = New System.Drawing.Point(177, 46)
        Me.ID.Mask = "000\.000\.000\.000\.000\.000\.000\.000"
        Me.ID.Name = "ID"
        Me.ID.PromptChar = Global.Microsoft.VisualBasic.ChrW(48)
        Me.ID.ResetOnPrompt = False
        Me.ID.ResetOnSpace = False
        Me.ID.Size = New System.Drawing.Size(240, 23)
        Me.ID.TabIndex = 27
        Me.ID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ID.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'BotonLeerId
        '
        Me.BotonLeerId.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.BotonLeerId.BackgroundImage = CType(resources.GetObject("BotonLeerId.BackgroundImage"), System.Drawing.Image)
        Me.BotonLeerId.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BotonLeerId.FlatAppearance.BorderSize = 0
        Me.BotonLeerId.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.BotonLeerId.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.BotonLeerId.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BotonLeerId.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonLeerId.Location = New System.Drawing.Point(454, 46)
        Me.BotonLeerId.Name = "BotonLeerId"
        Me.BotonLeerId.Size = New System.Drawing.Size(72, 23)
        Me.BotonLeerId.TabIndex = 22
        Me.BotonLeerId.Text = "Leer ID"
        Me.BotonLeerId.UseVisualStyleBackColor = False
        '
        'OptionId
        '
        Me.OptionId.AutoSize = True
        Me.OptionId.BackColor = System.Drawing.Color.Transparent
        Me.OptionId.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.OptionId.FillImage = Nothing
        Me.OptionId.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OptionId.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionId.Location = New System.Drawing.Point(19, 47)
        Me.OptionId.Name = "OptionId"
        Me.OptionId.Size = New System.Drawing.Size(101, 19)
        Me.OptionId.TabIndex = 21
        Me.OptionId.Text = "ID de la sonda:"
        Me.OptionId.UseVisualStyleBackColor = True
        '
        'OptionNoId
        '
        Me.OptionNoId.AutoSize = True
        Me.OptionNoId.BackColor = System.Drawing.Color.Transparent
        Me.OptionNoId.Checked = True
        Me.OptionNoId.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.OptionNoId.FillImage = Nothing
        Me.OptionNoId.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OptionNoId.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionNoId.Location = New System.Drawing.Point(19, 28)
        Me.OptionNoId.Name = "OptionNoId"
        Me.OptionNoId.Size = New System.Drawing.Size(123, 19)
        Me.OptionNoId.TabIndex = 20
        Me.OptionNoId.TabStop = True
        Me.OptionNoId.Text = "Modo sonda única"
        Me.OptionNoId.UseVisualStyleBackColor = True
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
        Me.Help.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.FrameFlag.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.FrameHorario.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        'FrameNombre
        '
        Me.FrameNombre.BackColor = System.Drawing.Color.Transparent
        Me.FrameNombre.BackgroundImage = CType(resources.GetObject("FrameNombre.BackgroundImage"), System.Drawing.Image)
        Me.FrameNombre.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FrameNombre.Controls.Add(Me.Nombre)
        Me.FrameNombre.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameNombre.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameNombre.ForeColor = System.Drawing.Color.White
        Me.FrameNombre.Location = New System.Drawing.Point(177, 18)
        Me.FrameNombre.Name = "FrameNombre"
        Me.FrameNombre.Size = New System.Drawing.Size(290, 57)
        Me.FrameNombre.TabIndex = 61
        Me.FrameNombre.TabStop = False
        Me.FrameNombre.Text = "Nombre"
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
        Me.FrameUnidad.TabIndex = 62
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
        'FrameAlturaSondaNivel
        '
        Me.FrameAlturaSondaNivel.BackColor = System.Drawing.Color.Transparent
        Me.FrameAlturaSondaNivel.BackgroundImage = CType(resources.GetObject("FrameAlturaSondaNivel.BackgroundImage"), System.Drawing.Image)
        Me.FrameAlturaSondaNivel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FrameAlturaSondaNivel.Controls.Add(Me.T1)
        Me.FrameAlturaSondaNivel.Controls.Add(Me.ComboFiltrado)
        Me.FrameAlturaSondaNivel.Controls.Add(Me.LabelFiltrado)
        Me.FrameAlturaSondaNivel.Controls.Add(Me.Label1)
        Me.FrameAlturaSondaNivel.Controls.Add(Me.ImagenAlturaNivel)
        Me.FrameAlturaSondaNivel.Controls.Add(Me.AlturaSondaNivel)
        Me.FrameAlturaSondaNivel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameAlturaSondaNivel.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameAlturaSondaNivel.ForeColor = System.Drawing.Color.White
        Me.FrameAlturaSondaNivel.Location = New System.Drawing.Point(789, 143)
        Me.FrameAlturaSondaNivel.Name = "FrameAlturaSondaNivel"
        Me.FrameAlturaSondaNivel.Size = New System.Drawing.Size(361, 247)
        Me.FrameAlturaSondaNivel.TabIndex = 438
        Me.FrameAlturaSondaNivel.TabStop = False
        Me.FrameAlturaSondaNivel.Text = "Altura sonda"
        Me.FrameAlturaSondaNivel.Visible = False
        '
        'T1
        '
        Me.T1.Font = New System.Drawing.Font("Segoe UI Semilight", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T1.Location = New System.Drawing.Point(181, 138)
        Me.T1.Name = "T1"
        Me.T1.Size = New System.Drawing.Size(100, 72)
        Me.T1.TabIndex = 79
        Me.T1.Text = "Filtrado para depositos o canales sin turbulencia."
        Me.T1.Visible = False
        '
        'ComboFiltrado
        '
        Me.ComboFiltrado.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ComboFiltrado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboFiltrado.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboFiltrado.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboFiltrado.ForeColor = System.Drawing.Color.White
        Me.ComboFiltrado.FormattingEnabled = True
        Me.ComboFiltrado.Location = New System.Drawing.Point(181, 112)
        Me.ComboFiltrado.Name = "ComboFiltrado"
        Me.ComboFiltrado.Size = New System.Drawing.Size(75, 23)
        Me.ComboFiltrado.TabIndex = 77
        Me.ComboFiltrado.Visible = False
        '
        'LabelFiltrado
        '
        Me.LabelFiltrado.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFiltrado.Location = New System.Drawing.Point(185, 93)
        Me.LabelFiltrado.Name = "LabelFiltrado"
        Me.LabelFiltrado.Size = New System.Drawing.Size(72, 15)
        Me.LabelFiltrado.TabIndex = 78
        Me.LabelFiltrado.Text = "Filtrado:"
        Me.LabelFiltrado.Visible = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(262, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(30, 15)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "mm."
        '
        'ImagenAlturaNivel
        '
        Me.ImagenAlturaNivel.Cursor = System.Windows.Forms.Cursors.Default
        Me.ImagenAlturaNivel.Image = CType(resources.GetObject("ImagenAlturaNivel.Image"), System.Drawing.Image)
        Me.ImagenAlturaNivel.Location = New System.Drawing.Point(12, 27)
        Me.ImagenAlturaNivel.Name = "ImagenAlturaNivel"
        Me.ImagenAlturaNivel.Size = New System.Drawing.Size(163, 202)
        Me.ImagenAlturaNivel.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ImagenAlturaNivel.TabIndex = 76
        Me.ImagenAlturaNivel.TabStop = False
        '
        'AlturaSondaNivel
        '
        Me.AlturaSondaNivel.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.AlturaSondaNivel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AlturaSondaNivel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlturaSondaNivel.ForeColor = System.Drawing.Color.White
        Me.AlturaSondaNivel.Location = New System.Drawing.Point(181, 48)
        Me.AlturaSondaNivel.MaxLength = 5
        Me.AlturaSondaNivel.Name = "AlturaSondaNivel"
        Me.AlturaSondaNivel.Size = New System.Drawing.Size(75, 23)
        Me.AlturaSondaNivel.TabIndex = 0
        '
        '_Digit_MAT_0
        '
        Me._Digit_MAT_0.BackColor = System.Drawing.Color.Black
        Me._Digit_MAT_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MAT_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MAT_0.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MAT_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MAT_0.Location = New System.Drawing.Point(126, 18)
        Me._Digit_MAT_0.Name = "_Digit_MAT_0"
        Me._Digit_MAT_0.Size = New System.Drawing.Size(143, 29)
        Me._Digit_MAT_0.TabIndex = 212
        Me._Digit_MAT_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_MAT_1
        '
        Me._Digit_MAT_1.BackColor = System.Drawing.Color.Black
        Me._Digit_MAT_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MAT_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MAT_1.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MAT_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MAT_1.Location = New System.Drawing.Point(126, 46)
        Me._Digit_MAT_1.Name = "_Digit_MAT_1"
        Me._Digit_MAT_1.Size = New System.Drawing.Size(143, 29)
        Me._Digit_MAT_1.TabIndex = 211
        Me._Digit_MAT_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_MAT_2
        '
        Me._Digit_MAT_2.BackColor = System.Drawing.Color.Black
        Me._Digit_MAT_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MAT_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MAT_2.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MAT_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MAT_2.Location = New System.Drawing.Point(126, 74)
        Me._Digit_MAT_2.Name = "_Digit_MAT_2"
        Me._Digit_MAT_2.Size = New System.Drawing.Size(143, 29)
        Me._Digit_MAT_2.TabIndex = 213
        Me._Digit_MAT_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_MAT_3
        '
        Me._Digit_MAT_3.BackColor = System.Drawing.Color.Black
        Me._Digit_MAT_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MAT_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MAT_3.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MAT_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MAT_3.Location = New System.Drawing.Point(126, 102)
        Me._Digit_MAT_3.Name = "_Digit_MAT_3"
        Me._Digit_MAT_3.Size = New System.Drawing.Size(143, 29)
        Me._Digit_MAT_3.TabIndex = 214
        Me._Digit_MAT_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_MAT_4
        '
        Me._Digit_MAT_4.BackColor = System.Drawing.Color.Black
        Me._Digit_MAT_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MAT_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MAT_4.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MAT_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MAT_4.Location = New System.Drawing.Point(126, 129)
        Me._Digit_MAT_4.Name = "_Digit_MAT_4"
        Me._Digit_MAT_4.Size = New System.Drawing.Size(143, 29)
        Me._Digit_MAT_4.TabIndex = 216
        Me._Digit_MAT_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_MAT_5
        '
        Me._Digit_MAT_5.BackColor = System.Drawing.Color.Black
        Me._Digit_MAT_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MAT_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MAT_5.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MAT_5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MAT_5.Location = New System.Drawing.Point(126, 157)
        Me._Digit_MAT_5.Name = "_Digit_MAT_5"
        Me._Digit_MAT_5.Size = New System.Drawing.Size(143, 29)
        Me._Digit_MAT_5.TabIndex = 215
        Me._Digit_MAT_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_MAT_6
        '
        Me._Digit_MAT_6.BackColor = System.Drawing.Color.Black
        Me._Digit_MAT_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MAT_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MAT_6.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MAT_6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MAT_6.Location = New System.Drawing.Point(126, 185)
        Me._Digit_MAT_6.Name = "_Digit_MAT_6"
        Me._Digit_MAT_6.Size = New System.Drawing.Size(143, 29)
        Me._Digit_MAT_6.TabIndex = 217
        Me._Digit_MAT_6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_MAT_7
        '
        Me._Digit_MAT_7.BackColor = System.Drawing.Color.Black
        Me._Digit_MAT_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MAT_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MAT_7.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MAT_7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MAT_7.Location = New System.Drawing.Point(126, 212)
        Me._Digit_MAT_7.Name = "_Digit_MAT_7"
        Me._Digit_MAT_7.Size = New System.Drawing.Size(143, 29)
        Me._Digit_MAT_7.TabIndex = 218
        Me._Digit_MAT_7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_MAT_8
        '
        Me._Digit_MAT_8.BackColor = System.Drawing.Color.Black
        Me._Digit_MAT_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MAT_8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MAT_8.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MAT_8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MAT_8.Location = New System.Drawing.Point(126, 240)
        Me._Digit_MAT_8.Name = "_Digit_MAT_8"
        Me._Digit_MAT_8.Size = New System.Drawing.Size(143, 29)
        Me._Digit_MAT_8.TabIndex = 220
        Me._Digit_MAT_8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_MAT_9
        '
        Me._Digit_MAT_9.BackColor = System.Drawing.Color.Black
        Me._Digit_MAT_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MAT_9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MAT_9.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MAT_9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MAT_9.Location = New System.Drawing.Point(126, 268)
        Me._Digit_MAT_9.Name = "_Digit_MAT_9"
        Me._Digit_MAT_9.Size = New System.Drawing.Size(143, 29)
        Me._Digit_MAT_9.TabIndex = 219
        Me._Digit_MAT_9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_MAT_10
        '
        Me._Digit_MAT_10.BackColor = System.Drawing.Color.Black
        Me._Digit_MAT_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MAT_10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MAT_10.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MAT_10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MAT_10.Location = New System.Drawing.Point(126, 295)
        Me._Digit_MAT_10.Name = "_Digit_MAT_10"
        Me._Digit_MAT_10.Size = New System.Drawing.Size(143, 29)
        Me._Digit_MAT_10.TabIndex = 221
        Me._Digit_MAT_10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_MAT_11
        '
        Me._Digit_MAT_11.BackColor = System.Drawing.Color.Black
        Me._Digit_MAT_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MAT_11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MAT_11.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MAT_11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MAT_11.Location = New System.Drawing.Point(126, 323)
        Me._Digit_MAT_11.Name = "_Digit_MAT_11"
        Me._Digit_MAT_11.Size = New System.Drawing.Size(143, 29)
        Me._Digit_MAT_11.TabIndex = 222
        Me._Digit_MAT_11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_MAT_12
        '
        Me._Digit_MAT_12.BackColor = System.Drawing.Color.Black
        Me._Digit_MAT_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MAT_12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MAT_12.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MAT_12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MAT_12.Location = New System.Drawing.Point(126, 351)
        Me._Digit_MAT_12.Name = "_Digit_MAT_12"
        Me._Digit_MAT_12.Size = New System.Drawing.Size(143, 29)
        Me._Digit_MAT_12.TabIndex = 224
        Me._Digit_MAT_12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_MAT_13
        '
        Me._Digit_MAT_13.BackColor = System.Drawing.Color.Black
        Me._Digit_MAT_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MAT_13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MAT_13.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MAT_13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MAT_13.Location = New System.Drawing.Point(126, 378)
        Me._Digit_MAT_13.Name = "_Digit_MAT_13"
        Me._Digit_MAT_13.Size = New System.Drawing.Size(143, 29)
        Me._Digit_MAT_13.TabIndex = 223
        Me._Digit_MAT_13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_MAT_14
        '
        Me._Digit_MAT_14.BackColor = System.Drawing.Color.Black
        Me._Digit_MAT_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MAT_14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MAT_14.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MAT_14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MAT_14.Location = New System.Drawing.Point(126, 406)
        Me._Digit_MAT_14.Name = "_Digit_MAT_14"
        Me._Digit_MAT_14.Size = New System.Drawing.Size(143, 29)
        Me._Digit_MAT_14.TabIndex = 225
        Me._Digit_MAT_14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Label_MAT_Unit_15
        '
        Me._Label_MAT_Unit_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Unit_15.Location = New System.Drawing.Point(269, 443)
        Me._Label_MAT_Unit_15.Name = "_Label_MAT_Unit_15"
        Me._Label_MAT_Unit_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Unit_15.Size = New System.Drawing.Size(66, 20)
        Me._Label_MAT_Unit_15.TabIndex = 178
        '
        '_Label_MAT_Unit_14
        '
        Me._Label_MAT_Unit_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Unit_14.Location = New System.Drawing.Point(269, 415)
        Me._Label_MAT_Unit_14.Name = "_Label_MAT_Unit_14"
        Me._Label_MAT_Unit_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Unit_14.Size = New System.Drawing.Size(66, 20)
        Me._Label_MAT_Unit_14.TabIndex = 179
        '
        '_Label_MAT_Unit_13
        '
        Me._Label_MAT_Unit_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Unit_13.Location = New System.Drawing.Point(269, 388)
        Me._Label_MAT_Unit_13.Name = "_Label_MAT_Unit_13"
        Me._Label_MAT_Unit_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Unit_13.Size = New System.Drawing.Size(66, 20)
        Me._Label_MAT_Unit_13.TabIndex = 180
        '
        '_Label_MAT_Unit_12
        '
        Me._Label_MAT_Unit_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Unit_12.Location = New System.Drawing.Point(269, 360)
        Me._Label_MAT_Unit_12.Name = "_Label_MAT_Unit_12"
        Me._Label_MAT_Unit_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Unit_12.Size = New System.Drawing.Size(66, 20)
        Me._Label_MAT_Unit_12.TabIndex = 181
        '
        '_Label_MAT_Unit_11
        '
        Me._Label_MAT_Unit_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Unit_11.Location = New System.Drawing.Point(269, 332)
        Me._Label_MAT_Unit_11.Name = "_Label_MAT_Unit_11"
        Me._Label_MAT_Unit_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Unit_11.Size = New System.Drawing.Size(66, 20)
        Me._Label_MAT_Unit_11.TabIndex = 182
        '
        '_Label_MAT_Unit_10
        '
        Me._Label_MAT_Unit_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Unit_10.Location = New System.Drawing.Point(269, 305)
        Me._Label_MAT_Unit_10.Name = "_Label_MAT_Unit_10"
        Me._Label_MAT_Unit_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Unit_10.Size = New System.Drawing.Size(66, 20)
        Me._Label_MAT_Unit_10.TabIndex = 183
        '
        '_Label_MAT_Unit_9
        '
        Me._Label_MAT_Unit_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Unit_9.Location = New System.Drawing.Point(269, 277)
        Me._Label_MAT_Unit_9.Name = "_Label_MAT_Unit_9"
        Me._Label_MAT_Unit_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Unit_9.Size = New System.Drawing.Size(66, 20)
        Me._Label_MAT_Unit_9.TabIndex = 184
        '
        '_Label_MAT_Unit_8
        '
        Me._Label_MAT_Unit_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Unit_8.Location = New System.Drawing.Point(269, 249)
        Me._Label_MAT_Unit_8.Name = "_Label_MAT_Unit_8"
        Me._Label_MAT_Unit_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Unit_8.Size = New System.Drawing.Size(66, 20)
        Me._Label_MAT_Unit_8.TabIndex = 185
        '
        '_Label_MAT_Unit_7
        '
        Me._Label_MAT_Unit_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Unit_7.Location = New System.Drawing.Point(269, 222)
        Me._Label_MAT_Unit_7.Name = "_Label_MAT_Unit_7"
        Me._Label_MAT_Unit_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Unit_7.Size = New System.Drawing.Size(66, 20)
        Me._Label_MAT_Unit_7.TabIndex = 186
        '
        '_Label_MAT_Unit_6
        '
        Me._Label_MAT_Unit_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Unit_6.Location = New System.Drawing.Point(269, 194)
        Me._Label_MAT_Unit_6.Name = "_Label_MAT_Unit_6"
        Me._Label_MAT_Unit_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Unit_6.Size = New System.Drawing.Size(66, 20)
        Me._Label_MAT_Unit_6.TabIndex = 187
        '
        '_Label_MAT_Unit_5
        '
        Me._Label_MAT_Unit_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Unit_5.Location = New System.Drawing.Point(269, 166)
        Me._Label_MAT_Unit_5.Name = "_Label_MAT_Unit_5"
        Me._Label_MAT_Unit_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Unit_5.Size = New System.Drawing.Size(66, 20)
        Me._Label_MAT_Unit_5.TabIndex = 188
        '
        '_Label_MAT_Unit_4
        '
        Me._Label_MAT_Unit_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Unit_4.Location = New System.Drawing.Point(269, 138)
        Me._Label_MAT_Unit_4.Name = "_Label_MAT_Unit_4"
        Me._Label_MAT_Unit_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Unit_4.Size = New System.Drawing.Size(66, 20)
        Me._Label_MAT_Unit_4.TabIndex = 189
        '
        '_Label_MAT_Unit_3
        '
        Me._Label_MAT_Unit_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Unit_3.Location = New System.Drawing.Point(269, 111)
        Me._Label_MAT_Unit_3.Name = "_Label_MAT_Unit_3"
        Me._Label_MAT_Unit_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Unit_3.Size = New System.Drawing.Size(66, 20)
        Me._Label_MAT_Unit_3.TabIndex = 190
        '
        '_Label_MAT_Unit_2
        '
        Me._Label_MAT_Unit_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Unit_2.Location = New System.Drawing.Point(269, 83)
        Me._Label_MAT_Unit_2.Name = "_Label_MAT_Unit_2"
        Me._Label_MAT_Unit_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Unit_2.Size = New System.Drawing.Size(66, 20)
        Me._Label_MAT_Unit_2.TabIndex = 191
        '
        '_Label_MAT_Unit_1
        '
        Me._Label_MAT_Unit_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Unit_1.Location = New System.Drawing.Point(269, 55)
        Me._Label_MAT_Unit_1.Name = "_Label_MAT_Unit_1"
        Me._Label_MAT_Unit_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Unit_1.Size = New System.Drawing.Size(66, 20)
        Me._Label_MAT_Unit_1.TabIndex = 192
        '
        '_Label_MAT_Unit_0
        '
        Me._Label_MAT_Unit_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Unit_0.Location = New System.Drawing.Point(269, 28)
        Me._Label_MAT_Unit_0.Name = "_Label_MAT_Unit_0"
        Me._Label_MAT_Unit_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Unit_0.Size = New System.Drawing.Size(66, 20)
        Me._Label_MAT_Unit_0.TabIndex = 193
        '
        '_Label_MAT_Name_15
        '
        Me._Label_MAT_Name_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Name_15.Location = New System.Drawing.Point(3, 443)
        Me._Label_MAT_Name_15.Name = "_Label_MAT_Name_15"
        Me._Label_MAT_Name_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Name_15.Size = New System.Drawing.Size(115, 20)
        Me._Label_MAT_Name_15.TabIndex = 194
        Me._Label_MAT_Name_15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MAT_Name_14
        '
        Me._Label_MAT_Name_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Name_14.Location = New System.Drawing.Point(3, 415)
        Me._Label_MAT_Name_14.Name = "_Label_MAT_Name_14"
        Me._Label_MAT_Name_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Name_14.Size = New System.Drawing.Size(115, 20)
        Me._Label_MAT_Name_14.TabIndex = 195
        Me._Label_MAT_Name_14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MAT_Name_13
        '
        Me._Label_MAT_Name_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Name_13.Location = New System.Drawing.Point(3, 388)
        Me._Label_MAT_Name_13.Name = "_Label_MAT_Name_13"
        Me._Label_MAT_Name_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Name_13.Size = New System.Drawing.Size(115, 20)
        Me._Label_MAT_Name_13.TabIndex = 196
        Me._Label_MAT_Name_13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MAT_Name_12
        '
        Me._Label_MAT_Name_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Name_12.Location = New System.Drawing.Point(3, 360)
        Me._Label_MAT_Name_12.Name = "_Label_MAT_Name_12"
        Me._Label_MAT_Name_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Name_12.Size = New System.Drawing.Size(115, 20)
        Me._Label_MAT_Name_12.TabIndex = 197
        Me._Label_MAT_Name_12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MAT_Name_11
        '
        Me._Label_MAT_Name_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Name_11.Location = New System.Drawing.Point(3, 332)
        Me._Label_MAT_Name_11.Name = "_Label_MAT_Name_11"
        Me._Label_MAT_Name_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Name_11.Size = New System.Drawing.Size(115, 20)
        Me._Label_MAT_Name_11.TabIndex = 198
        Me._Label_MAT_Name_11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MAT_Name_10
        '
        Me._Label_MAT_Name_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Name_10.Location = New System.Drawing.Point(3, 305)
        Me._Label_MAT_Name_10.Name = "_Label_MAT_Name_10"
        Me._Label_MAT_Name_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Name_10.Size = New System.Drawing.Size(115, 20)
        Me._Label_MAT_Name_10.TabIndex = 199
        Me._Label_MAT_Name_10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MAT_Name_9
        '
        Me._Label_MAT_Name_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Name_9.Location = New System.Drawing.Point(3, 277)
        Me._Label_MAT_Name_9.Name = "_Label_MAT_Name_9"
        Me._Label_MAT_Name_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Name_9.Size = New System.Drawing.Size(115, 20)
        Me._Label_MAT_Name_9.TabIndex = 200
        Me._Label_MAT_Name_9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MAT_Name_8
        '
        Me._Label_MAT_Name_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Name_8.Location = New System.Drawing.Point(3, 249)
        Me._Label_MAT_Name_8.Name = "_Label_MAT_Name_8"
        Me._Label_MAT_Name_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Name_8.Size = New System.Drawing.Size(115, 20)
        Me._Label_MAT_Name_8.TabIndex = 201
        Me._Label_MAT_Name_8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MAT_Name_7
        '
        Me._Label_MAT_Name_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Name_7.Location = New System.Drawing.Point(3, 222)
        Me._Label_MAT_Name_7.Name = "_Label_MAT_Name_7"
        Me._Label_MAT_Name_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Name_7.Size = New System.Drawing.Size(115, 20)
        Me._Label_MAT_Name_7.TabIndex = 202
        Me._Label_MAT_Name_7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MAT_Name_6
        '
        Me._Label_MAT_Name_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Name_6.Location = New System.Drawing.Point(3, 194)
        Me._Label_MAT_Name_6.Name = "_Label_MAT_Name_6"
        Me._Label_MAT_Name_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Name_6.Size = New System.Drawing.Size(115, 20)
        Me._Label_MAT_Name_6.TabIndex = 203
        Me._Label_MAT_Name_6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MAT_Name_5
        '
        Me._Label_MAT_Name_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Name_5.Location = New System.Drawing.Point(3, 166)
        Me._Label_MAT_Name_5.Name = "_Label_MAT_Name_5"
        Me._Label_MAT_Name_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Name_5.Size = New System.Drawing.Size(115, 20)
        Me._Label_MAT_Name_5.TabIndex = 204
        Me._Label_MAT_Name_5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MAT_Name_4
        '
        Me._Label_MAT_Name_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Name_4.Location = New System.Drawing.Point(3, 138)
        Me._Label_MAT_Name_4.Name = "_Label_MAT_Name_4"
        Me._Label_MAT_Name_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Name_4.Size = New System.Drawing.Size(115, 20)
        Me._Label_MAT_Name_4.TabIndex = 205
        Me._Label_MAT_Name_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MAT_Name_3
        '
        Me._Label_MAT_Name_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Name_3.Location = New System.Drawing.Point(3, 111)
        Me._Label_MAT_Name_3.Name = "_Label_MAT_Name_3"
        Me._Label_MAT_Name_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Name_3.Size = New System.Drawing.Size(115, 20)
        Me._Label_MAT_Name_3.TabIndex = 206
        Me._Label_MAT_Name_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MAT_Name_2
        '
        Me._Label_MAT_Name_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Name_2.Location = New System.Drawing.Point(3, 83)
        Me._Label_MAT_Name_2.Name = "_Label_MAT_Name_2"
        Me._Label_MAT_Name_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Name_2.Size = New System.Drawing.Size(115, 20)
        Me._Label_MAT_Name_2.TabIndex = 207
        Me._Label_MAT_Name_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MAT_Name_1
        '
        Me._Label_MAT_Name_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Name_1.Location = New System.Drawing.Point(3, 55)
        Me._Label_MAT_Name_1.Name = "_Label_MAT_Name_1"
        Me._Label_MAT_Name_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Name_1.Size = New System.Drawing.Size(115, 20)
        Me._Label_MAT_Name_1.TabIndex = 208
        Me._Label_MAT_Name_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MAT_Name_0
        '
        Me._Label_MAT_Name_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Name_0.Location = New System.Drawing.Point(5, 28)
        Me._Label_MAT_Name_0.Name = "_Label_MAT_Name_0"
        Me._Label_MAT_Name_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Name_0.Size = New System.Drawing.Size(115, 20)
        Me._Label_MAT_Name_0.TabIndex = 209
        Me._Label_MAT_Name_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Digit_MAT_15
        '
        Me._Digit_MAT_15.BackColor = System.Drawing.Color.Black
        Me._Digit_MAT_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MAT_15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MAT_15.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MAT_15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MAT_15.Location = New System.Drawing.Point(126, 434)
        Me._Digit_MAT_15.Name = "_Digit_MAT_15"
        Me._Digit_MAT_15.Size = New System.Drawing.Size(143, 29)
        Me._Digit_MAT_15.TabIndex = 226
        Me._Digit_MAT_15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Label_RMAT_Name_15
        '
        Me._Label_RMAT_Name_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_RMAT_Name_15.Location = New System.Drawing.Point(5, 443)
        Me._Label_RMAT_Name_15.Name = "_Label_RMAT_Name_15"
        Me._Label_RMAT_Name_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_RMAT_Name_15.Size = New System.Drawing.Size(115, 20)
        Me._Label_RMAT_Name_15.TabIndex = 243
        Me._Label_RMAT_Name_15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_RMAT_Name_14
        '
        Me._Label_RMAT_Name_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_RMAT_Name_14.Location = New System.Drawing.Point(5, 415)
        Me._Label_RMAT_Name_14.Name = "_Label_RMAT_Name_14"
        Me._Label_RMAT_Name_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_RMAT_Name_14.Size = New System.Drawing.Size(115, 20)
        Me._Label_RMAT_Name_14.TabIndex = 244
        Me._Label_RMAT_Name_14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_RMAT_Name_13
        '
        Me._Label_RMAT_Name_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_RMAT_Name_13.Location = New System.Drawing.Point(5, 388)
        Me._Label_RMAT_Name_13.Name = "_Label_RMAT_Name_13"
        Me._Label_RMAT_Name_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_RMAT_Name_13.Size = New System.Drawing.Size(115, 20)
        Me._Label_RMAT_Name_13.TabIndex = 245
        Me._Label_RMAT_Name_13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_RMAT_Name_12
        '
        Me._Label_RMAT_Name_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_RMAT_Name_12.Location = New System.Drawing.Point(5, 360)
        Me._Label_RMAT_Name_12.Name = "_Label_RMAT_Name_12"
        Me._Label_RMAT_Name_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_RMAT_Name_12.Size = New System.Drawing.Size(115, 20)
        Me._Label_RMAT_Name_12.TabIndex = 246
        Me._Label_RMAT_Name_12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_RMAT_Name_11
        '
        Me._Label_RMAT_Name_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_RMAT_Name_11.Location = New System.Drawing.Point(5, 332)
        Me._Label_RMAT_Name_11.Name = "_Label_RMAT_Name_11"
        Me._Label_RMAT_Name_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_RMAT_Name_11.Size = New System.Drawing.Size(115, 20)
        Me._Label_RMAT_Name_11.TabIndex = 247
        Me._Label_RMAT_Name_11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_RMAT_Name_10
        '
        Me._Label_RMAT_Name_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_RMAT_Name_10.Location = New System.Drawing.Point(5, 305)
        Me._Label_RMAT_Name_10.Name = "_Label_RMAT_Name_10"
        Me._Label_RMAT_Name_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_RMAT_Name_10.Size = New System.Drawing.Size(115, 20)
        Me._Label_RMAT_Name_10.TabIndex = 248
        Me._Label_RMAT_Name_10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_RMAT_Name_9
        '
        Me._Label_RMAT_Name_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_RMAT_Name_9.Location = New System.Drawing.Point(5, 277)
        Me._Label_RMAT_Name_9.Name = "_Label_RMAT_Name_9"
        Me._Label_RMAT_Name_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_RMAT_Name_9.Size = New System.Drawing.Size(115, 20)
        Me._Label_RMAT_Name_9.TabIndex = 249
        Me._Label_RMAT_Name_9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_RMAT_Name_8
        '
        Me._Label_RMAT_Name_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_RMAT_Name_8.Location = New System.Drawing.Point(5, 249)
        Me._Label_RMAT_Name_8.Name = "_Label_RMAT_Name_8"
        Me._Label_RMAT_Name_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_RMAT_Name_8.Size = New System.Drawing.Size(115, 20)
        Me._Label_RMAT_Name_8.TabIndex = 250
        Me._Label_RMAT_Name_8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_RMAT_Name_7
        '
        Me._Label_RMAT_Name_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_RMAT_Name_7.Location = New System.Drawing.Point(5, 222)
        Me._Label_RMAT_Name_7.Name = "_Label_RMAT_Name_7"
        Me._Label_RMAT_Name_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_RMAT_Name_7.Size = New System.Drawing.Size(115, 20)
        Me._Label_RMAT_Name_7.TabIndex = 251
        Me._Label_RMAT_Name_7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_RMAT_Name_6
        '
        Me._Label_RMAT_Name_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_RMAT_Name_6.Location = New System.Drawing.Point(5, 194)
        Me._Label_RMAT_Name_6.Name = "_Label_RMAT_Name_6"
        Me._Label_RMAT_Name_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_RMAT_Name_6.Size = New System.Drawing.Size(115, 20)
        Me._Label_RMAT_Name_6.TabIndex = 252
        Me._Label_RMAT_Name_6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_RMAT_Name_5
        '
        Me._Label_RMAT_Name_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_RMAT_Name_5.Location = New System.Drawing.Point(5, 166)
        Me._Label_RMAT_Name_5.Name = "_Label_RMAT_Name_5"
        Me._Label_RMAT_Name_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_RMAT_Name_5.Size = New System.Drawing.Size(115, 20)
        Me._Label_RMAT_Name_5.TabIndex = 253
        Me._Label_RMAT_Name_5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_RMAT_Name_4
        '
        Me._Label_RMAT_Name_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_RMAT_Name_4.Location = New System.Drawing.Point(5, 138)
        Me._Label_RMAT_Name_4.Name = "_Label_RMAT_Name_4"
        Me._Label_RMAT_Name_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_RMAT_Name_4.Size = New System.Drawing.Size(115, 20)
        Me._Label_RMAT_Name_4.TabIndex = 254
        Me._Label_RMAT_Name_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_RMAT_Name_3
        '
        Me._Label_RMAT_Name_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_RMAT_Name_3.Location = New System.Drawing.Point(5, 111)
        Me._Label_RMAT_Name_3.Name = "_Label_RMAT_Name_3"
        Me._Label_RMAT_Name_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_RMAT_Name_3.Size = New System.Drawing.Size(115, 20)
        Me._Label_RMAT_Name_3.TabIndex = 255
        Me._Label_RMAT_Name_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_RMAT_Name_2
        '
        Me._Label_RMAT_Name_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_RMAT_Name_2.Location = New System.Drawing.Point(5, 83)
        Me._Label_RMAT_Name_2.Name = "_Label_RMAT_Name_2"
        Me._Label_RMAT_Name_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_RMAT_Name_2.Size = New System.Drawing.Size(115, 20)
        Me._Label_RMAT_Name_2.TabIndex = 256
        Me._Label_RMAT_Name_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_RMAT_Name_1
        '
        Me._Label_RMAT_Name_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_RMAT_Name_1.Location = New System.Drawing.Point(5, 55)
        Me._Label_RMAT_Name_1.Name = "_Label_RMAT_Name_1"
        Me._Label_RMAT_Name_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_RMAT_Name_1.Size = New System.Drawing.Size(115, 20)
        Me._Label_RMAT_Name_1.TabIndex = 257
        Me._Label_RMAT_Name_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_RMAT_Name_0
        '
        Me._Label_RMAT_Name_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_RMAT_Name_0.Location = New System.Drawing.Point(5, 28)
        Me._Label_RMAT_Name_0.Name = "_Label_RMAT_Name_0"
        Me._Label_RMAT_Name_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_RMAT_Name_0.Size = New System.Drawing.Size(115, 20)
        Me._Label_RMAT_Name_0.TabIndex = 258
        Me._Label_RMAT_Name_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Digit_RMAT_0
        '
        Me._Digit_RMAT_0.BackColor = System.Drawing.Color.Black
        Me._Digit_RMAT_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_RMAT_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_RMAT_0.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_RMAT_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_RMAT_0.Location = New System.Drawing.Point(126, 18)
        Me._Digit_RMAT_0.Name = "_Digit_RMAT_0"
        Me._Digit_RMAT_0.Size = New System.Drawing.Size(143, 29)
        Me._Digit_RMAT_0.TabIndex = 276
        Me._Digit_RMAT_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_RMAT_1
        '
        Me._Digit_RMAT_1.BackColor = System.Drawing.Color.Black
        Me._Digit_RMAT_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_RMAT_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_RMAT_1.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_RMAT_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_RMAT_1.Location = New System.Drawing.Point(126, 46)
        Me._Digit_RMAT_1.Name = "_Digit_RMAT_1"
        Me._Digit_RMAT_1.Size = New System.Drawing.Size(143, 29)
        Me._Digit_RMAT_1.TabIndex = 275
        Me._Digit_RMAT_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_RMAT_2
        '
        Me._Digit_RMAT_2.BackColor = System.Drawing.Color.Black
        Me._Digit_RMAT_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_RMAT_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_RMAT_2.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_RMAT_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_RMAT_2.Location = New System.Drawing.Point(126, 74)
        Me._Digit_RMAT_2.Name = "_Digit_RMAT_2"
        Me._Digit_RMAT_2.Size = New System.Drawing.Size(143, 29)
        Me._Digit_RMAT_2.TabIndex = 277
        Me._Digit_RMAT_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_RMAT_3
        '
        Me._Digit_RMAT_3.BackColor = System.Drawing.Color.Black
        Me._Digit_RMAT_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_RMAT_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_RMAT_3.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_RMAT_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_RMAT_3.Location = New System.Drawing.Point(126, 102)
        Me._Digit_RMAT_3.Name = "_Digit_RMAT_3"
        Me._Digit_RMAT_3.Size = New System.Drawing.Size(143, 29)
        Me._Digit_RMAT_3.TabIndex = 278
        Me._Digit_RMAT_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_RMAT_4
        '
        Me._Digit_RMAT_4.BackColor = System.Drawing.Color.Black
        Me._Digit_RMAT_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_RMAT_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_RMAT_4.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_RMAT_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_RMAT_4.Location = New System.Drawing.Point(126, 129)
        Me._Digit_RMAT_4.Name = "_Digit_RMAT_4"
        Me._Digit_RMAT_4.Size = New System.Drawing.Size(143, 29)
        Me._Digit_RMAT_4.TabIndex = 280
        Me._Digit_RMAT_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_RMAT_5
        '
        Me._Digit_RMAT_5.BackColor = System.Drawing.Color.Black
        Me._Digit_RMAT_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_RMAT_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_RMAT_5.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_RMAT_5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_RMAT_5.Location = New System.Drawing.Point(126, 157)
        Me._Digit_RMAT_5.Name = "_Digit_RMAT_5"
        Me._Digit_RMAT_5.Size = New System.Drawing.Size(143, 29)
        Me._Digit_RMAT_5.TabIndex = 279
        Me._Digit_RMAT_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_RMAT_6
        '
        Me._Digit_RMAT_6.BackColor = System.Drawing.Color.Black
        Me._Digit_RMAT_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_RMAT_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_RMAT_6.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_RMAT_6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_RMAT_6.Location = New System.Drawing.Point(126, 185)
        Me._Digit_RMAT_6.Name = "_Digit_RMAT_6"
        Me._Digit_RMAT_6.Size = New System.Drawing.Size(143, 29)
        Me._Digit_RMAT_6.TabIndex = 281
        Me._Digit_RMAT_6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_RMAT_7
        '
        Me._Digit_RMAT_7.BackColor = System.Drawing.Color.Black
        Me._Digit_RMAT_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_RMAT_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_RMAT_7.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_RMAT_7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_RMAT_7.Location = New System.Drawing.Point(126, 212)
        Me._Digit_RMAT_7.Name = "_Digit_RMAT_7"
        Me._Digit_RMAT_7.Size = New System.Drawing.Size(143, 29)
        Me._Digit_RMAT_7.TabIndex = 282
        Me._Digit_RMAT_7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_RMAT_8
        '
        Me._Digit_RMAT_8.BackColor = System.Drawing.Color.Black
        Me._Digit_RMAT_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_RMAT_8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_RMAT_8.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_RMAT_8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_RMAT_8.Location = New System.Drawing.Point(126, 240)
        Me._Digit_RMAT_8.Name = "_Digit_RMAT_8"
        Me._Digit_RMAT_8.Size = New System.Drawing.Size(143, 29)
        Me._Digit_RMAT_8.TabIndex = 284
        Me._Digit_RMAT_8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_RMAT_9
        '
        Me._Digit_RMAT_9.BackColor = System.Drawing.Color.Black
        Me._Digit_RMAT_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_RMAT_9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_RMAT_9.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_RMAT_9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_RMAT_9.Location = New System.Drawing.Point(126, 268)
        Me._Digit_RMAT_9.Name = "_Digit_RMAT_9"
        Me._Digit_RMAT_9.Size = New System.Drawing.Size(143, 29)
        Me._Digit_RMAT_9.TabIndex = 283
        Me._Digit_RMAT_9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_RMAT_10
        '
        Me._Digit_RMAT_10.BackColor = System.Drawing.Color.Black
        Me._Digit_RMAT_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_RMAT_10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_RMAT_10.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_RMAT_10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_RMAT_10.Location = New System.Drawing.Point(126, 295)
        Me._Digit_RMAT_10.Name = "_Digit_RMAT_10"
        Me._Digit_RMAT_10.Size = New System.Drawing.Size(143, 29)
        Me._Digit_RMAT_10.TabIndex = 285
        Me._Digit_RMAT_10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_RMAT_11
        '
        Me._Digit_RMAT_11.BackColor = System.Drawing.Color.Black
        Me._Digit_RMAT_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_RMAT_11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_RMAT_11.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_RMAT_11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_RMAT_11.Location = New System.Drawing.Point(126, 323)
        Me._Digit_RMAT_11.Name = "_Digit_RMAT_11"
        Me._Digit_RMAT_11.Size = New System.Drawing.Size(143, 29)
        Me._Digit_RMAT_11.TabIndex = 286
        Me._Digit_RMAT_11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_RMAT_12
        '
        Me._Digit_RMAT_12.BackColor = System.Drawing.Color.Black
        Me._Digit_RMAT_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_RMAT_12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_RMAT_12.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_RMAT_12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_RMAT_12.Location = New System.Drawing.Point(126, 351)
        Me._Digit_RMAT_12.Name = "_Digit_RMAT_12"
        Me._Digit_RMAT_12.Size = New System.Drawing.Size(143, 29)
        Me._Digit_RMAT_12.TabIndex = 288
        Me._Digit_RMAT_12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_RMAT_13
        '
        Me._Digit_RMAT_13.BackColor = System.Drawing.Color.Black
        Me._Digit_RMAT_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_RMAT_13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_RMAT_13.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_RMAT_13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_RMAT_13.Location = New System.Drawing.Point(126, 378)
        Me._Digit_RMAT_13.Name = "_Digit_RMAT_13"
        Me._Digit_RMAT_13.Size = New System.Drawing.Size(143, 29)
        Me._Digit_RMAT_13.TabIndex = 287
        Me._Digit_RMAT_13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_RMAT_14
        '
        Me._Digit_RMAT_14.BackColor = System.Drawing.Color.Black
        Me._Digit_RMAT_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_RMAT_14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_RMAT_14.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_RMAT_14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_RMAT_14.Location = New System.Drawing.Point(126, 406)
        Me._Digit_RMAT_14.Name = "_Digit_RMAT_14"
        Me._Digit_RMAT_14.Size = New System.Drawing.Size(143, 29)
        Me._Digit_RMAT_14.TabIndex = 289
        Me._Digit_RMAT_14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_RMAT_15
        '
        Me._Digit_RMAT_15.BackColor = System.Drawing.Color.Black
        Me._Digit_RMAT_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_RMAT_15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_RMAT_15.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_RMAT_15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_RMAT_15.Location = New System.Drawing.Point(126, 434)
        Me._Digit_RMAT_15.Name = "_Digit_RMAT_15"
        Me._Digit_RMAT_15.Size = New System.Drawing.Size(143, 29)
        Me._Digit_RMAT_15.TabIndex = 290
        Me._Digit_RMAT_15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'E_OneWire
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1200, 567)
        Me.Controls.Add(Me.FrameAlturaSondaNivel)
        Me.Controls.Add(Me.FrameAlarma)
        Me.Controls.Add(Me.FrameNombre)
        Me.Controls.Add(Me.Ayuda)
        Me.Controls.Add(Me.FrameUnidad)
        Me.Controls.Add(Me.FrameInterface)
        Me.Controls.Add(Me.FrameID)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "E_OneWire"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Blank"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.FrameInterface.ResumeLayout(False)
        Me.FrameInterface.PerformLayout()
        Me.FrameID.ResumeLayout(False)
        Me.FrameID.PerformLayout()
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
        Me.FrameNombre.ResumeLayout(False)
        Me.FrameNombre.PerformLayout()
        Me.FrameUnidad.ResumeLayout(False)
        Me.FrameUnidad.PerformLayout()
        Me.FrameAlturaSondaNivel.ResumeLayout(False)
        Me.FrameAlturaSondaNivel.PerformLayout()
        CType(Me.ImagenAlturaNivel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
