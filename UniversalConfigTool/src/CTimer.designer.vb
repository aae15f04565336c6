Namespace UniversalConfigTool
Partial Class CTimer
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CTimer))
        Me._FrameHorario_0 = New System.Windows.Forms.GroupBox()
        Me._Label6_0 = New System.Windows.Forms.Label()
        Me._HoraFinal_0 = New UniversalConfigTool.CustomDateTimePicker()
        Me._HoraInicio_0 = New UniversalConfigTool.CustomDateTimePicker()
        Me._Label5_0 = New System.Windows.Forms.Label()
        Me._CheckDom_0 = New UniversalConfigTool.CustomCheckBox()
        Me._CheckSab_0 = New UniversalConfigTool.CustomCheckBox()
        Me._CheckVie_0 = New UniversalConfigTool.CustomCheckBox()
        Me._CheckJue_0 = New UniversalConfigTool.CustomCheckBox()
        Me._CheckMie_0 = New UniversalConfigTool.CustomCheckBox()
        Me._CheckMar_0 = New UniversalConfigTool.CustomCheckBox()
        Me._CheckLun_0 = New UniversalConfigTool.CustomCheckBox()
        Me._HorarioHabil_0 = New UniversalConfigTool.CustomCheckBox()
        Me._FrameTimer_0 = New System.Windows.Forms.GroupBox()
        Me._FlagCombo_0 = New System.Windows.Forms.ComboBox()
        Me._FrameAcciones_0 = New System.Windows.Forms.GroupBox()
        Me._BotonEditar_0 = New System.Windows.Forms.Button()
        Me._FramePeriodo_0 = New System.Windows.Forms.GroupBox()
        Me._LabelSeg_0 = New System.Windows.Forms.Label()
        Me._Period_0 = New System.Windows.Forms.TextBox()
        Me._LabelFlag_0 = New System.Windows.Forms.Label()
        Me._TimerHabil_0 = New UniversalConfigTool.CustomCheckBox()
        Me._FrameTimer_1 = New System.Windows.Forms.GroupBox()
        Me._FlagCombo_1 = New System.Windows.Forms.ComboBox()
        Me._FrameAcciones_1 = New System.Windows.Forms.GroupBox()
        Me._BotonEditar_1 = New System.Windows.Forms.Button()
        Me._FramePeriodo_1 = New System.Windows.Forms.GroupBox()
        Me._LabelSeg_1 = New System.Windows.Forms.Label()
        Me._Period_1 = New System.Windows.Forms.TextBox()
        Me._LabelFlag_1 = New System.Windows.Forms.Label()
        Me._TimerHabil_1 = New UniversalConfigTool.CustomCheckBox()
        Me._FrameHorario_1 = New System.Windows.Forms.GroupBox()
        Me._Label6_1 = New System.Windows.Forms.Label()
        Me._HoraFinal_1 = New UniversalConfigTool.CustomDateTimePicker()
        Me._HoraInicio_1 = New UniversalConfigTool.CustomDateTimePicker()
        Me._Label5_1 = New System.Windows.Forms.Label()
        Me._CheckDom_1 = New UniversalConfigTool.CustomCheckBox()
        Me._CheckSab_1 = New UniversalConfigTool.CustomCheckBox()
        Me._CheckVie_1 = New UniversalConfigTool.CustomCheckBox()
        Me._CheckJue_1 = New UniversalConfigTool.CustomCheckBox()
        Me._CheckMie_1 = New UniversalConfigTool.CustomCheckBox()
        Me._CheckMar_1 = New UniversalConfigTool.CustomCheckBox()
        Me._CheckLun_1 = New UniversalConfigTool.CustomCheckBox()
        Me._HorarioHabil_1 = New UniversalConfigTool.CustomCheckBox()
        Me._FrameTimer_3 = New System.Windows.Forms.GroupBox()
        Me._FlagCombo_3 = New System.Windows.Forms.ComboBox()
        Me._FrameAcciones_3 = New System.Windows.Forms.GroupBox()
        Me._BotonEditar_3 = New System.Windows.Forms.Button()
        Me._FramePeriodo_3 = New System.Windows.Forms.GroupBox()
        Me._LabelSeg_3 = New System.Windows.Forms.Label()
        Me._Period_3 = New System.Windows.Forms.TextBox()
        Me._LabelFlag_3 = New System.Windows.Forms.Label()
        Me._TimerHabil_3 = New UniversalConfigTool.CustomCheckBox()
        Me._FrameHorario_3 = New System.Windows.Forms.GroupBox()
        Me._Label6_3 = New System.Windows.Forms.Label()
        Me._HoraFinal_3 = New UniversalConfigTool.CustomDateTimePicker()
        Me._HoraInicio_3 = New UniversalConfigTool.CustomDateTimePicker()
        Me._Label5_3 = New System.Windows.Forms.Label()
        Me._CheckDom_3 = New UniversalConfigTool.CustomCheckBox()
        Me._CheckSab_3 = New UniversalConfigTool.CustomCheckBox()
        Me._CheckVie_3 = New UniversalConfigTool.CustomCheckBox()
        Me._CheckJue_3 = New UniversalConfigTool.CustomCheckBox()
        Me._CheckMie_3 = New UniversalConfigTool.CustomCheckBox()
        Me._CheckMar_3 = New UniversalConfigTool.CustomCheckBox()
        Me._CheckLun_3 = New UniversalConfigTool.CustomCheckBox()
        Me._HorarioHabil_3 = New UniversalConfigTool.CustomCheckBox()
        Me._FrameTimer_2 = New System.Windows.Forms.GroupBox()
        Me._FlagCombo_2 = New System.Windows.Forms.ComboBox()
        Me._FrameAcciones_2 = New System.Windows.Forms.GroupBox()
        Me._BotonEditar_2 = New System.Windows.Forms.Button()
        Me._FramePeriodo_2 = New System.Windows.Forms.GroupBox()
        Me._LabelSeg_2 = New System.Windows.Forms.Label()
        Me._Period_2 = New System.Windows.Forms.TextBox()
        Me._LabelFlag_2 = New System.Windows.Forms.Label()
        Me._TimerHabil_2 = New UniversalConfigTool.CustomCheckBox()
        Me._FrameHorario_2 = New System.Windows.Forms.GroupBox()
        Me._Label6_2 = New System.Windows.Forms.Label()
        Me._HoraFinal_2 = New UniversalConfigTool.CustomDateTimePicker()
        Me._HoraInicio_2 = New UniversalConfigTool.CustomDateTimePicker()
        Me._Label5_2 = New System.Windows.Forms.Label()
        Me._CheckDom_2 = New UniversalConfigTool.CustomCheckBox()
        Me._CheckSab_2 = New UniversalConfigTool.CustomCheckBox()
        Me._CheckVie_2 = New UniversalConfigTool.CustomCheckBox()
        Me._CheckJue_2 = New UniversalConfigTool.CustomCheckBox()
        Me._CheckMie_2 = New UniversalConfigTool.CustomCheckBox()
        Me._CheckMar_2 = New UniversalConfigTool.CustomCheckBox()
        Me._CheckLun_2 = New UniversalConfigTool.CustomCheckBox()
        Me._HorarioHabil_2 = New UniversalConfigTool.CustomCheckBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me._FrameHorario_0.SuspendLayout()
        Me._FrameTimer_0.SuspendLayout()
        Me._FrameAcciones_0.SuspendLayout()
        Me._FramePeriodo_0.SuspendLayout()
        Me._FrameTimer_1.SuspendLayout()
        Me._FrameAcciones_1.SuspendLayout()
        Me._FramePeriodo_1.SuspendLayout()
        Me._FrameHorario_1.SuspendLayout()
        Me._FrameTimer_3.SuspendLayout()
        Me._FrameAcciones_3.SuspendLayout()
        Me._FramePeriodo_3.SuspendLayout()
        Me._FrameHorario_3.SuspendLayout()
        Me._FrameTimer_2.SuspendLayout()
        Me._FrameAcciones_2.SuspendLayout()
        Me._FramePeriodo_2.SuspendLayout()
        Me._FrameHorario_2.SuspendLayout()
        Me.SuspendLayout()
        '
        '_FrameHorario_0
        '
        Me._FrameHorario_0.BackColor = System.Drawing.Color.Transparent
        Me._FrameHorario_0.Controls.Add(Me._Label6_0)
        Me._FrameHorario_0.Controls.Add(Me._HoraFinal_0)
        Me._FrameHorario_0.Controls.Add(Me._HoraInicio_0)
        Me._FrameHorario_0.Controls.Add(Me._Label5_0)
        Me._FrameHorario_0.Controls.Add(Me._CheckDom_0)
        Me._FrameHorario_0.Controls.Add(Me._CheckSab_0)
        Me._FrameHorario_0.Controls.Add(Me._CheckVie_0)
        Me._FrameHorario_0.Controls.Add(Me._CheckJue_0)
        Me._FrameHorario_0.Controls.Add(Me._CheckMie_0)
        Me._FrameHorario_0.Controls.Add(Me._CheckMar_0)
        Me._FrameHorario_0.Controls.Add(Me._CheckLun_0)
        Me._FrameHorario_0.Controls.Add(Me._HorarioHabil_0)
        Me._FrameHorario_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._FrameHorario_0.ForeColor = System.Drawing.Color.White
        Me._FrameHorario_0.Location = New System.Drawing.Point(9, 55)
        Me._FrameHorario_0.Name = "_FrameHorario_0"
        Me._FrameHorario_0.Size = New System.Drawing.Size(346, 103)
        Me._FrameHorario_0.TabIndex = 10
        Me._FrameHorario_0.TabStop = False
        Me._FrameHorario_0.Text = "Rango horario de habilitación"
        '
        '_Label6_0
        '
        Me._Label6_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label6_0.Location = New System.Drawing.Point(184, 38)
        Me._Label6_0.Name = "_Label6_0"
        Me._Label6_0.Size = New System.Drawing.Size(48, 20)
        Me._Label6_0.TabIndex = 177
        Me._Label6_0.Text = "Final:"
        Me._Label6_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_HoraFinal_0
        '
        Me._HoraFinal_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._HoraFinal_0.CalendarTitleBackColor = System.Drawing.SystemColors.Control
        Me._HoraFinal_0.CalendarTitleForeColor = System.Drawing.SystemColors.ControlText
        Me._HoraFinal_0.CustomFormat = "HH:mm"
        Me._HoraFinal_0.Enabled = False
        Me._HoraFinal_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._HoraFinal_0.ForeColor = System.Drawing.Color.White
        Me._HoraFinal_0.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me._HoraFinal_0.Location = New System.Drawing.Point(233, 35)
        Me._HoraFinal_0.Name = "_HoraFinal_0"
        Me._HoraFinal_0.ShowUpDown = True
        Me._HoraFinal_0.Size = New System.Drawing.Size(55, 23)
        Me._HoraFinal_0.TabIndex = 176
        Me._HoraFinal_0.Value = New Date(2007, 8, 28, 0, 0, 0, 0)
        '
        '_HoraInicio_0
        '
        Me._HoraInicio_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._HoraInicio_0.CalendarTitleBackColor = System.Drawing.SystemColors.Control
        Me._HoraInicio_0.CalendarTitleForeColor = System.Drawing.SystemColors.ControlText
        Me._HoraInicio_0.CustomFormat = "HH:mm"
        Me._HoraInicio_0.Enabled = False
        Me._HoraInicio_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._HoraInicio_0.ForeColor = System.Drawing.Color.White
        Me._HoraInicio_0.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me._HoraInicio_0.Location = New System.Drawing.Point(65, 35)
        Me._HoraInicio_0.Name = "_HoraInicio_0"
        Me._HoraInicio_0.ShowUpDown = True
        Me._HoraInicio_0.Size = New System.Drawing.Size(55, 23)
        Me._HoraInicio_0.TabIndex = 175
        Me._HoraInicio_0.Value = New Date(2007, 8, 28, 0, 0, 0, 0)
        '
        '_Label5_0
        '
        Me._Label5_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_0.Location = New System.Drawing.Point(16, 38)
        Me._Label5_0.Name = "_Label5_0"
        Me._Label5_0.Size = New System.Drawing.Size(48, 20)
        Me._Label5_0.TabIndex = 19
        Me._Label5_0.Text = "Inicio:"
        Me._Label5_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_CheckDom_0
        '
        Me._CheckDom_0.AutoSize = True
        Me._CheckDom_0.BackColor = System.Drawing.Color.Transparent
        Me._CheckDom_0.Checked = True
        Me._CheckDom_0.CheckState = System.Windows.Forms.CheckState.Checked
        Me._CheckDom_0.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._CheckDom_0.FillImage = Nothing
        Me._CheckDom_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._CheckDom_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CheckDom_0.Location = New System.Drawing.Point(289, 74)
        Me._CheckDom_0.Name = "_CheckDom_0"
        Me._CheckDom_0.Size = New System.Drawing.Size(49, 19)
        Me._CheckDom_0.TabIndex = 18
        Me._CheckDom_0.Text = "Dom"
        Me._CheckDom_0.UseVisualStyleBackColor = True
        '
        '_CheckSab_0
        '
        Me._CheckSab_0.AutoSize = True
        Me._CheckSab_0.BackColor = System.Drawing.Color.Transparent
        Me._CheckSab_0.Checked = True
        Me._CheckSab_0.CheckState = System.Windows.Forms.CheckState.Checked
        Me._CheckSab_0.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._CheckSab_0.FillImage = Nothing
        Me._CheckSab_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._CheckSab_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CheckSab_0.Location = New System.Drawing.Point(243, 74)
        Me._CheckSab_0.Name = "_CheckSab_0"
        Me._CheckSab_0.Size = New System.Drawing.Size(42, 19)
        Me._CheckSab_0.TabIndex = 17
        Me._CheckSab_0.Text = "Sáb"
        Me._CheckSab_0.UseVisualStyleBackColor = True
        '
        '_CheckVie_0
        '
        Me._CheckVie_0.AutoSize = True
        Me._CheckVie_0.BackColor = System.Drawing.Color.Transparent
        Me._CheckVie_0.Checked = True
        Me._CheckVie_0.CheckState = System.Windows.Forms.CheckState.Checked
        Me._CheckVie_0.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._CheckVie_0.FillImage = Nothing
        Me._CheckVie_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._CheckVie_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CheckVie_0.Location = New System.Drawing.Point(196, 74)
        Me._CheckVie_0.Name = "_CheckVie_0"
        Me._CheckVie_0.Size = New System.Drawing.Size(39, 19)
        Me._CheckVie_0.TabIndex = 16
        Me._CheckVie_0.Text = "Vie"
        Me._CheckVie_0.UseVisualStyleBackColor = True
        '
        '_CheckJue_0
        '
        Me._CheckJue_0.AutoSize = True
        Me._CheckJue_0.BackColor = System.Drawing.Color.Transparent
        Me._CheckJue_0.Checked = True
        Me._CheckJue_0.CheckState = System.Windows.Forms.CheckState.Checked
        Me._CheckJue_0.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._CheckJue_0.FillImage = Nothing
        Me._CheckJue_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._CheckJue_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CheckJue_0.Location = New System.Drawing.Point(149, 74)
        Me._CheckJue_0.Name = "_CheckJue_0"
        Me._CheckJue_0.Size = New System.Drawing.Size(40, 19)
        Me._CheckJue_0.TabIndex = 15
        Me._CheckJue_0.Text = "Jue"
        Me._CheckJue_0.UseVisualStyleBackColor = True
        '
        '_CheckMie_0
        '
        Me._CheckMie_0.AutoSize = True
        Me._CheckMie_0.BackColor = System.Drawing.Color.Transparent
        Me._CheckMie_0.Checked = True
        Me._CheckMie_0.CheckState = System.Windows.Forms.CheckState.Checked
        Me._CheckMie_0.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._CheckMie_0.FillImage = Nothing
        Me._CheckMie_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._CheckMie_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CheckMie_0.Location = New System.Drawing.Point(103, 74)
        Me._CheckMie_0.Name = "_CheckMie_0"
        Me._CheckMie_0.Size = New System.Drawing.Size(43, 19)
        Me._CheckMie_0.TabIndex = 14
        Me._CheckMie_0.Text = "Mié"
        Me._CheckMie_0.UseVisualStyleBackColor = True
        '
        '_CheckMar_0
        '
        Me._CheckMar_0.AutoSize = True
        Me._CheckMar_0.BackColor = System.Drawing.Color.Transparent
        Me._CheckMar_0.Checked = True
        Me._CheckMar_0.CheckState = System.Windows.Forms.CheckState.Checked
        Me._CheckMar_0.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._CheckMar_0.FillImage = Nothing
        Me._CheckMar_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._CheckMar_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CheckMar_0.Location = New System.Drawing.Point(56, 74)
        Me._CheckMar_0.Name = "_CheckMar_0"
        Me._CheckMar_0.Size = New System.Drawing.Size(44, 19)
        Me._CheckMar_0.TabIndex = 13
        Me._CheckMar_0.Text = "Mar"
        Me._CheckMar_0.UseVisualStyleBackColor = True
        '
        '_CheckLun_0
        '
        Me._CheckLun_0.AutoSize = True
        Me._CheckLun_0.BackColor = System.Drawing.Color.Transparent
        Me._CheckLun_0.Checked = True
        Me._CheckLun_0.CheckState = System.Windows.Forms.CheckState.Checked
        Me._CheckLun_0.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._CheckLun_0.FillImage = Nothing
        Me._CheckLun_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._CheckLun_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CheckLun_0.Location = New System.Drawing.Point(9, 74)
        Me._CheckLun_0.Name = "_CheckLun_0"
        Me._CheckLun_0.Size = New System.Drawing.Size(36, 19)
        Me._CheckLun_0.TabIndex = 12
        Me._CheckLun_0.Text = "Lu"
        Me._CheckLun_0.UseVisualStyleBackColor = True
        '
        '_HorarioHabil_0
        '
        Me._HorarioHabil_0.AutoSize = True
        Me._HorarioHabil_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer))
        Me._HorarioHabil_0.Checked = True
        Me._HorarioHabil_0.CheckState = System.Windows.Forms.CheckState.Checked
        Me._HorarioHabil_0.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._HorarioHabil_0.FillImage = Nothing
        Me._HorarioHabil_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._HorarioHabil_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._HorarioHabil_0.Location = New System.Drawing.Point(233, 0)
        Me._HorarioHabil_0.Name = "_HorarioHabil_0"
        Me._HorarioHabil_0.Size = New System.Drawing.Size(66, 19)
        Me._HorarioHabil_0.TabIndex = 11
        Me._HorarioHabil_0.Text = "Siempre"
        Me._HorarioHabil_0.UseVisualStyleBackColor = False
        '
        '_FrameTimer_0
        '
        Me._FrameTimer_0.BackColor = System.Drawing.Color.Transparent
        Me._FrameTimer_0.BackgroundImage = CType(resources.GetObject("_FrameTimer_0.BackgroundImage"), System.Drawing.Image)
        Me._FrameTimer_0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me._FrameTimer_0.Controls.Add(Me._FlagCombo_0)
        Me._FrameTimer_0.Controls.Add(Me._FrameAcciones_0)
        Me._FrameTimer_0.Controls.Add(Me._FramePeriodo_0)
        Me._FrameTimer_0.Controls.Add(Me._LabelFlag_0)
        Me._FrameTimer_0.Controls.Add(Me._TimerHabil_0)
        Me._FrameTimer_0.Controls.Add(Me._FrameHorario_0)
        Me._FrameTimer_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._FrameTimer_0.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._FrameTimer_0.ForeColor = System.Drawing.Color.White
        Me._FrameTimer_0.Location = New System.Drawing.Point(12, 15)
        Me._FrameTimer_0.Name = "_FrameTimer_0"
        Me._FrameTimer_0.Size = New System.Drawing.Size(365, 250)
        Me._FrameTimer_0.TabIndex = 11
        Me._FrameTimer_0.TabStop = False
        Me._FrameTimer_0.Text = "Temporizador 0"
        '
        '_FlagCombo_0
        '
        Me._FlagCombo_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._FlagCombo_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._FlagCombo_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._FlagCombo_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._FlagCombo_0.ForeColor = System.Drawing.Color.White
        Me._FlagCombo_0.FormattingEnabled = True
        Me._FlagCombo_0.Location = New System.Drawing.Point(250, 21)
        Me._FlagCombo_0.Name = "_FlagCombo_0"
        Me._FlagCombo_0.Size = New System.Drawing.Size(94, 23)
        Me._FlagCombo_0.TabIndex = 18
        '
        '_FrameAcciones_0
        '
        Me._FrameAcciones_0.BackColor = System.Drawing.Color.Transparent
        Me._FrameAcciones_0.Controls.Add(Me._BotonEditar_0)
        Me._FrameAcciones_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._FrameAcciones_0.ForeColor = System.Drawing.Color.White
        Me._FrameAcciones_0.Location = New System.Drawing.Point(196, 166)
        Me._FrameAcciones_0.Name = "_FrameAcciones_0"
        Me._FrameAcciones_0.Size = New System.Drawing.Size(160, 66)
        Me._FrameAcciones_0.TabIndex = 17
        Me._FrameAcciones_0.TabStop = False
        Me._FrameAcciones_0.Text = "Acciones a ejecutar"
        '
        '_BotonEditar_0
        '
        Me._BotonEditar_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me._BotonEditar_0.BackgroundImage = CType(resources.GetObject("_BotonEditar_0.BackgroundImage"), System.Drawing.Image)
        Me._BotonEditar_0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me._BotonEditar_0.FlatAppearance.BorderSize = 0
        Me._BotonEditar_0.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._BotonEditar_0.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._BotonEditar_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._BotonEditar_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._BotonEditar_0.Location = New System.Drawing.Point(19, 23)
        Me._BotonEditar_0.Name = "_BotonEditar_0"
        Me._BotonEditar_0.Size = New System.Drawing.Size(122, 31)
        Me._BotonEditar_0.TabIndex = 0
        Me._BotonEditar_0.Text = "Editar"
        Me._BotonEditar_0.UseVisualStyleBackColor = False
        '
        '_FramePeriodo_0
        '
        Me._FramePeriodo_0.BackColor = System.Drawing.Color.Transparent
        Me._FramePeriodo_0.Controls.Add(Me._LabelSeg_0)
        Me._FramePeriodo_0.Controls.Add(Me._Period_0)
        Me._FramePeriodo_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._FramePeriodo_0.ForeColor = System.Drawing.Color.White
        Me._FramePeriodo_0.Location = New System.Drawing.Point(9, 166)
        Me._FramePeriodo_0.Name = "_FramePeriodo_0"
        Me._FramePeriodo_0.Size = New System.Drawing.Size(169, 66)
        Me._FramePeriodo_0.TabIndex = 16
        Me._FramePeriodo_0.TabStop = False
        Me._FramePeriodo_0.Text = "Periodo"
        '
        '_LabelSeg_0
        '
        Me._LabelSeg_0.AutoSize = True
        Me._LabelSeg_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelSeg_0.Location = New System.Drawing.Point(131, 28)
        Me._LabelSeg_0.Name = "_LabelSeg_0"
        Me._LabelSeg_0.Size = New System.Drawing.Size(29, 15)
        Me._LabelSeg_0.TabIndex = 16
        Me._LabelSeg_0.Text = "Seg."
        '
        '_Period_0
        '
        Me._Period_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Period_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Period_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Period_0.ForeColor = System.Drawing.Color.White
        Me._Period_0.Location = New System.Drawing.Point(19, 25)
        Me._Period_0.MaxLength = 10
        Me._Period_0.Name = "_Period_0"
        Me._Period_0.Size = New System.Drawing.Size(94, 23)
        Me._Period_0.TabIndex = 16
        '
        '_LabelFlag_0
        '
        Me._LabelFlag_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelFlag_0.Location = New System.Drawing.Point(167, 24)
        Me._LabelFlag_0.Name = "_LabelFlag_0"
        Me._LabelFlag_0.Size = New System.Drawing.Size(75, 15)
        Me._LabelFlag_0.TabIndex = 14
        Me._LabelFlag_0.Text = "Habilitar si"
        Me._LabelFlag_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_TimerHabil_0
        '
        Me._TimerHabil_0.AutoSize = True
        Me._TimerHabil_0.BackColor = System.Drawing.Color.Transparent
        Me._TimerHabil_0.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._TimerHabil_0.FillImage = Nothing
        Me._TimerHabil_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._TimerHabil_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TimerHabil_0.Location = New System.Drawing.Point(18, 23)
        Me._TimerHabil_0.Name = "_TimerHabil_0"
        Me._TimerHabil_0.Size = New System.Drawing.Size(121, 19)
        Me._TimerHabil_0.TabIndex = 11
        Me._TimerHabil_0.Text = "Habilitar temporiz."
        Me._TimerHabil_0.UseVisualStyleBackColor = True
        '
        '_FrameTimer_1
        '
        Me._FrameTimer_1.BackColor = System.Drawing.Color.Transparent
        Me._FrameTimer_1.BackgroundImage = CType(resources.GetObject("_FrameTimer_1.BackgroundImage"), System.Drawing.Image)
        Me._FrameTimer_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me._FrameTimer_1.Controls.Add(Me._FlagCombo_1)
        Me._FrameTimer_1.Controls.Add(Me._FrameAcciones_1)
        Me._FrameTimer_1.Controls.Add(Me._FramePeriodo_1)
        Me._FrameTimer_1.Controls.Add(Me._LabelFlag_1)
        Me._FrameTimer_1.Controls.Add(Me._TimerHabil_1)
        Me._FrameTimer_1.Controls.Add(Me._FrameHorario_1)
        Me._FrameTimer_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._FrameTimer_1.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._FrameTimer_1.ForeColor = System.Drawing.Color.White
        Me._FrameTimer_1.Location = New System.Drawing.Point(392, 15)
        Me._FrameTimer_1.Name = "_FrameTimer_1"
        Me._FrameTimer_1.Size = New System.Drawing.Size(365, 250)
        Me._FrameTimer_1.TabIndex = 18
        Me._FrameTimer_1.TabStop = False
        Me._FrameTimer_1.Text = "Temporizador 1"
        '
        '_FlagCombo_1
        '
        Me._FlagCombo_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._FlagCombo_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._FlagCombo_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._FlagCombo_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._FlagCombo_1.ForeColor = System.Drawing.Color.White
        Me._FlagCombo_1.FormattingEnabled = True
        Me._FlagCombo_1.Location = New System.Drawing.Point(250, 21)
        Me._FlagCombo_1.Name = "_FlagCombo_1"
        Me._FlagCombo_1.Size = New System.Drawing.Size(94, 23)
        Me._FlagCombo_1.TabIndex = 18
        '
        '_FrameAcciones_1
        '
        Me._FrameAcciones_1.BackColor = System.Drawing.Color.Transparent
        Me._FrameAcciones_1.Controls.Add(Me._BotonEditar_1)
        Me._FrameAcciones_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._FrameAcciones_1.ForeColor = System.Drawing.Color.White
        Me._FrameAcciones_1.Location = New System.Drawing.Point(196, 166)
        Me._FrameAcciones_1.Name = "_FrameAcciones_1"
        Me._FrameAcciones_1.Size = New System.Drawing.Size(160, 66)
        Me._FrameAcciones_1.TabIndex = 17
        Me._FrameAcciones_1.TabStop = False
        Me._FrameAcciones_1.Text = "Acciones a ejecutar"
        '
        '_BotonEditar_1
        '
        Me._BotonEditar_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me._BotonEditar_1.BackgroundImage = CType(resources.GetObject("_BotonEditar_1.BackgroundImage"), System.Drawing.Image)
        Me._BotonEditar_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me._BotonEditar_1.FlatAppearance.BorderSize = 0
        Me._BotonEditar_1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._BotonEditar_1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._BotonEditar_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._BotonEditar_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._BotonEditar_1.Location = New System.Drawing.Point(19, 23)
        Me._BotonEditar_1.Name = "_BotonEditar_1"
        Me._BotonEditar_1.Size = New System.Drawing.Size(122, 31)
        Me._BotonEditar_1.TabIndex = 0
        Me._BotonEditar_1.Text = "Editar"
        Me._BotonEditar_1.UseVisualStyleBackColor = False
        '
        '_FramePeriodo_1
        '
        Me._FramePeriodo_1.BackColor = System.Drawing.Color.Transparent
        Me._FramePeriodo_1.Controls.Add(Me._LabelSeg_1)
        Me._FramePeriodo_1.Controls.Add(Me._Period_1)
        Me._FramePeriodo_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._FramePeriodo_1.ForeColor = System.Drawing.Color.White
        Me._FramePeriodo_1.Location = New System.Drawing.Point(9, 166)
        Me._FramePeriodo_1.Name = "_FramePeriodo_1"
        Me._FramePeriodo_1.Size = New System.Drawing.Size(169, 66)
        Me._FramePeriodo_1.TabIndex = 16
        Me._FramePeriodo_1.TabStop = False
        Me._FramePeriodo_1.Text = "Periodo"
        '
        '_LabelSeg_1
        '
        Me._LabelSeg_1.AutoSize = True
        Me._LabelSeg_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelSeg_1.Location = New System.Drawing.Point(131, 28)
        Me._LabelSeg_1.Name = "_LabelSeg_1"
        Me._LabelSeg_1.Size = New System.Drawing.Size(29, 15)
        Me._LabelSeg_1.TabIndex = 16
        Me._LabelSeg_1.Text = "Seg."
        '
        '_Period_1
        '
        Me._Period_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Period_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Period_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Period_1.ForeColor = System.Drawing.Color.White
        Me._Period_1.Location = New System.Drawing.Point(19, 25)
        Me._Period_1.MaxLength = 10
        Me._Period_1.Name = "_Period_1"
        Me._Period_1.Size = New System.Drawing.Size(94, 23)
        Me._Period_1.TabIndex = 16
        '
        '_LabelFlag_1
        '
        Me._LabelFlag_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelFlag_1.Location = New System.Drawing.Point(167, 24)
        Me._LabelFlag_1.Name = "_LabelFlag_1"
        Me._LabelFlag_1.Size = New System.Drawing.Size(75, 15)
        Me._LabelFlag_1.TabIndex = 14
        Me._LabelFlag_1.Text = "Habilitar si"
        Me._LabelFlag_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_TimerHabil_1
        '
        Me._TimerHabil_1.AutoSize = True
        Me._TimerHabil_1.BackColor = System.Drawing.Color.Transparent
        Me._TimerHabil_1.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._TimerHabil_1.FillImage = Nothing
        Me._TimerHabil_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._TimerHabil_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TimerHabil_1.Location = New System.Drawing.Point(18, 23)
        Me._TimerHabil_1.Name = "_TimerHabil_1"
        Me._TimerHabil_1.Size = New System.Drawing.Size(121, 19)
        Me._TimerHabil_1.TabIndex = 11
        Me._TimerHabil_1.Text = "Habilitar temporiz."
        Me._TimerHabil_1.UseVisualStyleBackColor = True
        '
        '_FrameHorario_1
        '
        Me._FrameHorario_1.BackColor = System.Drawing.Color.Transparent
        Me._FrameHorario_1.Controls.Add(Me._Label6_1)
        Me._FrameHorario_1.Controls.Add(Me._HoraFinal_1)
        Me._FrameHorario_1.Controls.Add(Me._HoraInicio_1)
        Me._FrameHorario_1.Controls.Add(Me._Label5_1)
        Me._FrameHorario_1.Controls.Add(Me._CheckDom_1)
        Me._FrameHorario_1.Controls.Add(Me._CheckSab_1)
        Me._FrameHorario_1.Controls.Add(Me._CheckVie_1)
        Me._FrameHorario_1.Controls.Add(Me._CheckJue_1)
        Me._FrameHorario_1.Controls.Add(Me._CheckMie_1)
        Me._FrameHorario_1.Controls.Add(Me._CheckMar_1)
        Me._FrameHorario_1.Controls.Add(Me._CheckLun_1)
        Me._FrameHorario_1.Controls.Add(Me._HorarioHabil_1)
        Me._FrameHorario_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._FrameHorario_1.ForeColor = System.Drawing.Color.White
        Me._FrameHorario_1.Location = New System.Drawing.Point(9, 55)
        Me._FrameHorario_1.Name = "_FrameHorario_1"
        Me._FrameHorario_1.Size = New System.Drawing.Size(346, 103)
        Me._FrameHorario_1.TabIndex = 10
        Me._FrameHorario_1.TabStop = False
        Me._FrameHorario_1.Text = "Rango horario de habilitación"
        '
        '_Label6_1
        '
        Me._Label6_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label6_1.Location = New System.Drawing.Point(184, 38)
        Me._Label6_1.Name = "_Label6_1"
        Me._Label6_1.Size = New System.Drawing.Size(48, 20)
        Me._Label6_1.TabIndex = 177
        Me._Label6_1.Text = "Final:"
        Me._Label6_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_HoraFinal_1
        '
        Me._HoraFinal_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._HoraFinal_1.CalendarTitleBackColor = System.Drawing.SystemColors.Control
        Me._HoraFinal_1.CalendarTitleForeColor = System.Drawing.SystemColors.ControlText
        Me._HoraFinal_1.CustomFormat = "HH:mm"
        Me._HoraFinal_1.Enabled = False
        Me._HoraFinal_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._HoraFinal_1.ForeColor = System.Drawing.Color.White
        Me._HoraFinal_1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me._HoraFinal_1.Location = New System.Drawing.Point(233, 35)
        Me._HoraFinal_1.Name = "_HoraFinal_1"
        Me._HoraFinal_1.ShowUpDown = True
        Me._HoraFinal_1.Size = New System.Drawing.Size(55, 23)
        Me._HoraFinal_1.TabIndex = 176
        Me._HoraFinal_1.Value = New Date(2007, 8, 28, 0, 0, 0, 0)
        '
        '_HoraInicio_1
        '
        Me._HoraInicio_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._HoraInicio_1.CalendarTitleBackColor = System.Drawing.SystemColors.Control
        Me._HoraInicio_1.CalendarTitleForeColor = System.Drawing.SystemColors.ControlText
        Me._HoraInicio_1.CustomFormat = "HH:mm"
        Me._HoraInicio_1.Enabled = False
        Me._HoraInicio_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._HoraInicio_1.ForeColor = System.Drawing.Color.White
        Me._HoraInicio_1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me._HoraInicio_1.Location = New System.Drawing.Point(65, 35)
        Me._HoraInicio_1.Name = "_HoraInicio_1"
        Me._HoraInicio_1.ShowUpDown = True
        Me._HoraInicio_1.Size = New System.Drawing.Size(55, 23)
        Me._HoraInicio_1.TabIndex = 175
        Me._HoraInicio_1.Value = New Date(2007, 8, 28, 0, 0, 0, 0)
        '
        '_Label5_1
        '
        Me._Label5_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_1.Location = New System.Drawing.Point(16, 38)
        Me._Label5_1.Name = "_Label5_1"
        Me._Label5_1.Size = New System.Drawing.Size(48, 20)
        Me._Label5_1.TabIndex = 19
        Me._Label5_1.Text = "Inicio:"
        Me._Label5_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_CheckDom_1
        '
        Me._CheckDom_1.AutoSize = True
        Me._CheckDom_1.BackColor = System.Drawing.Color.Transparent
        Me._CheckDom_1.Checked = True
        Me._CheckDom_1.CheckState = System.Windows.Forms.CheckState.Checked
        Me._CheckDom_1.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._CheckDom_1.FillImage = Nothing
        Me._CheckDom_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._CheckDom_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CheckDom_1.Location = New System.Drawing.Point(289, 74)
        Me._CheckDom_1.Name = "_CheckDom_1"
        Me._CheckDom_1.Size = New System.Drawing.Size(49, 19)
        Me._CheckDom_1.TabIndex = 18
        Me._CheckDom_1.Text = "Dom"
        Me._CheckDom_1.UseVisualStyleBackColor = True
        '
        '_CheckSab_1
        '
        Me._CheckSab_1.AutoSize = True
        Me._CheckSab_1.BackColor = System.Drawing.Color.Transparent
        Me._CheckSab_1.Checked = True
        Me._CheckSab_1.CheckState = System.Windows.Forms.CheckState.Checked
        Me._CheckSab_1.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._CheckSab_1.FillImage = Nothing
        Me._CheckSab_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._CheckSab_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CheckSab_1.Location = New System.Drawing.Point(243, 74)
        Me._CheckSab_1.Name = "_CheckSab_1"
        Me._CheckSab_1.Size = New System.Drawing.Size(42, 19)
        Me._CheckSab_1.TabIndex = 17
        Me._CheckSab_1.Text = "Sáb"
        Me._CheckSab_1.UseVisualStyleBackColor = True
        '
        '_CheckVie_1
        '
        Me._CheckVie_1.AutoSize = True
        Me._CheckVie_1.BackColor = System.Drawing.Color.Transparent
        Me._CheckVie_1.Checked = True
        Me._CheckVie_1.CheckState = System.Windows.Forms.CheckState.Checked
        Me._CheckVie_1.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._CheckVie_1.FillImage = Nothing
        Me._CheckVie_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._CheckVie_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CheckVie_1.Location = New System.Drawing.Point(196, 74)
        Me._CheckVie_1.Name = "_CheckVie_1"
        Me._CheckVie_1.Size = New System.Drawing.Size(39, 19)
        Me._CheckVie_1.TabIndex = 16
        Me._CheckVie_1.Text = "Vie"
        Me._CheckVie_1.UseVisualStyleBackColor = True
        '
        '_CheckJue_1
        '
        Me._CheckJue_1.AutoSize = True
        Me._CheckJue_1.BackColor = System.Drawing.Color.Transparent
        Me._CheckJue_1.Checked = True
        Me._CheckJue_1.CheckState = System.Windows.Forms.CheckState.Checked
        Me._CheckJue_1.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._CheckJue_1.FillImage = Nothing
        Me._CheckJue_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._CheckJue_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CheckJue_1.Location = New System.Drawing.Point(149, 74)
        Me._CheckJue_1.Name = "_CheckJue_1"
        Me._CheckJue_1.Size = New System.Drawing.Size(40, 19)
        Me._CheckJue_1.TabIndex = 15
        Me._CheckJue_1.Text = "Jue"
        Me._CheckJue_1.UseVisualStyleBackColor = True
        '
        '_CheckMie_1
        '
        Me._CheckMie_1.AutoSize = True
        Me._CheckMie_1.BackColor = System.Drawing.Color.Transparent
        Me._CheckMie_1.Checked = True
        Me._CheckMie_1.CheckState = System.Windows.Forms.CheckState.Checked
        Me._CheckMie_1.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._CheckMie_1.FillImage = Nothing
        Me._CheckMie_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._CheckMie_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CheckMie_1.Location = New System.Drawing.Point(103, 74)
        Me._CheckMie_1.Name = "_CheckMie_1"
        Me._CheckMie_1.Size = New System.Drawing.Size(43, 19)
        Me._CheckMie_1.TabIndex = 14
        Me._CheckMie_1.Text = "Mié"
        Me._CheckMie_1.UseVisualStyleBackColor = True
        '
        '_CheckMar_1
        '
        Me._CheckMar_1.AutoSize = True
        Me._CheckMar_1.BackColor = System.Drawing.Color.Transparent
        Me._CheckMar_1.Checked = True
        Me._CheckMar_1.CheckState = System.Windows.Forms.CheckState.Checked
        Me._CheckMar_1.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._CheckMar_1.FillImage = Nothing
        Me._CheckMar_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._CheckMar_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CheckMar_1.Location = New System.Drawing.Point(56, 74)
        Me._CheckMar_1.Name = "_CheckMar_1"
        Me._CheckMar_1.Size = New System.Drawing.Size(44, 19)
        Me._CheckMar_1.TabIndex = 13
        Me._CheckMar_1.Text = "Mar"
        Me._CheckMar_1.UseVisualStyleBackColor = True
        '
        '_CheckLun_1
        '
        Me._CheckLun_1.AutoSize = True
        Me._CheckLun_1.BackColor = System.Drawing.Color.Transparent
        Me._CheckLun_1.Checked = True
        Me._CheckLun_1.CheckState = System.Windows.Forms.CheckState.Checked
        Me._CheckLun_1.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._CheckLun_1.FillImage = Nothing
        Me._CheckLun_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._CheckLun_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CheckLun_1.Location = New System.Drawing.Point(9, 74)
        Me._CheckLun_1.Name = "_CheckLun_1"
        Me._CheckLun_1.Size = New System.Drawing.Size(36, 19)
        Me._CheckLun_1.TabIndex = 12
        Me._CheckLun_1.Text = "Lu"
        Me._CheckLun_1.UseVisualStyleBackColor = True
        '
        '_HorarioHabil_1
        '
        Me._HorarioHabil_1.AutoSize = True
        Me._HorarioHabil_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer))
        Me._HorarioHabil_1.Checked = True
        Me._HorarioHabil_1.CheckState = System.Windows.Forms.CheckState.Checked
        Me._HorarioHabil_1.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._HorarioHabil_1.FillImage = Nothing
        Me._HorarioHabil_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._HorarioHabil_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._HorarioHabil_1.Location = New System.Drawing.Point(233, 0)
        Me._HorarioHabil_1.Name = "_HorarioHabil_1"
        Me._HorarioHabil_1.Size = New System.Drawing.Size(66, 19)
        Me._HorarioHabil_1.TabIndex = 11
        Me._HorarioHabil_1.Text = "Siempre"
        Me._HorarioHabil_1.UseVisualStyleBackColor = False
        '
        '_FrameTimer_3
        '
        Me._FrameTimer_3.BackColor = System.Drawing.Color.Transparent
        Me._FrameTimer_3.BackgroundImage = CType(resources.GetObject("_FrameTimer_3.BackgroundImage"), System.Drawing.Image)
        Me._FrameTimer_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me._FrameTimer_3.Controls.Add(Me._FlagCombo_3)
        Me._FrameTimer_3.Controls.Add(Me._FrameAcciones_3)
        Me._FrameTimer_3.Controls.Add(Me._FramePeriodo_3)
        Me._FrameTimer_3.Controls.Add(Me._LabelFlag_3)
        Me._FrameTimer_3.Controls.Add(Me._TimerHabil_3)
        Me._FrameTimer_3.Controls.Add(Me._FrameHorario_3)
        Me._FrameTimer_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._FrameTimer_3.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._FrameTimer_3.ForeColor = System.Drawing.Color.White
        Me._FrameTimer_3.Location = New System.Drawing.Point(392, 288)
        Me._FrameTimer_3.Name = "_FrameTimer_3"
        Me._FrameTimer_3.Size = New System.Drawing.Size(365, 250)
        Me._FrameTimer_3.TabIndex = 20
        Me._FrameTimer_3.TabStop = False
        Me._FrameTimer_3.Text = "Temporizador 3"
        '
        '_FlagCombo_3
        '
        Me._FlagCombo_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._FlagCombo_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._FlagCombo_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._FlagCombo_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._FlagCombo_3.ForeColor = System.Drawing.Color.White
        Me._FlagCombo_3.FormattingEnabled = True
        Me._FlagCombo_3.Location = New System.Drawing.Point(250, 21)
        Me._FlagCombo_3.Name = "_FlagCombo_3"
        Me._FlagCombo_3.Size = New System.Drawing.Size(94, 23)
        Me._FlagCombo_3.TabIndex = 19
        '
        '_FrameAcciones_3
        '
        Me._FrameAcciones_3.BackColor = System.Drawing.Color.Transparent
        Me._FrameAcciones_3.Controls.Add(Me._BotonEditar_3)
        Me._FrameAcciones_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._FrameAcciones_3.ForeColor = System.Drawing.Color.White
        Me._FrameAcciones_3.Location = New System.Drawing.Point(196, 166)
        Me._FrameAcciones_3.Name = "_FrameAcciones_3"
        Me._FrameAcciones_3.Size = New System.Drawing.Size(160, 66)
        Me._FrameAcciones_3.TabIndex = 17
        Me._FrameAcciones_3.TabStop = False
        Me._FrameAcciones_3.Text = "Acciones a ejecutar"
        '
        '_BotonEditar_3
        '
        Me._BotonEditar_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me._BotonEditar_3.BackgroundImage = CType(resources.GetObject("_BotonEditar_3.BackgroundImage"), System.Drawing.Image)
        Me._BotonEditar_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me._BotonEditar_3.FlatAppearance.BorderSize = 0
        Me._BotonEditar_3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._BotonEditar_3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._BotonEditar_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._BotonEditar_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._BotonEditar_3.Location = New System.Drawing.Point(19, 23)
        Me._BotonEditar_3.Name = "_BotonEditar_3"
        Me._BotonEditar_3.Size = New System.Drawing.Size(122, 31)
        Me._BotonEditar_3.TabIndex = 0
        Me._BotonEditar_3.Text = "Editar"
        Me._BotonEditar_3.UseVisualStyleBackColor = False
        '
        '_FramePeriodo_3
        '
        Me._FramePeriodo_3.BackColor = System.Drawing.Color.Transparent
        Me._FramePeriodo_3.Controls.Add(Me._LabelSeg_3)
        Me._FramePeriodo_3.Controls.Add(Me._Period_3)
        Me._FramePeriodo_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._FramePeriodo_3.ForeColor = System.Drawing.Color.White
        Me._FramePeriodo_3.Location = New System.Drawing.Point(9, 166)
        Me._FramePeriodo_3.Name = "_FramePeriodo_3"
        Me._FramePeriodo_3.Size = New System.Drawing.Size(169, 66)
        Me._FramePeriodo_3.TabIndex = 16
        Me._FramePeriodo_3.TabStop = False
        Me._FramePeriodo_3.Text = "Periodo"
        '
        '_LabelSeg_3
        '
        Me._LabelSeg_3.AutoSize = True
        Me._LabelSeg_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelSeg_3.Location = New System.Drawing.Point(131, 28)
        Me._LabelSeg_3.Name = "_LabelSeg_3"
        Me._LabelSeg_3.Size = New System.Drawing.Size(29, 15)
        Me._LabelSeg_3.TabIndex = 16
        Me._LabelSeg_3.Text = "Seg."
        '
        '_Period_3
        '
        Me._Period_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Period_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Period_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Period_3.ForeColor = System.Drawing.Color.White
        Me._Period_3.Location = New System.Drawing.Point(19, 25)
        Me._Period_3.MaxLength = 10
        Me._Period_3.Name = "_Period_3"
        Me._Period_3.Size = New System.Drawing.Size(94, 23)
        Me._Period_3.TabIndex = 16
        '
        '_LabelFlag_3
        '
        Me._LabelFlag_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelFlag_3.Location = New System.Drawing.Point(167, 24)
        Me._LabelFlag_3.Name = "_LabelFlag_3"
        Me._LabelFlag_3.Size = New System.Drawing.Size(75, 15)
        Me._LabelFlag_3.TabIndex = 14
        Me._LabelFlag_3.Text = "Habilitar si"
        Me._LabelFlag_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_TimerHabil_3
        '
        Me._TimerHabil_3.AutoSize = True
        Me._TimerHabil_3.BackColor = System.Drawing.Color.Transparent
        Me._TimerHabil_3.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._TimerHabil_3.FillImage = Nothing
        Me._TimerHabil_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._TimerHabil_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TimerHabil_3.Location = New System.Drawing.Point(18, 23)
        Me._TimerHabil_3.Name = "_TimerHabil_3"
        Me._TimerHabil_3.Size = New System.Drawing.Size(121, 19)
        Me._TimerHabil_3.TabIndex = 11
        Me._TimerHabil_3.Text = "Habilitar temporiz."
        Me._TimerHabil_3.UseVisualStyleBackColor = True
        '
        '_FrameHorario_3
        '
        Me._FrameHorario_3.BackColor = System.Drawing.Color.Transparent
        Me._FrameHorario_3.Controls.Add(Me._Label6_3)
        Me._FrameHorario_3.Controls.Add(Me._HoraFinal_3)
        Me._FrameHorario_3.Controls.Add(Me._HoraInicio_3)
        Me._FrameHorario_3.Controls.Add(Me._Label5_3)
        Me._FrameHorario_3.Controls.Add(Me._CheckDom_3)
        Me._FrameHorario_3.Controls.Add(Me._CheckSab_3)
        Me._FrameHorario_3.Controls.Add(Me._CheckVie_3)
        Me._FrameHorario_3.Controls.Add(Me._CheckJue_3)
        Me._FrameHorario_3.Controls.Add(Me._CheckMie_3)
        Me._FrameHorario_3.Controls.Add(Me._CheckMar_3)
        Me._FrameHorario_3.Controls.Add(Me._CheckLun_3)
        Me._FrameHorario_3.Controls.Add(Me._HorarioHabil_3)
        Me._FrameHorario_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._FrameHorario_3.ForeColor = System.Drawing.Color.White
        Me._FrameHorario_3.Location = New System.Drawing.Point(9, 55)
        Me._FrameHorario_3.Name = "_FrameHorario_3"
        Me._FrameHorario_3.Size = New System.Drawing.Size(346, 103)
        Me._FrameHorario_3.TabIndex = 10
        Me._FrameHorario_3.TabStop = False
        Me._FrameHorario_3.Text = "Rango horario de habilitación"
        '
        '_Label6_3
        '
        Me._Label6_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label6_3.Location = New System.Drawing.Point(184, 38)
        Me._Label6_3.Name = "_Label6_3"
        Me._Label6_3.Size = New System.Drawing.Size(48, 20)
        Me._Label6_3.TabIndex = 177
        Me._Label6_3.Text = "Final:"
        Me._Label6_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_HoraFinal_3
        '
        Me._HoraFinal_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._HoraFinal_3.CalendarTitleBackColor = System.Drawing.SystemColors.Control
        Me._HoraFinal_3.CalendarTitleForeColor = System.Drawing.SystemColors.ControlText
        Me._HoraFinal_3.CustomFormat = "HH:mm"
        Me._HoraFinal_3.Enabled = False
        Me._HoraFinal_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._HoraFinal_3.ForeColor = System.Drawing.Color.White
        Me._HoraFinal_3.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me._HoraFinal_3.Location = New System.Drawing.Point(233, 35)
        Me._HoraFinal_3.Name = "_HoraFinal_3"
        Me._HoraFinal_3.ShowUpDown = True
        Me._HoraFinal_3.Size = New System.Drawing.Size(55, 23)
        Me._HoraFinal_3.TabIndex = 176
        Me._HoraFinal_3.Value = New Date(2007, 8, 28, 0, 0, 0, 0)
        '
        '_HoraInicio_3
        '
        Me._HoraInicio_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._HoraInicio_3.CalendarTitleBackColor = System.Drawing.SystemColors.Control
        Me._HoraInicio_3.CalendarTitleForeColor = System.Drawing.SystemColors.ControlText
        Me._HoraInicio_3.CustomFormat = "HH:mm"
        Me._HoraInicio_3.Enabled = False
        Me._HoraInicio_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._HoraInicio_3.ForeColor = System.Drawing.Color.White
        Me._HoraInicio_3.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me._HoraInicio_3.Location = New System.Drawing.Point(65, 35)
        Me._HoraInicio_3.Name = "_HoraInicio_3"
        Me._HoraInicio_3.ShowUpDown = True
        Me._HoraInicio_3.Size = New System.Drawing.Size(55, 23)
        Me._HoraInicio_3.TabIndex = 175
        Me._HoraInicio_3.Value = New Date(2007, 8, 28, 0, 0, 0, 0)
        '
        '_Label5_3
        '
        Me._Label5_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_3.Location = New System.Drawing.Point(16, 38)
        Me._Label5_3.Name = "_Label5_3"
        Me._Label5_3.Size = New System.Drawing.Size(48, 20)
        Me._Label5_3.TabIndex = 19
        Me._Label5_3.Text = "Inicio:"
        Me._Label5_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_CheckDom_3
        '
        Me._CheckDom_3.AutoSize = True
        Me._CheckDom_3.BackColor = System.Drawing.Color.Transparent
        Me._CheckDom_3.Checked = True
        Me._CheckDom_3.CheckState = System.Windows.Forms.CheckState.Checked
        Me._CheckDom_3.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._CheckDom_3.FillImage = Nothing
        Me._CheckDom_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._CheckDom_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CheckDom_3.Location = New System.Drawing.Point(289, 74)
        Me._CheckDom_3.Name = "_CheckDom_3"
        Me._CheckDom_3.Size = New System.Drawing.Size(49, 19)
        Me._CheckDom_3.TabIndex = 18
        Me._CheckDom_3.Text = "Dom"
        Me._CheckDom_3.UseVisualStyleBackColor = True
        '
        '_CheckSab_3
        '
        Me._CheckSab_3.AutoSize = True
        Me._CheckSab_3.BackColor = System.Drawing.Color.Transparent
        Me._CheckSab_3.Checked = True
        Me._CheckSab_3.CheckState = System.Windows.Forms.CheckState.Checked
        Me._CheckSab_3.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._CheckSab_3.FillImage = Nothing
        Me._CheckSab_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._CheckSab_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CheckSab_3.Location = New System.Drawing.Point(243, 74)
        Me._CheckSab_3.Name = "_CheckSab_3"
        Me._CheckSab_3.Size = New System.Drawing.Size(42, 19)
        Me._CheckSab_3.TabIndex = 17
        Me._CheckSab_3.Text = "Sáb"
        Me._CheckSab_3.UseVisualStyleBackColor = True
        '
        '_CheckVie_3
        '
        Me._CheckVie_3.AutoSize = True
        Me._CheckVie_3.BackColor = System.Drawing.Color.Transparent
        Me._CheckVie_3.Checked = True
        Me._CheckVie_3.CheckState = System.Windows.Forms.CheckState.Checked
        Me._CheckVie_3.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._CheckVie_3.FillImage = Nothing
        Me._CheckVie_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._CheckVie_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CheckVie_3.Location = New System.Drawing.Point(196, 74)
        Me._CheckVie_3.Name = "_CheckVie_3"
        Me._CheckVie_3.Size = New System.Drawing.Size(39, 19)
        Me._CheckVie_3.TabIndex = 16
        Me._CheckVie_3.Text = "Vie"
        Me._CheckVie_3.UseVisualStyleBackColor = True
        '
        '_CheckJue_3
        '
        Me._CheckJue_3.AutoSize = True
        Me._CheckJue_3.BackColor = System.Drawing.Color.Transparent
        Me._CheckJue_3.Checked = True
        Me._CheckJue_3.CheckState = System.Windows.Forms.CheckState.Checked
        Me._CheckJue_3.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._CheckJue_3.FillImage = Nothing
        Me._CheckJue_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._CheckJue_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CheckJue_3.Location = New System.Drawing.Point(149, 74)
        Me._CheckJue_3.Name = "_CheckJue_3"
        Me._CheckJue_3.Size = New System.Drawing.Size(40, 19)
        Me._CheckJue_3.TabIndex = 15
        Me._CheckJue_3.Text = "Jue"
        Me._CheckJue_3.UseVisualStyleBackColor = True
        '
        '_CheckMie_3
        '
        Me._CheckMie_3.AutoSize = True
        Me._CheckMie_3.BackColor = System.Drawing.Color.Transparent
        Me._CheckMie_3.Checked = True
        Me._CheckMie_3.CheckState = System.Windows.Forms.CheckState.Checked
        Me._CheckMie_3.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._CheckMie_3.FillImage = Nothing
        Me._CheckMie_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._CheckMie_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CheckMie_3.Location = New System.Drawing.Point(103, 74)
        Me._CheckMie_3.Name = "_CheckMie_3"
        Me._CheckMie_3.Size = New System.Drawing.Size(43, 19)
        Me._CheckMie_3.TabIndex = 14
        Me._CheckMie_3.Text = "Mié"
        Me._CheckMie_3.UseVisualStyleBackColor = True
        '
        '_CheckMar_3
        '
        Me._CheckMar_3.AutoSize = True
        Me._CheckMar_3.BackColor = System.Drawing.Color.Transparent
        Me._CheckMar_3.Checked = True
        Me._CheckMar_3.CheckState = System.Windows.Forms.CheckState.Checked
        Me._CheckMar_3.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._CheckMar_3.FillImage = Nothing
        Me._CheckMar_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._CheckMar_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CheckMar_3.Location = New System.Drawing.Point(56, 74)
        Me._CheckMar_3.Name = "_CheckMar_3"
        Me._CheckMar_3.Size = New System.Drawing.Size(44, 19)
        Me._CheckMar_3.TabIndex = 13
        Me._CheckMar_3.Text = "Mar"
        Me._CheckMar_3.UseVisualStyleBackColor = True
        '
        '_CheckLun_3
        '
        Me._CheckLun_3.AutoSize = True
        Me._CheckLun_3.BackColor = System.Drawing.Color.Transparent
        Me._CheckLun_3.Checked = True
        Me._CheckLun_3.CheckState = System.Windows.Forms.CheckState.Checked
        Me._CheckLun_3.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._CheckLun_3.FillImage = Nothing
        Me._CheckLun_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._CheckLun_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CheckLun_3.Location = New System.Drawing.Point(9, 74)
        Me._CheckLun_3.Name = "_CheckLun_3"
        Me._CheckLun_3.Size = New System.Drawing.Size(36, 19)
        Me._CheckLun_3.TabIndex = 12
        Me._CheckLun_3.Text = "Lu"
        Me._CheckLun_3.UseVisualStyleBackColor = True
        '
        '_HorarioHabil_3
        '
        Me._HorarioHabil_3.AutoSize = True
        Me._HorarioHabil_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer))
        Me._HorarioHabil_3.Checked = True
        Me._HorarioHabil_3.CheckState = System.Windows.Forms.CheckState.Checked
        Me._HorarioHabil_3.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._HorarioHabil_3.FillImage = Nothing
        Me._HorarioHabil_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._HorarioHabil_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._HorarioHabil_3.Location = New System.Drawing.Point(233, 0)
        Me._HorarioHabil_3.Name = "_HorarioHabil_3"
        Me._HorarioHabil_3.Size = New System.Drawing.Size(66, 19)
        Me._HorarioHabil_3.TabIndex = 11
        Me._HorarioHabil_3.Text = "Siempre"
        Me._HorarioHabil_3.UseVisualStyleBackColor = False
        '
        '_FrameTimer_2
        '
        Me._FrameTimer_2.BackColor = System.Drawing.Color.Transparent
        Me._FrameTimer_2.BackgroundImage = CType(resources.GetObject("_FrameTimer_2.BackgroundImage"), System.Drawing.Image)
        Me._FrameTimer_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me._FrameTimer_2.Controls.Add(Me._FlagCombo_2)
        Me._FrameTimer_2.Controls.Add(Me._FrameAcciones_2)
        Me._FrameTimer_2.Controls.Add(Me._FramePeriodo_2)
        Me._FrameTimer_2.Controls.Add(Me._LabelFlag_2)
        Me._FrameTimer_2.Controls.Add(Me._TimerHabil_2)
        Me._FrameTimer_2.Controls.Add(Me._FrameHorario_2)
        Me._FrameTimer_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._FrameTimer_2.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._FrameTimer_2.ForeColor = System.Drawing.Color.White
        Me._FrameTimer_2.Location = New System.Drawing.Point(12, 288)
        Me._FrameTimer_2.Name = "_FrameTimer_2"
        Me._FrameTimer_2.Size = New System.Drawing.Size(365, 250)
        Me._FrameTimer_2.TabIndex = 19
        Me._FrameTimer_2.TabStop = False
        Me._FrameTimer_2.Text = "Temporizador 2"
        '
        '_FlagCombo_2
        '
        Me._FlagCombo_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._FlagCombo_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._FlagCombo_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._FlagCombo_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._FlagCombo_2.ForeColor = System.Drawing.Color.White
        Me._FlagCombo_2.FormattingEnabled = True
        Me._FlagCombo_2.Location = New System.Drawing.Point(250, 21)
        Me._FlagCombo_2.Name = "_FlagCombo_2"
        Me._FlagCombo_2.Size = New System.Drawing.Size(94, 23)
        Me._FlagCombo_2.TabIndex = 19
        '
        '_FrameAcciones_2
        '
        Me._FrameAcciones_2.BackColor = System.Drawing.Color.Transparent
        Me._FrameAcciones_2.Controls.Add(Me._BotonEditar_2)
        Me._FrameAcciones_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._FrameAcciones_2.ForeColor = System.Drawing.Color.White
        Me._FrameAcciones_2.Location = New System.Drawing.Point(196, 166)
        Me._FrameAcciones_2.Name = "_FrameAcciones_2"
        Me._FrameAcciones_2.Size = New System.Drawing.Size(160, 66)
        Me._FrameAcciones_2.TabIndex = 17
        Me._FrameAcciones_2.TabStop = False
        Me._FrameAcciones_2.Text = "Acciones a ejecutar"
        '
        '_BotonEditar_2
        '
        Me._BotonEditar_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me._BotonEditar_2.BackgroundImage = CType(resources.GetObject("_BotonEditar_2.BackgroundImage"), System.Drawing.Image)
        Me._BotonEditar_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me._BotonEditar_2.FlatAppearance.BorderSize = 0
        Me._BotonEditar_2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._BotonEditar_2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._BotonEditar_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._BotonEditar_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._BotonEditar_2.Location = New System.Drawing.Point(19, 23)
        Me._BotonEditar_2.Name = "_BotonEditar_2"
        Me._BotonEditar_2.Size = New System.Drawing.Size(122, 31)
        Me._BotonEditar_2.TabIndex = 0
        Me._BotonEditar_2.Text = "Editar"
        Me._BotonEditar_2.UseVisualStyleBackColor = False
        '
        '_FramePeriodo_2
        '
        Me._FramePeriodo_2.BackColor = System.Drawing.Color.Transparent
        Me._FramePeriodo_2.Controls.Add(Me._LabelSeg_2)
        Me._FramePeriodo_2.Controls.Add(Me._Period_2)
        Me._FramePeriodo_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._FramePeriodo_2.ForeColor = System.Drawing.Color.White
        Me._FramePeriodo_2.Location = New System.Drawing.Point(9, 166)
        Me._FramePeriodo_2.Name = "_FramePeriodo_2"
        Me._FramePeriodo_2.Size = New System.Drawing.Size(169, 66)
        Me._FramePeriodo_2.TabIndex = 16
        Me._FramePeriodo_2.TabStop = False
        Me._FramePeriodo_2.Text = "Periodo"
        '
        '_LabelSeg_2
        '
        Me._LabelSeg_2.AutoSize = True
        Me._LabelSeg_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelSeg_2.Location = New System.Drawing.Point(131, 28)
        Me._LabelSeg_2.Name = "_LabelSeg_2"
        Me._LabelSeg_2.Size = New System.Drawing.Size(29, 15)
        Me._LabelSeg_2.TabIndex = 16
        Me._LabelSeg_2.Text = "Seg."
        '
        '_Period_2
        '
        Me._Period_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Period_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Period_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Period_2.ForeColor = System.Drawing.Color.White
        Me._Period_2.Location = New System.Drawing.Point(19, 25)
        Me._Period_2.MaxLength = 10
        Me._Period_2.Name = "_Period_2"
        Me._Period_2.Size = New System.Drawing.Size(94, 23)
        Me._Period_2.TabIndex = 16
        '
        '_LabelFlag_2
        '
        Me._LabelFlag_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelFlag_2.Location = New System.Drawing.Point(167, 24)
        Me._LabelFlag_2.Name = "_LabelFlag_2"
        Me._LabelFlag_2.Size = New System.Drawing.Size(75, 15)
        Me._LabelFlag_2.TabIndex = 14
        Me._LabelFlag_2.Text = "Habilitar si"
        Me._LabelFlag_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_TimerHabil_2
        '
        Me._TimerHabil_2.AutoSize = True
        Me._TimerHabil_2.BackColor = System.Drawing.Color.Transparent
        Me._TimerHabil_2.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._TimerHabil_2.FillImage = Nothing
        Me._TimerHabil_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._TimerHabil_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TimerHabil_2.Location = New System.Drawing.Point(18, 23)
        Me._TimerHabil_2.Name = "_TimerHabil_2"
        Me._TimerHabil_2.Size = New System.Drawing.Size(121, 19)
        Me._TimerHabil_2.TabIndex = 11
        Me._TimerHabil_2.Text = "Habilitar temporiz."
        Me._TimerHabil_2.UseVisualStyleBackColor = True
        '
        '_FrameHorario_2
        '
        Me._FrameHorario_2.BackColor = System.Drawing.Color.Transparent
        Me._FrameHorario_2.Controls.Add(Me._Label6_2)
        Me._FrameHorario_2.Controls.Add(Me._HoraFinal_2)
        Me._FrameHorario_2.Controls.Add(Me._HoraInicio_2)
        Me._FrameHorario_2.Controls.Add(Me._Label5_2)
        Me._FrameHorario_2.Controls.Add(Me._CheckDom_2)
        Me._FrameHorario_2.Controls.Add(Me._CheckSab_2)
        Me._FrameHorario_2.Controls.Add(Me._CheckVie_2)
        Me._FrameHorario_2.Controls.Add(Me._CheckJue_2)
        Me._FrameHorario_2.Controls.Add(Me._CheckMie_2)
        Me._FrameHorario_2.Controls.Add(Me._CheckMar_2)
        Me._FrameHorario_2.Controls.Add(Me._CheckLun_2)
        Me._FrameHorario_2.Controls.Add(Me._HorarioHabil_2)
        Me._FrameHorario_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._FrameHorario_2.ForeColor = System.Drawing.Color.White
        Me._FrameHorario_2.Location = New System.Drawing.Point(9, 55)
        Me._FrameHorario_2.Name = "_FrameHorario_2"
        Me._FrameHorario_2.Size = New System.Drawing.Size(346, 103)
        Me._FrameHorario_2.TabIndex = 10
        Me._FrameHorario_2.TabStop = False
        Me._FrameHorario_2.Text = "Rango horario de habilitación"
        '
        '_Label6_2
        '
        Me._Label6_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label6_2.Location = New System.Drawing.Point(184, 38)
        Me._Label6_2.Name = "_Label6_2"
        Me._Label6_2.Size = New System.Drawing.Size(48, 20)
        Me._Label6_2.TabIndex = 177
        Me._Label6_2.Text = "Final:"
        Me._Label6_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_HoraFinal_2
        '
        Me._HoraFinal_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._HoraFinal_2.CalendarTitleBackColor = System.Drawing.SystemColors.Control
        Me._HoraFinal_2.CalendarTitleForeColor = System.Drawing.SystemColors.ControlText
        Me._HoraFinal_2.CustomFormat = "HH:mm"
        Me._HoraFinal_2.Enabled = False
        Me._HoraFinal_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._HoraFinal_2.ForeColor = System.Drawing.Color.White
        Me._HoraFinal_2.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me._HoraFinal_2.Location = New System.Drawing.Point(233, 35)
        Me._HoraFinal_2.Name = "_HoraFinal_2"
        Me._HoraFinal_2.ShowUpDown = True
        Me._HoraFinal_2.Size = New System.Drawing.Size(55, 23)
        Me._HoraFinal_2.TabIndex = 176
        Me._HoraFinal_2.Value = New Date(2007, 8, 28, 0, 0, 0, 0)
        '
        '_HoraInicio_2
        '
        Me._HoraInicio_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._HoraInicio_2.CalendarTitleBackColor = System.Drawing.SystemColors.Control
        Me._HoraInicio_2.CalendarTitleForeColor = System.Drawing.SystemColors.ControlText
        Me._HoraInicio_2.CustomFormat = "HH:mm"
        Me._HoraInicio_2.Enabled = False
        Me._HoraInicio_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._HoraInicio_2.ForeColor = System.Drawing.Color.White
        Me._HoraInicio_2.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me._HoraInicio_2.Location = New System.Drawing.Point(65, 35)
        Me._HoraInicio_2.Name = "_HoraInicio_2"
        Me._HoraInicio_2.ShowUpDown = True
        Me._HoraInicio_2.Size = New System.Drawing.Size(55, 23)
        Me._HoraInicio_2.TabIndex = 175
        Me._HoraInicio_2.Value = New Date(2007, 8, 28, 0, 0, 0, 0)
        '
        '_Label5_2
        '
        Me._Label5_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_2.Location = New System.Drawing.Point(16, 38)
        Me._Label5_2.Name = "_Label5_2"
        Me._Label5_2.Size = New System.Drawing.Size(48, 20)
        Me._Label5_2.TabIndex = 19
        Me._Label5_2.Text = "Inicio:"
        Me._Label5_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_CheckDom_2
        '
        Me._CheckDom_2.AutoSize = True
        Me._CheckDom_2.BackColor = System.Drawing.Color.Transparent
        Me._CheckDom_2.Checked = True
        Me._CheckDom_2.CheckState = System.Windows.Forms.CheckState.Checked
        Me._CheckDom_2.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._CheckDom_2.FillImage = Nothing
        Me._CheckDom_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._CheckDom_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CheckDom_2.Location = New System.Drawing.Point(289, 74)
        Me._CheckDom_2.Name = "_CheckDom_2"
        Me._CheckDom_2.Size = New System.Drawing.Size(49, 19)
        Me._CheckDom_2.TabIndex = 18
        Me._CheckDom_2.Text = "Dom"
        Me._CheckDom_2.UseVisualStyleBackColor = True
        '
        '_CheckSab_2
        '
        Me._CheckSab_2.AutoSize = True
        Me._CheckSab_2.BackColor = System.Drawing.Color.Transparent
        Me._CheckSab_2.Checked = True
        Me._CheckSab_2.CheckState = System.Windows.Forms.CheckState.Checked
        Me._CheckSab_2.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._CheckSab_2.FillImage = Nothing
        Me._CheckSab_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._CheckSab_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CheckSab_2.Location = New System.Drawing.Point(243, 74)
        Me._CheckSab_2.Name = "_CheckSab_2"
        Me._CheckSab_2.Size = New System.Drawing.Size(42, 19)
        Me._CheckSab_2.TabIndex = 17
        Me._CheckSab_2.Text = "Sáb"
        Me._CheckSab_2.UseVisualStyleBackColor = True
        '
        '_CheckVie_2
        '
        Me._CheckVie_2.AutoSize = True
        Me._CheckVie_2.BackColor = System.Drawing.Color.Transparent
        Me._CheckVie_2.Checked = True
        Me._CheckVie_2.CheckState = System.Windows.Forms.CheckState.Checked
        Me._CheckVie_2.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._CheckVie_2.FillImage = Nothing
        Me._CheckVie_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._CheckVie_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CheckVie_2.Location = New System.Drawing.Point(196, 74)
        Me._CheckVie_2.Name = "_CheckVie_2"
        Me._CheckVie_2.Size = New System.Drawing.Size(39, 19)
        Me._CheckVie_2.TabIndex = 16
        Me._CheckVie_2.Text = "Vie"
        Me._CheckVie_2.UseVisualStyleBackColor = True
        '
        '_CheckJue_2
        '
        Me._CheckJue_2.AutoSize = True
        Me._CheckJue_2.BackColor = System.Drawing.Color.Transparent
        Me._CheckJue_2.Checked = True
        Me._CheckJue_2.CheckState = System.Windows.Forms.CheckState.Checked
        Me._CheckJue_2.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._CheckJue_2.FillImage = Nothing
        Me._CheckJue_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._CheckJue_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CheckJue_2.Location = New System.Drawing.Point(149, 74)
        Me._CheckJue_2.Name = "_CheckJue_2"
        Me._CheckJue_2.Size = New System.Drawing.Size(40, 19)
        Me._CheckJue_2.TabIndex = 15
        Me._CheckJue_2.Text = "Jue"
        Me._CheckJue_2.UseVisualStyleBackColor = True
        '
        '_CheckMie_2
        '
        Me._CheckMie_2.AutoSize = True
        Me._CheckMie_2.BackColor = System.Drawing.Color.Transparent
        Me._CheckMie_2.Checked = True
        Me._CheckMie_2.CheckState = System.Windows.Forms.CheckState.Checked
        Me._CheckMie_2.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._CheckMie_2.FillImage = Nothing
        Me._CheckMie_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._CheckMie_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CheckMie_2.Location = New System.Drawing.Point(103, 74)
        Me._CheckMie_2.Name = "_CheckMie_2"
        Me._CheckMie_2.Size = New System.Drawing.Size(43, 19)
        Me._CheckMie_2.TabIndex = 14
        Me._CheckMie_2.Text = "Mié"
        Me._CheckMie_2.UseVisualStyleBackColor = True
        '
        '_CheckMar_2
        '
        Me._CheckMar_2.AutoSize = True
        Me._CheckMar_2.BackColor = System.Drawing.Color.Transparent
        Me._CheckMar_2.Checked = True
        Me._CheckMar_2.CheckState = System.Windows.Forms.CheckState.Checked
        Me._CheckMar_2.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._CheckMar_2.FillImage = Nothing
        Me._CheckMar_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._CheckMar_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CheckMar_2.Location = New System.Drawing.Point(56, 74)
        Me._CheckMar_2.Name = "_CheckMar_2"
        Me._CheckMar_2.Size = New System.Drawing.Size(44, 19)
        Me._CheckMar_2.TabIndex = 13
        Me._CheckMar_2.Text = "Mar"
        Me._CheckMar_2.UseVisualStyleBackColor = True
        '
        '_CheckLun_2
        '
        Me._CheckLun_2.AutoSize = True
        Me._CheckLun_2.BackColor = System.Drawing.Color.Transparent
        Me._CheckLun_2.Checked = True
        Me._CheckLun_2.CheckState = System.Windows.Forms.CheckState.Checked
        Me._CheckLun_2.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._CheckLun_2.FillImage = Nothing
        Me._CheckLun_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._CheckLun_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CheckLun_2.Location = New System.Drawing.Point(9, 74)
        Me._CheckLun_2.Name = "_CheckLun_2"
        Me._CheckLun_2.Size = New System.Drawing.Size(36, 19)
        Me._CheckLun_2.TabIndex = 12
        Me._CheckLun_2.Text = "Lu"
        Me._CheckLun_2.UseVisualStyleBackColor = True
        '
        '_HorarioHabil_2
        '
        Me._HorarioHabil_2.AutoSize = True
        Me._HorarioHabil_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer))
        Me._HorarioHabil_2.Checked = True
        Me._HorarioHabil_2.CheckState = System.Windows.Forms.CheckState.Checked
        Me._HorarioHabil_2.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._HorarioHabil_2.FillImage = Nothing
        Me._HorarioHabil_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._HorarioHabil_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._HorarioHabil_2.Location = New System.Drawing.Point(233, 0)
        Me._HorarioHabil_2.Name = "_HorarioHabil_2"
        Me._HorarioHabil_2.Size = New System.Drawing.Size(66, 19)
        Me._HorarioHabil_2.TabIndex = 11
        Me._HorarioHabil_2.Text = "Siempre"
        Me._HorarioHabil_2.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'CTimer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1200, 567)
        Me.Controls.Add(Me._FrameTimer_3)
        Me.Controls.Add(Me._FrameTimer_2)
        Me.Controls.Add(Me._FrameTimer_1)
        Me.Controls.Add(Me._FrameTimer_0)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "CTimer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Blank"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me._FrameHorario_0.ResumeLayout(False)
        Me._FrameHorario_0.PerformLayout()
        Me._FrameTimer_0.ResumeLayout(False)
        Me._FrameTimer_0.PerformLayout()
        Me._FrameAcciones_0.ResumeLayout(False)
        Me._FramePeriodo_0.ResumeLayout(False)
        Me._FramePeriodo_0.PerformLayout()
        Me._FrameTimer_1.ResumeLayout(False)
        Me._FrameTimer_1.PerformLayout()
        Me._FrameAcciones_1.ResumeLayout(False)
        Me._FramePeriodo_1.ResumeLayout(False)
        Me._FramePeriodo_1.PerformLayout()
        Me._FrameHorario_1.ResumeLayout(False)
        Me._FrameHorario_1.PerformLayout()
        Me._FrameTimer_3.ResumeLayout(False)
        Me._FrameTimer_3.PerformLayout()
        Me._FrameAcciones_3.ResumeLayout(False)
        Me._FramePeriodo_3.ResumeLayout(False)
        Me._FramePeriodo_3.PerformLayout()
        Me._FrameHorario_3.ResumeLayout(False)
        Me._FrameHorario_3.PerformLayout()
        Me._FrameTimer_2.ResumeLayout(False)
        Me._FrameTimer_2.PerformLayout()
        Me._FrameAcciones_2.ResumeLayout(False)
        Me._FramePeriodo_2.ResumeLayout(False)
        Me._FramePeriodo_2.PerformLayout()
        Me._FrameHorario_2.ResumeLayout(False)
        Me._FrameHorario_2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
