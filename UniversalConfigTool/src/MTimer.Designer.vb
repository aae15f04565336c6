Namespace UniversalConfigTool
Partial Class MTimer
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MTimer))
        Me._FrameTimer_0 = New System.Windows.Forms.GroupBox()
        Me._FrameAcciones_0 = New System.Windows.Forms.GroupBox()
        Me._BotonEditar_0 = New System.Windows.Forms.Button()
        Me._FrameHorario_0 = New System.Windows.Forms.GroupBox()
        Me._Check32_0 = New CustomCheckBox()
        Me._Check31_0 = New CustomCheckBox()
        Me._Check30_0 = New CustomCheckBox()
        Me._Check29_0 = New CustomCheckBox()
        Me._Check28_0 = New CustomCheckBox()
        Me._Check27_0 = New CustomCheckBox()
        Me._Check26_0 = New CustomCheckBox()
        Me._Check25_0 = New CustomCheckBox()
        Me._Check24_0 = New CustomCheckBox()
        Me._Check23_0 = New CustomCheckBox()
        Me._Check22_0 = New CustomCheckBox()
        Me._Check21_0 = New CustomCheckBox()
        Me._Check20_0 = New CustomCheckBox()
        Me._Check19_0 = New CustomCheckBox()
        Me._Check18_0 = New CustomCheckBox()
        Me._Check17_0 = New CustomCheckBox()
        Me._Check16_0 = New CustomCheckBox()
        Me._Check15_0 = New CustomCheckBox()
        Me._Check14_0 = New CustomCheckBox()
        Me._Check13_0 = New CustomCheckBox()
        Me._Check12_0 = New CustomCheckBox()
        Me._Check11_0 = New CustomCheckBox()
        Me._Check10_0 = New CustomCheckBox()
        Me._Check9_0 = New CustomCheckBox()
        Me._Check8_0 = New CustomCheckBox()
        Me._Check7_0 = New CustomCheckBox()
        Me._Check6_0 = New CustomCheckBox()
        Me._Check5_0 = New CustomCheckBox()
        Me._Check4_0 = New CustomCheckBox()
        Me._Check3_0 = New CustomCheckBox()
        Me._Check2_0 = New CustomCheckBox()
        Me._Check1_0 = New CustomCheckBox()
        Me._HoraInicio_0 = New CustomDateTimePicker()
        Me._Label5_0 = New System.Windows.Forms.Label()
        Me._TimerHabil_0 = New CustomCheckBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me._FrameTimer_1 = New System.Windows.Forms.GroupBox()
        Me._FrameAcciones_1 = New System.Windows.Forms.GroupBox()
        Me._BotonEditar_1 = New System.Windows.Forms.Button()
        Me._FrameHorario_1 = New System.Windows.Forms.GroupBox()
        Me._Check32_1 = New CustomCheckBox()
        Me._Check31_1 = New CustomCheckBox()
        Me._Check30_1 = New CustomCheckBox()
        Me._Check29_1 = New CustomCheckBox()
        Me._Check28_1 = New CustomCheckBox()
        Me._Check27_1 = New CustomCheckBox()
        Me._Check26_1 = New CustomCheckBox()
        Me._Check25_1 = New CustomCheckBox()
        Me._Check24_1 = New CustomCheckBox()
        Me._Check23_1 = New CustomCheckBox()
        Me._Check22_1 = New CustomCheckBox()
        Me._Check21_1 = New CustomCheckBox()
        Me._Check20_1 = New CustomCheckBox()
        Me._Check19_1 = New CustomCheckBox()
        Me._Check18_1 = New CustomCheckBox()
        Me._Check17_1 = New CustomCheckBox()
        Me._Check16_1 = New CustomCheckBox()
        Me._Check15_1 = New CustomCheckBox()
        Me._Check14_1 = New CustomCheckBox()
        Me._Check13_1 = New CustomCheckBox()
        Me._Check12_1 = New CustomCheckBox()
        Me._Check11_1 = New CustomCheckBox()
        Me._Check10_1 = New CustomCheckBox()
        Me._Check9_1 = New CustomCheckBox()
        Me._Check8_1 = New CustomCheckBox()
        Me._Check7_1 = New CustomCheckBox()
        Me._Check6_1 = New CustomCheckBox()
        Me._Check5_1 = New CustomCheckBox()
        Me._Check4_1 = New CustomCheckBox()
        Me._Check3_1 = New CustomCheckBox()
        Me._Check2_1 = New CustomCheckBox()
        Me._Check1_1 = New CustomCheckBox()
        Me._HoraInicio_1 = New CustomDateTimePicker()
        Me._Label5_1 = New System.Windows.Forms.Label()
        Me._TimerHabil_1 = New CustomCheckBox()
        Me._FrameTimer_3 = New System.Windows.Forms.GroupBox()
        Me._FrameAcciones_3 = New System.Windows.Forms.GroupBox()
        Me._BotonEditar_3 = New System.Windows.Forms.Button()
        Me._FrameHorario_3 = New System.Windows.Forms.GroupBox()
        Me._Check32_3 = New CustomCheckBox()
        Me._Check31_3 = New CustomCheckBox()
        Me._Check30_3 = New CustomCheckBox()
        Me._Check29_3 = New CustomCheckBox()
        Me._Check28_3 = New CustomCheckBox()
        Me._Check27_3 = New CustomCheckBox()
        Me._Check26_3 = New CustomCheckBox()
        Me._Check25_3 = New CustomCheckBox()
        Me._Check24_3 = New CustomCheckBox()
        Me._Check23_3 = New CustomCheckBox()
        Me._Check22_3 = New CustomCheckBox()
        Me._Check21_3 = New CustomCheckBox()
        Me._Check20_3 = New CustomCheckBox()
        Me._Check19_3 = New CustomCheckBox()
        Me._Check18_3 = New CustomCheckBox()
        Me._Check17_3 = New CustomCheckBox()
        Me._Check16_3 = New CustomCheckBox()
        Me._Check15_3 = New CustomCheckBox()
        Me._Check14_3 = New CustomCheckBox()
        Me._Check13_3 = New CustomCheckBox()
        Me._Check12_3 = New CustomCheckBox()
        Me._Check11_3 = New CustomCheckBox()
        Me._Check10_3 = New CustomCheckBox()
        Me._Check9_3 = New CustomCheckBox()
        Me._Check8_3 = New CustomCheckBox()
        Me._Check7_3 = New CustomCheckBox()
        Me._Check6_3 = New CustomCheckBox()
        Me._Check5_3 = New CustomCheckBox()
        Me._Check4_3 = New CustomCheckBox()
        Me._Check3_3 = New CustomCheckBox()
        Me._Check2_3 = New CustomCheckBox()
        Me._Check1_3 = New CustomCheckBox()
        Me._HoraInicio_3 = New CustomDateTimePicker()
        Me._Label5_3 = New System.Windows.Forms.Label()
        Me._TimerHabil_3 = New CustomCheckBox()
        Me._FrameTimer_2 = New System.Windows.Forms.GroupBox()
        Me._FrameAcciones_2 = New System.Windows.Forms.GroupBox()
        Me._BotonEditar_2 = New System.Windows.Forms.Button()
        Me._FrameHorario_2 = New System.Windows.Forms.GroupBox()
        Me._Check32_2 = New CustomCheckBox()
        Me._Check31_2 = New CustomCheckBox()
        Me._Check30_2 = New CustomCheckBox()
        Me._Check29_2 = New CustomCheckBox()
        Me._Check28_2 = New CustomCheckBox()
        Me._Check27_2 = New CustomCheckBox()
        Me._Check26_2 = New CustomCheckBox()
        Me._Check25_2 = New CustomCheckBox()
        Me._Check24_2 = New CustomCheckBox()
        Me._Check23_2 = New CustomCheckBox()
        Me._Check22_2 = New CustomCheckBox()
        Me._Check21_2 = New CustomCheckBox()
        Me._Check20_2 = New CustomCheckBox()
        Me._Check19_2 = New CustomCheckBox()
        Me._Check18_2 = New CustomCheckBox()
        Me._Check17_2 = New CustomCheckBox()
        Me._Check16_2 = New CustomCheckBox()
        Me._Check15_2 = New CustomCheckBox()
        Me._Check14_2 = New CustomCheckBox()
        Me._Check13_2 = New CustomCheckBox()
        Me._Check12_2 = New CustomCheckBox()
        Me._Check11_2 = New CustomCheckBox()
        Me._Check10_2 = New CustomCheckBox()
        Me._Check9_2 = New CustomCheckBox()
        Me._Check8_2 = New CustomCheckBox()
        Me._Check7_2 = New CustomCheckBox()
        Me._Check6_2 = New CustomCheckBox()
        Me._Check5_2 = New CustomCheckBox()
        Me._Check4_2 = New CustomCheckBox()
        Me._Check3_2 = New CustomCheckBox()
        Me._Check2_2 = New CustomCheckBox()
        Me._Check1_2 = New CustomCheckBox()
        Me._HoraInicio_2 = New CustomDateTimePicker()
        Me._Label5_2 = New System.Windows.Forms.Label()
        Me._TimerHabil_2 = New CustomCheckBox()
        Me._FrameTimer_0.SuspendLayout()
        Me._FrameAcciones_0.SuspendLayout()
        Me._FrameHorario_0.SuspendLayout()
        Me._FrameTimer_1.SuspendLayout()
        Me._FrameAcciones_1.SuspendLayout()
        Me._FrameHorario_1.SuspendLayout()
        Me._FrameTimer_3.SuspendLayout()
        Me._FrameAcciones_3.SuspendLayout()
        Me._FrameHorario_3.SuspendLayout()
        Me._FrameTimer_2.SuspendLayout()
        Me._FrameAcciones_2.SuspendLayout()
        Me._FrameHorario_2.SuspendLayout()
        Me.SuspendLayout()
        '
        '_FrameTimer_0
        '
        Me._FrameTimer_0.BackColor = System.Drawing.Color.Transparent
        Me._FrameTimer_0.BackgroundImage = CType(resources.GetObject("_FrameTimer_0.BackgroundImage"), System.Drawing.Image)
        Me._FrameTimer_0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me._FrameTimer_0.Controls.Add(Me._FrameAcciones_0)
        Me._FrameTimer_0.Controls.Add(Me._FrameHorario_0)
        Me._FrameTimer_0.Controls.Add(Me._TimerHabil_0)
        Me._FrameTimer_0.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._FrameTimer_0.ForeColor = System.Drawing.Color.White
        Me._FrameTimer_0.Location = New System.Drawing.Point(12, 15)
        Me._FrameTimer_0.Name = "_FrameTimer_0"
        Me._FrameTimer_0.Size = New System.Drawing.Size(365, 260)
        Me._FrameTimer_0.TabIndex = 11
        Me._FrameTimer_0.TabStop = False
        Me._FrameTimer_0.Text = "Temporizador 0"
        '
        '_FrameAcciones_0
        '
        Me._FrameAcciones_0.Controls.Add(Me._BotonEditar_0)
        Me._FrameAcciones_0.ForeColor = System.Drawing.Color.White
        Me._FrameAcciones_0.Location = New System.Drawing.Point(9, 197)
        Me._FrameAcciones_0.Name = "_FrameAcciones_0"
        Me._FrameAcciones_0.Size = New System.Drawing.Size(346, 55)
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
        Me._BotonEditar_0.Location = New System.Drawing.Point(17, 17)
        Me._BotonEditar_0.Name = "_BotonEditar_0"
        Me._BotonEditar_0.Size = New System.Drawing.Size(311, 31)
        Me._BotonEditar_0.TabIndex = 0
        Me._BotonEditar_0.Text = "Editar"
        Me._BotonEditar_0.UseVisualStyleBackColor = False
        '
        '_FrameHorario_0
        '
        Me._FrameHorario_0.Controls.Add(Me._Check32_0)
        Me._FrameHorario_0.Controls.Add(Me._Check31_0)
        Me._FrameHorario_0.Controls.Add(Me._Check30_0)
        Me._FrameHorario_0.Controls.Add(Me._Check29_0)
        Me._FrameHorario_0.Controls.Add(Me._Check28_0)
        Me._FrameHorario_0.Controls.Add(Me._Check27_0)
        Me._FrameHorario_0.Controls.Add(Me._Check26_0)
        Me._FrameHorario_0.Controls.Add(Me._Check25_0)
        Me._FrameHorario_0.Controls.Add(Me._Check24_0)
        Me._FrameHorario_0.Controls.Add(Me._Check23_0)
        Me._FrameHorario_0.Controls.Add(Me._Check22_0)
        Me._FrameHorario_0.Controls.Add(Me._Check21_0)
        Me._FrameHorario_0.Controls.Add(Me._Check20_0)
        Me._FrameHorario_0.Controls.Add(Me._Check19_0)
        Me._FrameHorario_0.Controls.Add(Me._Check18_0)
        Me._FrameHorario_0.Controls.Add(Me._Check17_0)
        Me._FrameHorario_0.Controls.Add(Me._Check16_0)
        Me._FrameHorario_0.Controls.Add(Me._Check15_0)
        Me._FrameHorario_0.Controls.Add(Me._Check14_0)
        Me._FrameHorario_0.Controls.Add(Me._Check13_0)
        Me._FrameHorario_0.Controls.Add(Me._Check12_0)
        Me._FrameHorario_0.Controls.Add(Me._Check11_0)
        Me._FrameHorario_0.Controls.Add(Me._Check10_0)
        Me._FrameHorario_0.Controls.Add(Me._Check9_0)
        Me._FrameHorario_0.Controls.Add(Me._Check8_0)
        Me._FrameHorario_0.Controls.Add(Me._Check7_0)
        Me._FrameHorario_0.Controls.Add(Me._Check6_0)
        Me._FrameHorario_0.Controls.Add(Me._Check5_0)
        Me._FrameHorario_0.Controls.Add(Me._Check4_0)
        Me._FrameHorario_0.Controls.Add(Me._Check3_0)
        Me._FrameHorario_0.Controls.Add(Me._Check2_0)
        Me._FrameHorario_0.Controls.Add(Me._Check1_0)
        Me._FrameHorario_0.Controls.Add(Me._HoraInicio_0)
        Me._FrameHorario_0.Controls.Add(Me._Label5_0)
        Me._FrameHorario_0.ForeColor = System.Drawing.Color.White
        Me._FrameHorario_0.Location = New System.Drawing.Point(9, 46)
        Me._FrameHorario_0.Name = "_FrameHorario_0"
        Me._FrameHorario_0.Size = New System.Drawing.Size(346, 150)
        Me._FrameHorario_0.TabIndex = 16
        Me._FrameHorario_0.TabStop = False
        Me._FrameHorario_0.Text = "Días / Hora de ejecución"
        '
        '_Check32_0
        '
        Me._Check32_0.AutoSize = True
        Me._Check32_0.BackColor = System.Drawing.Color.Transparent
        Me._Check32_0.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check32_0.FillImage = Nothing
        Me._Check32_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check32_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check32_0.Location = New System.Drawing.Point(157, 125)
        Me._Check32_0.Name = "_Check32_0"
        Me._Check32_0.Size = New System.Drawing.Size(103, 19)
        Me._Check32_0.TabIndex = 209
        Me._Check32_0.Text = "Último del mes"
        Me._Check32_0.UseVisualStyleBackColor = True
        '
        '_Check31_0
        '
        Me._Check31_0.AutoSize = True
        Me._Check31_0.BackColor = System.Drawing.Color.Transparent
        Me._Check31_0.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check31_0.FillImage = Nothing
        Me._Check31_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check31_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check31_0.Location = New System.Drawing.Point(113, 125)
        Me._Check31_0.Name = "_Check31_0"
        Me._Check31_0.Size = New System.Drawing.Size(35, 19)
        Me._Check31_0.TabIndex = 208
        Me._Check31_0.Text = "31"
        Me._Check31_0.UseVisualStyleBackColor = True
        '
        '_Check30_0
        '
        Me._Check30_0.AutoSize = True
        Me._Check30_0.BackColor = System.Drawing.Color.Transparent
        Me._Check30_0.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check30_0.FillImage = Nothing
        Me._Check30_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check30_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check30_0.Location = New System.Drawing.Point(69, 125)
        Me._Check30_0.Name = "_Check30_0"
        Me._Check30_0.Size = New System.Drawing.Size(35, 19)
        Me._Check30_0.TabIndex = 207
        Me._Check30_0.Text = "30"
        Me._Check30_0.UseVisualStyleBackColor = True
        '
        '_Check29_0
        '
        Me._Check29_0.AutoSize = True
        Me._Check29_0.BackColor = System.Drawing.Color.Transparent
        Me._Check29_0.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check29_0.FillImage = Nothing
        Me._Check29_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check29_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check29_0.Location = New System.Drawing.Point(24, 125)
        Me._Check29_0.Name = "_Check29_0"
        Me._Check29_0.Size = New System.Drawing.Size(35, 19)
        Me._Check29_0.TabIndex = 206
        Me._Check29_0.Text = "29"
        Me._Check29_0.UseVisualStyleBackColor = True
        '
        '_Check28_0
        '
        Me._Check28_0.AutoSize = True
        Me._Check28_0.BackColor = System.Drawing.Color.Transparent
        Me._Check28_0.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check28_0.FillImage = Nothing
        Me._Check28_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check28_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check28_0.Location = New System.Drawing.Point(290, 106)
        Me._Check28_0.Name = "_Check28_0"
        Me._Check28_0.Size = New System.Drawing.Size(35, 19)
        Me._Check28_0.TabIndex = 205
        Me._Check28_0.Text = "28"
        Me._Check28_0.UseVisualStyleBackColor = True
        '
        '_Check27_0
        '
        Me._Check27_0.AutoSize = True
        Me._Check27_0.BackColor = System.Drawing.Color.Transparent
        Me._Check27_0.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check27_0.FillImage = Nothing
        Me._Check27_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check27_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check27_0.Location = New System.Drawing.Point(246, 106)
        Me._Check27_0.Name = "_Check27_0"
        Me._Check27_0.Size = New System.Drawing.Size(35, 19)
        Me._Check27_0.TabIndex = 204
        Me._Check27_0.Text = "27"
        Me._Check27_0.UseVisualStyleBackColor = True
        '
        '_Check26_0
        '
        Me._Check26_0.AutoSize = True
        Me._Check26_0.BackColor = System.Drawing.Color.Transparent
        Me._Check26_0.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check26_0.FillImage = Nothing
        Me._Check26_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check26_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check26_0.Location = New System.Drawing.Point(202, 106)
        Me._Check26_0.Name = "_Check26_0"
        Me._Check26_0.Size = New System.Drawing.Size(35, 19)
        Me._Check26_0.TabIndex = 203
        Me._Check26_0.Text = "26"
        Me._Check26_0.UseVisualStyleBackColor = True
        '
        '_Check25_0
        '
        Me._Check25_0.AutoSize = True
        Me._Check25_0.BackColor = System.Drawing.Color.Transparent
        Me._Check25_0.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check25_0.FillImage = Nothing
        Me._Check25_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check25_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check25_0.Location = New System.Drawing.Point(157, 106)
        Me._Check25_0.Name = "_Check25_0"
        Me._Check25_0.Size = New System.Drawing.Size(35, 19)
        Me._Check25_0.TabIndex = 202
        Me._Check25_0.Text = "25"
        Me._Check25_0.UseVisualStyleBackColor = True
        '
        '_Check24_0
        '
        Me._Check24_0.AutoSize = True
        Me._Check24_0.BackColor = System.Drawing.Color.Transparent
        Me._Check24_0.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check24_0.FillImage = Nothing
        Me._Check24_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check24_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check24_0.Location = New System.Drawing.Point(113, 106)
        Me._Check24_0.Name = "_Check24_0"
        Me._Check24_0.Size = New System.Drawing.Size(35, 19)
        Me._Check24_0.TabIndex = 201
        Me._Check24_0.Text = "24"
        Me._Check24_0.UseVisualStyleBackColor = True
        '
        '_Check23_0
        '
        Me._Check23_0.AutoSize = True
        Me._Check23_0.BackColor = System.Drawing.Color.Transparent
        Me._Check23_0.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check23_0.FillImage = Nothing
        Me._Check23_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check23_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check23_0.Location = New System.Drawing.Point(69, 106)
        Me._Check23_0.Name = "_Check23_0"
        Me._Check23_0.Size = New System.Drawing.Size(35, 19)
        Me._Check23_0.TabIndex = 200
        Me._Check23_0.Text = "23"
        Me._Check23_0.UseVisualStyleBackColor = True
        '
        '_Check22_0
        '
        Me._Check22_0.AutoSize = True
        Me._Check22_0.BackColor = System.Drawing.Color.Transparent
        Me._Check22_0.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check22_0.FillImage = Nothing
        Me._Check22_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check22_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check22_0.Location = New System.Drawing.Point(24, 106)
        Me._Check22_0.Name = "_Check22_0"
        Me._Check22_0.Size = New System.Drawing.Size(35, 19)
        Me._Check22_0.TabIndex = 199
        Me._Check22_0.Text = "22"
        Me._Check22_0.UseVisualStyleBackColor = True
        '
        '_Check21_0
        '
        Me._Check21_0.AutoSize = True
        Me._Check21_0.BackColor = System.Drawing.Color.Transparent
        Me._Check21_0.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check21_0.FillImage = Nothing
        Me._Check21_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check21_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check21_0.Location = New System.Drawing.Point(290, 88)
        Me._Check21_0.Name = "_Check21_0"
        Me._Check21_0.Size = New System.Drawing.Size(35, 19)
        Me._Check21_0.TabIndex = 198
        Me._Check21_0.Text = "21"
        Me._Check21_0.UseVisualStyleBackColor = True
        '
        '_Check20_0
        '
        Me._Check20_0.AutoSize = True
        Me._Check20_0.BackColor = System.Drawing.Color.Transparent
        Me._Check20_0.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check20_0.FillImage = Nothing
        Me._Check20_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check20_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check20_0.Location = New System.Drawing.Point(246, 88)
        Me._Check20_0.Name = "_Check20_0"
        Me._Check20_0.Size = New System.Drawing.Size(35, 19)
        Me._Check20_0.TabIndex = 197
        Me._Check20_0.Text = "20"
        Me._Check20_0.UseVisualStyleBackColor = True
        '
        '_Check19_0
        '
        Me._Check19_0.AutoSize = True
        Me._Check19_0.BackColor = System.Drawing.Color.Transparent
        Me._Check19_0.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check19_0.FillImage = Nothing
        Me._Check19_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check19_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check19_0.Location = New System.Drawing.Point(202, 88)
        Me._Check19_0.Name = "_Check19_0"
        Me._Check19_0.Size = New System.Drawing.Size(35, 19)
        Me._Check19_0.TabIndex = 196
        Me._Check19_0.Text = "19"
        Me._Check19_0.UseVisualStyleBackColor = True
        '
        '_Check18_0
        '
        Me._Check18_0.AutoSize = True
        Me._Check18_0.BackColor = System.Drawing.Color.Transparent
        Me._Check18_0.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check18_0.FillImage = Nothing
        Me._Check18_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check18_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check18_0.Location = New System.Drawing.Point(157, 88)
        Me._Check18_0.Name = "_Check18_0"
        Me._Check18_0.Size = New System.Drawing.Size(35, 19)
        Me._Check18_0.TabIndex = 195
        Me._Check18_0.Text = "18"
        Me._Check18_0.UseVisualStyleBackColor = True
        '
        '_Check17_0
        '
        Me._Check17_0.AutoSize = True
        Me._Check17_0.BackColor = System.Drawing.Color.Transparent
        Me._Check17_0.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check17_0.FillImage = Nothing
        Me._Check17_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check17_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check17_0.Location = New System.Drawing.Point(113, 88)
        Me._Check17_0.Name = "_Check17_0"
        Me._Check17_0.Size = New System.Drawing.Size(35, 19)
        Me._Check17_0.TabIndex = 194
        Me._Check17_0.Text = "17"
        Me._Check17_0.UseVisualStyleBackColor = True
        '
        '_Check16_0
        '
        Me._Check16_0.AutoSize = True
        Me._Check16_0.BackColor = System.Drawing.Color.Transparent
        Me._Check16_0.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check16_0.FillImage = Nothing
        Me._Check16_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check16_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check16_0.Location = New System.Drawing.Point(69, 88)
        Me._Check16_0.Name = "_Check16_0"
        Me._Check16_0.Size = New System.Drawing.Size(35, 19)
        Me._Check16_0.TabIndex = 193
        Me._Check16_0.Text = "16"
        Me._Check16_0.UseVisualStyleBackColor = True
        '
        '_Check15_0
        '
        Me._Check15_0.AutoSize = True
        Me._Check15_0.BackColor = System.Drawing.Color.Transparent
        Me._Check15_0.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check15_0.FillImage = Nothing
        Me._Check15_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check15_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check15_0.Location = New System.Drawing.Point(24, 88)
        Me._Check15_0.Name = "_Check15_0"
        Me._Check15_0.Size = New System.Drawing.Size(35, 19)
        Me._Check15_0.TabIndex = 192
        Me._Check15_0.Text = "15"
        Me._Check15_0.UseVisualStyleBackColor = True
        '
        '_Check14_0
        '
        Me._Check14_0.AutoSize = True
        Me._Check14_0.BackColor = System.Drawing.Color.Transparent
        Me._Check14_0.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check14_0.FillImage = Nothing
        Me._Check14_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check14_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check14_0.Location = New System.Drawing.Point(290, 69)
        Me._Check14_0.Name = "_Check14_0"
        Me._Check14_0.Size = New System.Drawing.Size(35, 19)
        Me._Check14_0.TabIndex = 191
        Me._Check14_0.Text = "14"
        Me._Check14_0.UseVisualStyleBackColor = True
        '
        '_Check13_0
        '
        Me._Check13_0.AutoSize = True
        Me._Check13_0.BackColor = System.Drawing.Color.Transparent
        Me._Check13_0.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check13_0.FillImage = Nothing
        Me._Check13_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check13_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check13_0.Location = New System.Drawing.Point(246, 69)
        Me._Check13_0.Name = "_Check13_0"
        Me._Check13_0.Size = New System.Drawing.Size(35, 19)
        Me._Check13_0.TabIndex = 190
        Me._Check13_0.Text = "13"
        Me._Check13_0.UseVisualStyleBackColor = True
        '
        '_Check12_0
        '
        Me._Check12_0.AutoSize = True
        Me._Check12_0.BackColor = System.Drawing.Color.Transparent
        Me._Check12_0.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check12_0.FillImage = Nothing
        Me._Check12_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check12_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check12_0.Location = New System.Drawing.Point(202, 69)
        Me._Check12_0.Name = "_Check12_0"
        Me._Check12_0.Size = New System.Drawing.Size(35, 19)
        Me._Check12_0.TabIndex = 189
        Me._Check12_0.Text = "12"
        Me._Check12_0.UseVisualStyleBackColor = True
        '
        '_Check11_0
        '
        Me._Check11_0.AutoSize = True
        Me._Check11_0.BackColor = System.Drawing.Color.Transparent
        Me._Check11_0.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check11_0.FillImage = Nothing
        Me._Check11_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check11_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check11_0.Location = New System.Drawing.Point(157, 69)
        Me._Check11_0.Name = "_Check11_0"
        Me._Check11_0.Size = New System.Drawing.Size(35, 19)
        Me._Check11_0.TabIndex = 188
        Me._Check11_0.Text = "11"
        Me._Check11_0.UseVisualStyleBackColor = True
        '
        '_Check10_0
        '
        Me._Check10_0.AutoSize = True
        Me._Check10_0.BackColor = System.Drawing.Color.Transparent
        Me._Check10_0.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check10_0.FillImage = Nothing
        Me._Check10_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check10_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check10_0.Location = New System.Drawing.Point(113, 69)
        Me._Check10_0.Name = "_Check10_0"
        Me._Check10_0.Size = New System.Drawing.Size(35, 19)
        Me._Check10_0.TabIndex = 187
        Me._Check10_0.Text = "10"
        Me._Check10_0.UseVisualStyleBackColor = True
        '
        '_Check9_0
        '
        Me._Check9_0.AutoSize = True
        Me._Check9_0.BackColor = System.Drawing.Color.Transparent
        Me._Check9_0.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check9_0.FillImage = Nothing
        Me._Check9_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check9_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check9_0.Location = New System.Drawing.Point(69, 69)
        Me._Check9_0.Name = "_Check9_0"
        Me._Check9_0.Size = New System.Drawing.Size(29, 19)
        Me._Check9_0.TabIndex = 186
        Me._Check9_0.Text = "9"
        Me._Check9_0.UseVisualStyleBackColor = True
        '
        '_Check8_0
        '
        Me._Check8_0.AutoSize = True
        Me._Check8_0.BackColor = System.Drawing.Color.Transparent
        Me._Check8_0.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check8_0.FillImage = Nothing
        Me._Check8_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check8_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check8_0.Location = New System.Drawing.Point(24, 69)
        Me._Check8_0.Name = "_Check8_0"
        Me._Check8_0.Size = New System.Drawing.Size(29, 19)
        Me._Check8_0.TabIndex = 185
        Me._Check8_0.Text = "8"
        Me._Check8_0.UseVisualStyleBackColor = True
        '
        '_Check7_0
        '
        Me._Check7_0.AutoSize = True
        Me._Check7_0.BackColor = System.Drawing.Color.Transparent
        Me._Check7_0.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check7_0.FillImage = Nothing
        Me._Check7_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check7_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check7_0.Location = New System.Drawing.Point(290, 51)
        Me._Check7_0.Name = "_Check7_0"
        Me._Check7_0.Size = New System.Drawing.Size(29, 19)
        Me._Check7_0.TabIndex = 184
        Me._Check7_0.Text = "7"
        Me._Check7_0.UseVisualStyleBackColor = True
        '
        '_Check6_0
        '
        Me._Check6_0.AutoSize = True
        Me._Check6_0.BackColor = System.Drawing.Color.Transparent
        Me._Check6_0.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check6_0.FillImage = Nothing
        Me._Check6_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check6_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check6_0.Location = New System.Drawing.Point(246, 51)
        Me._Check6_0.Name = "_Check6_0"
        Me._Check6_0.Size = New System.Drawing.Size(29, 19)
        Me._Check6_0.TabIndex = 183
        Me._Check6_0.Text = "6"
        Me._Check6_0.UseVisualStyleBackColor = True
        '
        '_Check5_0
        '
        Me._Check5_0.AutoSize = True
        Me._Check5_0.BackColor = System.Drawing.Color.Transparent
        Me._Check5_0.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check5_0.FillImage = Nothing
        Me._Check5_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check5_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check5_0.Location = New System.Drawing.Point(202, 51)
        Me._Check5_0.Name = "_Check5_0"
        Me._Check5_0.Size = New System.Drawing.Size(29, 19)
        Me._Check5_0.TabIndex = 182
        Me._Check5_0.Text = "5"
        Me._Check5_0.UseVisualStyleBackColor = True
        '
        '_Check4_0
        '
        Me._Check4_0.AutoSize = True
        Me._Check4_0.BackColor = System.Drawing.Color.Transparent
        Me._Check4_0.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check4_0.FillImage = Nothing
        Me._Check4_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check4_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check4_0.Location = New System.Drawing.Point(157, 51)
        Me._Check4_0.Name = "_Check4_0"
        Me._Check4_0.Size = New System.Drawing.Size(29, 19)
        Me._Check4_0.TabIndex = 181
        Me._Check4_0.Text = "4"
        Me._Check4_0.UseVisualStyleBackColor = True
        '
        '_Check3_0
        '
        Me._Check3_0.AutoSize = True
        Me._Check3_0.BackColor = System.Drawing.Color.Transparent
        Me._Check3_0.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check3_0.FillImage = Nothing
        Me._Check3_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check3_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check3_0.Location = New System.Drawing.Point(113, 51)
        Me._Check3_0.Name = "_Check3_0"
        Me._Check3_0.Size = New System.Drawing.Size(29, 19)
        Me._Check3_0.TabIndex = 180
        Me._Check3_0.Text = "3"
        Me._Check3_0.UseVisualStyleBackColor = True
        '
        '_Check2_0
        '
        Me._Check2_0.AutoSize = True
        Me._Check2_0.BackColor = System.Drawing.Color.Transparent
        Me._Check2_0.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check2_0.FillImage = Nothing
        Me._Check2_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check2_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check2_0.Location = New System.Drawing.Point(69, 51)
        Me._Check2_0.Name = "_Check2_0"
        Me._Check2_0.Size = New System.Drawing.Size(29, 19)
        Me._Check2_0.TabIndex = 179
        Me._Check2_0.Text = "2"
        Me._Check2_0.UseVisualStyleBackColor = True
        '
        '_Check1_0
        '
        Me._Check1_0.AutoSize = True
        Me._Check1_0.BackColor = System.Drawing.Color.Transparent
        Me._Check1_0.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check1_0.FillImage = Nothing
        Me._Check1_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check1_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_0.Location = New System.Drawing.Point(24, 51)
        Me._Check1_0.Name = "_Check1_0"
        Me._Check1_0.Size = New System.Drawing.Size(29, 19)
        Me._Check1_0.TabIndex = 178
        Me._Check1_0.Text = "1"
        Me._Check1_0.UseVisualStyleBackColor = True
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
        Me._HoraInicio_0.Location = New System.Drawing.Point(170, 20)
        Me._HoraInicio_0.Name = "_HoraInicio_0"
        Me._HoraInicio_0.ShowUpDown = True
        Me._HoraInicio_0.Size = New System.Drawing.Size(55, 23)
        Me._HoraInicio_0.TabIndex = 177
        Me._HoraInicio_0.Value = New Date(2007, 8, 28, 0, 0, 0, 0)
        '
        '_Label5_0
        '
        Me._Label5_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_0.Location = New System.Drawing.Point(55, 25)
        Me._Label5_0.Name = "_Label5_0"
        Me._Label5_0.Size = New System.Drawing.Size(113, 20)
        Me._Label5_0.TabIndex = 176
        Me._Label5_0.Text = "Ejecutar a las:"
        Me._Label5_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_TimerHabil_0
        '
        Me._TimerHabil_0.AutoSize = True
        Me._TimerHabil_0.BackColor = System.Drawing.Color.Transparent
        Me._TimerHabil_0.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._TimerHabil_0.FillImage = Nothing
        Me._TimerHabil_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._TimerHabil_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TimerHabil_0.Location = New System.Drawing.Point(28, 21)
        Me._TimerHabil_0.Name = "_TimerHabil_0"
        Me._TimerHabil_0.Size = New System.Drawing.Size(121, 19)
        Me._TimerHabil_0.TabIndex = 11
        Me._TimerHabil_0.Text = "Habilitar temporiz."
        Me._TimerHabil_0.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        '_FrameTimer_1
        '
        Me._FrameTimer_1.BackColor = System.Drawing.Color.Transparent
        Me._FrameTimer_1.BackgroundImage = CType(resources.GetObject("_FrameTimer_1.BackgroundImage"), System.Drawing.Image)
        Me._FrameTimer_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me._FrameTimer_1.Controls.Add(Me._FrameAcciones_1)
        Me._FrameTimer_1.Controls.Add(Me._FrameHorario_1)
        Me._FrameTimer_1.Controls.Add(Me._TimerHabil_1)
        Me._FrameTimer_1.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._FrameTimer_1.ForeColor = System.Drawing.Color.White
        Me._FrameTimer_1.Location = New System.Drawing.Point(392, 15)
        Me._FrameTimer_1.Name = "_FrameTimer_1"
        Me._FrameTimer_1.Size = New System.Drawing.Size(365, 260)
        Me._FrameTimer_1.TabIndex = 18
        Me._FrameTimer_1.TabStop = False
        Me._FrameTimer_1.Text = "Temporizador 1"
        '
        '_FrameAcciones_1
        '
        Me._FrameAcciones_1.Controls.Add(Me._BotonEditar_1)
        Me._FrameAcciones_1.ForeColor = System.Drawing.Color.White
        Me._FrameAcciones_1.Location = New System.Drawing.Point(9, 197)
        Me._FrameAcciones_1.Name = "_FrameAcciones_1"
        Me._FrameAcciones_1.Size = New System.Drawing.Size(346, 55)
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
        Me._BotonEditar_1.Location = New System.Drawing.Point(17, 17)
        Me._BotonEditar_1.Name = "_BotonEditar_1"
        Me._BotonEditar_1.Size = New System.Drawing.Size(311, 31)
        Me._BotonEditar_1.TabIndex = 0
        Me._BotonEditar_1.Text = "Editar"
        Me._BotonEditar_1.UseVisualStyleBackColor = False
        '
        '_FrameHorario_1
        '
        Me._FrameHorario_1.Controls.Add(Me._Check32_1)
        Me._FrameHorario_1.Controls.Add(Me._Check31_1)
        Me._FrameHorario_1.Controls.Add(Me._Check30_1)
        Me._FrameHorario_1.Controls.Add(Me._Check29_1)
        Me._FrameHorario_1.Controls.Add(Me._Check28_1)
        Me._FrameHorario_1.Controls.Add(Me._Check27_1)
        Me._FrameHorario_1.Controls.Add(Me._Check26_1)
        Me._FrameHorario_1.Controls.Add(Me._Check25_1)
        Me._FrameHorario_1.Controls.Add(Me._Check24_1)
        Me._FrameHorario_1.Controls.Add(Me._Check23_1)
        Me._FrameHorario_1.Controls.Add(Me._Check22_1)
        Me._FrameHorario_1.Controls.Add(Me._Check21_1)
        Me._FrameHorario_1.Controls.Add(Me._Check20_1)
        Me._FrameHorario_1.Controls.Add(Me._Check19_1)
        Me._FrameHorario_1.Controls.Add(Me._Check18_1)
        Me._FrameHorario_1.Controls.Add(Me._Check17_1)
        Me._FrameHorario_1.Controls.Add(Me._Check16_1)
        Me._FrameHorario_1.Controls.Add(Me._Check15_1)
        Me._FrameHorario_1.Controls.Add(Me._Check14_1)
        Me._FrameHorario_1.Controls.Add(Me._Check13_1)
        Me._FrameHorario_1.Controls.Add(Me._Check12_1)
        Me._FrameHorario_1.Controls.Add(Me._Check11_1)
        Me._FrameHorario_1.Controls.Add(Me._Check10_1)
        Me._FrameHorario_1.Controls.Add(Me._Check9_1)
        Me._FrameHorario_1.Controls.Add(Me._Check8_1)
        Me._FrameHorario_1.Controls.Add(Me._Check7_1)
        Me._FrameHorario_1.Controls.Add(Me._Check6_1)
        Me._FrameHorario_1.Controls.Add(Me._Check5_1)
        Me._FrameHorario_1.Controls.Add(Me._Check4_1)
        Me._FrameHorario_1.Controls.Add(Me._Check3_1)
        Me._FrameHorario_1.Controls.Add(Me._Check2_1)
        Me._FrameHorario_1.Controls.Add(Me._Check1_1)
        Me._FrameHorario_1.Controls.Add(Me._HoraInicio_1)
        Me._FrameHorario_1.Controls.Add(Me._Label5_1)
        Me._FrameHorario_1.ForeColor = System.Drawing.Color.White
        Me._FrameHorario_1.Location = New System.Drawing.Point(9, 46)
        Me._FrameHorario_1.Name = "_FrameHorario_1"
        Me._FrameHorario_1.Size = New System.Drawing.Size(346, 150)
        Me._FrameHorario_1.TabIndex = 16
        Me._FrameHorario_1.TabStop = False
        Me._FrameHorario_1.Text = "Días / Hora de ejecución"
        '
        '_Check32_1
        '
        Me._Check32_1.AutoSize = True
        Me._Check32_1.BackColor = System.Drawing.Color.Transparent
        Me._Check32_1.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check32_1.FillImage = Nothing
        Me._Check32_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check32_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check32_1.Location = New System.Drawing.Point(157, 125)
        Me._Check32_1.Name = "_Check32_1"
        Me._Check32_1.Size = New System.Drawing.Size(103, 19)
        Me._Check32_1.TabIndex = 209
        Me._Check32_1.Text = "Último del mes"
        Me._Check32_1.UseVisualStyleBackColor = True
        '
        '_Check31_1
        '
        Me._Check31_1.AutoSize = True
        Me._Check31_1.BackColor = System.Drawing.Color.Transparent
        Me._Check31_1.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check31_1.FillImage = Nothing
        Me._Check31_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check31_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check31_1.Location = New System.Drawing.Point(113, 125)
        Me._Check31_1.Name = "_Check31_1"
        Me._Check31_1.Size = New System.Drawing.Size(35, 19)
        Me._Check31_1.TabIndex = 208
        Me._Check31_1.Text = "31"
        Me._Check31_1.UseVisualStyleBackColor = True
        '
        '_Check30_1
        '
        Me._Check30_1.AutoSize = True
        Me._Check30_1.BackColor = System.Drawing.Color.Transparent
        Me._Check30_1.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check30_1.FillImage = Nothing
        Me._Check30_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check30_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check30_1.Location = New System.Drawing.Point(69, 125)
        Me._Check30_1.Name = "_Check30_1"
        Me._Check30_1.Size = New System.Drawing.Size(35, 19)
        Me._Check30_1.TabIndex = 207
        Me._Check30_1.Text = "30"
        Me._Check30_1.UseVisualStyleBackColor = True
        '
        '_Check29_1
        '
        Me._Check29_1.AutoSize = True
        Me._Check29_1.BackColor = System.Drawing.Color.Transparent
        Me._Check29_1.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check29_1.FillImage = Nothing
        Me._Check29_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check29_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check29_1.Location = New System.Drawing.Point(24, 125)
        Me._Check29_1.Name = "_Check29_1"
        Me._Check29_1.Size = New System.Drawing.Size(35, 19)
        Me._Check29_1.TabIndex = 206
        Me._Check29_1.Text = "29"
        Me._Check29_1.UseVisualStyleBackColor = True
        '
        '_Check28_1
        '
        Me._Check28_1.AutoSize = True
        Me._Check28_1.BackColor = System.Drawing.Color.Transparent
        Me._Check28_1.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check28_1.FillImage = Nothing
        Me._Check28_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check28_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check28_1.Location = New System.Drawing.Point(290, 106)
        Me._Check28_1.Name = "_Check28_1"
        Me._Check28_1.Size = New System.Drawing.Size(35, 19)
        Me._Check28_1.TabIndex = 205
        Me._Check28_1.Text = "28"
        Me._Check28_1.UseVisualStyleBackColor = True
        '
        '_Check27_1
        '
        Me._Check27_1.AutoSize = True
        Me._Check27_1.BackColor = System.Drawing.Color.Transparent
        Me._Check27_1.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check27_1.FillImage = Nothing
        Me._Check27_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check27_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check27_1.Location = New System.Drawing.Point(246, 106)
        Me._Check27_1.Name = "_Check27_1"
        Me._Check27_1.Size = New System.Drawing.Size(35, 19)
        Me._Check27_1.TabIndex = 204
        Me._Check27_1.Text = "27"
        Me._Check27_1.UseVisualStyleBackColor = True
        '
        '_Check26_1
        '
        Me._Check26_1.AutoSize = True
        Me._Check26_1.BackColor = System.Drawing.Color.Transparent
        Me._Check26_1.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check26_1.FillImage = Nothing
        Me._Check26_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check26_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check26_1.Location = New System.Drawing.Point(202, 106)
        Me._Check26_1.Name = "_Check26_1"
        Me._Check26_1.Size = New System.Drawing.Size(35, 19)
        Me._Check26_1.TabIndex = 203
        Me._Check26_1.Text = "26"
        Me._Check26_1.UseVisualStyleBackColor = True
        '
        '_Check25_1
        '
        Me._Check25_1.AutoSize = True
        Me._Check25_1.BackColor = System.Drawing.Color.Transparent
        Me._Check25_1.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check25_1.FillImage = Nothing
        Me._Check25_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check25_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check25_1.Location = New System.Drawing.Point(157, 106)
        Me._Check25_1.Name = "_Check25_1"
        Me._Check25_1.Size = New System.Drawing.Size(35, 19)
        Me._Check25_1.TabIndex = 202
        Me._Check25_1.Text = "25"
        Me._Check25_1.UseVisualStyleBackColor = True
        '
        '_Check24_1
        '
        Me._Check24_1.AutoSize = True
        Me._Check24_1.BackColor = System.Drawing.Color.Transparent
        Me._Check24_1.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check24_1.FillImage = Nothing
        Me._Check24_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check24_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check24_1.Location = New System.Drawing.Point(113, 106)
        Me._Check24_1.Name = "_Check24_1"
        Me._Check24_1.Size = New System.Drawing.Size(35, 19)
        Me._Check24_1.TabIndex = 201
        Me._Check24_1.Text = "24"
        Me._Check24_1.UseVisualStyleBackColor = True
        '
        '_Check23_1
        '
        Me._Check23_1.AutoSize = True
        Me._Check23_1.BackColor = System.Drawing.Color.Transparent
        Me._Check23_1.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check23_1.FillImage = Nothing
        Me._Check23_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check23_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check23_1.Location = New System.Drawing.Point(69, 106)
        Me._Check23_1.Name = "_Check23_1"
        Me._Check23_1.Size = New System.Drawing.Size(35, 19)
        Me._Check23_1.TabIndex = 200
        Me._Check23_1.Text = "23"
        Me._Check23_1.UseVisualStyleBackColor = True
        '
        '_Check22_1
        '
        Me._Check22_1.AutoSize = True
        Me._Check22_1.BackColor = System.Drawing.Color.Transparent
        Me._Check22_1.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check22_1.FillImage = Nothing
        Me._Check22_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check22_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check22_1.Location = New System.Drawing.Point(24, 106)
        Me._Check22_1.Name = "_Check22_1"
        Me._Check22_1.Size = New System.Drawing.Size(35, 19)
        Me._Check22_1.TabIndex = 199
        Me._Check22_1.Text = "22"
        Me._Check22_1.UseVisualStyleBackColor = True
        '
        '_Check21_1
        '
        Me._Check21_1.AutoSize = True
        Me._Check21_1.BackColor = System.Drawing.Color.Transparent
        Me._Check21_1.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check21_1.FillImage = Nothing
        Me._Check21_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check21_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check21_1.Location = New System.Drawing.Point(290, 88)
        Me._Check21_1.Name = "_Check21_1"
        Me._Check21_1.Size = New System.Drawing.Size(35, 19)
        Me._Check21_1.TabIndex = 198
        Me._Check21_1.Text = "21"
        Me._Check21_1.UseVisualStyleBackColor = True
        '
        '_Check20_1
        '
        Me._Check20_1.AutoSize = True
        Me._Check20_1.BackColor = System.Drawing.Color.Transparent
        Me._Check20_1.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check20_1.FillImage = Nothing
        Me._Check20_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check20_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check20_1.Location = New System.Drawing.Point(246, 88)
        Me._Check20_1.Name = "_Check20_1"
        Me._Check20_1.Size = New System.Drawing.Size(35, 19)
        Me._Check20_1.TabIndex = 197
        Me._Check20_1.Text = "20"
        Me._Check20_1.UseVisualStyleBackColor = True
        '
        '_Check19_1
        '
        Me._Check19_1.AutoSize = True
        Me._Check19_1.BackColor = System.Drawing.Color.Transparent
        Me._Check19_1.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check19_1.FillImage = Nothing
        Me._Check19_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check19_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check19_1.Location = New System.Drawing.Point(202, 88)
        Me._Check19_1.Name = "_Check19_1"
        Me._Check19_1.Size = New System.Drawing.Size(35, 19)
        Me._Check19_1.TabIndex = 196
        Me._Check19_1.Text = "19"
        Me._Check19_1.UseVisualStyleBackColor = True
        '
        '_Check18_1
        '
        Me._Check18_1.AutoSize = True
        Me._Check18_1.BackColor = System.Drawing.Color.Transparent
        Me._Check18_1.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check18_1.FillImage = Nothing
        Me._Check18_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check18_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check18_1.Location = New System.Drawing.Point(157, 88)
        Me._Check18_1.Name = "_Check18_1"
        Me._Check18_1.Size = New System.Drawing.Size(35, 19)
        Me._Check18_1.TabIndex = 195
        Me._Check18_1.Text = "18"
        Me._Check18_1.UseVisualStyleBackColor = True
        '
        '_Check17_1
        '
        Me._Check17_1.AutoSize = True
        Me._Check17_1.BackColor = System.Drawing.Color.Transparent
        Me._Check17_1.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check17_1.FillImage = Nothing
        Me._Check17_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check17_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check17_1.Location = New System.Drawing.Point(113, 88)
        Me._Check17_1.Name = "_Check17_1"
        Me._Check17_1.Size = New System.Drawing.Size(35, 19)
        Me._Check17_1.TabIndex = 194
        Me._Check17_1.Text = "17"
        Me._Check17_1.UseVisualStyleBackColor = True
        '
        '_Check16_1
        '
        Me._Check16_1.AutoSize = True
        Me._Check16_1.BackColor = System.Drawing.Color.Transparent
        Me._Check16_1.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check16_1.FillImage = Nothing
        Me._Check16_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check16_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check16_1.Location = New System.Drawing.Point(69, 88)
        Me._Check16_1.Name = "_Check16_1"
        Me._Check16_1.Size = New System.Drawing.Size(35, 19)
        Me._Check16_1.TabIndex = 193
        Me._Check16_1.Text = "16"
        Me._Check16_1.UseVisualStyleBackColor = True
        '
        '_Check15_1
        '
        Me._Check15_1.AutoSize = True
        Me._Check15_1.BackColor = System.Drawing.Color.Transparent
        Me._Check15_1.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check15_1.FillImage = Nothing
        Me._Check15_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check15_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check15_1.Location = New System.Drawing.Point(24, 88)
        Me._Check15_1.Name = "_Check15_1"
        Me._Check15_1.Size = New System.Drawing.Size(35, 19)
        Me._Check15_1.TabIndex = 192
        Me._Check15_1.Text = "15"
        Me._Check15_1.UseVisualStyleBackColor = True
        '
        '_Check14_1
        '
        Me._Check14_1.AutoSize = True
        Me._Check14_1.BackColor = System.Drawing.Color.Transparent
        Me._Check14_1.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check14_1.FillImage = Nothing
        Me._Check14_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check14_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check14_1.Location = New System.Drawing.Point(290, 69)
        Me._Check14_1.Name = "_Check14_1"
        Me._Check14_1.Size = New System.Drawing.Size(35, 19)
        Me._Check14_1.TabIndex = 191
        Me._Check14_1.Text = "14"
        Me._Check14_1.UseVisualStyleBackColor = True
        '
        '_Check13_1
        '
        Me._Check13_1.AutoSize = True
        Me._Check13_1.BackColor = System.Drawing.Color.Transparent
        Me._Check13_1.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check13_1.FillImage = Nothing
        Me._Check13_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check13_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check13_1.Location = New System.Drawing.Point(246, 69)
        Me._Check13_1.Name = "_Check13_1"
        Me._Check13_1.Size = New System.Drawing.Size(35, 19)
        Me._Check13_1.TabIndex = 190
        Me._Check13_1.Text = "13"
        Me._Check13_1.UseVisualStyleBackColor = True
        '
        '_Check12_1
        '
        Me._Check12_1.AutoSize = True
        Me._Check12_1.BackColor = System.Drawing.Color.Transparent
        Me._Check12_1.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check12_1.FillImage = Nothing
        Me._Check12_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check12_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check12_1.Location = New System.Drawing.Point(202, 69)
        Me._Check12_1.Name = "_Check12_1"
        Me._Check12_1.Size = New System.Drawing.Size(35, 19)
        Me._Check12_1.TabIndex = 189
        Me._Check12_1.Text = "12"
        Me._Check12_1.UseVisualStyleBackColor = True
        '
        '_Check11_1
        '
        Me._Check11_1.AutoSize = True
        Me._Check11_1.BackColor = System.Drawing.Color.Transparent
        Me._Check11_1.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check11_1.FillImage = Nothing
        Me._Check11_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check11_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check11_1.Location = New System.Drawing.Point(157, 69)
        Me._Check11_1.Name = "_Check11_1"
        Me._Check11_1.Size = New System.Drawing.Size(35, 19)
        Me._Check11_1.TabIndex = 188
        Me._Check11_1.Text = "11"
        Me._Check11_1.UseVisualStyleBackColor = True
        '
        '_Check10_1
        '
        Me._Check10_1.AutoSize = True
        Me._Check10_1.BackColor = System.Drawing.Color.Transparent
        Me._Check10_1.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check10_1.FillImage = Nothing
        Me._Check10_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check10_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check10_1.Location = New System.Drawing.Point(113, 69)
        Me._Check10_1.Name = "_Check10_1"
        Me._Check10_1.Size = New System.Drawing.Size(35, 19)
        Me._Check10_1.TabIndex = 187
        Me._Check10_1.Text = "10"
        Me._Check10_1.UseVisualStyleBackColor = True
        '
        '_Check9_1
        '
        Me._Check9_1.AutoSize = True
        Me._Check9_1.BackColor = System.Drawing.Color.Transparent
        Me._Check9_1.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check9_1.FillImage = Nothing
        Me._Check9_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check9_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check9_1.Location = New System.Drawing.Point(69, 69)
        Me._Check9_1.Name = "_Check9_1"
        Me._Check9_1.Size = New System.Drawing.Size(29, 19)
        Me._Check9_1.TabIndex = 186
        Me._Check9_1.Text = "9"
        Me._Check9_1.UseVisualStyleBackColor = True
        '
        '_Check8_1
        '
        Me._Check8_1.AutoSize = True
        Me._Check8_1.BackColor = System.Drawing.Color.Transparent
        Me._Check8_1.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check8_1.FillImage = Nothing
        Me._Check8_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check8_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check8_1.Location = New System.Drawing.Point(24, 69)
        Me._Check8_1.Name = "_Check8_1"
        Me._Check8_1.Size = New System.Drawing.Size(29, 19)
        Me._Check8_1.TabIndex = 185
        Me._Check8_1.Text = "8"
        Me._Check8_1.UseVisualStyleBackColor = True
        '
        '_Check7_1
        '
        Me._Check7_1.AutoSize = True
        Me._Check7_1.BackColor = System.Drawing.Color.Transparent
        Me._Check7_1.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check7_1.FillImage = Nothing
        Me._Check7_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check7_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check7_1.Location = New System.Drawing.Point(290, 51)
        Me._Check7_1.Name = "_Check7_1"
        Me._Check7_1.Size = New System.Drawing.Size(29, 19)
        Me._Check7_1.TabIndex = 184
        Me._Check7_1.Text = "7"
        Me._Check7_1.UseVisualStyleBackColor = True
        '
        '_Check6_1
        '
        Me._Check6_1.AutoSize = True
        Me._Check6_1.BackColor = System.Drawing.Color.Transparent
        Me._Check6_1.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check6_1.FillImage = Nothing
        Me._Check6_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check6_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check6_1.Location = New System.Drawing.Point(246, 51)
        Me._Check6_1.Name = "_Check6_1"
        Me._Check6_1.Size = New System.Drawing.Size(29, 19)
        Me._Check6_1.TabIndex = 183
        Me._Check6_1.Text = "6"
        Me._Check6_1.UseVisualStyleBackColor = True
        '
        '_Check5_1
        '
        Me._Check5_1.AutoSize = True
        Me._Check5_1.BackColor = System.Drawing.Color.Transparent
        Me._Check5_1.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check5_1.FillImage = Nothing
        Me._Check5_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check5_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check5_1.Location = New System.Drawing.Point(202, 51)
        Me._Check5_1.Name = "_Check5_1"
        Me._Check5_1.Size = New System.Drawing.Size(29, 19)
        Me._Check5_1.TabIndex = 182
        Me._Check5_1.Text = "5"
        Me._Check5_1.UseVisualStyleBackColor = True
        '
        '_Check4_1
        '
        Me._Check4_1.AutoSize = True
        Me._Check4_1.BackColor = System.Drawing.Color.Transparent
        Me._Check4_1.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check4_1.FillImage = Nothing
        Me._Check4_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check4_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check4_1.Location = New System.Drawing.Point(157, 51)
        Me._Check4_1.Name = "_Check4_1"
        Me._Check4_1.Size = New System.Drawing.Size(29, 19)
        Me._Check4_1.TabIndex = 181
        Me._Check4_1.Text = "4"
        Me._Check4_1.UseVisualStyleBackColor = True
        '
        '_Check3_1
        '
        Me._Check3_1.AutoSize = True
        Me._Check3_1.BackColor = System.Drawing.Color.Transparent
        Me._Check3_1.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check3_1.FillImage = Nothing
        Me._Check3_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check3_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check3_1.Location = New System.Drawing.Point(113, 51)
        Me._Check3_1.Name = "_Check3_1"
        Me._Check3_1.Size = New System.Drawing.Size(29, 19)
        Me._Check3_1.TabIndex = 180
        Me._Check3_1.Text = "3"
        Me._Check3_1.UseVisualStyleBackColor = True
        '
        '_Check2_1
        '
        Me._Check2_1.AutoSize = True
        Me._Check2_1.BackColor = System.Drawing.Color.Transparent
        Me._Check2_1.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check2_1.FillImage = Nothing
        Me._Check2_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check2_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check2_1.Location = New System.Drawing.Point(69, 51)
        Me._Check2_1.Name = "_Check2_1"
        Me._Check2_1.Size = New System.Drawing.Size(29, 19)
        Me._Check2_1.TabIndex = 179
        Me._Check2_1.Text = "2"
        Me._Check2_1.UseVisualStyleBackColor = True
        '
        '_Check1_1
        '
        Me._Check1_1.AutoSize = True
        Me._Check1_1.BackColor = System.Drawing.Color.Transparent
        Me._Check1_1.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check1_1.FillImage = Nothing
        Me._Check1_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check1_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_1.Location = New System.Drawing.Point(24, 51)
        Me._Check1_1.Name = "_Check1_1"
        Me._Check1_1.Size = New System.Drawing.Size(29, 19)
        Me._Check1_1.TabIndex = 178
        Me._Check1_1.Text = "1"
        Me._Check1_1.UseVisualStyleBackColor = True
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
        Me._HoraInicio_1.Location = New System.Drawing.Point(170, 20)
        Me._HoraInicio_1.Name = "_HoraInicio_1"
        Me._HoraInicio_1.ShowUpDown = True
        Me._HoraInicio_1.Size = New System.Drawing.Size(55, 23)
        Me._HoraInicio_1.TabIndex = 177
        Me._HoraInicio_1.Value = New Date(2007, 8, 28, 0, 0, 0, 0)
        '
        '_Label5_1
        '
        Me._Label5_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_1.Location = New System.Drawing.Point(55, 25)
        Me._Label5_1.Name = "_Label5_1"
        Me._Label5_1.Size = New System.Drawing.Size(113, 20)
        Me._Label5_1.TabIndex = 176
        Me._Label5_1.Text = "Ejecutar a las:"
        Me._Label5_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_TimerHabil_1
        '
        Me._TimerHabil_1.AutoSize = True
        Me._TimerHabil_1.BackColor = System.Drawing.Color.Transparent
        Me._TimerHabil_1.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._TimerHabil_1.FillImage = Nothing
        Me._TimerHabil_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._TimerHabil_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TimerHabil_1.Location = New System.Drawing.Point(28, 21)
        Me._TimerHabil_1.Name = "_TimerHabil_1"
        Me._TimerHabil_1.Size = New System.Drawing.Size(121, 19)
        Me._TimerHabil_1.TabIndex = 11
        Me._TimerHabil_1.Text = "Habilitar temporiz."
        Me._TimerHabil_1.UseVisualStyleBackColor = True
        '
        '_FrameTimer_3
        '
        Me._FrameTimer_3.BackColor = System.Drawing.Color.Transparent
        Me._FrameTimer_3.BackgroundImage = CType(resources.GetObject("_FrameTimer_3.BackgroundImage"), System.Drawing.Image)
        Me._FrameTimer_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me._FrameTimer_3.Controls.Add(Me._FrameAcciones_3)
        Me._FrameTimer_3.Controls.Add(Me._FrameHorario_3)
        Me._FrameTimer_3.Controls.Add(Me._TimerHabil_3)
        Me._FrameTimer_3.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._FrameTimer_3.ForeColor = System.Drawing.Color.White
        Me._FrameTimer_3.Location = New System.Drawing.Point(392, 288)
        Me._FrameTimer_3.Name = "_FrameTimer_3"
        Me._FrameTimer_3.Size = New System.Drawing.Size(365, 260)
        Me._FrameTimer_3.TabIndex = 20
        Me._FrameTimer_3.TabStop = False
        Me._FrameTimer_3.Text = "Temporizador 3"
        '
        '_FrameAcciones_3
        '
        Me._FrameAcciones_3.Controls.Add(Me._BotonEditar_3)
        Me._FrameAcciones_3.ForeColor = System.Drawing.Color.White
        Me._FrameAcciones_3.Location = New System.Drawing.Point(9, 197)
        Me._FrameAcciones_3.Name = "_FrameAcciones_3"
        Me._FrameAcciones_3.Size = New System.Drawing.Size(346, 55)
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
        Me._BotonEditar_3.Location = New System.Drawing.Point(17, 17)
        Me._BotonEditar_3.Name = "_BotonEditar_3"
        Me._BotonEditar_3.Size = New System.Drawing.Size(311, 31)
        Me._BotonEditar_3.TabIndex = 0
        Me._BotonEditar_3.Text = "Editar"
        Me._BotonEditar_3.UseVisualStyleBackColor = False
        '
        '_FrameHorario_3
        '
        Me._FrameHorario_3.Controls.Add(Me._Check32_3)
        Me._FrameHorario_3.Controls.Add(Me._Check31_3)
        Me._FrameHorario_3.Controls.Add(Me._Check30_3)
        Me._FrameHorario_3.Controls.Add(Me._Check29_3)
        Me._FrameHorario_3.Controls.Add(Me._Check28_3)
        Me._FrameHorario_3.Controls.Add(Me._Check27_3)
        Me._FrameHorario_3.Controls.Add(Me._Check26_3)
        Me._FrameHorario_3.Controls.Add(Me._Check25_3)
        Me._FrameHorario_3.Controls.Add(Me._Check24_3)
        Me._FrameHorario_3.Controls.Add(Me._Check23_3)
        Me._FrameHorario_3.Controls.Add(Me._Check22_3)
        Me._FrameHorario_3.Controls.Add(Me._Check21_3)
        Me._FrameHorario_3.Controls.Add(Me._Check20_3)
        Me._FrameHorario_3.Controls.Add(Me._Check19_3)
        Me._FrameHorario_3.Controls.Add(Me._Check18_3)
        Me._FrameHorario_3.Controls.Add(Me._Check17_3)
        Me._FrameHorario_3.Controls.Add(Me._Check16_3)
        Me._FrameHorario_3.Controls.Add(Me._Check15_3)
        Me._FrameHorario_3.Controls.Add(Me._Check14_3)
        Me._FrameHorario_3.Controls.Add(Me._Check13_3)
        Me._FrameHorario_3.Controls.Add(Me._Check12_3)
        Me._FrameHorario_3.Controls.Add(Me._Check11_3)
        Me._FrameHorario_3.Controls.Add(Me._Check10_3)
        Me._FrameHorario_3.Controls.Add(Me._Check9_3)
        Me._FrameHorario_3.Controls.Add(Me._Check8_3)
        Me._FrameHorario_3.Controls.Add(Me._Check7_3)
        Me._FrameHorario_3.Controls.Add(Me._Check6_3)
        Me._FrameHorario_3.Controls.Add(Me._Check5_3)
        Me._FrameHorario_3.Controls.Add(Me._Check4_3)
        Me._FrameHorario_3.Controls.Add(Me._Check3_3)
        Me._FrameHorario_3.Controls.Add(Me._Check2_3)
        Me._FrameHorario_3.Controls.Add(Me._Check1_3)
        Me._FrameHorario_3.Controls.Add(Me._HoraInicio_3)
        Me._FrameHorario_3.Controls.Add(Me._Label5_3)
        Me._FrameHorario_3.ForeColor = System.Drawing.Color.White
        Me._FrameHorario_3.Location = New System.Drawing.Point(9, 46)
        Me._FrameHorario_3.Name = "_FrameHorario_3"
        Me._FrameHorario_3.Size = New System.Drawing.Size(346, 150)
        Me._FrameHorario_3.TabIndex = 16
        Me._FrameHorario_3.TabStop = False
        Me._FrameHorario_3.Text = "Días / Hora de ejecución"
        '
        '_Check32_3
        '
        Me._Check32_3.AutoSize = True
        Me._Check32_3.BackColor = System.Drawing.Color.Transparent
        Me._Check32_3.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check32_3.FillImage = Nothing
        Me._Check32_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check32_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check32_3.Location = New System.Drawing.Point(157, 125)
        Me._Check32_3.Name = "_Check32_3"
        Me._Check32_3.Size = New System.Drawing.Size(103, 19)
        Me._Check32_3.TabIndex = 209
        Me._Check32_3.Text = "Último del mes"
        Me._Check32_3.UseVisualStyleBackColor = True
        '
        '_Check31_3
        '
        Me._Check31_3.AutoSize = True
        Me._Check31_3.BackColor = System.Drawing.Color.Transparent
        Me._Check31_3.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check31_3.FillImage = Nothing
        Me._Check31_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check31_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check31_3.Location = New System.Drawing.Point(113, 125)
        Me._Check31_3.Name = "_Check31_3"
        Me._Check31_3.Size = New System.Drawing.Size(35, 19)
        Me._Check31_3.TabIndex = 208
        Me._Check31_3.Text = "31"
        Me._Check31_3.UseVisualStyleBackColor = True
        '
        '_Check30_3
        '
        Me._Check30_3.AutoSize = True
        Me._Check30_3.BackColor = System.Drawing.Color.Transparent
        Me._Check30_3.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check30_3.FillImage = Nothing
        Me._Check30_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check30_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check30_3.Location = New System.Drawing.Point(69, 125)
        Me._Check30_3.Name = "_Check30_3"
        Me._Check30_3.Size = New System.Drawing.Size(35, 19)
        Me._Check30_3.TabIndex = 207
        Me._Check30_3.Text = "30"
        Me._Check30_3.UseVisualStyleBackColor = True
        '
        '_Check29_3
        '
        Me._Check29_3.AutoSize = True
        Me._Check29_3.BackColor = System.Drawing.Color.Transparent
        Me._Check29_3.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check29_3.FillImage = Nothing
        Me._Check29_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check29_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check29_3.Location = New System.Drawing.Point(24, 125)
        Me._Check29_3.Name = "_Check29_3"
        Me._Check29_3.Size = New System.Drawing.Size(35, 19)
        Me._Check29_3.TabIndex = 206
        Me._Check29_3.Text = "29"
        Me._Check29_3.UseVisualStyleBackColor = True
        '
        '_Check28_3
        '
        Me._Check28_3.AutoSize = True
        Me._Check28_3.BackColor = System.Drawing.Color.Transparent
        Me._Check28_3.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check28_3.FillImage = Nothing
        Me._Check28_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check28_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check28_3.Location = New System.Drawing.Point(290, 106)
        Me._Check28_3.Name = "_Check28_3"
        Me._Check28_3.Size = New System.Drawing.Size(35, 19)
        Me._Check28_3.TabIndex = 205
        Me._Check28_3.Text = "28"
        Me._Check28_3.UseVisualStyleBackColor = True
        '
        '_Check27_3
        '
        Me._Check27_3.AutoSize = True
        Me._Check27_3.BackColor = System.Drawing.Color.Transparent
        Me._Check27_3.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check27_3.FillImage = Nothing
        Me._Check27_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check27_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check27_3.Location = New System.Drawing.Point(246, 106)
        Me._Check27_3.Name = "_Check27_3"
        Me._Check27_3.Size = New System.Drawing.Size(35, 19)
        Me._Check27_3.TabIndex = 204
        Me._Check27_3.Text = "27"
        Me._Check27_3.UseVisualStyleBackColor = True
        '
        '_Check26_3
        '
        Me._Check26_3.AutoSize = True
        Me._Check26_3.BackColor = System.Drawing.Color.Transparent
        Me._Check26_3.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check26_3.FillImage = Nothing
        Me._Check26_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check26_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check26_3.Location = New System.Drawing.Point(202, 106)
        Me._Check26_3.Name = "_Check26_3"
        Me._Check26_3.Size = New System.Drawing.Size(35, 19)
        Me._Check26_3.TabIndex = 203
        Me._Check26_3.Text = "26"
        Me._Check26_3.UseVisualStyleBackColor = True
        '
        '_Check25_3
        '
        Me._Check25_3.AutoSize = True
        Me._Check25_3.BackColor = System.Drawing.Color.Transparent
        Me._Check25_3.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check25_3.FillImage = Nothing
        Me._Check25_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check25_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check25_3.Location = New System.Drawing.Point(157, 106)
        Me._Check25_3.Name = "_Check25_3"
        Me._Check25_3.Size = New System.Drawing.Size(35, 19)
        Me._Check25_3.TabIndex = 202
        Me._Check25_3.Text = "25"
        Me._Check25_3.UseVisualStyleBackColor = True
        '
        '_Check24_3
        '
        Me._Check24_3.AutoSize = True
        Me._Check24_3.BackColor = System.Drawing.Color.Transparent
        Me._Check24_3.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check24_3.FillImage = Nothing
        Me._Check24_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check24_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check24_3.Location = New System.Drawing.Point(113, 106)
        Me._Check24_3.Name = "_Check24_3"
        Me._Check24_3.Size = New System.Drawing.Size(35, 19)
        Me._Check24_3.TabIndex = 201
        Me._Check24_3.Text = "24"
        Me._Check24_3.UseVisualStyleBackColor = True
        '
        '_Check23_3
        '
        Me._Check23_3.AutoSize = True
        Me._Check23_3.BackColor = System.Drawing.Color.Transparent
        Me._Check23_3.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check23_3.FillImage = Nothing
        Me._Check23_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check23_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check23_3.Location = New System.Drawing.Point(69, 106)
        Me._Check23_3.Name = "_Check23_3"
        Me._Check23_3.Size = New System.Drawing.Size(35, 19)
        Me._Check23_3.TabIndex = 200
        Me._Check23_3.Text = "23"
        Me._Check23_3.UseVisualStyleBackColor = True
        '
        '_Check22_3
        '
        Me._Check22_3.AutoSize = True
        Me._Check22_3.BackColor = System.Drawing.Color.Transparent
        Me._Check22_3.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check22_3.FillImage = Nothing
        Me._Check22_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check22_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check22_3.Location = New System.Drawing.Point(24, 106)
        Me._Check22_3.Name = "_Check22_3"
        Me._Check22_3.Size = New System.Drawing.Size(35, 19)
        Me._Check22_3.TabIndex = 199
        Me._Check22_3.Text = "22"
        Me._Check22_3.UseVisualStyleBackColor = True
        '
        '_Check21_3
        '
        Me._Check21_3.AutoSize = True
        Me._Check21_3.BackColor = System.Drawing.Color.Transparent
        Me._Check21_3.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check21_3.FillImage = Nothing
        Me._Check21_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check21_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check21_3.Location = New System.Drawing.Point(290, 88)
        Me._Check21_3.Name = "_Check21_3"
        Me._Check21_3.Size = New System.Drawing.Size(35, 19)
        Me._Check21_3.TabIndex = 198
        Me._Check21_3.Text = "21"
        Me._Check21_3.UseVisualStyleBackColor = True
        '
        '_Check20_3
        '
        Me._Check20_3.AutoSize = True
        Me._Check20_3.BackColor = System.Drawing.Color.Transparent
        Me._Check20_3.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check20_3.FillImage = Nothing
        Me._Check20_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check20_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check20_3.Location = New System.Drawing.Point(246, 88)
        Me._Check20_3.Name = "_Check20_3"
        Me._Check20_3.Size = New System.Drawing.Size(35, 19)
        Me._Check20_3.TabIndex = 197
        Me._Check20_3.Text = "20"
        Me._Check20_3.UseVisualStyleBackColor = True
        '
        '_Check19_3
        '
        Me._Check19_3.AutoSize = True
        Me._Check19_3.BackColor = System.Drawing.Color.Transparent
        Me._Check19_3.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check19_3.FillImage = Nothing
        Me._Check19_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check19_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check19_3.Location = New System.Drawing.Point(202, 88)
        Me._Check19_3.Name = "_Check19_3"
        Me._Check19_3.Size = New System.Drawing.Size(35, 19)
        Me._Check19_3.TabIndex = 196
        Me._Check19_3.Text = "19"
        Me._Check19_3.UseVisualStyleBackColor = True
        '
        '_Check18_3
        '
        Me._Check18_3.AutoSize = True
        Me._Check18_3.BackColor = System.Drawing.Color.Transparent
        Me._Check18_3.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check18_3.FillImage = Nothing
        Me._Check18_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check18_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check18_3.Location = New System.Drawing.Point(157, 88)
        Me._Check18_3.Name = "_Check18_3"
        Me._Check18_3.Size = New System.Drawing.Size(35, 19)
        Me._Check18_3.TabIndex = 195
        Me._Check18_3.Text = "18"
        Me._Check18_3.UseVisualStyleBackColor = True
        '
        '_Check17_3
        '
        Me._Check17_3.AutoSize = True
        Me._Check17_3.BackColor = System.Drawing.Color.Transparent
        Me._Check17_3.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check17_3.FillImage = Nothing
        Me._Check17_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check17_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check17_3.Location = New System.Drawing.Point(113, 88)
        Me._Check17_3.Name = "_Check17_3"
        Me._Check17_3.Size = New System.Drawing.Size(35, 19)
        Me._Check17_3.TabIndex = 194
        Me._Check17_3.Text = "17"
        Me._Check17_3.UseVisualStyleBackColor = True
        '
        '_Check16_3
        '
        Me._Check16_3.AutoSize = True
        Me._Check16_3.BackColor = System.Drawing.Color.Transparent
        Me._Check16_3.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check16_3.FillImage = Nothing
        Me._Check16_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check16_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check16_3.Location = New System.Drawing.Point(69, 88)
        Me._Check16_3.Name = "_Check16_3"
        Me._Check16_3.Size = New System.Drawing.Size(35, 19)
        Me._Check16_3.TabIndex = 193
        Me._Check16_3.Text = "16"
        Me._Check16_3.UseVisualStyleBackColor = True
        '
        '_Check15_3
        '
        Me._Check15_3.AutoSize = True
        Me._Check15_3.BackColor = System.Drawing.Color.Transparent
        Me._Check15_3.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check15_3.FillImage = Nothing
        Me._Check15_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check15_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check15_3.Location = New System.Drawing.Point(24, 88)
        Me._Check15_3.Name = "_Check15_3"
        Me._Check15_3.Size = New System.Drawing.Size(35, 19)
        Me._Check15_3.TabIndex = 192
        Me._Check15_3.Text = "15"
        Me._Check15_3.UseVisualStyleBackColor = True
        '
        '_Check14_3
        '
        Me._Check14_3.AutoSize = True
        Me._Check14_3.BackColor = System.Drawing.Color.Transparent
        Me._Check14_3.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check14_3.FillImage = Nothing
        Me._Check14_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check14_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check14_3.Location = New System.Drawing.Point(290, 69)
        Me._Check14_3.Name = "_Check14_3"
        Me._Check14_3.Size = New System.Drawing.Size(35, 19)
        Me._Check14_3.TabIndex = 191
        Me._Check14_3.Text = "14"
        Me._Check14_3.UseVisualStyleBackColor = True
        '
        '_Check13_3
        '
        Me._Check13_3.AutoSize = True
        Me._Check13_3.BackColor = System.Drawing.Color.Transparent
        Me._Check13_3.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check13_3.FillImage = Nothing
        Me._Check13_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check13_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check13_3.Location = New System.Drawing.Point(246, 69)
        Me._Check13_3.Name = "_Check13_3"
        Me._Check13_3.Size = New System.Drawing.Size(35, 19)
        Me._Check13_3.TabIndex = 190
        Me._Check13_3.Text = "13"
        Me._Check13_3.UseVisualStyleBackColor = True
        '
        '_Check12_3
        '
        Me._Check12_3.AutoSize = True
        Me._Check12_3.BackColor = System.Drawing.Color.Transparent
        Me._Check12_3.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check12_3.FillImage = Nothing
        Me._Check12_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check12_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check12_3.Location = New System.Drawing.Point(202, 69)
        Me._Check12_3.Name = "_Check12_3"
        Me._Check12_3.Size = New System.Drawing.Size(35, 19)
        Me._Check12_3.TabIndex = 189
        Me._Check12_3.Text = "12"
        Me._Check12_3.UseVisualStyleBackColor = True
        '
        '_Check11_3
        '
        Me._Check11_3.AutoSize = True
        Me._Check11_3.BackColor = System.Drawing.Color.Transparent
        Me._Check11_3.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check11_3.FillImage = Nothing
        Me._Check11_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check11_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check11_3.Location = New System.Drawing.Point(157, 69)
        Me._Check11_3.Name = "_Check11_3"
        Me._Check11_3.Size = New System.Drawing.Size(35, 19)
        Me._Check11_3.TabIndex = 188
        Me._Check11_3.Text = "11"
        Me._Check11_3.UseVisualStyleBackColor = True
        '
        '_Check10_3
        '
        Me._Check10_3.AutoSize = True
        Me._Check10_3.BackColor = System.Drawing.Color.Transparent
        Me._Check10_3.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check10_3.FillImage = Nothing
        Me._Check10_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check10_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check10_3.Location = New System.Drawing.Point(113, 69)
        Me._Check10_3.Name = "_Check10_3"
        Me._Check10_3.Size = New System.Drawing.Size(35, 19)
        Me._Check10_3.TabIndex = 187
        Me._Check10_3.Text = "10"
        Me._Check10_3.UseVisualStyleBackColor = True
        '
        '_Check9_3
        '
        Me._Check9_3.AutoSize = True
        Me._Check9_3.BackColor = System.Drawing.Color.Transparent
        Me._Check9_3.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check9_3.FillImage = Nothing
        Me._Check9_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check9_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check9_3.Location = New System.Drawing.Point(69, 69)
        Me._Check9_3.Name = "_Check9_3"
        Me._Check9_3.Size = New System.Drawing.Size(29, 19)
        Me._Check9_3.TabIndex = 186
        Me._Check9_3.Text = "9"
        Me._Check9_3.UseVisualStyleBackColor = True
        '
        '_Check8_3
        '
        Me._Check8_3.AutoSize = True
        Me._Check8_3.BackColor = System.Drawing.Color.Transparent
        Me._Check8_3.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check8_3.FillImage = Nothing
        Me._Check8_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check8_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check8_3.Location = New System.Drawing.Point(24, 69)
        Me._Check8_3.Name = "_Check8_3"
        Me._Check8_3.Size = New System.Drawing.Size(29, 19)
        Me._Check8_3.TabIndex = 185
        Me._Check8_3.Text = "8"
        Me._Check8_3.UseVisualStyleBackColor = True
        '
        '_Check7_3
        '
        Me._Check7_3.AutoSize = True
        Me._Check7_3.BackColor = System.Drawing.Color.Transparent
        Me._Check7_3.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check7_3.FillImage = Nothing
        Me._Check7_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check7_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check7_3.Location = New System.Drawing.Point(290, 51)
        Me._Check7_3.Name = "_Check7_3"
        Me._Check7_3.Size = New System.Drawing.Size(29, 19)
        Me._Check7_3.TabIndex = 184
        Me._Check7_3.Text = "7"
        Me._Check7_3.UseVisualStyleBackColor = True
        '
        '_Check6_3
        '
        Me._Check6_3.AutoSize = True
        Me._Check6_3.BackColor = System.Drawing.Color.Transparent
        Me._Check6_3.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check6_3.FillImage = Nothing
        Me._Check6_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check6_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check6_3.Location = New System.Drawing.Point(246, 51)
        Me._Check6_3.Name = "_Check6_3"
        Me._Check6_3.Size = New System.Drawing.Size(29, 19)
        Me._Check6_3.TabIndex = 183
        Me._Check6_3.Text = "6"
        Me._Check6_3.UseVisualStyleBackColor = True
        '
        '_Check5_3
        '
        Me._Check5_3.AutoSize = True
        Me._Check5_3.BackColor = System.Drawing.Color.Transparent
        Me._Check5_3.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check5_3.FillImage = Nothing
        Me._Check5_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check5_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check5_3.Location = New System.Drawing.Point(202, 51)
        Me._Check5_3.Name = "_Check5_3"
        Me._Check5_3.Size = New System.Drawing.Size(29, 19)
        Me._Check5_3.TabIndex = 182
        Me._Check5_3.Text = "5"
        Me._Check5_3.UseVisualStyleBackColor = True
        '
        '_Check4_3
        '
        Me._Check4_3.AutoSize = True
        Me._Check4_3.BackColor = System.Drawing.Color.Transparent
        Me._Check4_3.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check4_3.FillImage = Nothing
        Me._Check4_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check4_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check4_3.Location = New System.Drawing.Point(157, 51)
        Me._Check4_3.Name = "_Check4_3"
        Me._Check4_3.Size = New System.Drawing.Size(29, 19)
        Me._Check4_3.TabIndex = 181
        Me._Check4_3.Text = "4"
        Me._Check4_3.UseVisualStyleBackColor = True
        '
        '_Check3_3
        '
        Me._Check3_3.AutoSize = True
        Me._Check3_3.BackColor = System.Drawing.Color.Transparent
        Me._Check3_3.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check3_3.FillImage = Nothing
        Me._Check3_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check3_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check3_3.Location = New System.Drawing.Point(113, 51)
        Me._Check3_3.Name = "_Check3_3"
        Me._Check3_3.Size = New System.Drawing.Size(29, 19)
        Me._Check3_3.TabIndex = 180
        Me._Check3_3.Text = "3"
        Me._Check3_3.UseVisualStyleBackColor = True
        '
        '_Check2_3
        '
        Me._Check2_3.AutoSize = True
        Me._Check2_3.BackColor = System.Drawing.Color.Transparent
        Me._Check2_3.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check2_3.FillImage = Nothing
        Me._Check2_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check2_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check2_3.Location = New System.Drawing.Point(69, 51)
        Me._Check2_3.Name = "_Check2_3"
        Me._Check2_3.Size = New System.Drawing.Size(29, 19)
        Me._Check2_3.TabIndex = 179
        Me._Check2_3.Text = "2"
        Me._Check2_3.UseVisualStyleBackColor = True
        '
        '_Check1_3
        '
        Me._Check1_3.AutoSize = True
        Me._Check1_3.BackColor = System.Drawing.Color.Transparent
        Me._Check1_3.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check1_3.FillImage = Nothing
        Me._Check1_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check1_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_3.Location = New System.Drawing.Point(24, 51)
        Me._Check1_3.Name = "_Check1_3"
        Me._Check1_3.Size = New System.Drawing.Size(29, 19)
        Me._Check1_3.TabIndex = 178
        Me._Check1_3.Text = "1"
        Me._Check1_3.UseVisualStyleBackColor = True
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
        Me._HoraInicio_3.Location = New System.Drawing.Point(170, 20)
        Me._HoraInicio_3.Name = "_HoraInicio_3"
        Me._HoraInicio_3.ShowUpDown = True
        Me._HoraInicio_3.Size = New System.Drawing.Size(55, 23)
        Me._HoraInicio_3.TabIndex = 177
        Me._HoraInicio_3.Value = New Date(2007, 8, 28, 0, 0, 0, 0)
        '
        '_Label5_3
        '
        Me._Label5_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_3.Location = New System.Drawing.Point(55, 25)
        Me._Label5_3.Name = "_Label5_3"
        Me._Label5_3.Size = New System.Drawing.Size(113, 20)
        Me._Label5_3.TabIndex = 176
        Me._Label5_3.Text = "Ejecutar a las:"
        Me._Label5_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_TimerHabil_3
        '
        Me._TimerHabil_3.AutoSize = True
        Me._TimerHabil_3.BackColor = System.Drawing.Color.Transparent
        Me._TimerHabil_3.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._TimerHabil_3.FillImage = Nothing
        Me._TimerHabil_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._TimerHabil_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TimerHabil_3.Location = New System.Drawing.Point(28, 21)
        Me._TimerHabil_3.Name = "_TimerHabil_3"
        Me._TimerHabil_3.Size = New System.Drawing.Size(121, 19)
        Me._TimerHabil_3.TabIndex = 11
        Me._TimerHabil_3.Text = "Habilitar temporiz."
        Me._TimerHabil_3.UseVisualStyleBackColor = True
        '
        '_FrameTimer_2
        '
        Me._FrameTimer_2.BackColor = System.Drawing.Color.Transparent
        Me._FrameTimer_2.BackgroundImage = CType(resources.GetObject("_FrameTimer_2.BackgroundImage"), System.Drawing.Image)
        Me._FrameTimer_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me._FrameTimer_2.Controls.Add(Me._FrameAcciones_2)
        Me._FrameTimer_2.Controls.Add(Me._FrameHorario_2)
        Me._FrameTimer_2.Controls.Add(Me._TimerHabil_2)
        Me._FrameTimer_2.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._FrameTimer_2.ForeColor = System.Drawing.Color.White
        Me._FrameTimer_2.Location = New System.Drawing.Point(12, 288)
        Me._FrameTimer_2.Name = "_FrameTimer_2"
        Me._FrameTimer_2.Size = New System.Drawing.Size(365, 260)
        Me._FrameTimer_2.TabIndex = 19
        Me._FrameTimer_2.TabStop = False
        Me._FrameTimer_2.Text = "Temporizador 2"
        '
        '_FrameAcciones_2
        '
        Me._FrameAcciones_2.Controls.Add(Me._BotonEditar_2)
        Me._FrameAcciones_2.ForeColor = System.Drawing.Color.White
        Me._FrameAcciones_2.Location = New System.Drawing.Point(9, 197)
        Me._FrameAcciones_2.Name = "_FrameAcciones_2"
        Me._FrameAcciones_2.Size = New System.Drawing.Size(346, 55)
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
        Me._BotonEditar_2.Location = New System.Drawing.Point(17, 17)
        Me._BotonEditar_2.Name = "_BotonEditar_2"
        Me._BotonEditar_2.Size = New System.Drawing.Size(311, 31)
        Me._BotonEditar_2.TabIndex = 0
        Me._BotonEditar_2.Text = "Editar"
        Me._BotonEditar_2.UseVisualStyleBackColor = False
        '
        '_FrameHorario_2
        '
        Me._FrameHorario_2.Controls.Add(Me._Check32_2)
        Me._FrameHorario_2.Controls.Add(Me._Check31_2)
        Me._FrameHorario_2.Controls.Add(Me._Check30_2)
        Me._FrameHorario_2.Controls.Add(Me._Check29_2)
        Me._FrameHorario_2.Controls.Add(Me._Check28_2)
        Me._FrameHorario_2.Controls.Add(Me._Check27_2)
        Me._FrameHorario_2.Controls.Add(Me._Check26_2)
        Me._FrameHorario_2.Controls.Add(Me._Check25_2)
        Me._FrameHorario_2.Controls.Add(Me._Check24_2)
        Me._FrameHorario_2.Controls.Add(Me._Check23_2)
        Me._FrameHorario_2.Controls.Add(Me._Check22_2)
        Me._FrameHorario_2.Controls.Add(Me._Check21_2)
        Me._FrameHorario_2.Controls.Add(Me._Check20_2)
        Me._FrameHorario_2.Controls.Add(Me._Check19_2)
        Me._FrameHorario_2.Controls.Add(Me._Check18_2)
        Me._FrameHorario_2.Controls.Add(Me._Check17_2)
        Me._FrameHorario_2.Controls.Add(Me._Check16_2)
        Me._FrameHorario_2.Controls.Add(Me._Check15_2)
        Me._FrameHorario_2.Controls.Add(Me._Check14_2)
        Me._FrameHorario_2.Controls.Add(Me._Check13_2)
        Me._FrameHorario_2.Controls.Add(Me._Check12_2)
        Me._FrameHorario_2.Controls.Add(Me._Check11_2)
        Me._FrameHorario_2.Controls.Add(Me._Check10_2)
        Me._FrameHorario_2.Controls.Add(Me._Check9_2)
        Me._FrameHorario_2.Controls.Add(Me._Check8_2)
        Me._FrameHorario_2.Controls.Add(Me._Check7_2)
        Me._FrameHorario_2.Controls.Add(Me._Check6_2)
        Me._FrameHorario_2.Controls.Add(Me._Check5_2)
        Me._FrameHorario_2.Controls.Add(Me._Check4_2)
        Me._FrameHorario_2.Controls.Add(Me._Check3_2)
        Me._FrameHorario_2.Controls.Add(Me._Check2_2)
        Me._FrameHorario_2.Controls.Add(Me._Check1_2)
        Me._FrameHorario_2.Controls.Add(Me._HoraInicio_2)
        Me._FrameHorario_2.Controls.Add(Me._Label5_2)
        Me._FrameHorario_2.ForeColor = System.Drawing.Color.White
        Me._FrameHorario_2.Location = New System.Drawing.Point(9, 46)
        Me._FrameHorario_2.Name = "_FrameHorario_2"
        Me._FrameHorario_2.Size = New System.Drawing.Size(346, 150)
        Me._FrameHorario_2.TabIndex = 16
        Me._FrameHorario_2.TabStop = False
        Me._FrameHorario_2.Text = "Días / Hora de ejecución"
        '
        '_Check32_2
        '
        Me._Check32_2.AutoSize = True
        Me._Check32_2.BackColor = System.Drawing.Color.Transparent
        Me._Check32_2.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check32_2.FillImage = Nothing
        Me._Check32_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check32_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check32_2.Location = New System.Drawing.Point(157, 125)
        Me._Check32_2.Name = "_Check32_2"
        Me._Check32_2.Size = New System.Drawing.Size(103, 19)
        Me._Check32_2.TabIndex = 209
        Me._Check32_2.Text = "Último del mes"
        Me._Check32_2.UseVisualStyleBackColor = True
        '
        '_Check31_2
        '
        Me._Check31_2.AutoSize = True
        Me._Check31_2.BackColor = System.Drawing.Color.Transparent
        Me._Check31_2.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check31_2.FillImage = Nothing
        Me._Check31_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check31_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check31_2.Location = New System.Drawing.Point(113, 125)
        Me._Check31_2.Name = "_Check31_2"
        Me._Check31_2.Size = New System.Drawing.Size(35, 19)
        Me._Check31_2.TabIndex = 208
        Me._Check31_2.Text = "31"
        Me._Check31_2.UseVisualStyleBackColor = True
        '
        '_Check30_2
        '
        Me._Check30_2.AutoSize = True
        Me._Check30_2.BackColor = System.Drawing.Color.Transparent
        Me._Check30_2.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check30_2.FillImage = Nothing
        Me._Check30_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check30_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check30_2.Location = New System.Drawing.Point(69, 125)
        Me._Check30_2.Name = "_Check30_2"
        Me._Check30_2.Size = New System.Drawing.Size(35, 19)
        Me._Check30_2.TabIndex = 207
        Me._Check30_2.Text = "30"
        Me._Check30_2.UseVisualStyleBackColor = True
        '
        '_Check29_2
        '
        Me._Check29_2.AutoSize = True
        Me._Check29_2.BackColor = System.Drawing.Color.Transparent
        Me._Check29_2.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check29_2.FillImage = Nothing
        Me._Check29_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check29_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check29_2.Location = New System.Drawing.Point(24, 125)
        Me._Check29_2.Name = "_Check29_2"
        Me._Check29_2.Size = New System.Drawing.Size(35, 19)
        Me._Check29_2.TabIndex = 206
        Me._Check29_2.Text = "29"
        Me._Check29_2.UseVisualStyleBackColor = True
        '
        '_Check28_2
        '
        Me._Check28_2.AutoSize = True
        Me._Check28_2.BackColor = System.Drawing.Color.Transparent
        Me._Check28_2.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check28_2.FillImage = Nothing
        Me._Check28_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check28_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check28_2.Location = New System.Drawing.Point(290, 106)
        Me._Check28_2.Name = "_Check28_2"
        Me._Check28_2.Size = New System.Drawing.Size(35, 19)
        Me._Check28_2.TabIndex = 205
        Me._Check28_2.Text = "28"
        Me._Check28_2.UseVisualStyleBackColor = True
        '
        '_Check27_2
        '
        Me._Check27_2.AutoSize = True
        Me._Check27_2.BackColor = System.Drawing.Color.Transparent
        Me._Check27_2.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check27_2.FillImage = Nothing
        Me._Check27_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check27_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check27_2.Location = New System.Drawing.Point(246, 106)
        Me._Check27_2.Name = "_Check27_2"
        Me._Check27_2.Size = New System.Drawing.Size(35, 19)
        Me._Check27_2.TabIndex = 204
        Me._Check27_2.Text = "27"
        Me._Check27_2.UseVisualStyleBackColor = True
        '
        '_Check26_2
        '
        Me._Check26_2.AutoSize = True
        Me._Check26_2.BackColor = System.Drawing.Color.Transparent
        Me._Check26_2.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check26_2.FillImage = Nothing
        Me._Check26_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check26_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check26_2.Location = New System.Drawing.Point(202, 106)
        Me._Check26_2.Name = "_Check26_2"
        Me._Check26_2.Size = New System.Drawing.Size(35, 19)
        Me._Check26_2.TabIndex = 203
        Me._Check26_2.Text = "26"
        Me._Check26_2.UseVisualStyleBackColor = True
        '
        '_Check25_2
        '
        Me._Check25_2.AutoSize = True
        Me._Check25_2.BackColor = System.Drawing.Color.Transparent
        Me._Check25_2.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check25_2.FillImage = Nothing
        Me._Check25_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check25_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check25_2.Location = New System.Drawing.Point(157, 106)
        Me._Check25_2.Name = "_Check25_2"
        Me._Check25_2.Size = New System.Drawing.Size(35, 19)
        Me._Check25_2.TabIndex = 202
        Me._Check25_2.Text = "25"
        Me._Check25_2.UseVisualStyleBackColor = True
        '
        '_Check24_2
        '
        Me._Check24_2.AutoSize = True
        Me._Check24_2.BackColor = System.Drawing.Color.Transparent
        Me._Check24_2.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check24_2.FillImage = Nothing
        Me._Check24_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check24_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check24_2.Location = New System.Drawing.Point(113, 106)
        Me._Check24_2.Name = "_Check24_2"
        Me._Check24_2.Size = New System.Drawing.Size(35, 19)
        Me._Check24_2.TabIndex = 201
        Me._Check24_2.Text = "24"
        Me._Check24_2.UseVisualStyleBackColor = True
        '
        '_Check23_2
        '
        Me._Check23_2.AutoSize = True
        Me._Check23_2.BackColor = System.Drawing.Color.Transparent
        Me._Check23_2.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check23_2.FillImage = Nothing
        Me._Check23_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check23_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check23_2.Location = New System.Drawing.Point(69, 106)
        Me._Check23_2.Name = "_Check23_2"
        Me._Check23_2.Size = New System.Drawing.Size(35, 19)
        Me._Check23_2.TabIndex = 200
        Me._Check23_2.Text = "23"
        Me._Check23_2.UseVisualStyleBackColor = True
        '
        '_Check22_2
        '
        Me._Check22_2.AutoSize = True
        Me._Check22_2.BackColor = System.Drawing.Color.Transparent
        Me._Check22_2.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check22_2.FillImage = Nothing
        Me._Check22_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check22_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check22_2.Location = New System.Drawing.Point(24, 106)
        Me._Check22_2.Name = "_Check22_2"
        Me._Check22_2.Size = New System.Drawing.Size(35, 19)
        Me._Check22_2.TabIndex = 199
        Me._Check22_2.Text = "22"
        Me._Check22_2.UseVisualStyleBackColor = True
        '
        '_Check21_2
        '
        Me._Check21_2.AutoSize = True
        Me._Check21_2.BackColor = System.Drawing.Color.Transparent
        Me._Check21_2.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check21_2.FillImage = Nothing
        Me._Check21_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check21_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check21_2.Location = New System.Drawing.Point(290, 88)
        Me._Check21_2.Name = "_Check21_2"
        Me._Check21_2.Size = New System.Drawing.Size(35, 19)
        Me._Check21_2.TabIndex = 198
        Me._Check21_2.Text = "21"
        Me._Check21_2.UseVisualStyleBackColor = True
        '
        '_Check20_2
        '
        Me._Check20_2.AutoSize = True
        Me._Check20_2.BackColor = System.Drawing.Color.Transparent
        Me._Check20_2.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check20_2.FillImage = Nothing
        Me._Check20_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check20_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check20_2.Location = New System.Drawing.Point(246, 88)
        Me._Check20_2.Name = "_Check20_2"
        Me._Check20_2.Size = New System.Drawing.Size(35, 19)
        Me._Check20_2.TabIndex = 197
        Me._Check20_2.Text = "20"
        Me._Check20_2.UseVisualStyleBackColor = True
        '
        '_Check19_2
        '
        Me._Check19_2.AutoSize = True
        Me._Check19_2.BackColor = System.Drawing.Color.Transparent
        Me._Check19_2.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check19_2.FillImage = Nothing
        Me._Check19_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check19_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check19_2.Location = New System.Drawing.Point(202, 88)
        Me._Check19_2.Name = "_Check19_2"
        Me._Check19_2.Size = New System.Drawing.Size(35, 19)
        Me._Check19_2.TabIndex = 196
        Me._Check19_2.Text = "19"
        Me._Check19_2.UseVisualStyleBackColor = True
        '
        '_Check18_2
        '
        Me._Check18_2.AutoSize = True
        Me._Check18_2.BackColor = System.Drawing.Color.Transparent
        Me._Check18_2.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check18_2.FillImage = Nothing
        Me._Check18_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check18_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check18_2.Location = New System.Drawing.Point(157, 88)
        Me._Check18_2.Name = "_Check18_2"
        Me._Check18_2.Size = New System.Drawing.Size(35, 19)
        Me._Check18_2.TabIndex = 195
        Me._Check18_2.Text = "18"
        Me._Check18_2.UseVisualStyleBackColor = True
        '
        '_Check17_2
        '
        Me._Check17_2.AutoSize = True
        Me._Check17_2.BackColor = System.Drawing.Color.Transparent
        Me._Check17_2.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check17_2.FillImage = Nothing
        Me._Check17_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check17_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check17_2.Location = New System.Drawing.Point(113, 88)
        Me._Check17_2.Name = "_Check17_2"
        Me._Check17_2.Size = New System.Drawing.Size(35, 19)
        Me._Check17_2.TabIndex = 194
        Me._Check17_2.Text = "17"
        Me._Check17_2.UseVisualStyleBackColor = True
        '
        '_Check16_2
        '
        Me._Check16_2.AutoSize = True
        Me._Check16_2.BackColor = System.Drawing.Color.Transparent
        Me._Check16_2.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check16_2.FillImage = Nothing
        Me._Check16_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check16_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check16_2.Location = New System.Drawing.Point(69, 88)
        Me._Check16_2.Name = "_Check16_2"
        Me._Check16_2.Size = New System.Drawing.Size(35, 19)
        Me._Check16_2.TabIndex = 193
        Me._Check16_2.Text = "16"
        Me._Check16_2.UseVisualStyleBackColor = True
        '
        '_Check15_2
        '
        Me._Check15_2.AutoSize = True
        Me._Check15_2.BackColor = System.Drawing.Color.Transparent
        Me._Check15_2.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check15_2.FillImage = Nothing
        Me._Check15_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check15_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check15_2.Location = New System.Drawing.Point(24, 88)
        Me._Check15_2.Name = "_Check15_2"
        Me._Check15_2.Size = New System.Drawing.Size(35, 19)
        Me._Check15_2.TabIndex = 192
        Me._Check15_2.Text = "15"
        Me._Check15_2.UseVisualStyleBackColor = True
        '
        '_Check14_2
        '
        Me._Check14_2.AutoSize = True
        Me._Check14_2.BackColor = System.Drawing.Color.Transparent
        Me._Check14_2.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check14_2.FillImage = Nothing
        Me._Check14_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check14_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check14_2.Location = New System.Drawing.Point(290, 69)
        Me._Check14_2.Name = "_Check14_2"
        Me._Check14_2.Size = New System.Drawing.Size(35, 19)
        Me._Check14_2.TabIndex = 191
        Me._Check14_2.Text = "14"
        Me._Check14_2.UseVisualStyleBackColor = True
        '
        '_Check13_2
        '
        Me._Check13_2.AutoSize = True
        Me._Check13_2.BackColor = System.Drawing.Color.Transparent
        Me._Check13_2.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check13_2.FillImage = Nothing
        Me._Check13_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check13_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check13_2.Location = New System.Drawing.Point(246, 69)
        Me._Check13_2.Name = "_Check13_2"
        Me._Check13_2.Size = New System.Drawing.Size(35, 19)
        Me._Check13_2.TabIndex = 190
        Me._Check13_2.Text = "13"
        Me._Check13_2.UseVisualStyleBackColor = True
        '
        '_Check12_2
        '
        Me._Check12_2.AutoSize = True
        Me._Check12_2.BackColor = System.Drawing.Color.Transparent
        Me._Check12_2.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check12_2.FillImage = Nothing
        Me._Check12_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check12_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check12_2.Location = New System.Drawing.Point(202, 69)
        Me._Check12_2.Name = "_Check12_2"
        Me._Check12_2.Size = New System.Drawing.Size(35, 19)
        Me._Check12_2.TabIndex = 189
        Me._Check12_2.Text = "12"
        Me._Check12_2.UseVisualStyleBackColor = True
        '
        '_Check11_2
        '
        Me._Check11_2.AutoSize = True
        Me._Check11_2.BackColor = System.Drawing.Color.Transparent
        Me._Check11_2.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check11_2.FillImage = Nothing
        Me._Check11_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check11_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check11_2.Location = New System.Drawing.Point(157, 69)
        Me._Check11_2.Name = "_Check11_2"
        Me._Check11_2.Size = New System.Drawing.Size(35, 19)
        Me._Check11_2.TabIndex = 188
        Me._Check11_2.Text = "11"
        Me._Check11_2.UseVisualStyleBackColor = True
        '
        '_Check10_2
        '
        Me._Check10_2.AutoSize = True
        Me._Check10_2.BackColor = System.Drawing.Color.Transparent
        Me._Check10_2.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check10_2.FillImage = Nothing
        Me._Check10_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check10_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check10_2.Location = New System.Drawing.Point(113, 69)
        Me._Check10_2.Name = "_Check10_2"
        Me._Check10_2.Size = New System.Drawing.Size(35, 19)
        Me._Check10_2.TabIndex = 187
        Me._Check10_2.Text = "10"
        Me._Check10_2.UseVisualStyleBackColor = True
        '
        '_Check9_2
        '
        Me._Check9_2.AutoSize = True
        Me._Check9_2.BackColor = System.Drawing.Color.Transparent
        Me._Check9_2.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check9_2.FillImage = Nothing
        Me._Check9_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check9_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check9_2.Location = New System.Drawing.Point(69, 69)
        Me._Check9_2.Name = "_Check9_2"
        Me._Check9_2.Size = New System.Drawing.Size(29, 19)
        Me._Check9_2.TabIndex = 186
        Me._Check9_2.Text = "9"
        Me._Check9_2.UseVisualStyleBackColor = True
        '
        '_Check8_2
        '
        Me._Check8_2.AutoSize = True
        Me._Check8_2.BackColor = System.Drawing.Color.Transparent
        Me._Check8_2.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check8_2.FillImage = Nothing
        Me._Check8_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check8_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check8_2.Location = New System.Drawing.Point(24, 69)
        Me._Check8_2.Name = "_Check8_2"
        Me._Check8_2.Size = New System.Drawing.Size(29, 19)
        Me._Check8_2.TabIndex = 185
        Me._Check8_2.Text = "8"
        Me._Check8_2.UseVisualStyleBackColor = True
        '
        '_Check7_2
        '
        Me._Check7_2.AutoSize = True
        Me._Check7_2.BackColor = System.Drawing.Color.Transparent
        Me._Check7_2.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check7_2.FillImage = Nothing
        Me._Check7_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check7_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check7_2.Location = New System.Drawing.Point(290, 51)
        Me._Check7_2.Name = "_Check7_2"
        Me._Check7_2.Size = New System.Drawing.Size(29, 19)
        Me._Check7_2.TabIndex = 184
        Me._Check7_2.Text = "7"
        Me._Check7_2.UseVisualStyleBackColor = True
        '
        '_Check6_2
        '
        Me._Check6_2.AutoSize = True
        Me._Check6_2.BackColor = System.Drawing.Color.Transparent
        Me._Check6_2.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check6_2.FillImage = Nothing
        Me._Check6_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check6_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check6_2.Location = New System.Drawing.Point(246, 51)
        Me._Check6_2.Name = "_Check6_2"
        Me._Check6_2.Size = New System.Drawing.Size(29, 19)
        Me._Check6_2.TabIndex = 183
        Me._Check6_2.Text = "6"
        Me._Check6_2.UseVisualStyleBackColor = True
        '
        '_Check5_2
        '
        Me._Check5_2.AutoSize = True
        Me._Check5_2.BackColor = System.Drawing.Color.Transparent
        Me._Check5_2.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check5_2.FillImage = Nothing
        Me._Check5_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check5_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check5_2.Location = New System.Drawing.Point(202, 51)
        Me._Check5_2.Name = "_Check5_2"
        Me._Check5_2.Size = New System.Drawing.Size(29, 19)
        Me._Check5_2.TabIndex = 182
        Me._Check5_2.Text = "5"
        Me._Check5_2.UseVisualStyleBackColor = True
        '
        '_Check4_2
        '
        Me._Check4_2.AutoSize = True
        Me._Check4_2.BackColor = System.Drawing.Color.Transparent
        Me._Check4_2.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check4_2.FillImage = Nothing
        Me._Check4_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check4_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check4_2.Location = New System.Drawing.Point(157, 51)
        Me._Check4_2.Name = "_Check4_2"
        Me._Check4_2.Size = New System.Drawing.Size(29, 19)
        Me._Check4_2.TabIndex = 181
        Me._Check4_2.Text = "4"
        Me._Check4_2.UseVisualStyleBackColor = True
        '
        '_Check3_2
        '
        Me._Check3_2.AutoSize = True
        Me._Check3_2.BackColor = System.Drawing.Color.Transparent
        Me._Check3_2.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check3_2.FillImage = Nothing
        Me._Check3_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check3_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check3_2.Location = New System.Drawing.Point(113, 51)
        Me._Check3_2.Name = "_Check3_2"
        Me._Check3_2.Size = New System.Drawing.Size(29, 19)
        Me._Check3_2.TabIndex = 180
        Me._Check3_2.Text = "3"
        Me._Check3_2.UseVisualStyleBackColor = True
        '
        '_Check2_2
        '
        Me._Check2_2.AutoSize = True
        Me._Check2_2.BackColor = System.Drawing.Color.Transparent
        Me._Check2_2.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check2_2.FillImage = Nothing
        Me._Check2_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check2_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check2_2.Location = New System.Drawing.Point(69, 51)
        Me._Check2_2.Name = "_Check2_2"
        Me._Check2_2.Size = New System.Drawing.Size(29, 19)
        Me._Check2_2.TabIndex = 179
        Me._Check2_2.Text = "2"
        Me._Check2_2.UseVisualStyleBackColor = True
        '
        '_Check1_2
        '
        Me._Check1_2.AutoSize = True
        Me._Check1_2.BackColor = System.Drawing.Color.Transparent
        Me._Check1_2.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._Check1_2.FillImage = Nothing
        Me._Check1_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Check1_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_2.Location = New System.Drawing.Point(24, 51)
        Me._Check1_2.Name = "_Check1_2"
        Me._Check1_2.Size = New System.Drawing.Size(29, 19)
        Me._Check1_2.TabIndex = 178
        Me._Check1_2.Text = "1"
        Me._Check1_2.UseVisualStyleBackColor = True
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
        Me._HoraInicio_2.Location = New System.Drawing.Point(170, 20)
        Me._HoraInicio_2.Name = "_HoraInicio_2"
        Me._HoraInicio_2.ShowUpDown = True
        Me._HoraInicio_2.Size = New System.Drawing.Size(55, 23)
        Me._HoraInicio_2.TabIndex = 177
        Me._HoraInicio_2.Value = New Date(2007, 8, 28, 0, 0, 0, 0)
        '
        '_Label5_2
        '
        Me._Label5_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_2.Location = New System.Drawing.Point(55, 25)
        Me._Label5_2.Name = "_Label5_2"
        Me._Label5_2.Size = New System.Drawing.Size(113, 20)
        Me._Label5_2.TabIndex = 176
        Me._Label5_2.Text = "Ejecutar a las:"
        Me._Label5_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_TimerHabil_2
        '
        Me._TimerHabil_2.AutoSize = True
        Me._TimerHabil_2.BackColor = System.Drawing.Color.Transparent
        Me._TimerHabil_2.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._TimerHabil_2.FillImage = Nothing
        Me._TimerHabil_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._TimerHabil_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TimerHabil_2.Location = New System.Drawing.Point(28, 21)
        Me._TimerHabil_2.Name = "_TimerHabil_2"
        Me._TimerHabil_2.Size = New System.Drawing.Size(121, 19)
        Me._TimerHabil_2.TabIndex = 11
        Me._TimerHabil_2.Text = "Habilitar temporiz."
        Me._TimerHabil_2.UseVisualStyleBackColor = True
        '
        'MTimer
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
        Me.Name = "MTimer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Blank"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me._FrameTimer_0.ResumeLayout(False)
        Me._FrameTimer_0.PerformLayout()
        Me._FrameAcciones_0.ResumeLayout(False)
        Me._FrameHorario_0.ResumeLayout(False)
        Me._FrameHorario_0.PerformLayout()
        Me._FrameTimer_1.ResumeLayout(False)
        Me._FrameTimer_1.PerformLayout()
        Me._FrameAcciones_1.ResumeLayout(False)
        Me._FrameHorario_1.ResumeLayout(False)
        Me._FrameHorario_1.PerformLayout()
        Me._FrameTimer_3.ResumeLayout(False)
        Me._FrameTimer_3.PerformLayout()
        Me._FrameAcciones_3.ResumeLayout(False)
        Me._FrameHorario_3.ResumeLayout(False)
        Me._FrameHorario_3.PerformLayout()
        Me._FrameTimer_2.ResumeLayout(False)
        Me._FrameTimer_2.PerformLayout()
        Me._FrameAcciones_2.ResumeLayout(False)
        Me._FrameHorario_2.ResumeLayout(False)
        Me._FrameHorario_2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
