Namespace UniversalConfigTool
Partial Class E_Modular
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(E_Modular))
        Me.A_FrameAcciones.ForeColor = System.Drawing.Color.White
        Me.A_FrameAcciones.Location = New System.Drawing.Point(388, 185)
        Me.A_FrameAcciones.Name = "A_FrameAcciones"
        Me.A_FrameAcciones.Size = New System.Drawing.Size(206, 112)
        Me.A_FrameAcciones.TabIndex = 7
        Me.A_FrameAcciones.TabStop = False
        Me.A_FrameAcciones.Text = "Acciones a ejecutar por alarma"
        '
        'A_BotonBajo
        '
        Me.A_BotonBajo.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.A_BotonBajo.BackgroundImage = CType(resources.GetObject("A_BotonBajo.BackgroundImage"), System.Drawing.Image)
        Me.A_BotonBajo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.A_BotonBajo.FlatAppearance.BorderSize = 0
        Me.A_BotonBajo.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.A_BotonBajo.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.A_BotonBajo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.A_BotonBajo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_BotonBajo.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_BotonBajo.Location = New System.Drawing.Point(22, 78)
        Me.A_BotonBajo.Name = "A_BotonBajo"
        Me.A_BotonBajo.Size = New System.Drawing.Size(160, 23)
        Me.A_BotonBajo.TabIndex = 127
        Me.A_BotonBajo.Text = "Valor bajo"
        Me.A_BotonBajo.UseVisualStyleBackColor = False
        '
        'A_BotonNormal
        '
        Me.A_BotonNormal.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.A_BotonNormal.BackgroundImage = CType(resources.GetObject("A_BotonNormal.BackgroundImage"), System.Drawing.Image)
        Me.A_BotonNormal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.A_BotonNormal.FlatAppearance.BorderSize = 0
        Me.A_BotonNormal.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.A_BotonNormal.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.A_BotonNormal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.A_BotonNormal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_BotonNormal.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_BotonNormal.Location = New System.Drawing.Point(22, 50)
        Me.A_BotonNormal.Name = "A_BotonNormal"
        Me.A_BotonNormal.Size = New System.Drawing.Size(160, 23)
        Me.A_BotonNormal.TabIndex = 126
        Me.A_BotonNormal.Text = "Valor nominal"
        Me.A_BotonNormal.UseVisualStyleBackColor = False
        '
        'A_BotonAlto
        '
        Me.A_BotonAlto.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.A_BotonAlto.BackgroundImage = CType(resources.GetObject("A_BotonAlto.BackgroundImage"), System.Drawing.Image)
        Me.A_BotonAlto.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.A_BotonAlto.FlatAppearance.BorderSize = 0
        Me.A_BotonAlto.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.A_BotonAlto.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.A_BotonAlto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.A_BotonAlto.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_BotonAlto.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.A_BotonAlto.Location = New System.Drawing.Point(22, 21)
        Me.A_BotonAlto.Name = "A_BotonAlto"
        Me.A_BotonAlto.Size = New System.Drawing.Size(160, 23)
        Me.A_BotonAlto.TabIndex = 125
        Me.A_BotonAlto.Text = "Valor alto"
        Me.A_BotonAlto.UseVisualStyleBackColor = False
        '
        'A_FrameConsigna
        '
        Me.A_FrameConsigna.BackColor = System.Drawing.Color.Transparent
        Me.A_FrameConsigna.Controls.Add(Me.A_Label6)
        Me.A_FrameConsigna.Controls.Add(Me.A_Label100)
        Me.A_FrameConsigna.Controls.Add(Me.A_Label101)
        Me.A_FrameConsigna.Controls.Add(Me.A_Label7)
        Me.A_FrameConsigna.Controls.Add(Me.A_Persist)
        Me.A_FrameConsigna.Controls.Add(Me.A_Histeresis)
        Me.A_FrameConsigna.Controls.Add(Me.A_Minimo)
        Me.A_FrameConsigna.Controls.Add(Me.A_Maximo)
        Me.A_FrameConsigna.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.A_FrameConsigna.ForeColor = System.Drawing.Color.White
        Me.A_FrameConsigna.Location = New System.Drawing.Point(201, 185)
        Me.A_FrameConsigna.Name = "A_FrameConsigna"
        Me.A_FrameConsigna.Size = New System.Drawing.Size(169, 112)
        Me.A_FrameConsigna.TabIndex = 6
        Me.A_FrameConsigna.TabStop = False
        Me.A_FrameConsigna.Text = "Parámetros de consigna"
        '
        'A_Label6
        '
        Me.A_Label6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_Label6.Location = New System.Drawing.Point(14, 83)
        Me.A_Label6.Name = "A_Label6"
        Me.A_Label6.Size = New System.Drawing.Size(64, 15)
        Me.A_Label6.TabIndex = 7
        Me.A_Label6.Text = "Persisten:"
        Me.A_Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'A_Label100
        '
        Me.A_Label100.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_Label100.Location = New System.Drawing.Point(14, 62)
        Me.A_Label100.Name = "A_Label100"
        Me.A_Label100.Size = New System.Drawing.Size(64, 15)
        Me.A_Label100.TabIndex = 6
        Me.A_Label100.Text = "Histéresis:"
        Me.A_Label100.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'A_Label101
        '
        Me.A_Label101.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_Label101.Location = New System.Drawing.Point(14, 41)
        Me.A_Label101.Name = "A_Label101"
        Me.A_Label101.Size = New System.Drawing.Size(64, 15)
        Me.A_Label101.TabIndex = 5
        Me.A_Label101.Text = "Minimo:"
        Me.A_Label101.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'A_Label7
        '
        Me.A_Label7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_Label7.Location = New System.Drawing.Point(14, 20)
        Me.A_Label7.Name = "A_Label7"
        Me.A_Label7.Size = New System.Drawing.Size(64, 15)
        Me.A_Label7.TabIndex = 4
        Me.A_Label7.Text = "Maximo:"
        Me.A_Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'A_Persist
        '
        Me.A_Persist.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.A_Persist.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.A_Persist.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_Persist.ForeColor = System.Drawing.Color.White
        Me.A_Persist.Location = New System.Drawing.Point(84, 81)
        Me.A_Persist.MaxLength = 12
        Me.A_Persist.Name = "A_Persist"
        Me.A_Persist.Size = New System.Drawing.Size(67, 23)
        Me.A_Persist.TabIndex = 124
        '
        'A_Histeresis
        '
        Me.A_Histeresis.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.A_Histeresis.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.A_Histeresis.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_Histeresis.ForeColor = System.Drawing.Color.White
        Me.A_Histeresis.Location = New System.Drawing.Point(84, 60)
        Me.A_Histeresis.MaxLength = 12
        Me.A_Histeresis.Name = "A_Histeresis"
        Me.A_Histeresis.Size = New System.Drawing.Size(67, 23)
        Me.A_Histeresis.TabIndex = 123
        '
        'A_Minimo
        '
        Me.A_Minimo.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.A_Minimo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.A_Minimo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_Minimo.ForeColor = System.Drawing.Color.White
        Me.A_Minimo.Location = New System.Drawing.Point(84, 39)
        Me.A_Minimo.MaxLength = 12
        Me.A_Minimo.Name = "A_Minimo"
        Me.A_Minimo.Size = New System.Drawing.Size(67, 23)
        Me.A_Minimo.TabIndex = 122
        '
        'A_Maximo
        '
        Me.A_Maximo.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.A_Maximo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.A_Maximo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_Maximo.ForeColor = System.Drawing.Color.White
        Me.A_Maximo.Location = New System.Drawing.Point(84, 18)
        Me.A_Maximo.MaxLength = 12
        Me.A_Maximo.Name = "A_Maximo"
        Me.A_Maximo.Size = New System.Drawing.Size(67, 23)
        Me.A_Maximo.TabIndex = 121
        '
        'A_FrameTexto
        '
        Me.A_FrameTexto.BackColor = System.Drawing.Color.Transparent
        Me.A_FrameTexto.Controls.Add(Me.A_TextoAlarma)
        Me.A_FrameTexto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.A_FrameTexto.ForeColor = System.Drawing.Color.White
        Me.A_FrameTexto.Location = New System.Drawing.Point(201, 111)
        Me.A_FrameTexto.Name = "A_FrameTexto"
        Me.A_FrameTexto.Size = New System.Drawing.Size(493, 66)
        Me.A_FrameTexto.TabIndex = 5
        Me.A_FrameTexto.TabStop = False
        Me.A_FrameTexto.Text = "Texto de alarma"
        '
        'A_TextoAlarma
        '
        Me.A_TextoAlarma.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.A_TextoAlarma.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.A_TextoAlarma.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_TextoAlarma.ForeColor = System.Drawing.Color.White
        Me.A_TextoAlarma.Location = New System.Drawing.Point(17, 25)
        Me.A_TextoAlarma.MaxLength = 49
        Me.A_TextoAlarma.Name = "A_TextoAlarma"
        Me.A_TextoAlarma.Size = New System.Drawing.Size(462, 23)
        Me.A_TextoAlarma.TabIndex = 120
        '
        'A_FrameNotificacion
        '
        Me.A_FrameNotificacion.BackColor = System.Drawing.Color.Transparent
        Me.A_FrameNotificacion.Controls.Add(Me.A_NotNone)
        Me.A_FrameNotificacion.Controls.Add(Me.A_NotGPRSVoz)
        Me.A_FrameNotificacion.Controls.Add(Me.A_NotGPRSSMS)
        Me.A_FrameNotificacion.Controls.Add(Me.A_NotGPRS)
        Me.A_FrameNotificacion.Controls.Add(Me.A_NotVoz)
        Me.A_FrameNotificacion.Controls.Add(Me.A_NotSMS)
        Me.A_FrameNotificacion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.A_FrameNotificacion.ForeColor = System.Drawing.Color.White
        Me.A_FrameNotificacion.Location = New System.Drawing.Point(22, 111)
        Me.A_FrameNotificacion.Name = "A_FrameNotificacion"
        Me.A_FrameNotificacion.Size = New System.Drawing.Size(164, 186)
        Me.A_FrameNotificacion.TabIndex = 4
        Me.A_FrameNotificacion.TabStop = False
        Me.A_FrameNotificacion.Text = "Notificación por"
        '
        'A_NotNone
        '
        Me.A_NotNone.BackColor = System.Drawing.Color.Transparent
        Me.A_NotNone.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.A_NotNone.FillImage = Nothing
        Me.A_NotNone.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.A_NotNone.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_NotNone.Location = New System.Drawing.Point(8, 148)
        Me.A_NotNone.Name = "A_NotNone"
        Me.A_NotNone.Size = New System.Drawing.Size(114, 19)
        Me.A_NotNone.TabIndex = 108
        Me.A_NotNone.TabStop = True
        Me.A_NotNone.Text = "No enviar aviso"
        Me.A_NotNone.UseVisualStyleBackColor = True
        '
        'A_NotGPRSVoz
        '
        Me.A_NotGPRSVoz.BackColor = System.Drawing.Color.Transparent
        Me.A_NotGPRSVoz.Enabled = False
        Me.A_NotGPRSVoz.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.A_NotGPRSVoz.FillImage = Nothing
        Me.A_NotGPRSVoz.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.A_NotGPRSVoz.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_NotGPRSVoz.Location = New System.Drawing.Point(8, 92)
        Me.A_NotGPRSVoz.Name = "A_NotGPRSVoz"
        Me.A_NotGPRSVoz.Size = New System.Drawing.Size(148, 19)
        Me.A_NotGPRSVoz.TabIndex = 107
        Me.A_NotGPRSVoz.TabStop = True
        Me.A_NotGPRSVoz.Text = "GPRS, SMS y llamada"
        Me.A_NotGPRSVoz.UseVisualStyleBackColor = True
        '
        'A_NotGPRSSMS
        '
        Me.A_NotGPRSSMS.AutoSize = True
        Me.A_NotGPRSSMS.BackColor = System.Drawing.Color.Transparent
        Me.A_NotGPRSSMS.Enabled = False
        Me.A_NotGPRSSMS.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.A_NotGPRSSMS.FillImage = Nothing
        Me.A_NotGPRSSMS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.A_NotGPRSSMS.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_NotGPRSSMS.Location = New System.Drawing.Point(8, 74)
        Me.A_NotGPRSSMS.Name = "A_NotGPRSSMS"
        Me.A_NotGPRSSMS.Size = New System.Drawing.Size(87, 19)
        Me.A_NotGPRSSMS.TabIndex = 106
        Me.A_NotGPRSSMS.TabStop = True
        Me.A_NotGPRSSMS.Text = "GPRS y SMS"
        Me.A_NotGPRSSMS.UseVisualStyleBackColor = True
        '
        'A_NotGPRS
        '
        Me.A_NotGPRS.AutoSize = True
        Me.A_NotGPRS.BackColor = System.Drawing.Color.Transparent
        Me.A_NotGPRS.Enabled = False
        Me.A_NotGPRS.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.A_NotGPRS.FillImage = Nothing
        Me.A_NotGPRS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.A_NotGPRS.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_NotGPRS.Location = New System.Drawing.Point(8, 55)
        Me.A_NotGPRS.Name = "A_NotGPRS"
        Me.A_NotGPRS.Size = New System.Drawing.Size(52, 19)
        Me.A_NotGPRS.TabIndex = 105
        Me.A_NotGPRS.TabStop = True
        Me.A_NotGPRS.Text = "GPRS"
        Me.A_NotGPRS.UseVisualStyleBackColor = True
        '
        'A_NotVoz
        '
        Me.A_NotVoz.AutoSize = True
        Me.A_NotVoz.BackColor = System.Drawing.Color.Transparent
        Me.A_NotVoz.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.A_NotVoz.FillImage = Nothing
        Me.A_NotVoz.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.A_NotVoz.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_NotVoz.Location = New System.Drawing.Point(8, 37)
        Me.A_NotVoz.Name = "A_NotVoz"
        Me.A_NotVoz.Size = New System.Drawing.Size(101, 19)
        Me.A_NotVoz.TabIndex = 104
        Me.A_NotVoz.TabStop = True
        Me.A_NotVoz.Text = "SMS y llamada"
        Me.A_NotVoz.UseVisualStyleBackColor = True
        '
        'A_NotSMS
        '
        Me.A_NotSMS.AutoSize = True
        Me.A_NotSMS.BackColor = System.Drawing.Color.Transparent
        Me.A_NotSMS.Checked = True
        Me.A_NotSMS.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.A_NotSMS.FillImage = Nothing
        Me.A_NotSMS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.A_NotSMS.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_NotSMS.Location = New System.Drawing.Point(8, 18)
        Me.A_NotSMS.Name = "A_NotSMS"
        Me.A_NotSMS.Size = New System.Drawing.Size(47, 19)
        Me.A_NotSMS.TabIndex = 103
        Me.A_NotSMS.TabStop = True
        Me.A_NotSMS.Text = "SMS"
        Me.A_NotSMS.UseVisualStyleBackColor = True
        '
        'A_Config3
        '
        Me.A_Config3.AutoSize = True
        Me.A_Config3.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.A_Config3.Enabled = False
        Me.A_Config3.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.A_Config3.FillImage = Nothing
        Me.A_Config3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.A_Config3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_Config3.Location = New System.Drawing.Point(525, 0)
        Me.A_Config3.Name = "A_Config3"
        Me.A_Config3.Size = New System.Drawing.Size(109, 19)
        Me.A_Config3.TabIndex = 0
        Me.A_Config3.Text = "Configuración 3"
        Me.A_Config3.UseVisualStyleBackColor = False
        '
        'A_Config2
        '
        Me.A_Config2.AutoSize = True
        Me.A_Config2.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.A_Config2.Enabled = False
        Me.A_Config2.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.A_Config2.FillImage = Nothing
        Me.A_Config2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.A_Config2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_Config2.Location = New System.Drawing.Point(385, 0)
        Me.A_Config2.Name = "A_Config2"
        Me.A_Config2.Size = New System.Drawing.Size(109, 19)
        Me.A_Config2.TabIndex = 0
        Me.A_Config2.Text = "Configuración 2"
        Me.A_Config2.UseVisualStyleBackColor = False
        '
        'A_Config1
        '
        Me.A_Config1.AutoSize = True
        Me.A_Config1.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.A_Config1.Enabled = False
        Me.A_Config1.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.A_Config1.FillImage = Nothing
        Me.A_Config1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.A_Config1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_Config1.Location = New System.Drawing.Point(245, 0)
        Me.A_Config1.Name = "A_Config1"
        Me.A_Config1.Size = New System.Drawing.Size(109, 19)
        Me.A_Config1.TabIndex = 0
        Me.A_Config1.Text = "Configuración 1"
        Me.A_Config1.UseVisualStyleBackColor = False
        '
        'A_Config0
        '
        Me.A_Config0.AutoSize = True
        Me.A_Config0.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.A_Config0.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.A_Config0.FillImage = Nothing
        Me.A_Config0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.A_Config0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_Config0.Location = New System.Drawing.Point(105, 0)
        Me.A_Config0.Name = "A_Config0"
        Me.A_Config0.Size = New System.Drawing.Size(109, 19)
        Me.A_Config0.TabIndex = 0
        Me.A_Config0.Text = "Configuración 0"
        Me.A_Config0.UseVisualStyleBackColor = False
        '
        'A_FrameInterface
        '
        Me.A_FrameInterface.BackColor = System.Drawing.Color.Transparent
        Me.A_FrameInterface.BackgroundImage = CType(resources.GetObject("A_FrameInterface.BackgroundImage"), System.Drawing.Image)
        Me.A_FrameInterface.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.A_FrameInterface.Controls.Add(Me.A_ComboLogOpt)
        Me.A_FrameInterface.Controls.Add(Me.A_LabelLog)
        Me.A_FrameInterface.Controls.Add(Me.A_Int_0_10)
        Me.A_FrameInterface.Controls.Add(Me.A_Int_4_20)
        Me.A_FrameInterface.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.A_FrameInterface.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_FrameInterface.ForeColor = System.Drawing.Color.White
        Me.A_FrameInterface.Location = New System.Drawing.Point(20, 1)
        Me.A_FrameInterface.Name = "A_FrameInterface"
        Me.A_FrameInterface.Size = New System.Drawing.Size(141, 141)
        Me.A_FrameInterface.TabIndex = 22
        Me.A_FrameInterface.TabStop = False
        Me.A_FrameInterface.Text = "Interfaz"
        '
        'A_ComboLogOpt
        '
        Me.A_ComboLogOpt.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.A_ComboLogOpt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.A_ComboLogOpt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.A_ComboLogOpt.Font = New System.Drawing.Font("Segoe UI", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_ComboLogOpt.ForeColor = System.Drawing.Color.White
        Me.A_ComboLogOpt.FormattingEnabled = True
        Me.A_ComboLogOpt.Items.AddRange(New Object() {"Salvar inmediato", "Salvar promedio", "Salvar promedio, max. y min."})
        Me.A_ComboLogOpt.Location = New System.Drawing.Point(9, 115)
        Me.A_ComboLogOpt.Name = "A_ComboLogOpt"
        Me.A_ComboLogOpt.Size = New System.Drawing.Size(124, 20)
        Me.A_ComboLogOpt.TabIndex = 6
        '
        'A_LabelLog
        '
        Me.A_LabelLog.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_LabelLog.Location = New System.Drawing.Point(4, 80)
        Me.A_LabelLog.Name = "A_LabelLog"
        Me.A_LabelLog.Size = New System.Drawing.Size(138, 32)
        Me.A_LabelLog.TabIndex = 79
        Me.A_LabelLog.Text = "Al registrar este canal:"
        Me.A_LabelLog.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'A_Int_0_10
        '
        Me.A_Int_0_10.AutoSize = True
        Me.A_Int_0_10.BackColor = System.Drawing.Color.Transparent
        Me.A_Int_0_10.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.A_Int_0_10.FillImage = Nothing
        Me.A_Int_0_10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.A_Int_0_10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_Int_0_10.Location = New System.Drawing.Point(9, 33)
        Me.A_Int_0_10.Name = "A_Int_0_10"
        Me.A_Int_0_10.Size = New System.Drawing.Size(54, 19)
        Me.A_Int_0_10.TabIndex = 5
        Me.A_Int_0_10.TabStop = True
        Me.A_Int_0_10.Text = "0-10V"
        Me.A_Int_0_10.UseVisualStyleBackColor = True
        '
        'A_Int_4_20
        '
        Me.A_Int_4_20.AutoSize = True
        Me.A_Int_4_20.BackColor = System.Drawing.Color.Transparent
        Me.A_Int_4_20.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.A_Int_4_20.FillImage = Nothing
        Me.A_Int_4_20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.A_Int_4_20.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_Int_4_20.Location = New System.Drawing.Point(9, 14)
        Me.A_Int_4_20.Name = "A_Int_4_20"
        Me.A_Int_4_20.Size = New System.Drawing.Size(66, 19)
        Me.A_Int_4_20.TabIndex = 4
        Me.A_Int_4_20.TabStop = True
        Me.A_Int_4_20.Text = "4/20mA"
        Me.A_Int_4_20.UseVisualStyleBackColor = True
        '
        'A_FrameNombre
        '
        Me.A_FrameNombre.BackColor = System.Drawing.Color.Transparent
        Me.A_FrameNombre.BackgroundImage = CType(resources.GetObject("A_FrameNombre.BackgroundImage"), System.Drawing.Image)
        Me.A_FrameNombre.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.A_FrameNombre.Controls.Add(Me.A_Nombre)
        Me.A_FrameNombre.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.A_FrameNombre.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_FrameNombre.ForeColor = System.Drawing.Color.White
        Me.A_FrameNombre.Location = New System.Drawing.Point(179, 1)
        Me.A_FrameNombre.Name = "A_FrameNombre"
        Me.A_FrameNombre.Size = New System.Drawing.Size(262, 57)
        Me.A_FrameNombre.TabIndex = 23
        Me.A_FrameNombre.TabStop = False
        Me.A_FrameNombre.Text = "Nombre"
        '
        'A_Nombre
        '
        Me.A_Nombre.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.A_Nombre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.A_Nombre.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_Nombre.ForeColor = System.Drawing.Color.White
        Me.A_Nombre.Location = New System.Drawing.Point(28, 21)
        Me.A_Nombre.MaxLength = 31
        Me.A_Nombre.Name = "A_Nombre"
        Me.A_Nombre.Size = New System.Drawing.Size(206, 23)
        Me.A_Nombre.TabIndex = 7
        '
        'A_FrameUnidad
        '
        Me.A_FrameUnidad.BackColor = System.Drawing.Color.Transparent
        Me.A_FrameUnidad.BackgroundImage = CType(resources.GetObject("A_FrameUnidad.BackgroundImage"), System.Drawing.Image)
        Me.A_FrameUnidad.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.A_FrameUnidad.Controls.Add(Me.A_Unidad)
        Me.A_FrameUnidad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.A_FrameUnidad.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_FrameUnidad.ForeColor = System.Drawing.Color.White
        Me.A_FrameUnidad.Location = New System.Drawing.Point(459, 1)
        Me.A_FrameUnidad.Name = "A_FrameUnidad"
        Me.A_FrameUnidad.Size = New System.Drawing.Size(132, 57)
        Me.A_FrameUnidad.TabIndex = 25
        Me.A_FrameUnidad.TabStop = False
        Me.A_FrameUnidad.Text = "Unidad"
        '
        'A_Unidad
        '
        Me.A_Unidad.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.A_Unidad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.A_Unidad.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_Unidad.ForeColor = System.Drawing.Color.White
        Me.A_Unidad.Location = New System.Drawing.Point(28, 21)
        Me.A_Unidad.MaxLength = 9
        Me.A_Unidad.Name = "A_Unidad"
        Me.A_Unidad.Size = New System.Drawing.Size(75, 23)
        Me.A_Unidad.TabIndex = 8
        '
        'A_FrameConversion
        '
        Me.A_FrameConversion.BackColor = System.Drawing.Color.Transparent
        Me.A_FrameConversion.BackgroundImage = CType(resources.GetObject("A_FrameConversion.BackgroundImage"), System.Drawing.Image)
        Me.A_FrameConversion.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.A_FrameConversion.Controls.Add(Me.A_EqFE)
        Me.A_FrameConversion.Controls.Add(Me.A_EqIE)
        Me.A_FrameConversion.Controls.Add(Me.A_Label4)
        Me.A_FrameConversion.Controls.Add(Me.A_Label3)
        Me.A_FrameConversion.Controls.Add(Me.A_FE)
        Me.A_FrameConversion.Controls.Add(Me.A_Label2)
        Me.A_FrameConversion.Controls.Add(Me.A_IE)
        Me.A_FrameConversion.Controls.Add(Me.A_Label1)
        Me.A_FrameConversion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.A_FrameConversion.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_FrameConversion.ForeColor = System.Drawing.Color.White
        Me.A_FrameConversion.Location = New System.Drawing.Point(179, 58)
        Me.A_FrameConversion.Name = "A_FrameConversion"
        Me.A_FrameConversion.Size = New System.Drawing.Size(546, 84)
        Me.A_FrameConversion.TabIndex = 27
        Me.A_FrameConversion.TabStop = False
        Me.A_FrameConversion.Text = "Parámetros conversión a unidad de ingeniería"
        '
        'A_EqFE
        '
        Me.A_EqFE.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.A_EqFE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.A_EqFE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_EqFE.ForeColor = System.Drawing.Color.White
        Me.A_EqFE.Location = New System.Drawing.Point(401, 47)
        Me.A_EqFE.Name = "A_EqFE"
        Me.A_EqFE.Size = New System.Drawing.Size(84, 23)
        Me.A_EqFE.TabIndex = 12
        '
        'A_EqIE
        '
        Me.A_EqIE.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.A_EqIE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.A_EqIE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_EqIE.ForeColor = System.Drawing.Color.White
        Me.A_EqIE.Location = New System.Drawing.Point(401, 25)
        Me.A_EqIE.Name = "A_EqIE"
        Me.A_EqIE.Size = New System.Drawing.Size(84, 23)
        Me.A_EqIE.TabIndex = 10
        '
        'A_Label4
        '
        Me.A_Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_Label4.Location = New System.Drawing.Point(176, 50)
        Me.A_Label4.Name = "A_Label4"
        Me.A_Label4.Size = New System.Drawing.Size(222, 20)
        Me.A_Label4.TabIndex = 8
        Me.A_Label4.Text = "--> Equivalencia en unidad ingeniería:"
        Me.A_Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'A_Label3
        '
        Me.A_Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_Label3.Location = New System.Drawing.Point(176, 28)
        Me.A_Label3.Name = "A_Label3"
        Me.A_Label3.Size = New System.Drawing.Size(222, 20)
        Me.A_Label3.TabIndex = 6
        Me.A_Label3.Text = "--> Equivalencia en unidad ingeniería:"
        Me.A_Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'A_FE
        '
        Me.A_FE.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.A_FE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.A_FE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_FE.ForeColor = System.Drawing.Color.White
        Me.A_FE.Location = New System.Drawing.Point(103, 47)
        Me.A_FE.Name = "A_FE"
        Me.A_FE.Size = New System.Drawing.Size(66, 23)
        Me.A_FE.TabIndex = 11
        '
        'A_Label2
        '
        Me.A_Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_Label2.Location = New System.Drawing.Point(6, 50)
        Me.A_Label2.Name = "A_Label2"
        Me.A_Label2.Size = New System.Drawing.Size(94, 20)
        Me.A_Label2.TabIndex = 4
        Me.A_Label2.Text = "Fondo escala:"
        Me.A_Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'A_IE
        '
        Me.A_IE.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.A_IE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.A_IE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_IE.ForeColor = System.Drawing.Color.White
        Me.A_IE.Location = New System.Drawing.Point(103, 25)
        Me.A_IE.Name = "A_IE"
        Me.A_IE.Size = New System.Drawing.Size(66, 23)
        Me.A_IE.TabIndex = 9
        '
        'A_Label1
        '
        Me.A_Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_Label1.Location = New System.Drawing.Point(6, 28)
        Me.A_Label1.Name = "A_Label1"
        Me.A_Label1.Size = New System.Drawing.Size(94, 20)
        Me.A_Label1.TabIndex = 2
        Me.A_Label1.Text = "Inicio escala:"
        Me.A_Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.TabPage6.Controls.Add(Me.Panel3)
        Me.TabPage6.Controls.Add(Me.DO_FrameNombre)
        Me.TabPage6.Location = New System.Drawing.Point(4, 4)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(770, 594)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "TabPage6"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Panel3.Controls.Add(Me.HelpText)
        Me.Panel3.Location = New System.Drawing.Point(65, 152)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(627, 140)
        Me.Panel3.TabIndex = 26
        '
        'HelpText
        '
        Me.HelpText.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.HelpText.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.HelpText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.HelpText.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpText.ForeColor = System.Drawing.Color.White
        Me.HelpText.Location = New System.Drawing.Point(9, 10)
        Me.HelpText.Name = "HelpText"
        Me.HelpText.ReadOnly = True
        Me.HelpText.Size = New System.Drawing.Size(610, 127)
        Me.HelpText.TabIndex = 25
        Me.HelpText.Text = "texto de ejemplo"
        '
        'DO_FrameNombre
        '
        Me.DO_FrameNombre.BackgroundImage = CType(resources.GetObject("DO_FrameNombre.BackgroundImage"), System.Drawing.Image)
        Me.DO_FrameNombre.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.DO_FrameNombre.Controls.Add(Me.DO_Nombre)
        Me.DO_FrameNombre.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DO_FrameNombre.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DO_FrameNombre.ForeColor = System.Drawing.Color.White
        Me.DO_FrameNombre.Location = New System.Drawing.Point(181, 10)
        Me.DO_FrameNombre.Name = "DO_FrameNombre"
        Me.DO_FrameNombre.Size = New System.Drawing.Size(262, 57)
        Me.DO_FrameNombre.TabIndex = 24
        Me.DO_FrameNombre.TabStop = False
        Me.DO_FrameNombre.Text = "Nombre"
        '
        'DO_Nombre
        '
        Me.DO_Nombre.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.DO_Nombre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DO_Nombre.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DO_Nombre.ForeColor = System.Drawing.Color.White
        Me.DO_Nombre.Location = New System.Drawing.Point(28, 21)
        Me.DO_Nombre.MaxLength = 31
        Me.DO_Nombre.Name = "DO_Nombre"
        Me.DO_Nombre.Size = New System.Drawing.Size(206, 23)
        Me.DO_Nombre.TabIndex = 4
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.TabPage7.Controls.Add(Me.T_FrameAlarma)
        Me.TabPage7.Controls.Add(Me.T_FrameNombre)
        Me.TabPage7.Controls.Add(Me.T_FrameUnidad)
        Me.TabPage7.Location = New System.Drawing.Point(4, 4)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(770, 594)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "TabPage7"
        '
        'T_FrameAlarma
        '
        Me.T_FrameAlarma.BackColor = System.Drawing.Color.Transparent
        Me.T_FrameAlarma.BackgroundImage = CType(resources.GetObject("T_FrameAlarma.BackgroundImage"), System.Drawing.Image)
        Me.T_FrameAlarma.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.T_FrameAlarma.Controls.Add(Me.T_FrameFlag)
        Me.T_FrameAlarma.Controls.Add(Me.T_FrameHorario)
        Me.T_FrameAlarma.Controls.Add(Me.T_ImagenAlarmaConfigurada_3)
        Me.T_FrameAlarma.Controls.Add(Me.T_ImagenAlarmaConfigurada_2)
        Me.T_FrameAlarma.Controls.Add(Me.T_ImagenAlarmaConfigurada_1)
        Me.T_FrameAlarma.Controls.Add(Me.T_ImagenAlarmaConfigurada_0)
        Me.T_FrameAlarma.Controls.Add(Me.T_ReenvHabil)
        Me.T_FrameAlarma.Controls.Add(Me.T_RestHabil)
        Me.T_FrameAlarma.Controls.Add(Me.T_AlarmaHabil)
        Me.T_FrameAlarma.Controls.Add(Me.T_FrameAcciones)
        Me.T_FrameAlarma.Controls.Add(Me.T_FrameConsigna)
        Me.T_FrameAlarma.Controls.Add(Me.T_FrameTexto)
        Me.T_FrameAlarma.Controls.Add(Me.T_FrameNotificacion)
        Me.T_FrameAlarma.Controls.Add(Me.T_Config3)
        Me.T_FrameAlarma.Controls.Add(Me.T_Config2)
        Me.T_FrameAlarma.Controls.Add(Me.T_Config1)
        Me.T_FrameAlarma.Controls.Add(Me.T_Config0)
        Me.T_FrameAlarma.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T_FrameAlarma.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_FrameAlarma.ForeColor = System.Drawing.Color.White
        Me.T_FrameAlarma.Location = New System.Drawing.Point(20, 180)
        Me.T_FrameAlarma.Name = "T_FrameAlarma"
        Me.T_FrameAlarma.Size = New System.Drawing.Size(705, 313)
        Me.T_FrameAlarma.TabIndex = 32
        Me.T_FrameAlarma.TabStop = False
        Me.T_FrameAlarma.Text = "Alarmas"
        '
        'T_FrameFlag
        '
        Me.T_FrameFlag.BackColor = System.Drawing.Color.Transparent
        Me.T_FrameFlag.Controls.Add(Me.T_FlagCombo)
        Me.T_FrameFlag.Controls.Add(Me.T_LabelFlag)
        Me.T_FrameFlag.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T_FrameFlag.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_FrameFlag.ForeColor = System.Drawing.Color.White
        Me.T_FrameFlag.Location = New System.Drawing.Point(570, 25)
        Me.T_FrameFlag.Name = "T_FrameFlag"
        Me.T_FrameFlag.Size = New System.Drawing.Size(124, 80)
        Me.T_FrameFlag.TabIndex = 63
        Me.T_FrameFlag.TabStop = False
        Me.T_FrameFlag.Text = "Flag"
        '
        'T_FlagCombo
        '
        Me.T_FlagCombo.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.T_FlagCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.T_FlagCombo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T_FlagCombo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_FlagCombo.ForeColor = System.Drawing.Color.White
        Me.T_FlagCombo.FormattingEnabled = True
        Me.T_FlagCombo.Location = New System.Drawing.Point(16, 34)
        Me.T_FlagCombo.Name = "T_FlagCombo"
        Me.T_FlagCombo.Size = New System.Drawing.Size(94, 23)
        Me.T_FlagCombo.TabIndex = 119
        '
        'T_LabelFlag
        '
        Me.T_LabelFlag.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_LabelFlag.Location = New System.Drawing.Point(8, 16)
        Me.T_LabelFlag.Name = "T_LabelFlag"
        Me.T_LabelFlag.Size = New System.Drawing.Size(72, 15)
        Me.T_LabelFlag.TabIndex = 21
        Me.T_LabelFlag.Text = "Habilitar si"
        Me.T_LabelFlag.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'T_FrameHorario
        '
        Me.T_FrameHorario.BackColor = System.Drawing.Color.Transparent
        Me.T_FrameHorario.Controls.Add(Me.T_LabelFinal)
        Me.T_FrameHorario.Controls.Add(Me.T_HorarioHabil)
        Me.T_FrameHorario.Controls.Add(Me.T_CheckDom)
        Me.T_FrameHorario.Controls.Add(Me.T_CheckSab)
        Me.T_FrameHorario.Controls.Add(Me.T_HoraFinal)
        Me.T_FrameHorario.Controls.Add(Me.T_CheckVie)
        Me.T_FrameHorario.Controls.Add(Me.T_CheckJue)
        Me.T_FrameHorario.Controls.Add(Me.T_HoraInicio)
        Me.T_FrameHorario.Controls.Add(Me.T_CheckMie)
        Me.T_FrameHorario.Controls.Add(Me.T_CheckMar)
        Me.T_FrameHorario.Controls.Add(Me.T_LabelInicio)
        Me.T_FrameHorario.Controls.Add(Me.T_CheckLun)
        Me.T_FrameHorario.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T_FrameHorario.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.T_FrameHorario.ForeColor = System.Drawing.Color.White
        Me.T_FrameHorario.Location = New System.Drawing.Point(201, 25)
        Me.T_FrameHorario.Name = "T_FrameHorario"
        Me.T_FrameHorario.Size = New System.Drawing.Size(360, 80)
        Me.T_FrameHorario.TabIndex = 64
        Me.T_FrameHorario.TabStop = False
        Me.T_FrameHorario.Text = "Rango horario de habilitación"
        '
        'T_LabelFinal
        '
        Me.T_LabelFinal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_LabelFinal.Location = New System.Drawing.Point(183, 51)
        Me.T_LabelFinal.Name = "T_LabelFinal"
        Me.T_LabelFinal.Size = New System.Drawing.Size(48, 20)
        Me.T_LabelFinal.TabIndex = 177
        Me.T_LabelFinal.Text = "Final:"
        Me.T_LabelFinal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'T_HorarioHabil
        '
        Me.T_HorarioHabil.AutoSize = True
        Me.T_HorarioHabil.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.T_HorarioHabil.Checked = True
        Me.T_HorarioHabil.CheckState = System.Windows.Forms.CheckState.Checked
        Me.T_HorarioHabil.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.T_HorarioHabil.FillImage = Nothing
        Me.T_HorarioHabil.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_HorarioHabil.ForeColor = System.Drawing.Color.White
        Me.T_HorarioHabil.Location = New System.Drawing.Point(220, 0)
        Me.T_HorarioHabil.Name = "T_HorarioHabil"
        Me.T_HorarioHabil.Size = New System.Drawing.Size(69, 19)
        Me.T_HorarioHabil.TabIndex = 109
        Me.T_HorarioHabil.Text = "Siempre"
        Me.T_HorarioHabil.UseVisualStyleBackColor = False
        '
        'T_CheckDom
        '
        Me.T_CheckDom.AutoSize = True
        Me.T_CheckDom.BackColor = System.Drawing.Color.Transparent
        Me.T_CheckDom.Checked = True
        Me.T_CheckDom.CheckState = System.Windows.Forms.CheckState.Checked
        Me.T_CheckDom.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.T_CheckDom.FillImage = Nothing
        Me.T_CheckDom.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T_CheckDom.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_CheckDom.Location = New System.Drawing.Point(299, 23)
        Me.T_CheckDom.Name = "T_CheckDom"
        Me.T_CheckDom.Size = New System.Drawing.Size(49, 19)
        Me.T_CheckDom.TabIndex = 116
        Me.T_CheckDom.Text = "Dom"
        Me.T_CheckDom.UseVisualStyleBackColor = True
        '
        'T_CheckSab
        '
        Me.T_CheckSab.AutoSize = True
        Me.T_CheckSab.BackColor = System.Drawing.Color.Transparent
        Me.T_CheckSab.Checked = True
        Me.T_CheckSab.CheckState = System.Windows.Forms.CheckState.Checked
        Me.T_CheckSab.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.T_CheckSab.FillImage = Nothing
        Me.T_CheckSab.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T_CheckSab.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_CheckSab.Location = New System.Drawing.Point(252, 23)
        Me.T_CheckSab.Name = "T_CheckSab"
        Me.T_CheckSab.Size = New System.Drawing.Size(42, 19)
        Me.T_CheckSab.TabIndex = 115
        Me.T_CheckSab.Text = "Sab"
        Me.T_CheckSab.UseVisualStyleBackColor = True
        '
        'T_HoraFinal
        '
        Me.T_HoraFinal.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.T_HoraFinal.CalendarTitleBackColor = System.Drawing.SystemColors.Control
        Me.T_HoraFinal.CalendarTitleForeColor = System.Drawing.SystemColors.ControlText
        Me.T_HoraFinal.CustomFormat = "HH:mm"
        Me.T_HoraFinal.Enabled = False
        Me.T_HoraFinal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_HoraFinal.ForeColor = System.Drawing.Color.White
        Me.T_HoraFinal.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.T_HoraFinal.Location = New System.Drawing.Point(232, 47)
        Me.T_HoraFinal.Name = "T_HoraFinal"
        Me.T_HoraFinal.ShowUpDown = True
        Me.T_HoraFinal.Size = New System.Drawing.Size(55, 23)
        Me.T_HoraFinal.TabIndex = 118
        Me.T_HoraFinal.Value = New Date(2007, 8, 28, 0, 0, 0, 0)
        '
        'T_CheckVie
        '
        Me.T_CheckVie.AutoSize = True
        Me.T_CheckVie.BackColor = System.Drawing.Color.Transparent
        Me.T_CheckVie.Checked = True
        Me.T_CheckVie.CheckState = System.Windows.Forms.CheckState.Checked
        Me.T_CheckVie.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.T_CheckVie.FillImage = Nothing
        Me.T_CheckVie.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T_CheckVie.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_CheckVie.Location = New System.Drawing.Point(206, 23)
        Me.T_CheckVie.Name = "T_CheckVie"
        Me.T_CheckVie.Size = New System.Drawing.Size(39, 19)
        Me.T_CheckVie.TabIndex = 114
        Me.T_CheckVie.Text = "Vie"
        Me.T_CheckVie.UseVisualStyleBackColor = True
        '
        'T_CheckJue
        '
        Me.T_CheckJue.AutoSize = True
        Me.T_CheckJue.BackColor = System.Drawing.Color.Transparent
        Me.T_CheckJue.Checked = True
        Me.T_CheckJue.CheckState = System.Windows.Forms.CheckState.Checked
        Me.T_CheckJue.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.T_CheckJue.FillImage = Nothing
        Me.T_CheckJue.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T_CheckJue.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_CheckJue.Location = New System.Drawing.Point(159, 23)
        Me.T_CheckJue.Name = "T_CheckJue"
        Me.T_CheckJue.Size = New System.Drawing.Size(40, 19)
        Me.T_CheckJue.TabIndex = 113
        Me.T_CheckJue.Text = "Jue"
        Me.T_CheckJue.UseVisualStyleBackColor = True
        '
        'T_HoraInicio
        '
        Me.T_HoraInicio.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.T_HoraInicio.CalendarTitleBackColor = System.Drawing.SystemColors.Control
        Me.T_HoraInicio.CalendarTitleForeColor = System.Drawing.SystemColors.ControlText
        Me.T_HoraInicio.CustomFormat = "HH:mm"
        Me.T_HoraInicio.Enabled = False
        Me.T_HoraInicio.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_HoraInicio.ForeColor = System.Drawing.Color.White
        Me.T_HoraInicio.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.T_HoraInicio.Location = New System.Drawing.Point(119, 47)
        Me.T_HoraInicio.Name = "T_HoraInicio"
        Me.T_HoraInicio.ShowUpDown = True
        Me.T_HoraInicio.Size = New System.Drawing.Size(55, 23)
        Me.T_HoraInicio.TabIndex = 117
        Me.T_HoraInicio.Value = New Date(2007, 8, 28, 0, 0, 0, 0)
        '
        'T_CheckMie
        '
        Me.T_CheckMie.AutoSize = True
        Me.T_CheckMie.BackColor = System.Drawing.Color.Transparent
        Me.T_CheckMie.Checked = True
        Me.T_CheckMie.CheckState = System.Windows.Forms.CheckState.Checked
        Me.T_CheckMie.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.T_CheckMie.FillImage = Nothing
        Me.T_CheckMie.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T_CheckMie.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_CheckMie.Location = New System.Drawing.Point(112, 23)
        Me.T_CheckMie.Name = "T_CheckMie"
        Me.T_CheckMie.Size = New System.Drawing.Size(43, 19)
        Me.T_CheckMie.TabIndex = 112
        Me.T_CheckMie.Text = "Mie"
        Me.T_CheckMie.UseVisualStyleBackColor = True
        '
        'T_CheckMar
        '
        Me.T_CheckMar.AutoSize = True
        Me.T_CheckMar.BackColor = System.Drawing.Color.Transparent
        Me.T_CheckMar.Checked = True
        Me.T_CheckMar.CheckState = System.Windows.Forms.CheckState.Checked
        Me.T_CheckMar.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.T_CheckMar.FillImage = Nothing
        Me.T_CheckMar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T_CheckMar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_CheckMar.Location = New System.Drawing.Point(66, 23)
        Me.T_CheckMar.Name = "T_CheckMar"
        Me.T_CheckMar.Size = New System.Drawing.Size(44, 19)
    End Sub

End Class
End Namespace
