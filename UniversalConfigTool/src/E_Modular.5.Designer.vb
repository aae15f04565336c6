Namespace UniversalConfigTool
Partial Class E_Modular
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(E_Modular))
        '
        'T_CheckMar
        '
        Me.T_CheckMar.TabIndex = 111
        Me.T_CheckMar.Text = "Mar"
        Me.T_CheckMar.UseVisualStyleBackColor = True
        '
        'T_LabelInicio
        '
        Me.T_LabelInicio.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_LabelInicio.Location = New System.Drawing.Point(70, 51)
        Me.T_LabelInicio.Name = "T_LabelInicio"
        Me.T_LabelInicio.Size = New System.Drawing.Size(48, 20)
        Me.T_LabelInicio.TabIndex = 19
        Me.T_LabelInicio.Text = "Inicio:"
        Me.T_LabelInicio.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'T_CheckLun
        '
        Me.T_CheckLun.AutoSize = True
        Me.T_CheckLun.BackColor = System.Drawing.Color.Transparent
        Me.T_CheckLun.Checked = True
        Me.T_CheckLun.CheckState = System.Windows.Forms.CheckState.Checked
        Me.T_CheckLun.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.T_CheckLun.FillImage = Nothing
        Me.T_CheckLun.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T_CheckLun.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_CheckLun.Location = New System.Drawing.Point(19, 23)
        Me.T_CheckLun.Name = "T_CheckLun"
        Me.T_CheckLun.Size = New System.Drawing.Size(36, 19)
        Me.T_CheckLun.TabIndex = 110
        Me.T_CheckLun.Text = "Lu"
        Me.T_CheckLun.UseVisualStyleBackColor = True
        '
        'T_ImagenAlarmaConfigurada_3
        '
        Me.T_ImagenAlarmaConfigurada_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.T_ImagenAlarmaConfigurada_3.Image = CType(resources.GetObject("T_ImagenAlarmaConfigurada_3.Image"), System.Drawing.Image)
        Me.T_ImagenAlarmaConfigurada_3.Location = New System.Drawing.Point(509, 1)
        Me.T_ImagenAlarmaConfigurada_3.Margin = New System.Windows.Forms.Padding(0)
        Me.T_ImagenAlarmaConfigurada_3.Name = "T_ImagenAlarmaConfigurada_3"
        Me.T_ImagenAlarmaConfigurada_3.Size = New System.Drawing.Size(14, 16)
        Me.T_ImagenAlarmaConfigurada_3.TabIndex = 60
        Me.T_ImagenAlarmaConfigurada_3.TabStop = False
        Me.T_ImagenAlarmaConfigurada_3.Visible = False
        '
        'T_ImagenAlarmaConfigurada_2
        '
        Me.T_ImagenAlarmaConfigurada_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.T_ImagenAlarmaConfigurada_2.Image = CType(resources.GetObject("T_ImagenAlarmaConfigurada_2.Image"), System.Drawing.Image)
        Me.T_ImagenAlarmaConfigurada_2.Location = New System.Drawing.Point(369, 1)
        Me.T_ImagenAlarmaConfigurada_2.Margin = New System.Windows.Forms.Padding(0)
        Me.T_ImagenAlarmaConfigurada_2.Name = "T_ImagenAlarmaConfigurada_2"
        Me.T_ImagenAlarmaConfigurada_2.Size = New System.Drawing.Size(14, 16)
        Me.T_ImagenAlarmaConfigurada_2.TabIndex = 59
        Me.T_ImagenAlarmaConfigurada_2.TabStop = False
        Me.T_ImagenAlarmaConfigurada_2.Visible = False
        '
        'T_ImagenAlarmaConfigurada_1
        '
        Me.T_ImagenAlarmaConfigurada_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.T_ImagenAlarmaConfigurada_1.Image = CType(resources.GetObject("T_ImagenAlarmaConfigurada_1.Image"), System.Drawing.Image)
        Me.T_ImagenAlarmaConfigurada_1.Location = New System.Drawing.Point(229, 1)
        Me.T_ImagenAlarmaConfigurada_1.Margin = New System.Windows.Forms.Padding(0)
        Me.T_ImagenAlarmaConfigurada_1.Name = "T_ImagenAlarmaConfigurada_1"
        Me.T_ImagenAlarmaConfigurada_1.Size = New System.Drawing.Size(14, 16)
        Me.T_ImagenAlarmaConfigurada_1.TabIndex = 58
        Me.T_ImagenAlarmaConfigurada_1.TabStop = False
        Me.T_ImagenAlarmaConfigurada_1.Visible = False
        '
        'T_ImagenAlarmaConfigurada_0
        '
        Me.T_ImagenAlarmaConfigurada_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.T_ImagenAlarmaConfigurada_0.Image = CType(resources.GetObject("T_ImagenAlarmaConfigurada_0.Image"), System.Drawing.Image)
        Me.T_ImagenAlarmaConfigurada_0.Location = New System.Drawing.Point(89, 1)
        Me.T_ImagenAlarmaConfigurada_0.Margin = New System.Windows.Forms.Padding(0)
        Me.T_ImagenAlarmaConfigurada_0.Name = "T_ImagenAlarmaConfigurada_0"
        Me.T_ImagenAlarmaConfigurada_0.Size = New System.Drawing.Size(14, 16)
        Me.T_ImagenAlarmaConfigurada_0.TabIndex = 57
        Me.T_ImagenAlarmaConfigurada_0.TabStop = False
        Me.T_ImagenAlarmaConfigurada_0.Visible = False
        '
        'T_ReenvHabil
        '
        Me.T_ReenvHabil.BackColor = System.Drawing.Color.Transparent
        Me.T_ReenvHabil.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.T_ReenvHabil.FillImage = Nothing
        Me.T_ReenvHabil.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T_ReenvHabil.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_ReenvHabil.Location = New System.Drawing.Point(31, 81)
        Me.T_ReenvHabil.Name = "T_ReenvHabil"
        Me.T_ReenvHabil.Size = New System.Drawing.Size(140, 20)
        Me.T_ReenvHabil.TabIndex = 102
        Me.T_ReenvHabil.Text = "Reenviar"
        Me.T_ReenvHabil.UseVisualStyleBackColor = True
        '
        'T_RestHabil
        '
        Me.T_RestHabil.BackColor = System.Drawing.Color.Transparent
        Me.T_RestHabil.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.T_RestHabil.FillImage = Nothing
        Me.T_RestHabil.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T_RestHabil.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_RestHabil.Location = New System.Drawing.Point(31, 55)
        Me.T_RestHabil.Name = "T_RestHabil"
        Me.T_RestHabil.Size = New System.Drawing.Size(140, 20)
        Me.T_RestHabil.TabIndex = 101
        Me.T_RestHabil.Text = "Mensaje restauración"
        Me.T_RestHabil.UseVisualStyleBackColor = True
        '
        'T_AlarmaHabil
        '
        Me.T_AlarmaHabil.BackColor = System.Drawing.Color.Transparent
        Me.T_AlarmaHabil.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.T_AlarmaHabil.FillImage = Nothing
        Me.T_AlarmaHabil.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T_AlarmaHabil.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_AlarmaHabil.Location = New System.Drawing.Point(31, 28)
        Me.T_AlarmaHabil.Name = "T_AlarmaHabil"
        Me.T_AlarmaHabil.Size = New System.Drawing.Size(140, 20)
        Me.T_AlarmaHabil.TabIndex = 100
        Me.T_AlarmaHabil.Text = "Habilitar alarma"
        Me.T_AlarmaHabil.UseVisualStyleBackColor = True
        '
        'T_FrameAcciones
        '
        Me.T_FrameAcciones.BackColor = System.Drawing.Color.Transparent
        Me.T_FrameAcciones.Controls.Add(Me.T_BotonBajo)
        Me.T_FrameAcciones.Controls.Add(Me.T_BotonNormal)
        Me.T_FrameAcciones.Controls.Add(Me.T_BotonAlto)
        Me.T_FrameAcciones.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T_FrameAcciones.ForeColor = System.Drawing.Color.White
        Me.T_FrameAcciones.Location = New System.Drawing.Point(388, 185)
        Me.T_FrameAcciones.Name = "T_FrameAcciones"
        Me.T_FrameAcciones.Size = New System.Drawing.Size(206, 112)
        Me.T_FrameAcciones.TabIndex = 7
        Me.T_FrameAcciones.TabStop = False
        Me.T_FrameAcciones.Text = "Acciones a ejecutar por alarma"
        '
        'T_BotonBajo
        '
        Me.T_BotonBajo.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.T_BotonBajo.BackgroundImage = CType(resources.GetObject("T_BotonBajo.BackgroundImage"), System.Drawing.Image)
        Me.T_BotonBajo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.T_BotonBajo.FlatAppearance.BorderSize = 0
        Me.T_BotonBajo.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.T_BotonBajo.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.T_BotonBajo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T_BotonBajo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_BotonBajo.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.T_BotonBajo.Location = New System.Drawing.Point(22, 78)
        Me.T_BotonBajo.Name = "T_BotonBajo"
        Me.T_BotonBajo.Size = New System.Drawing.Size(160, 23)
        Me.T_BotonBajo.TabIndex = 127
        Me.T_BotonBajo.Text = "Valor bajo"
        Me.T_BotonBajo.UseVisualStyleBackColor = False
        '
        'T_BotonNormal
        '
        Me.T_BotonNormal.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.T_BotonNormal.BackgroundImage = CType(resources.GetObject("T_BotonNormal.BackgroundImage"), System.Drawing.Image)
        Me.T_BotonNormal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.T_BotonNormal.FlatAppearance.BorderSize = 0
        Me.T_BotonNormal.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.T_BotonNormal.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.T_BotonNormal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T_BotonNormal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_BotonNormal.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.T_BotonNormal.Location = New System.Drawing.Point(22, 50)
        Me.T_BotonNormal.Name = "T_BotonNormal"
        Me.T_BotonNormal.Size = New System.Drawing.Size(160, 23)
        Me.T_BotonNormal.TabIndex = 126
        Me.T_BotonNormal.Text = "Valor nominal"
        Me.T_BotonNormal.UseVisualStyleBackColor = False
        '
        'T_BotonAlto
        '
        Me.T_BotonAlto.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.T_BotonAlto.BackgroundImage = CType(resources.GetObject("T_BotonAlto.BackgroundImage"), System.Drawing.Image)
        Me.T_BotonAlto.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.T_BotonAlto.FlatAppearance.BorderSize = 0
        Me.T_BotonAlto.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.T_BotonAlto.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.T_BotonAlto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T_BotonAlto.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_BotonAlto.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.T_BotonAlto.Location = New System.Drawing.Point(22, 21)
        Me.T_BotonAlto.Name = "T_BotonAlto"
        Me.T_BotonAlto.Size = New System.Drawing.Size(160, 23)
        Me.T_BotonAlto.TabIndex = 125
        Me.T_BotonAlto.Text = "Valor alto"
        Me.T_BotonAlto.UseVisualStyleBackColor = False
        '
        'T_FrameConsigna
        '
        Me.T_FrameConsigna.BackColor = System.Drawing.Color.Transparent
        Me.T_FrameConsigna.Controls.Add(Me.T_Label6)
        Me.T_FrameConsigna.Controls.Add(Me.T_Label100)
        Me.T_FrameConsigna.Controls.Add(Me.T_Label101)
        Me.T_FrameConsigna.Controls.Add(Me.T_Label7)
        Me.T_FrameConsigna.Controls.Add(Me.T_Persist)
        Me.T_FrameConsigna.Controls.Add(Me.T_Histeresis)
        Me.T_FrameConsigna.Controls.Add(Me.T_Minimo)
        Me.T_FrameConsigna.Controls.Add(Me.T_Maximo)
        Me.T_FrameConsigna.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T_FrameConsigna.ForeColor = System.Drawing.Color.White
        Me.T_FrameConsigna.Location = New System.Drawing.Point(201, 185)
        Me.T_FrameConsigna.Name = "T_FrameConsigna"
        Me.T_FrameConsigna.Size = New System.Drawing.Size(169, 112)
        Me.T_FrameConsigna.TabIndex = 6
        Me.T_FrameConsigna.TabStop = False
        Me.T_FrameConsigna.Text = "Parámetros de consigna"
        '
        'T_Label6
        '
        Me.T_Label6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Label6.Location = New System.Drawing.Point(14, 83)
        Me.T_Label6.Name = "T_Label6"
        Me.T_Label6.Size = New System.Drawing.Size(64, 15)
        Me.T_Label6.TabIndex = 7
        Me.T_Label6.Text = "Persisten:"
        Me.T_Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'T_Label100
        '
        Me.T_Label100.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Label100.Location = New System.Drawing.Point(14, 62)
        Me.T_Label100.Name = "T_Label100"
        Me.T_Label100.Size = New System.Drawing.Size(64, 15)
        Me.T_Label100.TabIndex = 6
        Me.T_Label100.Text = "Histéresis:"
        Me.T_Label100.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'T_Label101
        '
        Me.T_Label101.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Label101.Location = New System.Drawing.Point(14, 41)
        Me.T_Label101.Name = "T_Label101"
        Me.T_Label101.Size = New System.Drawing.Size(64, 15)
        Me.T_Label101.TabIndex = 5
        Me.T_Label101.Text = "Minimo:"
        Me.T_Label101.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'T_Label7
        '
        Me.T_Label7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Label7.Location = New System.Drawing.Point(14, 20)
        Me.T_Label7.Name = "T_Label7"
        Me.T_Label7.Size = New System.Drawing.Size(64, 15)
        Me.T_Label7.TabIndex = 4
        Me.T_Label7.Text = "Maximo:"
        Me.T_Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'T_Persist
        '
        Me.T_Persist.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.T_Persist.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Persist.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Persist.ForeColor = System.Drawing.Color.White
        Me.T_Persist.Location = New System.Drawing.Point(84, 81)
        Me.T_Persist.MaxLength = 12
        Me.T_Persist.Name = "T_Persist"
        Me.T_Persist.Size = New System.Drawing.Size(67, 23)
        Me.T_Persist.TabIndex = 124
        '
        'T_Histeresis
        '
        Me.T_Histeresis.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.T_Histeresis.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Histeresis.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Histeresis.ForeColor = System.Drawing.Color.White
        Me.T_Histeresis.Location = New System.Drawing.Point(84, 60)
        Me.T_Histeresis.MaxLength = 12
        Me.T_Histeresis.Name = "T_Histeresis"
        Me.T_Histeresis.Size = New System.Drawing.Size(67, 23)
        Me.T_Histeresis.TabIndex = 123
        '
        'T_Minimo
        '
        Me.T_Minimo.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.T_Minimo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Minimo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Minimo.ForeColor = System.Drawing.Color.White
        Me.T_Minimo.Location = New System.Drawing.Point(84, 39)
        Me.T_Minimo.MaxLength = 12
        Me.T_Minimo.Name = "T_Minimo"
        Me.T_Minimo.Size = New System.Drawing.Size(67, 23)
        Me.T_Minimo.TabIndex = 122
        '
        'T_Maximo
        '
        Me.T_Maximo.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.T_Maximo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Maximo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Maximo.ForeColor = System.Drawing.Color.White
        Me.T_Maximo.Location = New System.Drawing.Point(84, 18)
        Me.T_Maximo.MaxLength = 12
        Me.T_Maximo.Name = "T_Maximo"
        Me.T_Maximo.Size = New System.Drawing.Size(67, 23)
        Me.T_Maximo.TabIndex = 121
        '
        'T_FrameTexto
        '
        Me.T_FrameTexto.BackColor = System.Drawing.Color.Transparent
        Me.T_FrameTexto.Controls.Add(Me.T_TextoAlarma)
        Me.T_FrameTexto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T_FrameTexto.ForeColor = System.Drawing.Color.White
        Me.T_FrameTexto.Location = New System.Drawing.Point(201, 111)
        Me.T_FrameTexto.Name = "T_FrameTexto"
        Me.T_FrameTexto.Size = New System.Drawing.Size(493, 66)
        Me.T_FrameTexto.TabIndex = 5
        Me.T_FrameTexto.TabStop = False
        Me.T_FrameTexto.Text = "Texto de alarma"
        '
        'T_TextoAlarma
        '
        Me.T_TextoAlarma.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.T_TextoAlarma.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_TextoAlarma.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_TextoAlarma.ForeColor = System.Drawing.Color.White
        Me.T_TextoAlarma.Location = New System.Drawing.Point(17, 25)
        Me.T_TextoAlarma.MaxLength = 49
        Me.T_TextoAlarma.Name = "T_TextoAlarma"
        Me.T_TextoAlarma.Size = New System.Drawing.Size(462, 23)
        Me.T_TextoAlarma.TabIndex = 120
        '
        'T_FrameNotificacion
        '
        Me.T_FrameNotificacion.BackColor = System.Drawing.Color.Transparent
        Me.T_FrameNotificacion.Controls.Add(Me.T_NotNone)
        Me.T_FrameNotificacion.Controls.Add(Me.T_NotGPRSVoz)
        Me.T_FrameNotificacion.Controls.Add(Me.T_NotGPRSSMS)
        Me.T_FrameNotificacion.Controls.Add(Me.T_NotGPRS)
        Me.T_FrameNotificacion.Controls.Add(Me.T_NotVoz)
        Me.T_FrameNotificacion.Controls.Add(Me.T_NotSMS)
        Me.T_FrameNotificacion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T_FrameNotificacion.ForeColor = System.Drawing.Color.White
        Me.T_FrameNotificacion.Location = New System.Drawing.Point(22, 111)
        Me.T_FrameNotificacion.Name = "T_FrameNotificacion"
        Me.T_FrameNotificacion.Size = New System.Drawing.Size(164, 186)
        Me.T_FrameNotificacion.TabIndex = 4
        Me.T_FrameNotificacion.TabStop = False
        Me.T_FrameNotificacion.Text = "Notificación por"
        '
        'T_NotNone
        '
        Me.T_NotNone.BackColor = System.Drawing.Color.Transparent
        Me.T_NotNone.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.T_NotNone.FillImage = Nothing
        Me.T_NotNone.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T_NotNone.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_NotNone.Location = New System.Drawing.Point(8, 148)
        Me.T_NotNone.Name = "T_NotNone"
        Me.T_NotNone.Size = New System.Drawing.Size(114, 19)
        Me.T_NotNone.TabIndex = 108
        Me.T_NotNone.TabStop = True
        Me.T_NotNone.Text = "No enviar aviso"
        Me.T_NotNone.UseVisualStyleBackColor = True
        '
        'T_NotGPRSVoz
        '
        Me.T_NotGPRSVoz.BackColor = System.Drawing.Color.Transparent
        Me.T_NotGPRSVoz.Enabled = False
        Me.T_NotGPRSVoz.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.T_NotGPRSVoz.FillImage = Nothing
        Me.T_NotGPRSVoz.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T_NotGPRSVoz.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_NotGPRSVoz.Location = New System.Drawing.Point(8, 92)
        Me.T_NotGPRSVoz.Name = "T_NotGPRSVoz"
        Me.T_NotGPRSVoz.Size = New System.Drawing.Size(148, 19)
        Me.T_NotGPRSVoz.TabIndex = 107
        Me.T_NotGPRSVoz.TabStop = True
        Me.T_NotGPRSVoz.Text = "GPRS, SMS y llamada"
        Me.T_NotGPRSVoz.UseVisualStyleBackColor = True
        '
        'T_NotGPRSSMS
        '
        Me.T_NotGPRSSMS.AutoSize = True
        Me.T_NotGPRSSMS.BackColor = System.Drawing.Color.Transparent
        Me.T_NotGPRSSMS.Enabled = False
        Me.T_NotGPRSSMS.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.T_NotGPRSSMS.FillImage = Nothing
        Me.T_NotGPRSSMS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T_NotGPRSSMS.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_NotGPRSSMS.Location = New System.Drawing.Point(8, 74)
        Me.T_NotGPRSSMS.Name = "T_NotGPRSSMS"
        Me.T_NotGPRSSMS.Size = New System.Drawing.Size(87, 19)
        Me.T_NotGPRSSMS.TabIndex = 106
        Me.T_NotGPRSSMS.TabStop = True
        Me.T_NotGPRSSMS.Text = "GPRS y SMS"
        Me.T_NotGPRSSMS.UseVisualStyleBackColor = True
        '
        'T_NotGPRS
        '
        Me.T_NotGPRS.AutoSize = True
        Me.T_NotGPRS.BackColor = System.Drawing.Color.Transparent
        Me.T_NotGPRS.Enabled = False
        Me.T_NotGPRS.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.T_NotGPRS.FillImage = Nothing
        Me.T_NotGPRS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T_NotGPRS.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_NotGPRS.Location = New System.Drawing.Point(8, 55)
        Me.T_NotGPRS.Name = "T_NotGPRS"
        Me.T_NotGPRS.Size = New System.Drawing.Size(52, 19)
        Me.T_NotGPRS.TabIndex = 105
        Me.T_NotGPRS.TabStop = True
        Me.T_NotGPRS.Text = "GPRS"
        Me.T_NotGPRS.UseVisualStyleBackColor = True
        '
        'T_NotVoz
        '
        Me.T_NotVoz.AutoSize = True
        Me.T_NotVoz.BackColor = System.Drawing.Color.Transparent
        Me.T_NotVoz.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.T_NotVoz.FillImage = Nothing
        Me.T_NotVoz.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T_NotVoz.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_NotVoz.Location = New System.Drawing.Point(8, 37)
        Me.T_NotVoz.Name = "T_NotVoz"
        Me.T_NotVoz.Size = New System.Drawing.Size(101, 19)
        Me.T_NotVoz.TabIndex = 104
        Me.T_NotVoz.TabStop = True
        Me.T_NotVoz.Text = "SMS y llamada"
        Me.T_NotVoz.UseVisualStyleBackColor = True
        '
        'T_NotSMS
        '
        Me.T_NotSMS.AutoSize = True
        Me.T_NotSMS.BackColor = System.Drawing.Color.Transparent
        Me.T_NotSMS.Checked = True
        Me.T_NotSMS.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.T_NotSMS.FillImage = Nothing
        Me.T_NotSMS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T_NotSMS.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_NotSMS.Location = New System.Drawing.Point(8, 18)
        Me.T_NotSMS.Name = "T_NotSMS"
        Me.T_NotSMS.Size = New System.Drawing.Size(47, 19)
        Me.T_NotSMS.TabIndex = 103
        Me.T_NotSMS.TabStop = True
        Me.T_NotSMS.Text = "SMS"
        Me.T_NotSMS.UseVisualStyleBackColor = True
        '
        'T_Config3
        '
        Me.T_Config3.AutoSize = True
        Me.T_Config3.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.T_Config3.Enabled = False
        Me.T_Config3.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.T_Config3.FillImage = Nothing
        Me.T_Config3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T_Config3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Config3.Location = New System.Drawing.Point(525, 0)
        Me.T_Config3.Name = "T_Config3"
        Me.T_Config3.Size = New System.Drawing.Size(109, 19)
        Me.T_Config3.TabIndex = 0
        Me.T_Config3.Text = "Configuración 3"
        Me.T_Config3.UseVisualStyleBackColor = False
        '
        'T_Config2
        '
        Me.T_Config2.AutoSize = True
        Me.T_Config2.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.T_Config2.Enabled = False
        Me.T_Config2.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.T_Config2.FillImage = Nothing
        Me.T_Config2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T_Config2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Config2.Location = New System.Drawing.Point(385, 0)
        Me.T_Config2.Name = "T_Config2"
        Me.T_Config2.Size = New System.Drawing.Size(109, 19)
        Me.T_Config2.TabIndex = 0
        Me.T_Config2.Text = "Configuración 2"
        Me.T_Config2.UseVisualStyleBackColor = False
        '
        'T_Config1
        '
        Me.T_Config1.AutoSize = True
        Me.T_Config1.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.T_Config1.Enabled = False
        Me.T_Config1.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.T_Config1.FillImage = Nothing
        Me.T_Config1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T_Config1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Config1.Location = New System.Drawing.Point(245, 0)
        Me.T_Config1.Name = "T_Config1"
        Me.T_Config1.Size = New System.Drawing.Size(109, 19)
        Me.T_Config1.TabIndex = 0
        Me.T_Config1.Text = "Configuración 1"
        Me.T_Config1.UseVisualStyleBackColor = False
        '
        'T_Config0
        '
        Me.T_Config0.AutoSize = True
        Me.T_Config0.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.T_Config0.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.T_Config0.FillImage = Nothing
        Me.T_Config0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T_Config0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Config0.Location = New System.Drawing.Point(105, 0)
        Me.T_Config0.Name = "T_Config0"
        Me.T_Config0.Size = New System.Drawing.Size(109, 19)
        Me.T_Config0.TabIndex = 0
        Me.T_Config0.Text = "Configuración 0"
        Me.T_Config0.UseVisualStyleBackColor = False
        '
        'T_FrameNombre
        '
        Me.T_FrameNombre.BackColor = System.Drawing.Color.Transparent
        Me.T_FrameNombre.BackgroundImage = CType(resources.GetObject("T_FrameNombre.BackgroundImage"), System.Drawing.Image)
        Me.T_FrameNombre.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.T_FrameNombre.Controls.Add(Me.T_Nombre)
        Me.T_FrameNombre.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T_FrameNombre.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_FrameNombre.ForeColor = System.Drawing.Color.White
        Me.T_FrameNombre.Location = New System.Drawing.Point(179, 1)
        Me.T_FrameNombre.Name = "T_FrameNombre"
        Me.T_FrameNombre.Size = New System.Drawing.Size(262, 57)
        Me.T_FrameNombre.TabIndex = 29
        Me.T_FrameNombre.TabStop = False
        Me.T_FrameNombre.Text = "Nombre"
        '
        'T_Nombre
        '
        Me.T_Nombre.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.T_Nombre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Nombre.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Nombre.ForeColor = System.Drawing.Color.White
        Me.T_Nombre.Location = New System.Drawing.Point(28, 21)
        Me.T_Nombre.MaxLength = 31
        Me.T_Nombre.Name = "T_Nombre"
        Me.T_Nombre.Size = New System.Drawing.Size(206, 23)
        Me.T_Nombre.TabIndex = 4
        '
        'T_FrameUnidad
        '
        Me.T_FrameUnidad.BackColor = System.Drawing.Color.Transparent
        Me.T_FrameUnidad.BackgroundImage = CType(resources.GetObject("T_FrameUnidad.BackgroundImage"), System.Drawing.Image)
        Me.T_FrameUnidad.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.T_FrameUnidad.Controls.Add(Me.T_Unidad)
        Me.T_FrameUnidad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T_FrameUnidad.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_FrameUnidad.ForeColor = System.Drawing.Color.White
        Me.T_FrameUnidad.Location = New System.Drawing.Point(459, 1)
        Me.T_FrameUnidad.Name = "T_FrameUnidad"
        Me.T_FrameUnidad.Size = New System.Drawing.Size(132, 57)
        Me.T_FrameUnidad.TabIndex = 31
        Me.T_FrameUnidad.TabStop = False
        Me.T_FrameUnidad.Text = "Unidad"
        '
        'T_Unidad
        '
        Me.T_Unidad.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.T_Unidad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T_Unidad.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Unidad.ForeColor = System.Drawing.Color.White
        Me.T_Unidad.Location = New System.Drawing.Point(28, 21)
        Me.T_Unidad.MaxLength = 9
        Me.T_Unidad.Name = "T_Unidad"
        Me.T_Unidad.Size = New System.Drawing.Size(75, 23)
        Me.T_Unidad.TabIndex = 5
        '
        'TabPage8
        '
        Me.TabPage8.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.TabPage8.Controls.Add(Me.AO_FrameNombre)
        Me.TabPage8.Controls.Add(Me.AO_FrameUnidad)
        Me.TabPage8.Controls.Add(Me.AO_FrameConversion)
        Me.TabPage8.Location = New System.Drawing.Point(4, 4)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(770, 594)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "TabPage8"
        '
        'AO_FrameNombre
        '
        Me.AO_FrameNombre.BackColor = System.Drawing.Color.Transparent
        Me.AO_FrameNombre.BackgroundImage = CType(resources.GetObject("AO_FrameNombre.BackgroundImage"), System.Drawing.Image)
        Me.AO_FrameNombre.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.AO_FrameNombre.Controls.Add(Me.AO_Nombre)
        Me.AO_FrameNombre.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AO_FrameNombre.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AO_FrameNombre.ForeColor = System.Drawing.Color.White
        Me.AO_FrameNombre.Location = New System.Drawing.Point(179, 1)
        Me.AO_FrameNombre.Name = "AO_FrameNombre"
        Me.AO_FrameNombre.Size = New System.Drawing.Size(262, 57)
        Me.AO_FrameNombre.TabIndex = 31
        Me.AO_FrameNombre.TabStop = False
        Me.AO_FrameNombre.Text = "Nombre"
        '
        'AO_Nombre
        '
        Me.AO_Nombre.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.AO_Nombre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AO_Nombre.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AO_Nombre.ForeColor = System.Drawing.Color.White
        Me.AO_Nombre.Location = New System.Drawing.Point(28, 21)
        Me.AO_Nombre.MaxLength = 31
        Me.AO_Nombre.Name = "AO_Nombre"
        Me.AO_Nombre.Size = New System.Drawing.Size(206, 23)
        Me.AO_Nombre.TabIndex = 4
        '
        'AO_FrameUnidad
        '
        Me.AO_FrameUnidad.BackColor = System.Drawing.Color.Transparent
        Me.AO_FrameUnidad.BackgroundImage = CType(resources.GetObject("AO_FrameUnidad.BackgroundImage"), System.Drawing.Image)
        Me.AO_FrameUnidad.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.AO_FrameUnidad.Controls.Add(Me.AO_Unidad)
        Me.AO_FrameUnidad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AO_FrameUnidad.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AO_FrameUnidad.ForeColor = System.Drawing.Color.White
        Me.AO_FrameUnidad.Location = New System.Drawing.Point(459, 1)
        Me.AO_FrameUnidad.Name = "AO_FrameUnidad"
        Me.AO_FrameUnidad.Size = New System.Drawing.Size(132, 57)
        Me.AO_FrameUnidad.TabIndex = 32
        Me.AO_FrameUnidad.TabStop = False
        Me.AO_FrameUnidad.Text = "Unidad"
        '
        'AO_Unidad
        '
        Me.AO_Unidad.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.AO_Unidad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AO_Unidad.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AO_Unidad.ForeColor = System.Drawing.Color.White
        Me.AO_Unidad.Location = New System.Drawing.Point(28, 21)
        Me.AO_Unidad.MaxLength = 9
        Me.AO_Unidad.Name = "AO_Unidad"
        Me.AO_Unidad.Size = New System.Drawing.Size(75, 23)
        Me.AO_Unidad.TabIndex = 5
        '
        'AO_FrameConversion
        '
        Me.AO_FrameConversion.BackColor = System.Drawing.Color.Transparent
        Me.AO_FrameConversion.BackgroundImage = CType(resources.GetObject("AO_FrameConversion.BackgroundImage"), System.Drawing.Image)
        Me.AO_FrameConversion.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.AO_FrameConversion.Controls.Add(Me.AO_EqFE)
        Me.AO_FrameConversion.Controls.Add(Me.AO_EqIE)
        Me.AO_FrameConversion.Controls.Add(Me.AO_Label4)
        Me.AO_FrameConversion.Controls.Add(Me.AO_Label3)
        Me.AO_FrameConversion.Controls.Add(Me.AO_FE)
        Me.AO_FrameConversion.Controls.Add(Me.AO_Label2)
        Me.AO_FrameConversion.Controls.Add(Me.AO_IE)
        Me.AO_FrameConversion.Controls.Add(Me.AO_Label1)
        Me.AO_FrameConversion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AO_FrameConversion.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AO_FrameConversion.ForeColor = System.Drawing.Color.White
        Me.AO_FrameConversion.Location = New System.Drawing.Point(179, 58)
        Me.AO_FrameConversion.Name = "AO_FrameConversion"
        Me.AO_FrameConversion.Size = New System.Drawing.Size(546, 84)
        Me.AO_FrameConversion.TabIndex = 33
        Me.AO_FrameConversion.TabStop = False
        Me.AO_FrameConversion.Text = "Parámetros conversión a unidad de ingeniería"
        '
        'AO_EqFE
        '
        Me.AO_EqFE.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.AO_EqFE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AO_EqFE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AO_EqFE.ForeColor = System.Drawing.Color.White
        Me.AO_EqFE.Location = New System.Drawing.Point(401, 47)
        Me.AO_EqFE.Name = "AO_EqFE"
        Me.AO_EqFE.Size = New System.Drawing.Size(84, 23)
        Me.AO_EqFE.TabIndex = 9
        '
        'AO_EqIE
        '
        Me.AO_EqIE.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.AO_EqIE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AO_EqIE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AO_EqIE.ForeColor = System.Drawing.Color.White
        Me.AO_EqIE.Location = New System.Drawing.Point(401, 25)
        Me.AO_EqIE.Name = "AO_EqIE"
        Me.AO_EqIE.Size = New System.Drawing.Size(84, 23)
        Me.AO_EqIE.TabIndex = 7
        '
        'AO_Label4
        '
        Me.AO_Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AO_Label4.Location = New System.Drawing.Point(176, 50)
        Me.AO_Label4.Name = "AO_Label4"
        Me.AO_Label4.Size = New System.Drawing.Size(222, 20)
        Me.AO_Label4.TabIndex = 8
        Me.AO_Label4.Text = "--> Equivalencia en unidad ingeniería:"
        Me.AO_Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'AO_Label3
        '
        Me.AO_Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AO_Label3.Location = New System.Drawing.Point(176, 28)
        Me.AO_Label3.Name = "AO_Label3"
        Me.AO_Label3.Size = New System.Drawing.Size(222, 20)
        Me.AO_Label3.TabIndex = 6
        Me.AO_Label3.Text = "--> Equivalencia en unidad ingeniería:"
        Me.AO_Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'AO_FE
        '
        Me.AO_FE.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.AO_FE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AO_FE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AO_FE.ForeColor = System.Drawing.Color.White
        Me.AO_FE.Location = New System.Drawing.Point(103, 47)
        Me.AO_FE.Name = "AO_FE"
        Me.AO_FE.ReadOnly = True
        Me.AO_FE.Size = New System.Drawing.Size(66, 23)
        Me.AO_FE.TabIndex = 8
        Me.AO_FE.Text = "20"
        '
        'AO_Label2
        '
        Me.AO_Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AO_Label2.Location = New System.Drawing.Point(6, 50)
        Me.AO_Label2.Name = "AO_Label2"
        Me.AO_Label2.Size = New System.Drawing.Size(94, 20)
        Me.AO_Label2.TabIndex = 4
        Me.AO_Label2.Text = "Fondo escala:"
        Me.AO_Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'AO_IE
        '
        Me.AO_IE.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.AO_IE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AO_IE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AO_IE.ForeColor = System.Drawing.Color.White
        Me.AO_IE.Location = New System.Drawing.Point(103, 25)
        Me.AO_IE.Name = "AO_IE"
        Me.AO_IE.ReadOnly = True
        Me.AO_IE.Size = New System.Drawing.Size(66, 23)
        Me.AO_IE.TabIndex = 6
        Me.AO_IE.Text = "4"
        '
        'AO_Label1
        '
        Me.AO_Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AO_Label1.Location = New System.Drawing.Point(6, 28)
        Me.AO_Label1.Name = "AO_Label1"
        Me.AO_Label1.Size = New System.Drawing.Size(94, 20)
        Me.AO_Label1.TabIndex = 2
        Me.AO_Label1.Text = "Inicio escala:"
        Me.AO_Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.TabPage1.Controls.Add(Me.LabelNoHabil)
        Me.TabPage1.Location = New System.Drawing.Point(4, 4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(770, 594)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        '
        'LabelNoHabil
        '
        Me.LabelNoHabil.BackColor = System.Drawing.Color.Transparent
        Me.LabelNoHabil.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNoHabil.ForeColor = System.Drawing.Color.White
        Me.LabelNoHabil.Location = New System.Drawing.Point(19, 198)
        Me.LabelNoHabil.Name = "LabelNoHabil"
        Me.LabelNoHabil.Size = New System.Drawing.Size(729, 29)
        Me.LabelNoHabil.TabIndex = 0
        Me.LabelNoHabil.Text = "Canal no habilitado"
        Me.LabelNoHabil.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.AddressCombo)
        Me.Panel1.Controls.Add(Me.GroupCombo)
        Me.Panel1.Controls.Add(Me.LabelGroup)
        Me.Panel1.Controls.Add(Me.ModeCombo)
        Me.Panel1.Controls.Add(Me.InputCombo)
        Me.Panel1.Controls.Add(Me.LabelAddress)
        Me.Panel1.Controls.Add(Me.LabelInput)
        Me.Panel1.Controls.Add(Me.LabelMode)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(774, 60)
        Me.Panel1.TabIndex = 26
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(754, 59)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(434, 594)
        Me.Panel2.TabIndex = 86
        '
        'E_Modular
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1200, 567)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.SSTab1)
        Me.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "E_Modular"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Blank"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.SSTab1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.D_FrameAlarma.ResumeLayout(False)
        Me.D_FrameAlarma.PerformLayout()
        Me.D_FrameFlag.ResumeLayout(False)
        Me.D_FrameHorario.ResumeLayout(False)
        Me.D_FrameHorario.PerformLayout()
        CType(Me.D_ImagenAlarmaConfigurada_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.D_ImagenAlarmaConfigurada_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.D_ImagenAlarmaConfigurada_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.D_ImagenAlarmaConfigurada_0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.D_FrameAcciones.ResumeLayout(False)
        Me.D_FrameConsigna.ResumeLayout(False)
        Me.D_FrameConsigna.PerformLayout()
        Me.D_FrameTexto.ResumeLayout(False)
        Me.D_FrameTexto.PerformLayout()
        Me.D_FrameNotificacion.ResumeLayout(False)
        Me.D_FrameNotificacion.PerformLayout()
        Me.D_FrameInterface.ResumeLayout(False)
        Me.D_FrameInterface.PerformLayout()
        Me.D_FrameNombre.ResumeLayout(False)
        Me.D_FrameNombre.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.Q_FrameAlarma.ResumeLayout(False)
        Me.Q_FrameAlarma.PerformLayout()
        Me.Q_FrameFlag.ResumeLayout(False)
        Me.Q_FrameHorario.ResumeLayout(False)
        Me.Q_FrameHorario.PerformLayout()
        CType(Me.Q_ImagenAlarmaConfigurada_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q_ImagenAlarmaConfigurada_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q_ImagenAlarmaConfigurada_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q_ImagenAlarmaConfigurada_0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Q_FrameAcciones.ResumeLayout(False)
        Me.Q_FrameConsigna.ResumeLayout(False)
        Me.Q_FrameConsigna.PerformLayout()
        Me.Q_FrameTexto.ResumeLayout(False)
        Me.Q_FrameTexto.PerformLayout()
        Me.Q_FrameNotificacion.ResumeLayout(False)
        Me.Q_FrameNotificacion.PerformLayout()
        Me.Q_FrameConversion.ResumeLayout(False)
        Me.Q_FrameConversion.PerformLayout()
        Me.Q_FrameTimeBase.ResumeLayout(False)
        Me.Q_FrameTimeBase.PerformLayout()
        Me.Q_FrameUnidad.ResumeLayout(False)
        Me.Q_FrameUnidad.PerformLayout()
        Me.Q_FrameNombre.ResumeLayout(False)
        Me.Q_FrameNombre.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.C_FrameTotal.ResumeLayout(False)
        Me.C_FrameConversion.ResumeLayout(False)
        Me.C_FrameConversion.PerformLayout()
        Me.C_FrameUnidad.ResumeLayout(False)
        Me.C_FrameUnidad.PerformLayout()
        Me.C_FrameNombre.ResumeLayout(False)
        Me.C_FrameNombre.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.A_FrameAlarma.ResumeLayout(False)
        Me.A_FrameAlarma.PerformLayout()
        Me.A_FrameFlag.ResumeLayout(False)
        Me.A_FrameHorario.ResumeLayout(False)
        Me.A_FrameHorario.PerformLayout()
        CType(Me.A_ImagenAlarmaConfigurada_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A_ImagenAlarmaConfigurada_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A_ImagenAlarmaConfigurada_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A_ImagenAlarmaConfigurada_0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.A_FrameAcciones.ResumeLayout(False)
        Me.A_FrameConsigna.ResumeLayout(False)
        Me.A_FrameConsigna.PerformLayout()
        Me.A_FrameTexto.ResumeLayout(False)
        Me.A_FrameTexto.PerformLayout()
        Me.A_FrameNotificacion.ResumeLayout(False)
        Me.A_FrameNotificacion.PerformLayout()
        Me.A_FrameInterface.ResumeLayout(False)
        Me.A_FrameInterface.PerformLayout()
        Me.A_FrameNombre.ResumeLayout(False)
        Me.A_FrameNombre.PerformLayout()
        Me.A_FrameUnidad.ResumeLayout(False)
        Me.A_FrameUnidad.PerformLayout()
        Me.A_FrameConversion.ResumeLayout(False)
        Me.A_FrameConversion.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.DO_FrameNombre.ResumeLayout(False)
        Me.DO_FrameNombre.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.T_FrameAlarma.ResumeLayout(False)
        Me.T_FrameAlarma.PerformLayout()
        Me.T_FrameFlag.ResumeLayout(False)
        Me.T_FrameHorario.ResumeLayout(False)
        Me.T_FrameHorario.PerformLayout()
        CType(Me.T_ImagenAlarmaConfigurada_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_ImagenAlarmaConfigurada_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_ImagenAlarmaConfigurada_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_ImagenAlarmaConfigurada_0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.T_FrameAcciones.ResumeLayout(False)
        Me.T_FrameConsigna.ResumeLayout(False)
        Me.T_FrameConsigna.PerformLayout()
        Me.T_FrameTexto.ResumeLayout(False)
        Me.T_FrameTexto.PerformLayout()
        Me.T_FrameNotificacion.ResumeLayout(False)
        Me.T_FrameNotificacion.PerformLayout()
        Me.T_FrameNombre.ResumeLayout(False)
        Me.T_FrameNombre.PerformLayout()
        Me.T_FrameUnidad.ResumeLayout(False)
        Me.T_FrameUnidad.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.AO_FrameNombre.ResumeLayout(False)
        Me.AO_FrameNombre.PerformLayout()
        Me.AO_FrameUnidad.ResumeLayout(False)
        Me.AO_FrameUnidad.PerformLayout()
        Me.AO_FrameConversion.ResumeLayout(False)
        Me.AO_FrameConversion.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
