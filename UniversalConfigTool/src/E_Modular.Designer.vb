Namespace UniversalConfigTool
Partial Class E_Modular
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(E_Modular))
        Me.LabelMode = New System.Windows.Forms.Label
        Me.ModeCombo = New System.Windows.Forms.ComboBox
        Me.AddressCombo = New System.Windows.Forms.ComboBox
        Me.LabelAddress = New System.Windows.Forms.Label
        Me.InputCombo = New System.Windows.Forms.ComboBox
        Me.LabelInput = New System.Windows.Forms.Label
        Me.GroupCombo = New System.Windows.Forms.ComboBox
        Me.LabelGroup = New System.Windows.Forms.Label
        Me.SSTab1 = New System.Windows.Forms.TabControl
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.D_FrameAlarma = New System.Windows.Forms.GroupBox
        Me.D_FrameFlag = New System.Windows.Forms.GroupBox
        Me.D_FlagCombo = New System.Windows.Forms.ComboBox
        Me.D_LabelFlag = New System.Windows.Forms.Label
        Me.D_FrameHorario = New System.Windows.Forms.GroupBox
        Me.D_LabelFinal = New System.Windows.Forms.Label
        Me.D_HorarioHabil = New UniversalConfigTool.CustomCheckBox
        Me.D_CheckDom = New UniversalConfigTool.CustomCheckBox
        Me.D_CheckSab = New UniversalConfigTool.CustomCheckBox
        Me.D_HoraFinal = New UniversalConfigTool.CustomDateTimePicker
        Me.D_CheckVie = New UniversalConfigTool.CustomCheckBox
        Me.D_CheckJue = New UniversalConfigTool.CustomCheckBox
        Me.D_HoraInicio = New UniversalConfigTool.CustomDateTimePicker
        Me.D_CheckMie = New UniversalConfigTool.CustomCheckBox
        Me.D_CheckMar = New UniversalConfigTool.CustomCheckBox
        Me.D_LabelInicio = New System.Windows.Forms.Label
        Me.D_CheckLun = New UniversalConfigTool.CustomCheckBox
        Me.D_ImagenAlarmaConfigurada_3 = New System.Windows.Forms.PictureBox
        Me.D_ImagenAlarmaConfigurada_2 = New System.Windows.Forms.PictureBox
        Me.D_ImagenAlarmaConfigurada_1 = New System.Windows.Forms.PictureBox
        Me.D_ImagenAlarmaConfigurada_0 = New System.Windows.Forms.PictureBox
        Me.D_FrameAcciones = New System.Windows.Forms.GroupBox
        Me.D_BotonBajo = New System.Windows.Forms.Button
        Me.D_BotonAlto = New System.Windows.Forms.Button
        Me.D_FrameConsigna = New System.Windows.Forms.GroupBox
        Me.D_Label100 = New System.Windows.Forms.Label
        Me.D_Label7 = New System.Windows.Forms.Label
        Me.D_Rearm = New System.Windows.Forms.TextBox
        Me.D_Persist = New System.Windows.Forms.TextBox
        Me.D_ReenvHabil = New UniversalConfigTool.CustomCheckBox
        Me.D_RestHabil = New UniversalConfigTool.CustomCheckBox
        Me.D_AlarmaHabil = New UniversalConfigTool.CustomCheckBox
        Me.D_FrameTexto = New System.Windows.Forms.GroupBox
        Me.D_TextoAlarma = New System.Windows.Forms.TextBox
        Me.D_FrameNotificacion = New System.Windows.Forms.GroupBox
        Me.D_NotNone = New UniversalConfigTool.CustomRadioButton
        Me.D_NotGPRSVoz = New UniversalConfigTool.CustomRadioButton
        Me.D_NotGPRSSMS = New UniversalConfigTool.CustomRadioButton
        Me.D_NotGPRS = New UniversalConfigTool.CustomRadioButton
        Me.D_NotVoz = New UniversalConfigTool.CustomRadioButton
        Me.D_NotSMS = New UniversalConfigTool.CustomRadioButton
        Me.D_Config3 = New UniversalConfigTool.CustomRadioButton
        Me.D_Config2 = New UniversalConfigTool.CustomRadioButton
        Me.D_Config1 = New UniversalConfigTool.CustomRadioButton
        Me.D_Config0 = New UniversalConfigTool.CustomRadioButton
        Me.D_FrameInterface = New System.Windows.Forms.GroupBox
        Me.D_Int_NC = New UniversalConfigTool.CustomRadioButton
        Me.D_Int_NA = New UniversalConfigTool.CustomRadioButton
        Me.D_FrameNombre = New System.Windows.Forms.GroupBox
        Me.D_Nombre = New System.Windows.Forms.TextBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Q_FrameAlarma = New System.Windows.Forms.GroupBox
        Me.Q_FrameFlag = New System.Windows.Forms.GroupBox
        Me.Q_FlagCombo = New System.Windows.Forms.ComboBox
        Me.Q_LabelFlag = New System.Windows.Forms.Label
        Me.Q_FrameHorario = New System.Windows.Forms.GroupBox
        Me.Q_LabelFinal = New System.Windows.Forms.Label
        Me.Q_HorarioHabil = New UniversalConfigTool.CustomCheckBox
        Me.Q_CheckDom = New UniversalConfigTool.CustomCheckBox
        Me.Q_CheckSab = New UniversalConfigTool.CustomCheckBox
        Me.Q_HoraFinal = New UniversalConfigTool.CustomDateTimePicker
        Me.Q_CheckVie = New UniversalConfigTool.CustomCheckBox
        Me.Q_CheckJue = New UniversalConfigTool.CustomCheckBox
        Me.Q_HoraInicio = New UniversalConfigTool.CustomDateTimePicker
        Me.Q_CheckMie = New UniversalConfigTool.CustomCheckBox
        Me.Q_CheckMar = New UniversalConfigTool.CustomCheckBox
        Me.Q_LabelInicio = New System.Windows.Forms.Label
        Me.Q_CheckLun = New UniversalConfigTool.CustomCheckBox
        Me.Q_ImagenAlarmaConfigurada_3 = New System.Windows.Forms.PictureBox
        Me.Q_ImagenAlarmaConfigurada_2 = New System.Windows.Forms.PictureBox
        Me.Q_ImagenAlarmaConfigurada_1 = New System.Windows.Forms.PictureBox
        Me.Q_ImagenAlarmaConfigurada_0 = New System.Windows.Forms.PictureBox
        Me.Q_Notice = New System.Windows.Forms.Label
        Me.Q_ReenvHabil = New UniversalConfigTool.CustomCheckBox
        Me.Q_RestHabil = New UniversalConfigTool.CustomCheckBox
        Me.Q_AlarmaHabil = New UniversalConfigTool.CustomCheckBox
        Me.Q_FrameAcciones = New System.Windows.Forms.GroupBox
        Me.Q_BotonBajo = New System.Windows.Forms.Button
        Me.Q_BotonNormal = New System.Windows.Forms.Button
        Me.Q_BotonAlto = New System.Windows.Forms.Button
        Me.Q_FrameConsigna = New System.Windows.Forms.GroupBox
        Me.Q_Asterisk = New System.Windows.Forms.Label
        Me.Q_Label5 = New System.Windows.Forms.Label
        Me.Q_Label100 = New System.Windows.Forms.Label
        Me.Q_Label101 = New System.Windows.Forms.Label
        Me.Q_Label7 = New System.Windows.Forms.Label
        Me.Q_Persist = New System.Windows.Forms.TextBox
        Me.Q_Histeresis = New System.Windows.Forms.TextBox
        Me.Q_Minimo = New System.Windows.Forms.TextBox
        Me.Q_Maximo = New System.Windows.Forms.TextBox
        Me.Q_FrameTexto = New System.Windows.Forms.GroupBox
        Me.Q_TextoAlarma = New System.Windows.Forms.TextBox
        Me.Q_FrameNotificacion = New System.Windows.Forms.GroupBox
        Me.Q_NotNone = New UniversalConfigTool.CustomRadioButton
        Me.Q_NotGPRSVoz = New UniversalConfigTool.CustomRadioButton
        Me.Q_NotGPRSSMS = New UniversalConfigTool.CustomRadioButton
        Me.Q_NotGPRS = New UniversalConfigTool.CustomRadioButton
        Me.Q_NotVoz = New UniversalConfigTool.CustomRadioButton
        Me.Q_NotSMS = New UniversalConfigTool.CustomRadioButton
        Me.Q_Config3 = New UniversalConfigTool.CustomRadioButton
        Me.Q_Config2 = New UniversalConfigTool.CustomRadioButton
        Me.Q_Config1 = New UniversalConfigTool.CustomRadioButton
        Me.Q_Config0 = New UniversalConfigTool.CustomRadioButton
        Me.Q_FrameConversion = New System.Windows.Forms.GroupBox
        Me.Q_LabelM3 = New System.Windows.Forms.Label
        Me.Q_ComboEq = New System.Windows.Forms.ComboBox
        Me.Q_LabelCaudalEn = New System.Windows.Forms.Label
        Me.Q_LabelRatio = New System.Windows.Forms.Label
        Me.Q_Ratio = New System.Windows.Forms.TextBox
        Me.Q_TextPulsos = New System.Windows.Forms.TextBox
        Me.Q_LabelPulsoPasan = New System.Windows.Forms.Label
        Me.Q_FrameTimeBase = New System.Windows.Forms.GroupBox
        Me.Q_ComboTimeBase = New System.Windows.Forms.ComboBox
        Me.Q_Label8 = New System.Windows.Forms.Label
        Me.Q_FrameUnidad = New System.Windows.Forms.GroupBox
        Me.Q_Unidad = New System.Windows.Forms.TextBox
        Me.Q_FrameNombre = New System.Windows.Forms.GroupBox
        Me.Q_Nombre = New System.Windows.Forms.TextBox
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.C_FrameTotal = New System.Windows.Forms.GroupBox
        Me.C_TotalText = New System.Windows.Forms.Label
        Me.C_BotonModificar = New System.Windows.Forms.Button
        Me.C_FrameConversion = New System.Windows.Forms.GroupBox
        Me.C_Ratio = New System.Windows.Forms.TextBox
        Me.C_Label1 = New System.Windows.Forms.Label
        Me.C_FrameUnidad = New System.Windows.Forms.GroupBox
        Me.C_Unidad = New System.Windows.Forms.TextBox
        Me.C_FrameNombre = New System.Windows.Forms.GroupBox
        Me.C_Nombre = New System.Windows.Forms.TextBox
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.A_FrameAlarma = New System.Windows.Forms.GroupBox
        Me.A_FrameFlag = New System.Windows.Forms.GroupBox
        Me.A_FlagCombo = New System.Windows.Forms.ComboBox
        Me.A_LabelFlag = New System.Windows.Forms.Label
        Me.A_FrameHorario = New System.Windows.Forms.GroupBox
        Me.A_LabelFinal = New System.Windows.Forms.Label
        Me.A_HorarioHabil = New UniversalConfigTool.CustomCheckBox
        Me.A_CheckDom = New UniversalConfigTool.CustomCheckBox
        Me.A_CheckSab = New UniversalConfigTool.CustomCheckBox
        Me.A_HoraFinal = New UniversalConfigTool.CustomDateTimePicker
        Me.A_CheckVie = New UniversalConfigTool.CustomCheckBox
        Me.A_CheckJue = New UniversalConfigTool.CustomCheckBox
        Me.A_HoraInicio = New UniversalConfigTool.CustomDateTimePicker
        Me.A_CheckMie = New UniversalConfigTool.CustomCheckBox
        Me.A_CheckMar = New UniversalConfigTool.CustomCheckBox
        Me.A_LabelInicio = New System.Windows.Forms.Label
        Me.A_CheckLun = New UniversalConfigTool.CustomCheckBox
        Me.A_ImagenAlarmaConfigurada_3 = New System.Windows.Forms.PictureBox
        Me.A_ImagenAlarmaConfigurada_2 = New System.Windows.Forms.PictureBox
        Me.A_ImagenAlarmaConfigurada_1 = New System.Windows.Forms.PictureBox
        Me.A_ImagenAlarmaConfigurada_0 = New System.Windows.Forms.PictureBox
        Me.A_ReenvHabil = New UniversalConfigTool.CustomCheckBox
        Me.A_RestHabil = New UniversalConfigTool.CustomCheckBox
        Me.A_AlarmaHabil = New UniversalConfigTool.CustomCheckBox
        Me.A_FrameAcciones = New System.Windows.Forms.GroupBox
        Me.A_BotonBajo = New System.Windows.Forms.Button
        Me.A_BotonNormal = New System.Windows.Forms.Button
        Me.A_BotonAlto = New System.Windows.Forms.Button
        Me.A_FrameConsigna = New System.Windows.Forms.GroupBox
        Me.A_Label6 = New System.Windows.Forms.Label
        Me.A_Label100 = New System.Windows.Forms.Label
        Me.A_Label101 = New System.Windows.Forms.Label
        Me.A_Label7 = New System.Windows.Forms.Label
        Me.A_Persist = New System.Windows.Forms.TextBox
        Me.A_Histeresis = New System.Windows.Forms.TextBox
        Me.A_Minimo = New System.Windows.Forms.TextBox
        Me.A_Maximo = New System.Windows.Forms.TextBox
        Me.A_FrameTexto = New System.Windows.Forms.GroupBox
        Me.A_TextoAlarma = New System.Windows.Forms.TextBox
        Me.A_FrameNotificacion = New System.Windows.Forms.GroupBox
        Me.A_NotNone = New UniversalConfigTool.CustomRadioButton
        Me.A_NotGPRSVoz = New UniversalConfigTool.CustomRadioButton
        Me.A_NotGPRSSMS = New UniversalConfigTool.CustomRadioButton
        Me.A_NotGPRS = New UniversalConfigTool.CustomRadioButton
        Me.A_NotVoz = New UniversalConfigTool.CustomRadioButton
        Me.A_NotSMS = New UniversalConfigTool.CustomRadioButton
        Me.A_Config3 = New UniversalConfigTool.CustomRadioButton
        Me.A_Config2 = New UniversalConfigTool.CustomRadioButton
        Me.A_Config1 = New UniversalConfigTool.CustomRadioButton
        Me.A_Config0 = New UniversalConfigTool.CustomRadioButton
        Me.A_FrameInterface = New System.Windows.Forms.GroupBox
        Me.A_ComboLogOpt = New System.Windows.Forms.ComboBox
        Me.A_LabelLog = New System.Windows.Forms.Label
        Me.A_Int_0_10 = New UniversalConfigTool.CustomRadioButton
        Me.A_Int_4_20 = New UniversalConfigTool.CustomRadioButton
        Me.A_FrameNombre = New System.Windows.Forms.GroupBox
        Me.A_Nombre = New System.Windows.Forms.TextBox
        Me.A_FrameUnidad = New System.Windows.Forms.GroupBox
        Me.A_Unidad = New System.Windows.Forms.TextBox
        Me.A_FrameConversion = New System.Windows.Forms.GroupBox
        Me.A_EqFE = New System.Windows.Forms.TextBox
        Me.A_EqIE = New System.Windows.Forms.TextBox
        Me.A_Label4 = New System.Windows.Forms.Label
        Me.A_Label3 = New System.Windows.Forms.Label
        Me.A_FE = New System.Windows.Forms.TextBox
        Me.A_Label2 = New System.Windows.Forms.Label
        Me.A_IE = New System.Windows.Forms.TextBox
        Me.A_Label1 = New System.Windows.Forms.Label
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.HelpText = New System.Windows.Forms.RichTextBox
        Me.DO_FrameNombre = New System.Windows.Forms.GroupBox
        Me.DO_Nombre = New System.Windows.Forms.TextBox
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.T_FrameAlarma = New System.Windows.Forms.GroupBox
        Me.T_FrameFlag = New System.Windows.Forms.GroupBox
        Me.T_FlagCombo = New System.Windows.Forms.ComboBox
        Me.T_LabelFlag = New System.Windows.Forms.Label
        Me.T_FrameHorario = New System.Windows.Forms.GroupBox
        Me.T_LabelFinal = New System.Windows.Forms.Label
        Me.T_HorarioHabil = New UniversalConfigTool.CustomCheckBox
        Me.T_CheckDom = New UniversalConfigTool.CustomCheckBox
        Me.T_CheckSab = New UniversalConfigTool.CustomCheckBox
        Me.T_HoraFinal = New UniversalConfigTool.CustomDateTimePicker
        Me.T_CheckVie = New UniversalConfigTool.CustomCheckBox
        Me.T_CheckJue = New UniversalConfigTool.CustomCheckBox
        Me.T_HoraInicio = New UniversalConfigTool.CustomDateTimePicker
        Me.T_CheckMie = New UniversalConfigTool.CustomCheckBox
        Me.T_CheckMar = New UniversalConfigTool.CustomCheckBox
        Me.T_LabelInicio = New System.Windows.Forms.Label
        Me.T_CheckLun = New UniversalConfigTool.CustomCheckBox
        Me.T_ImagenAlarmaConfigurada_3 = New System.Windows.Forms.PictureBox
        Me.T_ImagenAlarmaConfigurada_2 = New System.Windows.Forms.PictureBox
        Me.T_ImagenAlarmaConfigurada_1 = New System.Windows.Forms.PictureBox
        Me.T_ImagenAlarmaConfigurada_0 = New System.Windows.Forms.PictureBox
        Me.T_ReenvHabil = New UniversalConfigTool.CustomCheckBox
        Me.T_RestHabil = New UniversalConfigTool.CustomCheckBox
        Me.T_AlarmaHabil = New UniversalConfigTool.CustomCheckBox
        Me.T_FrameAcciones = New System.Windows.Forms.GroupBox
        Me.T_BotonBajo = New System.Windows.Forms.Button
        Me.T_BotonNormal = New System.Windows.Forms.Button
        Me.T_BotonAlto = New System.Windows.Forms.Button
        Me.T_FrameConsigna = New System.Windows.Forms.GroupBox
        Me.T_Label6 = New System.Windows.Forms.Label
        Me.T_Label100 = New System.Windows.Forms.Label
        Me.T_Label101 = New System.Windows.Forms.Label
        Me.T_Label7 = New System.Windows.Forms.Label
        Me.T_Persist = New System.Windows.Forms.TextBox
        Me.T_Histeresis = New System.Windows.Forms.TextBox
        Me.T_Minimo = New System.Windows.Forms.TextBox
        Me.T_Maximo = New System.Windows.Forms.TextBox
        Me.T_FrameTexto = New System.Windows.Forms.GroupBox
        Me.T_TextoAlarma = New System.Windows.Forms.TextBox
        Me.T_FrameNotificacion = New System.Windows.Forms.GroupBox
        Me.T_NotNone = New UniversalConfigTool.CustomRadioButton
        Me.T_NotGPRSVoz = New UniversalConfigTool.CustomRadioButton
        Me.T_NotGPRSSMS = New UniversalConfigTool.CustomRadioButton
        Me.T_NotGPRS = New UniversalConfigTool.CustomRadioButton
        Me.T_NotVoz = New UniversalConfigTool.CustomRadioButton
        Me.T_NotSMS = New UniversalConfigTool.CustomRadioButton
        Me.T_Config3 = New UniversalConfigTool.CustomRadioButton
        Me.T_Config2 = New UniversalConfigTool.CustomRadioButton
        Me.T_Config1 = New UniversalConfigTool.CustomRadioButton
        Me.T_Config0 = New UniversalConfigTool.CustomRadioButton
        Me.T_FrameNombre = New System.Windows.Forms.GroupBox
        Me.T_Nombre = New System.Windows.Forms.TextBox
        Me.T_FrameUnidad = New System.Windows.Forms.GroupBox
        Me.T_Unidad = New System.Windows.Forms.TextBox
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.AO_FrameNombre = New System.Windows.Forms.GroupBox
        Me.AO_Nombre = New System.Windows.Forms.TextBox
        Me.AO_FrameUnidad = New System.Windows.Forms.GroupBox
        Me.AO_Unidad = New System.Windows.Forms.TextBox
        Me.AO_FrameConversion = New System.Windows.Forms.GroupBox
        Me.AO_EqFE = New System.Windows.Forms.TextBox
        Me.AO_EqIE = New System.Windows.Forms.TextBox
        Me.AO_Label4 = New System.Windows.Forms.Label
        Me.AO_Label3 = New System.Windows.Forms.Label
        Me.AO_FE = New System.Windows.Forms.TextBox
        Me.AO_Label2 = New System.Windows.Forms.Label
        Me.AO_IE = New System.Windows.Forms.TextBox
        Me.AO_Label1 = New System.Windows.Forms.Label
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.LabelNoHabil = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.SSTab1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.D_FrameAlarma.SuspendLayout()
        Me.D_FrameFlag.SuspendLayout()
        Me.D_FrameHorario.SuspendLayout()
        CType(Me.D_ImagenAlarmaConfigurada_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.D_ImagenAlarmaConfigurada_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.D_ImagenAlarmaConfigurada_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.D_ImagenAlarmaConfigurada_0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.D_FrameAcciones.SuspendLayout()
        Me.D_FrameConsigna.SuspendLayout()
        Me.D_FrameTexto.SuspendLayout()
        Me.D_FrameNotificacion.SuspendLayout()
        Me.D_FrameInterface.SuspendLayout()
        Me.D_FrameNombre.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.Q_FrameAlarma.SuspendLayout()
        Me.Q_FrameFlag.SuspendLayout()
        Me.Q_FrameHorario.SuspendLayout()
        CType(Me.Q_ImagenAlarmaConfigurada_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q_ImagenAlarmaConfigurada_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q_ImagenAlarmaConfigurada_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q_ImagenAlarmaConfigurada_0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Q_FrameAcciones.SuspendLayout()
        Me.Q_FrameConsigna.SuspendLayout()
        Me.Q_FrameTexto.SuspendLayout()
        Me.Q_FrameNotificacion.SuspendLayout()
        Me.Q_FrameConversion.SuspendLayout()
        Me.Q_FrameTimeBase.SuspendLayout()
        Me.Q_FrameUnidad.SuspendLayout()
        Me.Q_FrameNombre.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.C_FrameTotal.SuspendLayout()
        Me.C_FrameConversion.SuspendLayout()
        Me.C_FrameUnidad.SuspendLayout()
        Me.C_FrameNombre.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.A_FrameAlarma.SuspendLayout()
        Me.A_FrameFlag.SuspendLayout()
        Me.A_FrameHorario.SuspendLayout()
        CType(Me.A_ImagenAlarmaConfigurada_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A_ImagenAlarmaConfigurada_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A_ImagenAlarmaConfigurada_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A_ImagenAlarmaConfigurada_0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.A_FrameAcciones.SuspendLayout()
        Me.A_FrameConsigna.SuspendLayout()
        Me.A_FrameTexto.SuspendLayout()
        Me.A_FrameNotificacion.SuspendLayout()
        Me.A_FrameInterface.SuspendLayout()
        Me.A_FrameNombre.SuspendLayout()
        Me.A_FrameUnidad.SuspendLayout()
        Me.A_FrameConversion.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.DO_FrameNombre.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.T_FrameAlarma.SuspendLayout()
        Me.T_FrameFlag.SuspendLayout()
        Me.T_FrameHorario.SuspendLayout()
        CType(Me.T_ImagenAlarmaConfigurada_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_ImagenAlarmaConfigurada_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_ImagenAlarmaConfigurada_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_ImagenAlarmaConfigurada_0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.T_FrameAcciones.SuspendLayout()
        Me.T_FrameConsigna.SuspendLayout()
        Me.T_FrameTexto.SuspendLayout()
        Me.T_FrameNotificacion.SuspendLayout()
        Me.T_FrameNombre.SuspendLayout()
        Me.T_FrameUnidad.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.AO_FrameNombre.SuspendLayout()
        Me.AO_FrameUnidad.SuspendLayout()
        Me.AO_FrameConversion.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'LabelMode
        '
        Me.LabelMode.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMode.ForeColor = System.Drawing.Color.White
        Me.LabelMode.Location = New System.Drawing.Point(59, 26)
        Me.LabelMode.Name = "LabelMode"
        Me.LabelMode.Size = New System.Drawing.Size(43, 15)
        Me.LabelMode.TabIndex = 17
        Me.LabelMode.Text = "Modo:"
        Me.LabelMode.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ModeCombo
        '
        Me.ModeCombo.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ModeCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ModeCombo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ModeCombo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModeCombo.ForeColor = System.Drawing.Color.White
        Me.ModeCombo.FormattingEnabled = True
        Me.ModeCombo.Items.AddRange(New Object() {"NO HABIL.", "DIGITAL INPUT", "CAUDALÍMETRO", "CONTADOR", "ANALOGICA", "DIGITAL OUTPUT", "PT100", "ANALOG OUTPUT"})
        Me.ModeCombo.Location = New System.Drawing.Point(103, 22)
        Me.ModeCombo.Name = "ModeCombo"
        Me.ModeCombo.Size = New System.Drawing.Size(154, 23)
        Me.ModeCombo.TabIndex = 0
        '
        'AddressCombo
        '
        Me.AddressCombo.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.AddressCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AddressCombo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddressCombo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddressCombo.ForeColor = System.Drawing.Color.White
        Me.AddressCombo.FormattingEnabled = True
        Me.AddressCombo.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "A", "B", "C", "D", "E", "F"})
        Me.AddressCombo.Location = New System.Drawing.Point(331, 22)
        Me.AddressCombo.Name = "AddressCombo"
        Me.AddressCombo.Size = New System.Drawing.Size(38, 23)
        Me.AddressCombo.TabIndex = 1
        '
        'LabelAddress
        '
        Me.LabelAddress.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAddress.ForeColor = System.Drawing.Color.White
        Me.LabelAddress.Location = New System.Drawing.Point(259, 26)
        Me.LabelAddress.Name = "LabelAddress"
        Me.LabelAddress.Size = New System.Drawing.Size(71, 15)
        Me.LabelAddress.TabIndex = 19
        Me.LabelAddress.Text = "Dirección:"
        Me.LabelAddress.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'InputCombo
        '
        Me.InputCombo.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.InputCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.InputCombo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.InputCombo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputCombo.ForeColor = System.Drawing.Color.White
        Me.InputCombo.FormattingEnabled = True
        Me.InputCombo.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7"})
        Me.InputCombo.Location = New System.Drawing.Point(472, 22)
        Me.InputCombo.Name = "InputCombo"
        Me.InputCombo.Size = New System.Drawing.Size(38, 23)
        Me.InputCombo.TabIndex = 2
        '
        'LabelInput
        '
        Me.LabelInput.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInput.ForeColor = System.Drawing.Color.White
        Me.LabelInput.Location = New System.Drawing.Point(377, 26)
        Me.LabelInput.Name = "LabelInput"
        Me.LabelInput.Size = New System.Drawing.Size(94, 15)
        Me.LabelInput.TabIndex = 21
        Me.LabelInput.Text = "Entrada/Salida:"
        Me.LabelInput.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupCombo
        '
        Me.GroupCombo.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.GroupCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GroupCombo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupCombo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupCombo.ForeColor = System.Drawing.Color.White
        Me.GroupCombo.FormattingEnabled = True
        Me.GroupCombo.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.GroupCombo.Location = New System.Drawing.Point(561, 22)
        Me.GroupCombo.Name = "GroupCombo"
        Me.GroupCombo.Size = New System.Drawing.Size(47, 23)
        Me.GroupCombo.TabIndex = 3
        '
        'LabelGroup
        '
        Me.LabelGroup.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGroup.ForeColor = System.Drawing.Color.White
        Me.LabelGroup.Location = New System.Drawing.Point(513, 26)
        Me.LabelGroup.Name = "LabelGroup"
        Me.LabelGroup.Size = New System.Drawing.Size(47, 15)
        Me.LabelGroup.TabIndex = 23
        Me.LabelGroup.Text = "Grupo:"
        Me.LabelGroup.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'SSTab1
        '
        Me.SSTab1.Alignment = System.Windows.Forms.TabAlignment.Bottom
        Me.SSTab1.Controls.Add(Me.TabPage1)
        Me.SSTab1.Controls.Add(Me.TabPage2)
        Me.SSTab1.Controls.Add(Me.TabPage3)
        Me.SSTab1.Controls.Add(Me.TabPage4)
        Me.SSTab1.Controls.Add(Me.TabPage5)
        Me.SSTab1.Controls.Add(Me.TabPage6)
        Me.SSTab1.Controls.Add(Me.TabPage7)
        Me.SSTab1.Controls.Add(Me.TabPage8)
        Me.SSTab1.ItemSize = New System.Drawing.Size(62, 1)
        Me.SSTab1.Location = New System.Drawing.Point(-4, 53)
        Me.SSTab1.Name = "SSTab1"
        Me.SSTab1.SelectedIndex = 0
        Me.SSTab1.Size = New System.Drawing.Size(778, 603)
        Me.SSTab1.TabIndex = 25
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.TabPage2.Controls.Add(Me.D_FrameAlarma)
        Me.TabPage2.Controls.Add(Me.D_FrameInterface)
        Me.TabPage2.Controls.Add(Me.D_FrameNombre)
        Me.TabPage2.Location = New System.Drawing.Point(4, 4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(770, 594)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "TabPage2"
        '
        'D_FrameAlarma
        '
        Me.D_FrameAlarma.BackColor = System.Drawing.Color.Transparent
        Me.D_FrameAlarma.BackgroundImage = CType(resources.GetObject("D_FrameAlarma.BackgroundImage"), System.Drawing.Image)
        Me.D_FrameAlarma.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.D_FrameAlarma.Controls.Add(Me.D_FrameFlag)
        Me.D_FrameAlarma.Controls.Add(Me.D_FrameHorario)
        Me.D_FrameAlarma.Controls.Add(Me.D_ImagenAlarmaConfigurada_3)
        Me.D_FrameAlarma.Controls.Add(Me.D_ImagenAlarmaConfigurada_2)
        Me.D_FrameAlarma.Controls.Add(Me.D_ImagenAlarmaConfigurada_1)
        Me.D_FrameAlarma.Controls.Add(Me.D_ImagenAlarmaConfigurada_0)
        Me.D_FrameAlarma.Controls.Add(Me.D_FrameAcciones)
        Me.D_FrameAlarma.Controls.Add(Me.D_FrameConsigna)
        Me.D_FrameAlarma.Controls.Add(Me.D_ReenvHabil)
        Me.D_FrameAlarma.Controls.Add(Me.D_RestHabil)
        Me.D_FrameAlarma.Controls.Add(Me.D_AlarmaHabil)
        Me.D_FrameAlarma.Controls.Add(Me.D_FrameTexto)
        Me.D_FrameAlarma.Controls.Add(Me.D_FrameNotificacion)
        Me.D_FrameAlarma.Controls.Add(Me.D_Config3)
        Me.D_FrameAlarma.Controls.Add(Me.D_Config2)
        Me.D_FrameAlarma.Controls.Add(Me.D_Config1)
        Me.D_FrameAlarma.Controls.Add(Me.D_Config0)
        Me.D_FrameAlarma.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D_FrameAlarma.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D_FrameAlarma.ForeColor = System.Drawing.Color.White
        Me.D_FrameAlarma.Location = New System.Drawing.Point(20, 180)
        Me.D_FrameAlarma.Name = "D_FrameAlarma"
        Me.D_FrameAlarma.Size = New System.Drawing.Size(705, 313)
        Me.D_FrameAlarma.TabIndex = 48
        Me.D_FrameAlarma.TabStop = False
        Me.D_FrameAlarma.Text = "Alarmas"
        '
        'D_FrameFlag
        '
        Me.D_FrameFlag.BackColor = System.Drawing.Color.Transparent
        Me.D_FrameFlag.Controls.Add(Me.D_FlagCombo)
        Me.D_FrameFlag.Controls.Add(Me.D_LabelFlag)
        Me.D_FrameFlag.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D_FrameFlag.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D_FrameFlag.ForeColor = System.Drawing.Color.White
        Me.D_FrameFlag.Location = New System.Drawing.Point(570, 25)
        Me.D_FrameFlag.Name = "D_FrameFlag"
        Me.D_FrameFlag.Size = New System.Drawing.Size(124, 80)
        Me.D_FrameFlag.TabIndex = 63
        Me.D_FrameFlag.TabStop = False
        Me.D_FrameFlag.Text = "Flag"
        '
        'D_FlagCombo
        '
        Me.D_FlagCombo.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.D_FlagCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.D_FlagCombo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D_FlagCombo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D_FlagCombo.ForeColor = System.Drawing.Color.White
        Me.D_FlagCombo.FormattingEnabled = True
        Me.D_FlagCombo.Location = New System.Drawing.Point(16, 34)
        Me.D_FlagCombo.Name = "D_FlagCombo"
        Me.D_FlagCombo.Size = New System.Drawing.Size(94, 23)
        Me.D_FlagCombo.TabIndex = 119
        '
        'D_LabelFlag
        '
        Me.D_LabelFlag.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D_LabelFlag.Location = New System.Drawing.Point(8, 16)
        Me.D_LabelFlag.Name = "D_LabelFlag"
        Me.D_LabelFlag.Size = New System.Drawing.Size(72, 15)
        Me.D_LabelFlag.TabIndex = 21
        Me.D_LabelFlag.Text = "Habilitar si"
        Me.D_LabelFlag.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'D_FrameHorario
        '
        Me.D_FrameHorario.BackColor = System.Drawing.Color.Transparent
        Me.D_FrameHorario.Controls.Add(Me.D_LabelFinal)
        Me.D_FrameHorario.Controls.Add(Me.D_HorarioHabil)
        Me.D_FrameHorario.Controls.Add(Me.D_CheckDom)
        Me.D_FrameHorario.Controls.Add(Me.D_CheckSab)
        Me.D_FrameHorario.Controls.Add(Me.D_HoraFinal)
        Me.D_FrameHorario.Controls.Add(Me.D_CheckVie)
        Me.D_FrameHorario.Controls.Add(Me.D_CheckJue)
        Me.D_FrameHorario.Controls.Add(Me.D_HoraInicio)
        Me.D_FrameHorario.Controls.Add(Me.D_CheckMie)
        Me.D_FrameHorario.Controls.Add(Me.D_CheckMar)
        Me.D_FrameHorario.Controls.Add(Me.D_LabelInicio)
        Me.D_FrameHorario.Controls.Add(Me.D_CheckLun)
        Me.D_FrameHorario.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D_FrameHorario.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D_FrameHorario.ForeColor = System.Drawing.Color.White
        Me.D_FrameHorario.Location = New System.Drawing.Point(201, 25)
        Me.D_FrameHorario.Name = "D_FrameHorario"
        Me.D_FrameHorario.Size = New System.Drawing.Size(360, 80)
        Me.D_FrameHorario.TabIndex = 64
        Me.D_FrameHorario.TabStop = False
        Me.D_FrameHorario.Text = "Rango horario de habilitación"
        '
        'D_LabelFinal
        '
        Me.D_LabelFinal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D_LabelFinal.Location = New System.Drawing.Point(183, 51)
        Me.D_LabelFinal.Name = "D_LabelFinal"
        Me.D_LabelFinal.Size = New System.Drawing.Size(48, 20)
        Me.D_LabelFinal.TabIndex = 177
        Me.D_LabelFinal.Text = "Final:"
        Me.D_LabelFinal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'D_HorarioHabil
        '
        Me.D_HorarioHabil.AutoSize = True
        Me.D_HorarioHabil.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.D_HorarioHabil.Checked = True
        Me.D_HorarioHabil.CheckState = System.Windows.Forms.CheckState.Checked
        Me.D_HorarioHabil.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.D_HorarioHabil.FillImage = Nothing
        Me.D_HorarioHabil.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D_HorarioHabil.ForeColor = System.Drawing.Color.White
        Me.D_HorarioHabil.Location = New System.Drawing.Point(220, 0)
        Me.D_HorarioHabil.Name = "D_HorarioHabil"
        Me.D_HorarioHabil.Size = New System.Drawing.Size(69, 19)
        Me.D_HorarioHabil.TabIndex = 109
        Me.D_HorarioHabil.Text = "Siempre"
        Me.D_HorarioHabil.UseVisualStyleBackColor = False
        '
        'D_CheckDom
        '
        Me.D_CheckDom.AutoSize = True
        Me.D_CheckDom.BackColor = System.Drawing.Color.Transparent
        Me.D_CheckDom.Checked = True
        Me.D_CheckDom.CheckState = System.Windows.Forms.CheckState.Checked
        Me.D_CheckDom.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.D_CheckDom.FillImage = Nothing
        Me.D_CheckDom.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D_CheckDom.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D_CheckDom.Location = New System.Drawing.Point(299, 23)
        Me.D_CheckDom.Name = "D_CheckDom"
        Me.D_CheckDom.Size = New System.Drawing.Size(49, 19)
        Me.D_CheckDom.TabIndex = 116
        Me.D_CheckDom.Text = "Dom"
        Me.D_CheckDom.UseVisualStyleBackColor = True
        '
        'D_CheckSab
        '
        Me.D_CheckSab.AutoSize = True
        Me.D_CheckSab.BackColor = System.Drawing.Color.Transparent
        Me.D_CheckSab.Checked = True
        Me.D_CheckSab.CheckState = System.Windows.Forms.CheckState.Checked
        Me.D_CheckSab.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.D_CheckSab.FillImage = Nothing
        Me.D_CheckSab.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D_CheckSab.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D_CheckSab.Location = New System.Drawing.Point(252, 23)
        Me.D_CheckSab.Name = "D_CheckSab"
        Me.D_CheckSab.Size = New System.Drawing.Size(42, 19)
        Me.D_CheckSab.TabIndex = 115
        Me.D_CheckSab.Text = "Sab"
        Me.D_CheckSab.UseVisualStyleBackColor = True
        '
        'D_HoraFinal
        '
        Me.D_HoraFinal.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.D_HoraFinal.CalendarTitleBackColor = System.Drawing.SystemColors.Control
        Me.D_HoraFinal.CalendarTitleForeColor = System.Drawing.SystemColors.ControlText
        Me.D_HoraFinal.CustomFormat = "HH:mm"
        Me.D_HoraFinal.Enabled = False
        Me.D_HoraFinal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D_HoraFinal.ForeColor = System.Drawing.Color.White
        Me.D_HoraFinal.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.D_HoraFinal.Location = New System.Drawing.Point(232, 47)
        Me.D_HoraFinal.Name = "D_HoraFinal"
        Me.D_HoraFinal.ShowUpDown = True
        Me.D_HoraFinal.Size = New System.Drawing.Size(55, 23)
        Me.D_HoraFinal.TabIndex = 118
        Me.D_HoraFinal.Value = New Date(2007, 8, 28, 0, 0, 0, 0)
        '
        'D_CheckVie
        '
        Me.D_CheckVie.AutoSize = True
        Me.D_CheckVie.BackColor = System.Drawing.Color.Transparent
        Me.D_CheckVie.Checked = True
        Me.D_CheckVie.CheckState = System.Windows.Forms.CheckState.Checked
        Me.D_CheckVie.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.D_CheckVie.FillImage = Nothing
        Me.D_CheckVie.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D_CheckVie.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D_CheckVie.Location = New System.Drawing.Point(206, 23)
        Me.D_CheckVie.Name = "D_CheckVie"
        Me.D_CheckVie.Size = New System.Drawing.Size(39, 19)
        Me.D_CheckVie.TabIndex = 114
        Me.D_CheckVie.Text = "Vie"
        Me.D_CheckVie.UseVisualStyleBackColor = True
        '
        'D_CheckJue
        '
        Me.D_CheckJue.AutoSize = True
        Me.D_CheckJue.BackColor = System.Drawing.Color.Transparent
        Me.D_CheckJue.Checked = True
        Me.D_CheckJue.CheckState = System.Windows.Forms.CheckState.Checked
        Me.D_CheckJue.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.D_CheckJue.FillImage = Nothing
        Me.D_CheckJue.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D_CheckJue.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D_CheckJue.Location = New System.Drawing.Point(159, 23)
        Me.D_CheckJue.Name = "D_CheckJue"
        Me.D_CheckJue.Size = New System.Drawing.Size(40, 19)
        Me.D_CheckJue.TabIndex = 113
        Me.D_CheckJue.Text = "Jue"
        Me.D_CheckJue.UseVisualStyleBackColor = True
        '
        'D_HoraInicio
        '
        Me.D_HoraInicio.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.D_HoraInicio.CalendarTitleBackColor = System.Drawing.SystemColors.Control
        Me.D_HoraInicio.CalendarTitleForeColor = System.Drawing.SystemColors.ControlText
        Me.D_HoraInicio.CustomFormat = "HH:mm"
        Me.D_HoraInicio.Enabled = False
        Me.D_HoraInicio.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D_HoraInicio.ForeColor = System.Drawing.Color.White
        Me.D_HoraInicio.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.D_HoraInicio.Location = New System.Drawing.Point(119, 47)
        Me.D_HoraInicio.Name = "D_HoraInicio"
        Me.D_HoraInicio.ShowUpDown = True
        Me.D_HoraInicio.Size = New System.Drawing.Size(55, 23)
        Me.D_HoraInicio.TabIndex = 117
        Me.D_HoraInicio.Value = New Date(2007, 8, 28, 0, 0, 0, 0)
        '
        'D_CheckMie
        '
        Me.D_CheckMie.AutoSize = True
        Me.D_CheckMie.BackColor = System.Drawing.Color.Transparent
        Me.D_CheckMie.Checked = True
        Me.D_CheckMie.CheckState = System.Windows.Forms.CheckState.Checked
        Me.D_CheckMie.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.D_CheckMie.FillImage = Nothing
        Me.D_CheckMie.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D_CheckMie.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D_CheckMie.Location = New System.Drawing.Point(112, 23)
        Me.D_CheckMie.Name = "D_CheckMie"
        Me.D_CheckMie.Size = New System.Drawing.Size(43, 19)
        Me.D_CheckMie.TabIndex = 112
        Me.D_CheckMie.Text = "Mie"
        Me.D_CheckMie.UseVisualStyleBackColor = True
        '
        'D_CheckMar
        '
        Me.D_CheckMar.AutoSize = True
        Me.D_CheckMar.BackColor = System.Drawing.Color.Transparent
        Me.D_CheckMar.Checked = True
        Me.D_CheckMar.CheckState = System.Windows.Forms.CheckState.Checked
        Me.D_CheckMar.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.D_CheckMar.FillImage = Nothing
        Me.D_CheckMar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D_CheckMar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D_CheckMar.Location = New System.Drawing.Point(66, 23)
        Me.D_CheckMar.Name = "D_CheckMar"
        Me.D_CheckMar.Size = New System.Drawing.Size(44, 19)
        Me.D_CheckMar.TabIndex = 111
        Me.D_CheckMar.Text = "Mar"
        Me.D_CheckMar.UseVisualStyleBackColor = True
        '
        'D_LabelInicio
        '
        Me.D_LabelInicio.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D_LabelInicio.Location = New System.Drawing.Point(70, 51)
        Me.D_LabelInicio.Name = "D_LabelInicio"
        Me.D_LabelInicio.Size = New System.Drawing.Size(48, 20)
        Me.D_LabelInicio.TabIndex = 19
        Me.D_LabelInicio.Text = "Inicio:"
        Me.D_LabelInicio.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'D_CheckLun
        '
        Me.D_CheckLun.AutoSize = True
        Me.D_CheckLun.BackColor = System.Drawing.Color.Transparent
        Me.D_CheckLun.Checked = True
        Me.D_CheckLun.CheckState = System.Windows.Forms.CheckState.Checked
        Me.D_CheckLun.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.D_CheckLun.FillImage = Nothing
        Me.D_CheckLun.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D_CheckLun.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D_CheckLun.Location = New System.Drawing.Point(19, 23)
        Me.D_CheckLun.Name = "D_CheckLun"
        Me.D_CheckLun.Size = New System.Drawing.Size(36, 19)
        Me.D_CheckLun.TabIndex = 110
        Me.D_CheckLun.Text = "Lu"
        Me.D_CheckLun.UseVisualStyleBackColor = True
        '
        'D_ImagenAlarmaConfigurada_3
        '
        Me.D_ImagenAlarmaConfigurada_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.D_ImagenAlarmaConfigurada_3.Image = CType(resources.GetObject("D_ImagenAlarmaConfigurada_3.Image"), System.Drawing.Image)
        Me.D_ImagenAlarmaConfigurada_3.Location = New System.Drawing.Point(509, 1)
        Me.D_ImagenAlarmaConfigurada_3.Margin = New System.Windows.Forms.Padding(0)
        Me.D_ImagenAlarmaConfigurada_3.Name = "D_ImagenAlarmaConfigurada_3"
        Me.D_ImagenAlarmaConfigurada_3.Size = New System.Drawing.Size(14, 16)
        Me.D_ImagenAlarmaConfigurada_3.TabIndex = 60
        Me.D_ImagenAlarmaConfigurada_3.TabStop = False
        Me.D_ImagenAlarmaConfigurada_3.Visible = False
        '
        'D_ImagenAlarmaConfigurada_2
        '
        Me.D_ImagenAlarmaConfigurada_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.D_ImagenAlarmaConfigurada_2.Image = CType(resources.GetObject("D_ImagenAlarmaConfigurada_2.Image"), System.Drawing.Image)
        Me.D_ImagenAlarmaConfigurada_2.Location = New System.Drawing.Point(369, 1)
        Me.D_ImagenAlarmaConfigurada_2.Margin = New System.Windows.Forms.Padding(0)
        Me.D_ImagenAlarmaConfigurada_2.Name = "D_ImagenAlarmaConfigurada_2"
        Me.D_ImagenAlarmaConfigurada_2.Size = New System.Drawing.Size(14, 16)
        Me.D_ImagenAlarmaConfigurada_2.TabIndex = 59
        Me.D_ImagenAlarmaConfigurada_2.TabStop = False
        Me.D_ImagenAlarmaConfigurada_2.Visible = False
        '
        'D_ImagenAlarmaConfigurada_1
        '
        Me.D_ImagenAlarmaConfigurada_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.D_ImagenAlarmaConfigurada_1.Image = CType(resources.GetObject("D_ImagenAlarmaConfigurada_1.Image"), System.Drawing.Image)
        Me.D_ImagenAlarmaConfigurada_1.Location = New System.Drawing.Point(229, 1)
        Me.D_ImagenAlarmaConfigurada_1.Margin = New System.Windows.Forms.Padding(0)
        Me.D_ImagenAlarmaConfigurada_1.Name = "D_ImagenAlarmaConfigurada_1"
        Me.D_ImagenAlarmaConfigurada_1.Size = New System.Drawing.Size(14, 16)
        Me.D_ImagenAlarmaConfigurada_1.TabIndex = 58
        Me.D_ImagenAlarmaConfigurada_1.TabStop = False
        Me.D_ImagenAlarmaConfigurada_1.Visible = False
        '
        'D_ImagenAlarmaConfigurada_0
        '
        Me.D_ImagenAlarmaConfigurada_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.D_ImagenAlarmaConfigurada_0.Image = CType(resources.GetObject("D_ImagenAlarmaConfigurada_0.Image"), System.Drawing.Image)
        Me.D_ImagenAlarmaConfigurada_0.Location = New System.Drawing.Point(89, 1)
        Me.D_ImagenAlarmaConfigurada_0.Margin = New System.Windows.Forms.Padding(0)
        Me.D_ImagenAlarmaConfigurada_0.Name = "D_ImagenAlarmaConfigurada_0"
        Me.D_ImagenAlarmaConfigurada_0.Size = New System.Drawing.Size(14, 16)
        Me.D_ImagenAlarmaConfigurada_0.TabIndex = 57
        Me.D_ImagenAlarmaConfigurada_0.TabStop = False
        Me.D_ImagenAlarmaConfigurada_0.Visible = False
        '
        'D_FrameAcciones
        '
        Me.D_FrameAcciones.BackColor = System.Drawing.Color.Transparent
        Me.D_FrameAcciones.Controls.Add(Me.D_BotonBajo)
        Me.D_FrameAcciones.Controls.Add(Me.D_BotonAlto)
        Me.D_FrameAcciones.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D_FrameAcciones.ForeColor = System.Drawing.Color.White
        Me.D_FrameAcciones.Location = New System.Drawing.Point(388, 185)
        Me.D_FrameAcciones.Name = "D_FrameAcciones"
        Me.D_FrameAcciones.Size = New System.Drawing.Size(206, 112)
        Me.D_FrameAcciones.TabIndex = 7
        Me.D_FrameAcciones.TabStop = False
        Me.D_FrameAcciones.Text = "Acciones a ejecutar por alarma"
        '
        'D_BotonBajo
        '
        Me.D_BotonBajo.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.D_BotonBajo.BackgroundImage = CType(resources.GetObject("D_BotonBajo.BackgroundImage"), System.Drawing.Image)
        Me.D_BotonBajo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.D_BotonBajo.FlatAppearance.BorderSize = 0
        Me.D_BotonBajo.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.D_BotonBajo.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.D_BotonBajo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D_BotonBajo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D_BotonBajo.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.D_BotonBajo.Location = New System.Drawing.Point(22, 71)
        Me.D_BotonBajo.Name = "D_BotonBajo"
        Me.D_BotonBajo.Size = New System.Drawing.Size(160, 23)
        Me.D_BotonBajo.TabIndex = 124
        Me.D_BotonBajo.Text = "Valor bajo"
        Me.D_BotonBajo.UseVisualStyleBackColor = False
        '
        'D_BotonAlto
        '
        Me.D_BotonAlto.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.D_BotonAlto.BackgroundImage = CType(resources.GetObject("D_BotonAlto.BackgroundImage"), System.Drawing.Image)
        Me.D_BotonAlto.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.D_BotonAlto.FlatAppearance.BorderSize = 0
        Me.D_BotonAlto.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.D_BotonAlto.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.D_BotonAlto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D_BotonAlto.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D_BotonAlto.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.D_BotonAlto.Location = New System.Drawing.Point(22, 27)
        Me.D_BotonAlto.Name = "D_BotonAlto"
        Me.D_BotonAlto.Size = New System.Drawing.Size(160, 23)
        Me.D_BotonAlto.TabIndex = 123
        Me.D_BotonAlto.Text = "Valor alto"
        Me.D_BotonAlto.UseVisualStyleBackColor = False
        '
        'D_FrameConsigna
        '
        Me.D_FrameConsigna.BackColor = System.Drawing.Color.Transparent
        Me.D_FrameConsigna.Controls.Add(Me.D_Label100)
        Me.D_FrameConsigna.Controls.Add(Me.D_Label7)
        Me.D_FrameConsigna.Controls.Add(Me.D_Rearm)
        Me.D_FrameConsigna.Controls.Add(Me.D_Persist)
        Me.D_FrameConsigna.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D_FrameConsigna.ForeColor = System.Drawing.Color.White
        Me.D_FrameConsigna.Location = New System.Drawing.Point(201, 185)
        Me.D_FrameConsigna.Name = "D_FrameConsigna"
        Me.D_FrameConsigna.Size = New System.Drawing.Size(169, 112)
        Me.D_FrameConsigna.TabIndex = 6
        Me.D_FrameConsigna.TabStop = False
        Me.D_FrameConsigna.Text = "Parámetros de consigna"
        '
        'D_Label100
        '
        Me.D_Label100.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D_Label100.Location = New System.Drawing.Point(14, 74)
        Me.D_Label100.Name = "D_Label100"
        Me.D_Label100.Size = New System.Drawing.Size(64, 15)
        Me.D_Label100.TabIndex = 6
        Me.D_Label100.Text = "Rearme:"
        Me.D_Label100.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'D_Label7
        '
        Me.D_Label7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D_Label7.Location = New System.Drawing.Point(14, 30)
        Me.D_Label7.Name = "D_Label7"
        Me.D_Label7.Size = New System.Drawing.Size(64, 15)
        Me.D_Label7.TabIndex = 4
        Me.D_Label7.Text = "Persist:"
        Me.D_Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'D_Rearm
        '
        Me.D_Rearm.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.D_Rearm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.D_Rearm.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D_Rearm.ForeColor = System.Drawing.Color.White
        Me.D_Rearm.Location = New System.Drawing.Point(84, 70)
        Me.D_Rearm.MaxLength = 12
        Me.D_Rearm.Name = "D_Rearm"
        Me.D_Rearm.Size = New System.Drawing.Size(56, 23)
        Me.D_Rearm.TabIndex = 122
        '
        'D_Persist
        '
        Me.D_Persist.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.D_Persist.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle

        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
End Namespace
