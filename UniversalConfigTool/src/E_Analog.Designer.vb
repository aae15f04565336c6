Namespace UniversalConfigTool
Partial Class E_Analog
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(E_Analog))
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.FrameConsigna = New System.Windows.Forms.GroupBox()
        Me.Asterisk = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Persist = New System.Windows.Forms.TextBox()
        Me.Histeresis = New System.Windows.Forms.TextBox()
        Me.Minimo = New System.Windows.Forms.TextBox()
        Me.Maximo = New System.Windows.Forms.TextBox()
        Me.BotonNormal = New System.Windows.Forms.Button()
        Me.BotonAlto = New System.Windows.Forms.Button()
        Me.BotonBajo = New System.Windows.Forms.Button()
        Me.FrameAcciones = New System.Windows.Forms.GroupBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TextoAlarma = New System.Windows.Forms.TextBox()
        Me.FrameTexto = New System.Windows.Forms.GroupBox()
        Me.FrameNotificacion = New System.Windows.Forms.GroupBox()
        Me.NotNone = New UniversalConfigTool.CustomRadioButton()
        Me.NotGPRSVoz = New UniversalConfigTool.CustomRadioButton()
        Me.NotGPRSSMS = New UniversalConfigTool.CustomRadioButton()
        Me.NotGPRS = New UniversalConfigTool.CustomRadioButton()
        Me.NotVoz = New UniversalConfigTool.CustomRadioButton()
        Me.NotSMS = New UniversalConfigTool.CustomRadioButton()
        Me.FrameInterface = New System.Windows.Forms.GroupBox()
        Me.ComboLogOpt = New System.Windows.Forms.ComboBox()
        Me.LabelLog = New System.Windows.Forms.Label()
        Me.LabelJump = New System.Windows.Forms.Label()
        Me.Jumper = New System.Windows.Forms.PictureBox()
        Me.Int_0_10 = New UniversalConfigTool.CustomRadioButton()
        Me.Int_0_5 = New UniversalConfigTool.CustomRadioButton()
        Me.Int_0_1 = New UniversalConfigTool.CustomRadioButton()
        Me.Int_4_20 = New UniversalConfigTool.CustomRadioButton()
        Me.Int_Press = New UniversalConfigTool.CustomRadioButton()
        Me.Int_NoHabil = New UniversalConfigTool.CustomRadioButton()
        Me.ButtonWiz = New System.Windows.Forms.Button()
        Me.FrameNombre = New System.Windows.Forms.GroupBox()
        Me.ButtonNameWiz = New System.Windows.Forms.Button()
        Me.Nombre = New System.Windows.Forms.TextBox()
        Me.FrameUnidad = New System.Windows.Forms.GroupBox()
        Me.Unidad = New System.Windows.Forms.TextBox()
        Me.FrameGrupo = New System.Windows.Forms.GroupBox()
        Me.Grupo = New System.Windows.Forms.ComboBox()
        Me.FrameConversion = New System.Windows.Forms.GroupBox()
        Me.EqFE = New System.Windows.Forms.TextBox()
        Me.EqIE = New System.Windows.Forms.TextBox()
        Me.LabelEqFE = New System.Windows.Forms.Label()
        Me.LabelEqIE = New System.Windows.Forms.Label()
        Me.FE = New System.Windows.Forms.TextBox()
        Me.LabelFE = New System.Windows.Forms.Label()
        Me.IE = New System.Windows.Forms.TextBox()
        Me.LabelIE = New System.Windows.Forms.Label()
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
        Me.Config3 = New UniversalConfigTool.CustomRadioButton()
        Me.Config2 = New UniversalConfigTool.CustomRadioButton()
        Me.Config1 = New UniversalConfigTool.CustomRadioButton()
        Me.Config0 = New UniversalConfigTool.CustomRadioButton()
        Me.JumperImage = New System.Windows.Forms.ImageList(Me.components)
        Me.FrameConfigGrupoSeleccionado = New System.Windows.Forms.GroupBox()
        Me.ComboPeriodoGrupoSeleccionado = New System.Windows.Forms.ComboBox()
        Me.LabelSecGrupoSeleccionado = New System.Windows.Forms.Label()
        Me.LabelVoltiosGrupoSeleccionado = New System.Windows.Forms.Label()
        Me.LabelPeriodGrupoSeleccionado = New System.Windows.Forms.Label()
        Me.ComboTensionGrupoSeleccionado = New System.Windows.Forms.ComboBox()
        Me.LabelTensionGrupoSeleccionado = New System.Windows.Forms.Label()
        Me.ComboSalidaGrupoSeleccionado = New System.Windows.Forms.ComboBox()
        Me.LabelSalidaGrupoSeleccionado = New System.Windows.Forms.Label()
        Me.FrameTransient = New System.Windows.Forms.GroupBox()
        Me.LabelTransient = New System.Windows.Forms.Label()
        Me.ComboSensitivity = New System.Windows.Forms.ComboBox()
        Me.LabelSensitivity = New System.Windows.Forms.Label()
        Me.Ayuda = New System.Windows.Forms.GroupBox()
        Me.Help = New System.Windows.Forms.TextBox()
        Me.Linea1 = New System.Windows.Forms.Panel()
        Me.Linea2 = New System.Windows.Forms.Panel()
        Me.Linea3 = New System.Windows.Forms.Panel()
        Me.FrameConversionP = New System.Windows.Forms.GroupBox()
        Me.ComboBoxUnitPress = New System.Windows.Forms.ComboBox()
        Me.ComboBoxFE_Press = New System.Windows.Forms.ComboBox()
        Me.LabelUnitPress = New System.Windows.Forms.Label()
        Me.LabelFE_Press = New System.Windows.Forms.Label()
        Me.FrameConvAux = New System.Windows.Forms.GroupBox()
        Me.ButtonCal = New System.Windows.Forms.Button()
        Me.Linea10 = New System.Windows.Forms.Panel()
        Me.Linea11 = New System.Windows.Forms.Panel()
        Me.Linea12 = New System.Windows.Forms.Panel()
        Me.FrameConsigna.SuspendLayout()
        Me.FrameAcciones.SuspendLayout()
        Me.FrameTexto.SuspendLayout()
        Me.FrameNotificacion.SuspendLayout()
        Me.FrameInterface.SuspendLayout()
        CType(Me.Jumper, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FrameNombre.SuspendLayout()
        Me.FrameUnidad.SuspendLayout()
        Me.FrameGrupo.SuspendLayout()
        Me.FrameConversion.SuspendLayout()
        Me.FrameAlarma.SuspendLayout()
        Me.FrameFlag.SuspendLayout()
        Me.FrameHorario.SuspendLayout()
        CType(Me.ImagenAlarmaConfigurada_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImagenAlarmaConfigurada_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImagenAlarmaConfigurada_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImagenAlarmaConfigurada_0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FrameConfigGrupoSeleccionado.SuspendLayout()
        Me.FrameTransient.SuspendLayout()
        Me.Ayuda.SuspendLayout()
        Me.FrameConversionP.SuspendLayout()
        Me.FrameConvAux.SuspendLayout()
        Me.SuspendLayout()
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
        Me.FrameConsigna.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        'BotonNormal
        '
        Me.BotonNormal.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.BotonNormal.BackgroundImage = CType(resources.GetObject("BotonNormal.BackgroundImage"), System.Drawing.Image)
        Me.BotonNormal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BotonNormal.FlatAppearance.BorderSize = 0
        Me.BotonNormal.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.BotonNormal.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.BotonNormal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BotonNormal.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!)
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
        Me.BotonAlto.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!)
        Me.BotonAlto.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BotonAlto.Location = New System.Drawing.Point(22, 21)
        Me.BotonAlto.Name = "BotonAlto"
        Me.BotonAlto.Size = New System.Drawing.Size(160, 23)
        Me.BotonAlto.TabIndex = 0
        Me.BotonAlto.Text = "Valor alto"
        Me.BotonAlto.UseVisualStyleBackColor = False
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
        Me.BotonBajo.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!)
        Me.BotonBajo.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BotonBajo.Location = New System.Drawing.Point(22, 78)
        Me.BotonBajo.Name = "BotonBajo"
        Me.BotonBajo.Size = New System.Drawing.Size(160, 23)
        Me.BotonBajo.TabIndex = 2
        Me.BotonBajo.Text = "Valor bajo"
        Me.BotonBajo.UseVisualStyleBackColor = False
        '
        'FrameAcciones
        '
        Me.FrameAcciones.BackColor = System.Drawing.Color.Transparent
        Me.FrameAcciones.Controls.Add(Me.BotonBajo)
        Me.FrameAcciones.Controls.Add(Me.BotonNormal)
        Me.FrameAcciones.Controls.Add(Me.BotonAlto)
        Me.FrameAcciones.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameAcciones.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameAcciones.ForeColor = System.Drawing.Color.White
        Me.FrameAcciones.Location = New System.Drawing.Point(388, 185)
        Me.FrameAcciones.Name = "FrameAcciones"
        Me.FrameAcciones.Size = New System.Drawing.Size(206, 112)
        Me.FrameAcciones.TabIndex = 7
        Me.FrameAcciones.TabStop = False
        Me.FrameAcciones.Text = "Acciones a ejecutar por alarma"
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
        'FrameTexto
        '
        Me.FrameTexto.BackColor = System.Drawing.Color.Transparent
        Me.FrameTexto.Controls.Add(Me.TextoAlarma)
        Me.FrameTexto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameTexto.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameTexto.ForeColor = System.Drawing.Color.White
        Me.FrameTexto.Location = New System.Drawing.Point(201, 111)
        Me.FrameTexto.Name = "FrameTexto"
        Me.FrameTexto.Size = New System.Drawing.Size(493, 66)
        Me.FrameTexto.TabIndex = 5
        Me.FrameTexto.TabStop = False
        Me.FrameTexto.Text = "Texto de alarma"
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
        Me.FrameNotificacion.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        'FrameInterface
        '
        Me.FrameInterface.BackColor = System.Drawing.Color.Transparent
        Me.FrameInterface.BackgroundImage = CType(resources.GetObject("FrameInterface.BackgroundImage"), System.Drawing.Image)
        Me.FrameInterface.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FrameInterface.Controls.Add(Me.ComboLogOpt)
        Me.FrameInterface.Controls.Add(Me.LabelLog)
        Me.FrameInterface.Controls.Add(Me.LabelJump)
        Me.FrameInterface.Controls.Add(Me.Jumper)
        Me.FrameInterface.Controls.Add(Me.Int_0_10)
        Me.FrameInterface.Controls.Add(Me.Int_0_5)
        Me.FrameInterface.Controls.Add(Me.Int_0_1)
        Me.FrameInterface.Controls.Add(Me.Int_4_20)
        Me.FrameInterface.Controls.Add(Me.Int_Press)
        Me.FrameInterface.Controls.Add(Me.Int_NoHabil)
        Me.FrameInterface.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameInterface.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameInterface.ForeColor = System.Drawing.Color.White
        Me.FrameInterface.Location = New System.Drawing.Point(20, 18)
        Me.FrameInterface.Name = "FrameInterface"
        Me.FrameInterface.Size = New System.Drawing.Size(186, 211)
        Me.FrameInterface.TabIndex = 16
        Me.FrameInterface.TabStop = False
        Me.FrameInterface.Text = "Interfaz"
        '
        'ComboLogOpt
        '
        Me.ComboLogOpt.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ComboLogOpt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboLogOpt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboLogOpt.Font = New System.Drawing.Font("Segoe UI", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboLogOpt.ForeColor = System.Drawing.Color.White
        Me.ComboLogOpt.FormattingEnabled = True
        Me.ComboLogOpt.Items.AddRange(New Object() {"Salvar inmediato", "Salvar promedio", "Salvar promedio, max. y min."})
        Me.ComboLogOpt.Location = New System.Drawing.Point(9, 182)
        Me.ComboLogOpt.Name = "ComboLogOpt"
        Me.ComboLogOpt.Size = New System.Drawing.Size(162, 20)
        Me.ComboLogOpt.TabIndex = 76
        '
        'LabelLog
        '
        Me.LabelLog.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLog.Location = New System.Drawing.Point(9, 161)
        Me.LabelLog.Name = "LabelLog"
        Me.LabelLog.Size = New System.Drawing.Size(162, 18)
        Me.LabelLog.TabIndex = 77
        Me.LabelLog.Text = "Al registrar este canal:"
        Me.LabelLog.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'LabelJump
        '
        Me.LabelJump.AutoSize = True
        Me.LabelJump.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelJump.Location = New System.Drawing.Point(95, 45)
        Me.LabelJump.Name = "LabelJump"
        Me.LabelJump.Size = New System.Drawing.Size(54, 15)
        Me.LabelJump.TabIndex = 75
        Me.LabelJump.Text = "Jumpers:"
        '
        'Jumper
        '
        Me.Jumper.BackColor = System.Drawing.Color.Silver
        Me.Jumper.Cursor = System.Windows.Forms.Cursors.Default
        Me.Jumper.Image = CType(resources.GetObject("Jumper.Image"), System.Drawing.Image)
        Me.Jumper.Location = New System.Drawing.Point(98, 63)
        Me.Jumper.Name = "Jumper"
        Me.Jumper.Size = New System.Drawing.Size(48, 47)
        Me.Jumper.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Jumper.TabIndex = 74
        Me.Jumper.TabStop = False
        Me.Jumper.Visible = False
        '
        'Int_0_10
        '
        Me.Int_0_10.AutoSize = True
        Me.Int_0_10.BackColor = System.Drawing.Color.Transparent
        Me.Int_0_10.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Int_0_10.FillImage = Nothing
        Me.Int_0_10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Int_0_10.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Int_0_10.Location = New System.Drawing.Point(9, 107)
        Me.Int_0_10.Name = "Int_0_10"
        Me.Int_0_10.Size = New System.Drawing.Size(53, 19)
        Me.Int_0_10.TabIndex = 13
        Me.Int_0_10.Text = "0-10V"
        Me.Int_0_10.UseVisualStyleBackColor = True
        '
        'Int_0_5
        '
        Me.Int_0_5.AutoSize = True
        Me.Int_0_5.BackColor = System.Drawing.Color.Transparent
        Me.Int_0_5.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Int_0_5.FillImage = Nothing
        Me.Int_0_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Int_0_5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Int_0_5.Location = New System.Drawing.Point(9, 90)
        Me.Int_0_5.Name = "Int_0_5"
        Me.Int_0_5.Size = New System.Drawing.Size(48, 19)
        Me.Int_0_5.TabIndex = 12
        Me.Int_0_5.Text = "0-5V"
        Me.Int_0_5.UseVisualStyleBackColor = True
        '
        'Int_0_1
        '
        Me.Int_0_1.AutoSize = True
        Me.Int_0_1.BackColor = System.Drawing.Color.Transparent
        Me.Int_0_1.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Int_0_1.FillImage = Nothing
        Me.Int_0_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Int_0_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Int_0_1.Location = New System.Drawing.Point(9, 72)
        Me.Int_0_1.Name = "Int_0_1"
        Me.Int_0_1.Size = New System.Drawing.Size(48, 19)
        Me.Int_0_1.TabIndex = 11
        Me.Int_0_1.Text = "0-1V"
        Me.Int_0_1.UseVisualStyleBackColor = True
        '
        'Int_4_20
        '
        Me.Int_4_20.AutoSize = True
        Me.Int_4_20.BackColor = System.Drawing.Color.Transparent
        Me.Int_4_20.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Int_4_20.FillImage = Nothing
        Me.Int_4_20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Int_4_20.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Int_4_20.Location = New System.Drawing.Point(9, 53)
        Me.Int_4_20.Name = "Int_4_20"
        Me.Int_4_20.Size = New System.Drawing.Size(66, 19)
        Me.Int_4_20.TabIndex = 10
        Me.Int_4_20.Text = "4/20mA"
        Me.Int_4_20.UseVisualStyleBackColor = True
        '
        'Int_Press
        '
        Me.Int_Press.AutoSize = True
        Me.Int_Press.BackColor = System.Drawing.Color.Transparent
        Me.Int_Press.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Int_Press.FillImage = Nothing
        Me.Int_Press.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Int_Press.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Int_Press.Location = New System.Drawing.Point(9, 35)
        Me.Int_Press.Name = "Int_Press"
        Me.Int_Press.Size = New System.Drawing.Size(68, 19)
        Me.Int_Press.TabIndex = 9
        Me.Int_Press.Text = "Pressure"
        Me.Int_Press.UseVisualStyleBackColor = True
        '
        'Int_NoHabil
        '
        Me.Int_NoHabil.AutoSize = True
        Me.Int_NoHabil.BackColor = System.Drawing.Color.Transparent
        Me.Int_NoHabil.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Int_NoHabil.FillImage = Nothing
        Me.Int_NoHabil.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Int_NoHabil.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Int_NoHabil.Location = New System.Drawing.Point(9, 16)
        Me.Int_NoHabil.Name = "Int_NoHabil"
        Me.Int_NoHabil.Size = New System.Drawing.Size(72, 19)
        Me.Int_NoHabil.TabIndex = 8
        Me.Int_NoHabil.Text = "No habil."
        Me.Int_NoHabil.UseVisualStyleBackColor = True
        '
        'ButtonWiz
        '
        Me.ButtonWiz.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.ButtonWiz.BackgroundImage = CType(resources.GetObject("ButtonWiz.BackgroundImage"), System.Drawing.Image)
        Me.ButtonWiz.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonWiz.FlatAppearance.BorderSize = 0
        Me.ButtonWiz.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonWiz.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonWiz.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonWiz.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonWiz.Location = New System.Drawing.Point(15, 29)
        Me.ButtonWiz.Name = "ButtonWiz"
        Me.ButtonWiz.Size = New System.Drawing.Size(169, 31)
        Me.ButtonWiz.TabIndex = 61
        Me.ButtonWiz.Text = "Asistente sonda nivel"
        Me.ButtonWiz.UseVisualStyleBackColor = False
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
        Me.FrameNombre.Location = New System.Drawing.Point(221, 18)
        Me.FrameNombre.Name = "FrameNombre"
        Me.FrameNombre.Size = New System.Drawing.Size(248, 57)
        Me.FrameNombre.TabIndex = 17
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
        Me.ButtonNameWiz.Location = New System.Drawing.Point(108, 0)
        Me.ButtonNameWiz.Name = "ButtonNameWiz"
        Me.ButtonNameWiz.Size = New System.Drawing.Size(123, 21)
        Me.ButtonNameWiz.TabIndex = 62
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
        Me.Nombre.Size = New System.Drawing.Size(213, 23)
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
        Me.FrameUnidad.TabIndex = 19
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
        'FrameGrupo
        '
        Me.FrameGrupo.BackColor = System.Drawing.Color.Transparent
        Me.FrameGrupo.BackgroundImage = CType(resources.GetObject("FrameGrupo.BackgroundImage"), System.Drawing.Image)
        Me.FrameGrupo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FrameGrupo.Controls.Add(Me.Grupo)
        Me.FrameGrupo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameGrupo.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameGrupo.ForeColor = System.Drawing.Color.White
        Me.FrameGrupo.Location = New System.Drawing.Point(610, 18)
        Me.FrameGrupo.Name = "FrameGrupo"
        Me.FrameGrupo.Size = New System.Drawing.Size(115, 57)
        Me.FrameGrupo.TabIndex = 20
        Me.FrameGrupo.TabStop = False
        Me.FrameGrupo.Text = "Grupo"
        '
        'Grupo
        '
        Me.Grupo.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Grupo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Grupo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Grupo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grupo.ForeColor = System.Drawing.Color.White
        Me.Grupo.FormattingEnabled = True
        Me.Grupo.Items.AddRange(New Object() {"0", "1", "2", "3"})
        Me.Grupo.Location = New System.Drawing.Point(31, 20)
        Me.Grupo.Name = "Grupo"
        Me.Grupo.Size = New System.Drawing.Size(56, 23)
        Me.Grupo.TabIndex = 0
        '
        'FrameConversion
        '
        Me.FrameConversion.BackColor = System.Drawing.Color.Transparent
        Me.FrameConversion.BackgroundImage = CType(resources.GetObject("FrameConversion.BackgroundImage"), System.Drawing.Image)
        Me.FrameConversion.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FrameConversion.Controls.Add(Me.EqFE)
        Me.FrameConversion.Controls.Add(Me.EqIE)
        Me.FrameConversion.Controls.Add(Me.LabelEqFE)
        Me.FrameConversion.Controls.Add(Me.LabelEqIE)
        Me.FrameConversion.Controls.Add(Me.FE)
        Me.FrameConversion.Controls.Add(Me.LabelFE)
        Me.FrameConversion.Controls.Add(Me.IE)
        Me.FrameConversion.Controls.Add(Me.LabelIE)
        Me.FrameConversion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameConversion.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameConversion.ForeColor = System.Drawing.Color.White
        Me.FrameConversion.Location = New System.Drawing.Point(221, 81)
        Me.FrameConversion.Name = "FrameConversion"
        Me.FrameConversion.Size = New System.Drawing.Size(504, 74)
        Me.FrameConversion.TabIndex = 21
        Me.FrameConversion.TabStop = False
        Me.FrameConversion.Text = "Parámetros conversión a unidad de ingeniería"
        '
        'EqFE
        '
        Me.EqFE.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.EqFE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EqFE.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqFE.ForeColor = System.Drawing.Color.White
        Me.EqFE.Location = New System.Drawing.Point(405, 40)
        Me.EqFE.MaxLength = 12
        Me.EqFE.Name = "EqFE"
        Me.EqFE.Size = New System.Drawing.Size(81, 23)
        Me.EqFE.TabIndex = 5
        '
        'EqIE
        '
        Me.EqIE.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.EqIE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EqIE.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqIE.ForeColor = System.Drawing.Color.White
        Me.EqIE.Location = New System.Drawing.Point(405, 18)
        Me.EqIE.MaxLength = 12
        Me.EqIE.Name = "EqIE"
        Me.EqIE.Size = New System.Drawing.Size(81, 23)
        Me.EqIE.TabIndex = 7
        '
        'LabelEqFE
        '
        Me.LabelEqFE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEqFE.Location = New System.Drawing.Point(171, 42)
        Me.LabelEqFE.Name = "LabelEqFE"
        Me.LabelEqFE.Size = New System.Drawing.Size(228, 20)
        Me.LabelEqFE.TabIndex = 8
        Me.LabelEqFE.Text = "--> Equivalencia en unidad ingeniería:"
        Me.LabelEqFE.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelEqIE
        '
        Me.LabelEqIE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEqIE.Location = New System.Drawing.Point(168, 20)
        Me.LabelEqIE.Name = "LabelEqIE"
        Me.LabelEqIE.Size = New System.Drawing.Size(231, 20)
        Me.LabelEqIE.TabIndex = 6
        Me.LabelEqIE.Text = "--> Equivalencia en unidad ingeniería:"
        Me.LabelEqIE.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'FE
        '
        Me.FE.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.FE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FE.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FE.ForeColor = System.Drawing.Color.White
        Me.FE.Location = New System.Drawing.Point(95, 40)
        Me.FE.MaxLength = 12
        Me.FE.Name = "FE"
        Me.FE.Size = New System.Drawing.Size(66, 23)
        Me.FE.TabIndex = 3
        '
        'LabelFE
        '
        Me.LabelFE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFE.Location = New System.Drawing.Point(7, 42)
        Me.LabelFE.Name = "LabelFE"
        Me.LabelFE.Size = New System.Drawing.Size(87, 20)
        Me.LabelFE.TabIndex = 4
        Me.LabelFE.Text = "Fondo escala:"
        Me.LabelFE.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'IE
        '
        Me.IE.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.IE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IE.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IE.ForeColor = System.Drawing.Color.White
        Me.IE.Location = New System.Drawing.Point(95, 18)
        Me.IE.MaxLength = 12
        Me.IE.Name = "IE"
        Me.IE.Size = New System.Drawing.Size(66, 23)
        Me.IE.TabIndex = 0
        '
        'LabelIE
        '
        Me.LabelIE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelIE.Location = New System.Drawing.Point(7, 20)
        Me.LabelIE.Name = "LabelIE"
        Me.LabelIE.Size = New System.Drawing.Size(87, 20)
        Me.LabelIE.TabIndex = 2
        Me.LabelIE.Text = "Inicio escala:"
        Me.LabelIE.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        Me.FrameAlarma.TabIndex = 18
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
        'Notice
        '
        Me.Notice.BackColor = System.Drawing.Color.Transparent
        Me.Notice.Font = New System.Drawing.Font("Segoe UI Semilight", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Notice.Location = New System.Drawing.Point(600, 196)
        Me.Notice.Name = "Notice"
        Me.Notice.Size = New System.Drawing.Size(95, 101)
        Me.Notice.TabIndex = 16
        Me.Notice.Text = "* La persistencia se expresa en numero de lecturas del canal. La frecuencia de lectura depende del temporizador configurado."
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
        'JumperImage
        '
        Me.JumperImage.ImageStream = CType(resources.GetObject("JumperImage.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.JumperImage.TransparentColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.JumperImage.Images.SetKeyName(0, "")
        Me.JumperImage.Images.SetKeyName(1, "")
        Me.JumperImage.Images.SetKeyName(2, "")
        Me.JumperImage.Images.SetKeyName(3, "")
        Me.JumperImage.Images.SetKeyName(4, "")
        '
        'FrameConfigGrupoSeleccionado
        '
        Me.FrameConfigGrupoSeleccionado.BackColor = System.Drawing.Color.Transparent
        Me.FrameConfigGrupoSeleccionado.BackgroundImage = CType(resources.GetObject("FrameConfigGrupoSeleccionado.BackgroundImage"), System.Drawing.Image)
        Me.FrameConfigGrupoSeleccionado.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FrameConfigGrupoSeleccionado.Controls.Add(Me.ComboPeriodoGrupoSeleccionado)
        Me.FrameConfigGrupoSeleccionado.Controls.Add(Me.LabelSecGrupoSeleccionado)
        Me.FrameConfigGrupoSeleccionado.Controls.Add(Me.LabelVoltiosGrupoSeleccionado)
        Me.FrameConfigGrupoSeleccionado.Controls.Add(Me.LabelPeriodGrupoSeleccionado)
        Me.FrameConfigGrupoSeleccionado.Controls.Add(Me.ComboTensionGrupoSeleccionado)
        Me.FrameConfigGrupoSeleccionado.Controls.Add(Me.LabelTensionGrupoSeleccionado)
        Me.FrameConfigGrupoSeleccionado.Controls.Add(Me.ComboSalidaGrupoSeleccionado)
        Me.FrameConfigGrupoSeleccionado.Controls.Add(Me.LabelSalidaGrupoSeleccionado)
        Me.FrameConfigGrupoSeleccionado.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameConfigGrupoSeleccionado.ForeColor = System.Drawing.Color.White
        Me.FrameConfigGrupoSeleccionado.Location = New System.Drawing.Point(774, 207)
        Me.FrameConfigGrupoSeleccionado.Name = "FrameConfigGrupoSeleccionado"
        Me.FrameConfigGrupoSeleccionado.Size = New System.Drawing.Size(390, 116)
        Me.FrameConfigGrupoSeleccionado.TabIndex = 22
        Me.FrameConfigGrupoSeleccionado.TabStop = False
        Me.FrameConfigGrupoSeleccionado.Text = "Configuración del grupo 0"
        '
        'ComboPeriodoGrupoSeleccionado
        '
        Me.ComboPeriodoGrupoSeleccionado.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ComboPeriodoGrupoSeleccionado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboPeriodoGrupoSeleccionado.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboPeriodoGrupoSeleccionado.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboPeriodoGrupoSeleccionado.ForeColor = System.Drawing.Color.White
        Me.ComboPeriodoGrupoSeleccionado.FormattingEnabled = True
        Me.ComboPeriodoGrupoSeleccionado.Location = New System.Drawing.Point(187, 81)
        Me.ComboPeriodoGrupoSeleccionado.Name = "ComboPeriodoGrupoSeleccionado"
        Me.ComboPeriodoGrupoSeleccionado.Size = New System.Drawing.Size(66, 23)
        Me.ComboPeriodoGrupoSeleccionado.TabIndex = 8
        '
        'LabelSecGrupoSeleccionado
        '
        Me.LabelSecGrupoSeleccionado.AutoSize = True
        Me.LabelSecGrupoSeleccionado.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSecGrupoSeleccionado.Location = New System.Drawing.Point(261, 86)
        Me.LabelSecGrupoSeleccionado.Name = "LabelSecGrupoSeleccionado"
        Me.LabelSecGrupoSeleccionado.Size = New System.Drawing.Size(59, 15)
        Me.LabelSecGrupoSeleccionado.TabIndex = 7
        Me.LabelSecGrupoSeleccionado.Text = "Segundos"
        '
        'LabelVoltiosGrupoSeleccionado
        '
        Me.LabelVoltiosGrupoSeleccionado.AutoSize = True
        Me.LabelVoltiosGrupoSeleccionado.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVoltiosGrupoSeleccionado.Location = New System.Drawing.Point(261, 55)
        Me.LabelVoltiosGrupoSeleccionado.Name = "LabelVoltiosGrupoSeleccionado"
        Me.LabelVoltiosGrupoSeleccionado.Size = New System.Drawing.Size(42, 15)
        Me.LabelVoltiosGrupoSeleccionado.TabIndex = 6
        Me.LabelVoltiosGrupoSeleccionado.Text = "Voltios"
        '
        'LabelPeriodGrupoSeleccionado
        '
        Me.LabelPeriodGrupoSeleccionado.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPeriodGrupoSeleccionado.Location = New System.Drawing.Point(10, 86)
        Me.LabelPeriodGrupoSeleccionado.Name = "LabelPeriodGrupoSeleccionado"
        Me.LabelPeriodGrupoSeleccionado.Size = New System.Drawing.Size(176, 15)
        Me.LabelPeriodGrupoSeleccionado.TabIndex = 4
        Me.LabelPeriodGrupoSeleccionado.Text = "Periodo de activacion:"
        Me.LabelPeriodGrupoSeleccionado.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ComboTensionGrupoSeleccionado
        '
        Me.ComboTensionGrupoSeleccionado.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ComboTensionGrupoSeleccionado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboTensionGrupoSeleccionado.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboTensionGrupoSeleccionado.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboTensionGrupoSeleccionado.ForeColor = System.Drawing.Color.White
        Me.ComboTensionGrupoSeleccionado.FormattingEnabled = True
        Me.ComboTensionGrupoSeleccionado.Items.AddRange(New Object() {"0", "12", "24"})
        Me.ComboTensionGrupoSeleccionado.Location = New System.Drawing.Point(187, 52)
        Me.ComboTensionGrupoSeleccionado.Name = "ComboTensionGrupoSeleccionado"
        Me.ComboTensionGrupoSeleccionado.Size = New System.Drawing.Size(66, 23)
        Me.ComboTensionGrupoSeleccionado.TabIndex = 3
        '
        'LabelTensionGrupoSeleccionado
        '
        Me.LabelTensionGrupoSeleccionado.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTensionGrupoSeleccionado.Location = New System.Drawing.Point(7, 56)
        Me.LabelTensionGrupoSeleccionado.Name = "LabelTensionGrupoSeleccionado"
        Me.LabelTensionGrupoSeleccionado.Size = New System.Drawing.Size(179, 15)
        Me.LabelTensionGrupoSeleccionado.TabIndex = 2
        Me.LabelTensionGrupoSeleccionado.Text = "Tension de excitacion:"
        Me.LabelTensionGrupoSeleccionado.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ComboSalidaGrupoSeleccionado
        '
        Me.ComboSalidaGrupoSeleccionado.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ComboSalidaGrupoSeleccionado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboSalidaGrupoSeleccionado.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboSalidaGrupoSeleccionado.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboSalidaGrupoSeleccionado.ForeColor = System.Drawing.Color.White
        Me.ComboSalidaGrupoSeleccionado.FormattingEnabled = True
        Me.ComboSalidaGrupoSeleccionado.Items.AddRange(New Object() {"0", "1", "2", "3"})
        Me.ComboSalidaGrupoSeleccionado.Location = New System.Drawing.Point(187, 22)
        Me.ComboSalidaGrupoSeleccionado.Name = "ComboSalidaGrupoSeleccionado"
        Me.ComboSalidaGrupoSeleccionado.Size = New System.Drawing.Size(66, 23)
        Me.ComboSalidaGrupoSeleccionado.TabIndex = 1
        '
        'LabelSalidaGrupoSeleccionado
        '
        Me.LabelSalidaGrupoSeleccionado.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSalidaGrupoSeleccionado.Location = New System.Drawing.Point(4, 26)
        Me.LabelSalidaGrupoSeleccionado.Name = "LabelSalidaGrupoSeleccionado"
        Me.LabelSalidaGrupoSeleccionado.Size = New System.Drawing.Size(182, 15)
        Me.LabelSalidaGrupoSeleccionado.TabIndex = 0
        Me.LabelSalidaGrupoSeleccionado.Text = "Alimentacion desde salida:"
        Me.LabelSalidaGrupoSeleccionado.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'FrameTransient
        '
        Me.FrameTransient.BackColor = System.Drawing.Color.Transparent
        Me.FrameTransient.BackgroundImage = CType(resources.GetObject("FrameTransient.BackgroundImage"), System.Drawing.Image)
        Me.FrameTransient.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FrameTransient.Controls.Add(Me.LabelTransient)
        Me.FrameTransient.Controls.Add(Me.ComboSensitivity)
        Me.FrameTransient.Controls.Add(Me.LabelSensitivity)
        Me.FrameTransient.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameTransient.ForeColor = System.Drawing.Color.White
        Me.FrameTransient.Location = New System.Drawing.Point(221, 164)
        Me.FrameTransient.Name = "FrameTransient"
        Me.FrameTransient.Size = New System.Drawing.Size(504, 65)
        Me.FrameTransient.TabIndex = 23
        Me.FrameTransient.TabStop = False
        Me.FrameTransient.Text = "Registro de transitorios"
        '
        'LabelTransient
        '
        Me.LabelTransient.Font = New System.Drawing.Font("Segoe UI Semilight", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTransient.Location = New System.Drawing.Point(188, 25)
        Me.LabelTransient.Name = "LabelTransient"
        Me.LabelTransient.Size = New System.Drawing.Size(245, 20)
        Me.LabelTransient.TabIndex = 7
        Me.LabelTransient.Text = "Registro de transitorios inhibido."
        Me.LabelTransient.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboSensitivity
        '
        Me.ComboSensitivity.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ComboSensitivity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboSensitivity.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboSensitivity.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboSensitivity.ForeColor = System.Drawing.Color.White
        Me.ComboSensitivity.FormattingEnabled = True
        Me.ComboSensitivity.Items.AddRange(New Object() {"0", "1", "2", "3"})
        Me.ComboSensitivity.Location = New System.Drawing.Point(86, 24)
        Me.ComboSensitivity.Name = "ComboSensitivity"
        Me.ComboSensitivity.Size = New System.Drawing.Size(96, 23)
        Me.ComboSensitivity.TabIndex = 1
        '
        'LabelSensitivity
        '
        Me.LabelSensitivity.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSensitivity.Location = New System.Drawing.Point(7, 28)
        Me.LabelSensitivity.Name = "LabelSensitivity"
        Me.LabelSensitivity.Size = New System.Drawing.Size(78, 15)
        Me.LabelSensitivity.TabIndex = 0
        Me.LabelSensitivity.Text = "Modo:"
        Me.LabelSensitivity.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        Me.Ayuda.TabIndex = 44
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
        'Linea1
        '
        Me.Linea1.BackColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.Linea1.Location = New System.Drawing.Point(730, 121)
        Me.Linea1.Name = "Linea1"
        Me.Linea1.Size = New System.Drawing.Size(10, 1)
        Me.Linea1.TabIndex = 45
        '
        'Linea2
        '
        Me.Linea2.BackColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.Linea2.Location = New System.Drawing.Point(739, 121)
        Me.Linea2.Name = "Linea2"
        Me.Linea2.Size = New System.Drawing.Size(1, 259)
        Me.Linea2.TabIndex = 46
        '
        'Linea3
        '
        Me.Linea3.BackColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.Linea3.Location = New System.Drawing.Point(739, 379)
        Me.Linea3.Name = "Linea3"
        Me.Linea3.Size = New System.Drawing.Size(30, 1)
        Me.Linea3.TabIndex = 47
        '
        'FrameConversionP
        '
        Me.FrameConversionP.BackColor = System.Drawing.Color.Transparent
        Me.FrameConversionP.BackgroundImage = CType(resources.GetObject("FrameConversionP.BackgroundImage"), System.Drawing.Image)
        Me.FrameConversionP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FrameConversionP.Controls.Add(Me.ComboBoxUnitPress)
        Me.FrameConversionP.Controls.Add(Me.ComboBoxFE_Press)
        Me.FrameConversionP.Controls.Add(Me.LabelUnitPress)
        Me.FrameConversionP.Controls.Add(Me.LabelFE_Press)
        Me.FrameConversionP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameConversionP.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameConversionP.ForeColor = System.Drawing.Color.White
        Me.FrameConversionP.Location = New System.Drawing.Point(221, 81)
        Me.FrameConversionP.Name = "FrameConversionP"
        Me.FrameConversionP.Size = New System.Drawing.Size(504, 74)
        Me.FrameConversionP.TabIndex = 48
        Me.FrameConversionP.TabStop = False
        Me.FrameConversionP.Text = "Parámetros conversión a unidad de ingeniería"
        Me.FrameConversionP.Visible = False
        '
        'ComboBoxUnitPress
        '
        Me.ComboBoxUnitPress.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ComboBoxUnitPress.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxUnitPress.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBoxUnitPress.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxUnitPress.ForeColor = System.Drawing.Color.White
        Me.ComboBoxUnitPress.FormattingEnabled = True
        Me.ComboBoxUnitPress.Items.AddRange(New Object() {"0", "1", "2", "3"})
        Me.ComboBoxUnitPress.Location = New System.Drawing.Point(416, 28)
        Me.ComboBoxUnitPress.Name = "ComboBoxUnitPress"
        Me.ComboBoxUnitPress.Size = New System.Drawing.Size(60, 23)
        Me.ComboBoxUnitPress.TabIndex = 10
        '
        'ComboBoxFE_Press
        '
        Me.ComboBoxFE_Press.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ComboBoxFE_Press.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxFE_Press.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBoxFE_Press.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxFE_Press.ForeColor = System.Drawing.Color.White
        Me.ComboBoxFE_Press.FormattingEnabled = True
        Me.ComboBoxFE_Press.Items.AddRange(New Object() {"0", "1", "2", "3"})
        Me.ComboBoxFE_Press.Location = New System.Drawing.Point(208, 28)
        Me.ComboBoxFE_Press.Name = "ComboBoxFE_Press"
        Me.ComboBoxFE_Press.Size = New System.Drawing.Size(69, 23)
        Me.ComboBoxFE_Press.TabIndex = 9
        '
        'LabelUnitPress
        '
        Me.LabelUnitPress.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelUnitPress.Location = New System.Drawing.Point(302, 31)
        Me.LabelUnitPress.Name = "LabelUnitPress"
        Me.LabelUnitPress.Size = New System.Drawing.Size(113, 20)
        Me.LabelUnitPress.TabIndex = 8
        Me.LabelUnitPress.Text = "Expresar presion en:"
        Me.LabelUnitPress.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelFE_Press
        '
        Me.LabelFE_Press.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFE_Press.Location = New System.Drawing.Point(12, 31)
        Me.LabelFE_Press.Name = "LabelFE_Press"
        Me.LabelFE_Press.Size = New System.Drawing.Size(195, 20)
        Me.LabelFE_Press.TabIndex = 2
        Me.LabelFE_Press.Text = "Rango sonda:"
        Me.LabelFE_Press.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'FrameConvAux
        '
        Me.FrameConvAux.BackColor = System.Drawing.Color.Transparent
        Me.FrameConvAux.BackgroundImage = CType(resources.GetObject("FrameConvAux.BackgroundImage"), System.Drawing.Image)
        Me.FrameConvAux.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FrameConvAux.Controls.Add(Me.ButtonCal)
        Me.FrameConvAux.Controls.Add(Me.ButtonWiz)
        Me.FrameConvAux.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameConvAux.ForeColor = System.Drawing.Color.White
        Me.FrameConvAux.Location = New System.Drawing.Point(774, 336)
        Me.FrameConvAux.Name = "FrameConvAux"
        Me.FrameConvAux.Size = New System.Drawing.Size(390, 81)
        Me.FrameConvAux.TabIndex = 49
        Me.FrameConvAux.TabStop = False
        Me.FrameConvAux.Text = "Asistentes"
        '
        'ButtonCal
        '
        Me.ButtonCal.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.ButtonCal.BackgroundImage = CType(resources.GetObject("ButtonCal.BackgroundImage"), System.Drawing.Image)
        Me.ButtonCal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonCal.FlatAppearance.BorderSize = 0
        Me.ButtonCal.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonCal.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonCal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonCal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCal.Location = New System.Drawing.Point(207, 29)
        Me.ButtonCal.Name = "ButtonCal"
        Me.ButtonCal.Size = New System.Drawing.Size(169, 31)
        Me.ButtonCal.TabIndex = 62
        Me.ButtonCal.Text = "Asistente Calibracion"
        Me.ButtonCal.UseVisualStyleBackColor = False
        '
        'Linea10
        '
        Me.Linea10.BackColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.Linea10.Location = New System.Drawing.Point(730, 50)
        Me.Linea10.Name = "Linea10"
        Me.Linea10.Size = New System.Drawing.Size(30, 1)
        Me.Linea10.TabIndex = 50
        '
        'Linea11
        '
        Me.Linea11.BackColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.Linea11.Location = New System.Drawing.Point(759, 51)
        Me.Linea11.Name = "Linea11"
        Me.Linea11.Size = New System.Drawing.Size(1, 220)
        Me.Linea11.TabIndex = 51
        '
        'Linea12
        '
        Me.Linea12.BackColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.Linea12.Location = New System.Drawing.Point(759, 270)
        Me.Linea12.Name = "Linea12"
        Me.Linea12.Size = New System.Drawing.Size(10, 1)
        Me.Linea12.TabIndex = 52
        '
        'E_Analog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1200, 567)
        Me.Controls.Add(Me.Linea12)
        Me.Controls.Add(Me.Linea11)
        Me.Controls.Add(Me.Linea10)
        Me.Controls.Add(Me.FrameConvAux)
        Me.Controls.Add(Me.Linea3)
        Me.Controls.Add(Me.Linea2)
        Me.Controls.Add(Me.Linea1)
        Me.Controls.Add(Me.Ayuda)
        Me.Controls.Add(Me.FrameTransient)
        Me.Controls.Add(Me.FrameConfigGrupoSeleccionado)
        Me.Controls.Add(Me.FrameInterface)
        Me.Controls.Add(Me.FrameNombre)
        Me.Controls.Add(Me.FrameUnidad)
        Me.Controls.Add(Me.FrameGrupo)
        Me.Controls.Add(Me.FrameAlarma)
        Me.Controls.Add(Me.FrameConversion)
        Me.Controls.Add(Me.FrameConversionP)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!)
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "E_Analog"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Blank"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.FrameConsigna.ResumeLayout(False)
        Me.FrameConsigna.PerformLayout()
        Me.FrameAcciones.ResumeLayout(False)
        Me.FrameTexto.ResumeLayout(False)
        Me.FrameTexto.PerformLayout()
        Me.FrameNotificacion.ResumeLayout(False)
        Me.FrameNotificacion.PerformLayout()
        Me.FrameInterface.ResumeLayout(False)
        Me.FrameInterface.PerformLayout()
        CType(Me.Jumper, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FrameNombre.ResumeLayout(False)
        Me.FrameNombre.PerformLayout()
        Me.FrameUnidad.ResumeLayout(False)
        Me.FrameUnidad.PerformLayout()
        Me.FrameGrupo.ResumeLayout(False)
        Me.FrameConversion.ResumeLayout(False)
        Me.FrameConversion.PerformLayout()
        Me.FrameAlarma.ResumeLayout(False)
        Me.FrameAlarma.PerformLayout()
        Me.FrameFlag.ResumeLayout(False)
        Me.FrameHorario.ResumeLayout(False)
        Me.FrameHorario.PerformLayout()
        CType(Me.ImagenAlarmaConfigurada_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImagenAlarmaConfigurada_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImagenAlarmaConfigurada_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImagenAlarmaConfigurada_0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FrameConfigGrupoSeleccionado.ResumeLayout(False)
        Me.FrameConfigGrupoSeleccionado.PerformLayout()
        Me.FrameTransient.ResumeLayout(False)
        Me.Ayuda.ResumeLayout(False)
        Me.Ayuda.PerformLayout()
        Me.FrameConversionP.ResumeLayout(False)
        Me.FrameConvAux.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
