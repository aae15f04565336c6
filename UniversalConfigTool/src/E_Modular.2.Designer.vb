Namespace UniversalConfigTool
Partial Class E_Modular
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(E_Modular))
        Me.D_Persist.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D_Persist.ForeColor = System.Drawing.Color.White
        Me.D_Persist.Location = New System.Drawing.Point(84, 26)
        Me.D_Persist.MaxLength = 12
        Me.D_Persist.Name = "D_Persist"
        Me.D_Persist.Size = New System.Drawing.Size(56, 23)
        Me.D_Persist.TabIndex = 121
        '
        'D_ReenvHabil
        '
        Me.D_ReenvHabil.BackColor = System.Drawing.Color.Transparent
        Me.D_ReenvHabil.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.D_ReenvHabil.FillImage = Nothing
        Me.D_ReenvHabil.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D_ReenvHabil.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D_ReenvHabil.Location = New System.Drawing.Point(31, 81)
        Me.D_ReenvHabil.Name = "D_ReenvHabil"
        Me.D_ReenvHabil.Size = New System.Drawing.Size(140, 20)
        Me.D_ReenvHabil.TabIndex = 102
        Me.D_ReenvHabil.Text = "Reenviar"
        Me.D_ReenvHabil.UseVisualStyleBackColor = True
        '
        'D_RestHabil
        '
        Me.D_RestHabil.BackColor = System.Drawing.Color.Transparent
        Me.D_RestHabil.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.D_RestHabil.FillImage = Nothing
        Me.D_RestHabil.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D_RestHabil.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D_RestHabil.Location = New System.Drawing.Point(31, 55)
        Me.D_RestHabil.Name = "D_RestHabil"
        Me.D_RestHabil.Size = New System.Drawing.Size(140, 20)
        Me.D_RestHabil.TabIndex = 101
        Me.D_RestHabil.Text = "Mensaje restauración"
        Me.D_RestHabil.UseVisualStyleBackColor = True
        '
        'D_AlarmaHabil
        '
        Me.D_AlarmaHabil.BackColor = System.Drawing.Color.Transparent
        Me.D_AlarmaHabil.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.D_AlarmaHabil.FillImage = Nothing
        Me.D_AlarmaHabil.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D_AlarmaHabil.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D_AlarmaHabil.Location = New System.Drawing.Point(31, 28)
        Me.D_AlarmaHabil.Name = "D_AlarmaHabil"
        Me.D_AlarmaHabil.Size = New System.Drawing.Size(140, 20)
        Me.D_AlarmaHabil.TabIndex = 100
        Me.D_AlarmaHabil.Text = "Habilitar alarma"
        Me.D_AlarmaHabil.UseVisualStyleBackColor = True
        '
        'D_FrameTexto
        '
        Me.D_FrameTexto.BackColor = System.Drawing.Color.Transparent
        Me.D_FrameTexto.Controls.Add(Me.D_TextoAlarma)
        Me.D_FrameTexto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D_FrameTexto.ForeColor = System.Drawing.Color.White
        Me.D_FrameTexto.Location = New System.Drawing.Point(201, 111)
        Me.D_FrameTexto.Name = "D_FrameTexto"
        Me.D_FrameTexto.Size = New System.Drawing.Size(493, 66)
        Me.D_FrameTexto.TabIndex = 5
        Me.D_FrameTexto.TabStop = False
        Me.D_FrameTexto.Text = "Texto de alarma"
        '
        'D_TextoAlarma
        '
        Me.D_TextoAlarma.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.D_TextoAlarma.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.D_TextoAlarma.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D_TextoAlarma.ForeColor = System.Drawing.Color.White
        Me.D_TextoAlarma.Location = New System.Drawing.Point(17, 25)
        Me.D_TextoAlarma.MaxLength = 49
        Me.D_TextoAlarma.Name = "D_TextoAlarma"
        Me.D_TextoAlarma.Size = New System.Drawing.Size(462, 23)
        Me.D_TextoAlarma.TabIndex = 120
        '
        'D_FrameNotificacion
        '
        Me.D_FrameNotificacion.BackColor = System.Drawing.Color.Transparent
        Me.D_FrameNotificacion.Controls.Add(Me.D_NotNone)
        Me.D_FrameNotificacion.Controls.Add(Me.D_NotGPRSVoz)
        Me.D_FrameNotificacion.Controls.Add(Me.D_NotGPRSSMS)
        Me.D_FrameNotificacion.Controls.Add(Me.D_NotGPRS)
        Me.D_FrameNotificacion.Controls.Add(Me.D_NotVoz)
        Me.D_FrameNotificacion.Controls.Add(Me.D_NotSMS)
        Me.D_FrameNotificacion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D_FrameNotificacion.ForeColor = System.Drawing.Color.White
        Me.D_FrameNotificacion.Location = New System.Drawing.Point(22, 111)
        Me.D_FrameNotificacion.Name = "D_FrameNotificacion"
        Me.D_FrameNotificacion.Size = New System.Drawing.Size(164, 186)
        Me.D_FrameNotificacion.TabIndex = 4
        Me.D_FrameNotificacion.TabStop = False
        Me.D_FrameNotificacion.Text = "Notificación por"
        '
        'D_NotNone
        '
        Me.D_NotNone.BackColor = System.Drawing.Color.Transparent
        Me.D_NotNone.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.D_NotNone.FillImage = Nothing
        Me.D_NotNone.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D_NotNone.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D_NotNone.Location = New System.Drawing.Point(8, 148)
        Me.D_NotNone.Name = "D_NotNone"
        Me.D_NotNone.Size = New System.Drawing.Size(114, 19)
        Me.D_NotNone.TabIndex = 108
        Me.D_NotNone.TabStop = True
        Me.D_NotNone.Text = "No enviar aviso"
        Me.D_NotNone.UseVisualStyleBackColor = True
        '
        'D_NotGPRSVoz
        '
        Me.D_NotGPRSVoz.BackColor = System.Drawing.Color.Transparent
        Me.D_NotGPRSVoz.Enabled = False
        Me.D_NotGPRSVoz.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.D_NotGPRSVoz.FillImage = Nothing
        Me.D_NotGPRSVoz.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D_NotGPRSVoz.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D_NotGPRSVoz.Location = New System.Drawing.Point(8, 92)
        Me.D_NotGPRSVoz.Name = "D_NotGPRSVoz"
        Me.D_NotGPRSVoz.Size = New System.Drawing.Size(148, 19)
        Me.D_NotGPRSVoz.TabIndex = 107
        Me.D_NotGPRSVoz.TabStop = True
        Me.D_NotGPRSVoz.Text = "GPRS, SMS y llamada"
        Me.D_NotGPRSVoz.UseVisualStyleBackColor = True
        '
        'D_NotGPRSSMS
        '
        Me.D_NotGPRSSMS.AutoSize = True
        Me.D_NotGPRSSMS.BackColor = System.Drawing.Color.Transparent
        Me.D_NotGPRSSMS.Enabled = False
        Me.D_NotGPRSSMS.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.D_NotGPRSSMS.FillImage = Nothing
        Me.D_NotGPRSSMS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D_NotGPRSSMS.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D_NotGPRSSMS.Location = New System.Drawing.Point(8, 74)
        Me.D_NotGPRSSMS.Name = "D_NotGPRSSMS"
        Me.D_NotGPRSSMS.Size = New System.Drawing.Size(87, 19)
        Me.D_NotGPRSSMS.TabIndex = 106
        Me.D_NotGPRSSMS.TabStop = True
        Me.D_NotGPRSSMS.Text = "GPRS y SMS"
        Me.D_NotGPRSSMS.UseVisualStyleBackColor = True
        '
        'D_NotGPRS
        '
        Me.D_NotGPRS.AutoSize = True
        Me.D_NotGPRS.BackColor = System.Drawing.Color.Transparent
        Me.D_NotGPRS.Enabled = False
        Me.D_NotGPRS.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.D_NotGPRS.FillImage = Nothing
        Me.D_NotGPRS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D_NotGPRS.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D_NotGPRS.Location = New System.Drawing.Point(8, 55)
        Me.D_NotGPRS.Name = "D_NotGPRS"
        Me.D_NotGPRS.Size = New System.Drawing.Size(52, 19)
        Me.D_NotGPRS.TabIndex = 105
        Me.D_NotGPRS.TabStop = True
        Me.D_NotGPRS.Text = "GPRS"
        Me.D_NotGPRS.UseVisualStyleBackColor = True
        '
        'D_NotVoz
        '
        Me.D_NotVoz.AutoSize = True
        Me.D_NotVoz.BackColor = System.Drawing.Color.Transparent
        Me.D_NotVoz.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.D_NotVoz.FillImage = Nothing
        Me.D_NotVoz.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D_NotVoz.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D_NotVoz.Location = New System.Drawing.Point(8, 37)
        Me.D_NotVoz.Name = "D_NotVoz"
        Me.D_NotVoz.Size = New System.Drawing.Size(101, 19)
        Me.D_NotVoz.TabIndex = 104
        Me.D_NotVoz.TabStop = True
        Me.D_NotVoz.Text = "SMS y llamada"
        Me.D_NotVoz.UseVisualStyleBackColor = True
        '
        'D_NotSMS
        '
        Me.D_NotSMS.AutoSize = True
        Me.D_NotSMS.BackColor = System.Drawing.Color.Transparent
        Me.D_NotSMS.Checked = True
        Me.D_NotSMS.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.D_NotSMS.FillImage = Nothing
        Me.D_NotSMS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D_NotSMS.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D_NotSMS.Location = New System.Drawing.Point(8, 18)
        Me.D_NotSMS.Name = "D_NotSMS"
        Me.D_NotSMS.Size = New System.Drawing.Size(47, 19)
        Me.D_NotSMS.TabIndex = 103
        Me.D_NotSMS.TabStop = True
        Me.D_NotSMS.Text = "SMS"
        Me.D_NotSMS.UseVisualStyleBackColor = True
        '
        'D_Config3
        '
        Me.D_Config3.AutoSize = True
        Me.D_Config3.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.D_Config3.Enabled = False
        Me.D_Config3.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.D_Config3.FillImage = Nothing
        Me.D_Config3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D_Config3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D_Config3.Location = New System.Drawing.Point(525, 0)
        Me.D_Config3.Name = "D_Config3"
        Me.D_Config3.Size = New System.Drawing.Size(109, 19)
        Me.D_Config3.TabIndex = 0
        Me.D_Config3.Text = "Configuración 3"
        Me.D_Config3.UseVisualStyleBackColor = False
        '
        'D_Config2
        '
        Me.D_Config2.AutoSize = True
        Me.D_Config2.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.D_Config2.Enabled = False
        Me.D_Config2.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.D_Config2.FillImage = Nothing
        Me.D_Config2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D_Config2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D_Config2.Location = New System.Drawing.Point(385, 0)
        Me.D_Config2.Name = "D_Config2"
        Me.D_Config2.Size = New System.Drawing.Size(109, 19)
        Me.D_Config2.TabIndex = 0
        Me.D_Config2.Text = "Configuración 2"
        Me.D_Config2.UseVisualStyleBackColor = False
        '
        'D_Config1
        '
        Me.D_Config1.AutoSize = True
        Me.D_Config1.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.D_Config1.Enabled = False
        Me.D_Config1.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.D_Config1.FillImage = Nothing
        Me.D_Config1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D_Config1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D_Config1.Location = New System.Drawing.Point(245, 0)
        Me.D_Config1.Name = "D_Config1"
        Me.D_Config1.Size = New System.Drawing.Size(109, 19)
        Me.D_Config1.TabIndex = 0
        Me.D_Config1.Text = "Configuración 1"
        Me.D_Config1.UseVisualStyleBackColor = False
        '
        'D_Config0
        '
        Me.D_Config0.AutoSize = True
        Me.D_Config0.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.D_Config0.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.D_Config0.FillImage = Nothing
        Me.D_Config0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D_Config0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D_Config0.Location = New System.Drawing.Point(105, 0)
        Me.D_Config0.Name = "D_Config0"
        Me.D_Config0.Size = New System.Drawing.Size(109, 19)
        Me.D_Config0.TabIndex = 0
        Me.D_Config0.Text = "Configuración 0"
        Me.D_Config0.UseVisualStyleBackColor = False
        '
        'D_FrameInterface
        '
        Me.D_FrameInterface.BackColor = System.Drawing.Color.Transparent
        Me.D_FrameInterface.BackgroundImage = CType(resources.GetObject("D_FrameInterface.BackgroundImage"), System.Drawing.Image)
        Me.D_FrameInterface.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.D_FrameInterface.Controls.Add(Me.D_Int_NC)
        Me.D_FrameInterface.Controls.Add(Me.D_Int_NA)
        Me.D_FrameInterface.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D_FrameInterface.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D_FrameInterface.ForeColor = System.Drawing.Color.White
        Me.D_FrameInterface.Location = New System.Drawing.Point(20, 10)
        Me.D_FrameInterface.Name = "D_FrameInterface"
        Me.D_FrameInterface.Size = New System.Drawing.Size(141, 57)
        Me.D_FrameInterface.TabIndex = 19
        Me.D_FrameInterface.TabStop = False
        Me.D_FrameInterface.Text = "Interfaz"
        '
        'D_Int_NC
        '
        Me.D_Int_NC.AutoSize = True
        Me.D_Int_NC.BackColor = System.Drawing.Color.Transparent
        Me.D_Int_NC.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.D_Int_NC.FillImage = Nothing
        Me.D_Int_NC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D_Int_NC.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D_Int_NC.Location = New System.Drawing.Point(9, 33)
        Me.D_Int_NC.Name = "D_Int_NC"
        Me.D_Int_NC.Size = New System.Drawing.Size(47, 19)
        Me.D_Int_NC.TabIndex = 5
        Me.D_Int_NC.Text = "N.C."
        Me.D_Int_NC.UseVisualStyleBackColor = True
        '
        'D_Int_NA
        '
        Me.D_Int_NA.AutoSize = True
        Me.D_Int_NA.BackColor = System.Drawing.Color.Transparent
        Me.D_Int_NA.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.D_Int_NA.FillImage = Nothing
        Me.D_Int_NA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D_Int_NA.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D_Int_NA.Location = New System.Drawing.Point(9, 14)
        Me.D_Int_NA.Name = "D_Int_NA"
        Me.D_Int_NA.Size = New System.Drawing.Size(47, 19)
        Me.D_Int_NA.TabIndex = 4
        Me.D_Int_NA.Text = "N.A."
        Me.D_Int_NA.UseVisualStyleBackColor = True
        '
        'D_FrameNombre
        '
        Me.D_FrameNombre.BackColor = System.Drawing.Color.Transparent
        Me.D_FrameNombre.BackgroundImage = CType(resources.GetObject("D_FrameNombre.BackgroundImage"), System.Drawing.Image)
        Me.D_FrameNombre.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.D_FrameNombre.Controls.Add(Me.D_Nombre)
        Me.D_FrameNombre.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D_FrameNombre.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D_FrameNombre.ForeColor = System.Drawing.Color.White
        Me.D_FrameNombre.Location = New System.Drawing.Point(177, 10)
        Me.D_FrameNombre.Name = "D_FrameNombre"
        Me.D_FrameNombre.Size = New System.Drawing.Size(262, 57)
        Me.D_FrameNombre.TabIndex = 20
        Me.D_FrameNombre.TabStop = False
        Me.D_FrameNombre.Text = "Nombre"
        '
        'D_Nombre
        '
        Me.D_Nombre.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.D_Nombre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.D_Nombre.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D_Nombre.ForeColor = System.Drawing.Color.White
        Me.D_Nombre.Location = New System.Drawing.Point(28, 21)
        Me.D_Nombre.MaxLength = 31
        Me.D_Nombre.Name = "D_Nombre"
        Me.D_Nombre.Size = New System.Drawing.Size(206, 23)
        Me.D_Nombre.TabIndex = 6
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.TabPage3.Controls.Add(Me.Q_FrameAlarma)
        Me.TabPage3.Controls.Add(Me.Q_FrameConversion)
        Me.TabPage3.Controls.Add(Me.Q_FrameTimeBase)
        Me.TabPage3.Controls.Add(Me.Q_FrameUnidad)
        Me.TabPage3.Controls.Add(Me.Q_FrameNombre)
        Me.TabPage3.Location = New System.Drawing.Point(4, 4)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(770, 594)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "TabPage3"
        '
        'Q_FrameAlarma
        '
        Me.Q_FrameAlarma.BackColor = System.Drawing.Color.Transparent
        Me.Q_FrameAlarma.BackgroundImage = CType(resources.GetObject("Q_FrameAlarma.BackgroundImage"), System.Drawing.Image)
        Me.Q_FrameAlarma.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Q_FrameAlarma.Controls.Add(Me.Q_FrameFlag)
        Me.Q_FrameAlarma.Controls.Add(Me.Q_FrameHorario)
        Me.Q_FrameAlarma.Controls.Add(Me.Q_ImagenAlarmaConfigurada_3)
        Me.Q_FrameAlarma.Controls.Add(Me.Q_ImagenAlarmaConfigurada_2)
        Me.Q_FrameAlarma.Controls.Add(Me.Q_ImagenAlarmaConfigurada_1)
        Me.Q_FrameAlarma.Controls.Add(Me.Q_ImagenAlarmaConfigurada_0)
        Me.Q_FrameAlarma.Controls.Add(Me.Q_Notice)
        Me.Q_FrameAlarma.Controls.Add(Me.Q_ReenvHabil)
        Me.Q_FrameAlarma.Controls.Add(Me.Q_RestHabil)
        Me.Q_FrameAlarma.Controls.Add(Me.Q_AlarmaHabil)
        Me.Q_FrameAlarma.Controls.Add(Me.Q_FrameAcciones)
        Me.Q_FrameAlarma.Controls.Add(Me.Q_FrameConsigna)
        Me.Q_FrameAlarma.Controls.Add(Me.Q_FrameTexto)
        Me.Q_FrameAlarma.Controls.Add(Me.Q_FrameNotificacion)
        Me.Q_FrameAlarma.Controls.Add(Me.Q_Config3)
        Me.Q_FrameAlarma.Controls.Add(Me.Q_Config2)
        Me.Q_FrameAlarma.Controls.Add(Me.Q_Config1)
        Me.Q_FrameAlarma.Controls.Add(Me.Q_Config0)
        Me.Q_FrameAlarma.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Q_FrameAlarma.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Q_FrameAlarma.ForeColor = System.Drawing.Color.White
        Me.Q_FrameAlarma.Location = New System.Drawing.Point(20, 180)
        Me.Q_FrameAlarma.Name = "Q_FrameAlarma"
        Me.Q_FrameAlarma.Size = New System.Drawing.Size(705, 313)
        Me.Q_FrameAlarma.TabIndex = 20
        Me.Q_FrameAlarma.TabStop = False
        Me.Q_FrameAlarma.Text = "Alarmas"
        '
        'Q_FrameFlag
        '
        Me.Q_FrameFlag.BackColor = System.Drawing.Color.Transparent
        Me.Q_FrameFlag.Controls.Add(Me.Q_FlagCombo)
        Me.Q_FrameFlag.Controls.Add(Me.Q_LabelFlag)
        Me.Q_FrameFlag.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Q_FrameFlag.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Q_FrameFlag.ForeColor = System.Drawing.Color.White
        Me.Q_FrameFlag.Location = New System.Drawing.Point(570, 25)
        Me.Q_FrameFlag.Name = "Q_FrameFlag"
        Me.Q_FrameFlag.Size = New System.Drawing.Size(124, 80)
        Me.Q_FrameFlag.TabIndex = 63
        Me.Q_FrameFlag.TabStop = False
        Me.Q_FrameFlag.Text = "Flag"
        '
        'Q_FlagCombo
        '
        Me.Q_FlagCombo.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Q_FlagCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Q_FlagCombo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Q_FlagCombo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Q_FlagCombo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.Q_FlagCombo.FormattingEnabled = True
        Me.Q_FlagCombo.Location = New System.Drawing.Point(16, 34)
        Me.Q_FlagCombo.Name = "Q_FlagCombo"
        Me.Q_FlagCombo.Size = New System.Drawing.Size(94, 23)
        Me.Q_FlagCombo.TabIndex = 119
        '
        'Q_LabelFlag
        '
        Me.Q_LabelFlag.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Q_LabelFlag.Location = New System.Drawing.Point(8, 16)
        Me.Q_LabelFlag.Name = "Q_LabelFlag"
        Me.Q_LabelFlag.Size = New System.Drawing.Size(72, 15)
        Me.Q_LabelFlag.TabIndex = 21
        Me.Q_LabelFlag.Text = "Habilitar si"
        Me.Q_LabelFlag.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Q_FrameHorario
        '
        Me.Q_FrameHorario.BackColor = System.Drawing.Color.Transparent
        Me.Q_FrameHorario.Controls.Add(Me.Q_LabelFinal)
        Me.Q_FrameHorario.Controls.Add(Me.Q_HorarioHabil)
        Me.Q_FrameHorario.Controls.Add(Me.Q_CheckDom)
        Me.Q_FrameHorario.Controls.Add(Me.Q_CheckSab)
        Me.Q_FrameHorario.Controls.Add(Me.Q_HoraFinal)
        Me.Q_FrameHorario.Controls.Add(Me.Q_CheckVie)
        Me.Q_FrameHorario.Controls.Add(Me.Q_CheckJue)
        Me.Q_FrameHorario.Controls.Add(Me.Q_HoraInicio)
        Me.Q_FrameHorario.Controls.Add(Me.Q_CheckMie)
        Me.Q_FrameHorario.Controls.Add(Me.Q_CheckMar)
        Me.Q_FrameHorario.Controls.Add(Me.Q_LabelInicio)
        Me.Q_FrameHorario.Controls.Add(Me.Q_CheckLun)
        Me.Q_FrameHorario.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Q_FrameHorario.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Q_FrameHorario.ForeColor = System.Drawing.Color.White
        Me.Q_FrameHorario.Location = New System.Drawing.Point(201, 25)
        Me.Q_FrameHorario.Name = "Q_FrameHorario"
        Me.Q_FrameHorario.Size = New System.Drawing.Size(360, 80)
        Me.Q_FrameHorario.TabIndex = 64
        Me.Q_FrameHorario.TabStop = False
        Me.Q_FrameHorario.Text = "Rango horario de habilitación"
        '
        'Q_LabelFinal
        '
        Me.Q_LabelFinal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Q_LabelFinal.Location = New System.Drawing.Point(183, 51)
        Me.Q_LabelFinal.Name = "Q_LabelFinal"
        Me.Q_LabelFinal.Size = New System.Drawing.Size(48, 20)
        Me.Q_LabelFinal.TabIndex = 177
        Me.Q_LabelFinal.Text = "Final:"
        Me.Q_LabelFinal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Q_HorarioHabil
        '
        Me.Q_HorarioHabil.AutoSize = True
        Me.Q_HorarioHabil.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.Q_HorarioHabil.Checked = True
        Me.Q_HorarioHabil.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Q_HorarioHabil.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Q_HorarioHabil.FillImage = Nothing
        Me.Q_HorarioHabil.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Q_HorarioHabil.ForeColor = System.Drawing.Color.White
        Me.Q_HorarioHabil.Location = New System.Drawing.Point(220, 0)
        Me.Q_HorarioHabil.Name = "Q_HorarioHabil"
        Me.Q_HorarioHabil.Size = New System.Drawing.Size(69, 19)
        Me.Q_HorarioHabil.TabIndex = 109
        Me.Q_HorarioHabil.Text = "Siempre"
        Me.Q_HorarioHabil.UseVisualStyleBackColor = False
        '
        'Q_CheckDom
        '
        Me.Q_CheckDom.AutoSize = True
        Me.Q_CheckDom.BackColor = System.Drawing.Color.Transparent
        Me.Q_CheckDom.Checked = True
        Me.Q_CheckDom.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Q_CheckDom.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Q_CheckDom.FillImage = Nothing
        Me.Q_CheckDom.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Q_CheckDom.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Q_CheckDom.Location = New System.Drawing.Point(299, 23)
        Me.Q_CheckDom.Name = "Q_CheckDom"
        Me.Q_CheckDom.Size = New System.Drawing.Size(49, 19)
        Me.Q_CheckDom.TabIndex = 116
        Me.Q_CheckDom.Text = "Dom"
        Me.Q_CheckDom.UseVisualStyleBackColor = True
        '
        'Q_CheckSab
        '
        Me.Q_CheckSab.AutoSize = True
        Me.Q_CheckSab.BackColor = System.Drawing.Color.Transparent
        Me.Q_CheckSab.Checked = True
        Me.Q_CheckSab.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Q_CheckSab.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Q_CheckSab.FillImage = Nothing
        Me.Q_CheckSab.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Q_CheckSab.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Q_CheckSab.Location = New System.Drawing.Point(252, 23)
        Me.Q_CheckSab.Name = "Q_CheckSab"
        Me.Q_CheckSab.Size = New System.Drawing.Size(42, 19)
        Me.Q_CheckSab.TabIndex = 115
        Me.Q_CheckSab.Text = "Sab"
        Me.Q_CheckSab.UseVisualStyleBackColor = True
        '
        'Q_HoraFinal
        '
        Me.Q_HoraFinal.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Q_HoraFinal.CalendarTitleBackColor = System.Drawing.SystemColors.Control
        Me.Q_HoraFinal.CalendarTitleForeColor = System.Drawing.SystemColors.ControlText
        Me.Q_HoraFinal.CustomFormat = "HH:mm"
        Me.Q_HoraFinal.Enabled = False
        Me.Q_HoraFinal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Q_HoraFinal.ForeColor = System.Drawing.Color.White
        Me.Q_HoraFinal.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Q_HoraFinal.Location = New System.Drawing.Point(232, 47)
        Me.Q_HoraFinal.Name = "Q_HoraFinal"
        Me.Q_HoraFinal.ShowUpDown = True
        Me.Q_HoraFinal.Size = New System.Drawing.Size(55, 23)
        Me.Q_HoraFinal.TabIndex = 118
        Me.Q_HoraFinal.Value = New Date(2007, 8, 28, 0, 0, 0, 0)
        '
        'Q_CheckVie
        '
        Me.Q_CheckVie.AutoSize = True
        Me.Q_CheckVie.BackColor = System.Drawing.Color.Transparent
        Me.Q_CheckVie.Checked = True
        Me.Q_CheckVie.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Q_CheckVie.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Q_CheckVie.FillImage = Nothing
        Me.Q_CheckVie.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Q_CheckVie.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Q_CheckVie.Location = New System.Drawing.Point(206, 23)
        Me.Q_CheckVie.Name = "Q_CheckVie"
        Me.Q_CheckVie.Size = New System.Drawing.Size(39, 19)
        Me.Q_CheckVie.TabIndex = 114
        Me.Q_CheckVie.Text = "Vie"
        Me.Q_CheckVie.UseVisualStyleBackColor = True
        '
        'Q_CheckJue
        '
        Me.Q_CheckJue.AutoSize = True
        Me.Q_CheckJue.BackColor = System.Drawing.Color.Transparent
        Me.Q_CheckJue.Checked = True
        Me.Q_CheckJue.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Q_CheckJue.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Q_CheckJue.FillImage = Nothing
        Me.Q_CheckJue.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Q_CheckJue.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Q_CheckJue.Location = New System.Drawing.Point(159, 23)
        Me.Q_CheckJue.Name = "Q_CheckJue"
        Me.Q_CheckJue.Size = New System.Drawing.Size(40, 19)
        Me.Q_CheckJue.TabIndex = 113
        Me.Q_CheckJue.Text = "Jue"
        Me.Q_CheckJue.UseVisualStyleBackColor = True
        '
        'Q_HoraInicio
        '
        Me.Q_HoraInicio.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Q_HoraInicio.CalendarTitleBackColor = System.Drawing.SystemColors.Control
        Me.Q_HoraInicio.CalendarTitleForeColor = System.Drawing.SystemColors.ControlText
        Me.Q_HoraInicio.CustomFormat = "HH:mm"
        Me.Q_HoraInicio.Enabled = False
        Me.Q_HoraInicio.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Q_HoraInicio.ForeColor = System.Drawing.Color.White
        Me.Q_HoraInicio.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Q_HoraInicio.Location = New System.Drawing.Point(119, 47)
        Me.Q_HoraInicio.Name = "Q_HoraInicio"
        Me.Q_HoraInicio.ShowUpDown = True
        Me.Q_HoraInicio.Size = New System.Drawing.Size(55, 23)
        Me.Q_HoraInicio.TabIndex = 117
        Me.Q_HoraInicio.Value = New Date(2007, 8, 28, 0, 0, 0, 0)
        '
        'Q_CheckMie
        '
        Me.Q_CheckMie.AutoSize = True
        Me.Q_CheckMie.BackColor = System.Drawing.Color.Transparent
        Me.Q_CheckMie.Checked = True
        Me.Q_CheckMie.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Q_CheckMie.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Q_CheckMie.FillImage = Nothing
        Me.Q_CheckMie.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Q_CheckMie.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Q_CheckMie.Location = New System.Drawing.Point(112, 23)
        Me.Q_CheckMie.Name = "Q_CheckMie"
        Me.Q_CheckMie.Size = New System.Drawing.Size(43, 19)
        Me.Q_CheckMie.TabIndex = 112
        Me.Q_CheckMie.Text = "Mie"
        Me.Q_CheckMie.UseVisualStyleBackColor = True
        '
        'Q_CheckMar
        '
        Me.Q_CheckMar.AutoSize = True
        Me.Q_CheckMar.BackColor = System.Drawing.Color.Transparent
        Me.Q_CheckMar.Checked = True
        Me.Q_CheckMar.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Q_CheckMar.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Q_CheckMar.FillImage = Nothing
        Me.Q_CheckMar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Q_CheckMar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Q_CheckMar.Location = New System.Drawing.Point(66, 23)
        Me.Q_CheckMar.Name = "Q_CheckMar"
        Me.Q_CheckMar.Size = New System.Drawing.Size(44, 19)
        Me.Q_CheckMar.TabIndex = 111
        Me.Q_CheckMar.Text = "Mar"
        Me.Q_CheckMar.UseVisualStyleBackColor = True
        '
        'Q_LabelInicio
        '
        Me.Q_LabelInicio.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Q_LabelInicio.Location = New System.Drawing.Point(70, 51)
        Me.Q_LabelInicio.Name = "Q_LabelInicio"
        Me.Q_LabelInicio.Size = New System.Drawing.Size(48, 20)
        Me.Q_LabelInicio.TabIndex = 19
        Me.Q_LabelInicio.Text = "Inicio:"
        Me.Q_LabelInicio.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Q_CheckLun
        '
        Me.Q_CheckLun.AutoSize = True
        Me.Q_CheckLun.BackColor = System.Drawing.Color.Transparent
        Me.Q_CheckLun.Checked = True
        Me.Q_CheckLun.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Q_CheckLun.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Q_CheckLun.FillImage = Nothing
        Me.Q_CheckLun.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Q_CheckLun.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Q_CheckLun.Location = New System.Drawing.Point(19, 23)
        Me.Q_CheckLun.Name = "Q_CheckLun"
        Me.Q_CheckLun.Size = New System.Drawing.Size(36, 19)
        Me.Q_CheckLun.TabIndex = 110
        Me.Q_CheckLun.Text = "Lu"
        Me.Q_CheckLun.UseVisualStyleBackColor = True
        '
        'Q_ImagenAlarmaConfigurada_3
        '
        Me.Q_ImagenAlarmaConfigurada_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.Q_ImagenAlarmaConfigurada_3.Image = CType(resources.GetObject("Q_ImagenAlarmaConfigurada_3.Image"), System.Drawing.Image)
        Me.Q_ImagenAlarmaConfigurada_3.Location = New System.Drawing.Point(509, 1)
        Me.Q_ImagenAlarmaConfigurada_3.Margin = New System.Windows.Forms.Padding(0)
        Me.Q_ImagenAlarmaConfigurada_3.Name = "Q_ImagenAlarmaConfigurada_3"
        Me.Q_ImagenAlarmaConfigurada_3.Size = New System.Drawing.Size(14, 16)
        Me.Q_ImagenAlarmaConfigurada_3.TabIndex = 60
        Me.Q_ImagenAlarmaConfigurada_3.TabStop = False
        Me.Q_ImagenAlarmaConfigurada_3.Visible = False
        '
        'Q_ImagenAlarmaConfigurada_2
        '
        Me.Q_ImagenAlarmaConfigurada_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.Q_ImagenAlarmaConfigurada_2.Image = CType(resources.GetObject("Q_ImagenAlarmaConfigurada_2.Image"), System.Drawing.Image)
        Me.Q_ImagenAlarmaConfigurada_2.Location = New System.Drawing.Point(369, 1)
        Me.Q_ImagenAlarmaConfigurada_2.Margin = New System.Windows.Forms.Padding(0)
        Me.Q_ImagenAlarmaConfigurada_2.Name = "Q_ImagenAlarmaConfigurada_2"
        Me.Q_ImagenAlarmaConfigurada_2.Size = New System.Drawing.Size(14, 16)
        Me.Q_ImagenAlarmaConfigurada_2.TabIndex = 59
        Me.Q_ImagenAlarmaConfigurada_2.TabStop = False
        Me.Q_ImagenAlarmaConfigurada_2.Visible = False
        '
        'Q_ImagenAlarmaConfigurada_1
        '
        Me.Q_ImagenAlarmaConfigurada_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.Q_ImagenAlarmaConfigurada_1.Image = CType(resources.GetObject("Q_ImagenAlarmaConfigurada_1.Image"), System.Drawing.Image)
        Me.Q_ImagenAlarmaConfigurada_1.Location = New System.Drawing.Point(229, 1)
        Me.Q_ImagenAlarmaConfigurada_1.Margin = New System.Windows.Forms.Padding(0)
        Me.Q_ImagenAlarmaConfigurada_1.Name = "Q_ImagenAlarmaConfigurada_1"
        Me.Q_ImagenAlarmaConfigurada_1.Size = New System.Drawing.Size(14, 16)
        Me.Q_ImagenAlarmaConfigurada_1.TabIndex = 58
        Me.Q_ImagenAlarmaConfigurada_1.TabStop = False
        Me.Q_ImagenAlarmaConfigurada_1.Visible = False
        '
        'Q_ImagenAlarmaConfigurada_0
        '
        Me.Q_ImagenAlarmaConfigurada_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.Q_ImagenAlarmaConfigurada_0.Image = CType(resources.GetObject("Q_ImagenAlarmaConfigurada_0.Image"), System.Drawing.Image)
        Me.Q_ImagenAlarmaConfigurada_0.Location = New System.Drawing.Point(89, 1)
        Me.Q_ImagenAlarmaConfigurada_0.Margin = New System.Windows.Forms.Padding(0)
        Me.Q_ImagenAlarmaConfigurada_0.Name = "Q_ImagenAlarmaConfigurada_0"
        Me.Q_ImagenAlarmaConfigurada_0.Size = New System.Drawing.Size(14, 16)
        Me.Q_ImagenAlarmaConfigurada_0.TabIndex = 57
        Me.Q_ImagenAlarmaConfigurada_0.TabStop = False
        Me.Q_ImagenAlarmaConfigurada_0.Visible = False
        '
        'Q_Notice
        '
        Me.Q_Notice.BackColor = System.Drawing.Color.Transparent
        Me.Q_Notice.Font = New System.Drawing.Font("Segoe UI", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Q_Notice.Location = New System.Drawing.Point(600, 196)
        Me.Q_Notice.Name = "Q_Notice"
        Me.Q_Notice.Size = New System.Drawing.Size(95, 101)
        Me.Q_Notice.TabIndex = 16
        Me.Q_Notice.Text = "* La persistencia se expresa en numero de lecturas del canal. La frecuencia de le" & _
            "ctura depende del temporizador configurado."
        Me.Q_Notice.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Q_ReenvHabil
        '
        Me.Q_ReenvHabil.BackColor = System.Drawing.Color.Transparent
        Me.Q_ReenvHabil.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Q_ReenvHabil.FillImage = Nothing
        Me.Q_ReenvHabil.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Q_ReenvHabil.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Q_ReenvHabil.Location = New System.Drawing.Point(31, 81)
        Me.Q_ReenvHabil.Name = "Q_ReenvHabil"
        Me.Q_ReenvHabil.Size = New System.Drawing.Size(140, 20)
        Me.Q_ReenvHabil.TabIndex = 102
        Me.Q_ReenvHabil.Text = "Reenviar"
        Me.Q_ReenvHabil.UseVisualStyleBackColor = True
        '
        'Q_RestHabil
        '
        Me.Q_RestHabil.BackColor = System.Drawing.Color.Transparent
        Me.Q_RestHabil.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Q_RestHabil.FillImage = Nothing
        Me.Q_RestHabil.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Q_RestHabil.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Q_RestHabil.Location = New System.Drawing.Point(31, 55)
        Me.Q_RestHabil.Name = "Q_RestHabil"
        Me.Q_RestHabil.Size = New System.Drawing.Size(140, 20)
        Me.Q_RestHabil.TabIndex = 101
        Me.Q_RestHabil.Text = "Mensaje restauración"
        Me.Q_RestHabil.UseVisualStyleBackColor = True
        '
        'Q_AlarmaHabil
        '
        Me.Q_AlarmaHabil.BackColor = System.Drawing.Color.Transparent
        Me.Q_AlarmaHabil.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Q_AlarmaHabil.FillImage = Nothing
        Me.Q_AlarmaHabil.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Q_AlarmaHabil.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Q_AlarmaHabil.Location = New System.Drawing.Point(31, 28)
        Me.Q_AlarmaHabil.Name = "Q_AlarmaHabil"
        Me.Q_AlarmaHabil.Size = New System.Drawing.Size(140, 20)
        Me.Q_AlarmaHabil.TabIndex = 100
        Me.Q_AlarmaHabil.Text = "Habilitar alarma"
        Me.Q_AlarmaHabil.UseVisualStyleBackColor = True
        '
        'Q_FrameAcciones
        '
        Me.Q_FrameAcciones.BackColor = System.Drawing.Color.Transparent
        Me.Q_FrameAcciones.Controls.Add(Me.Q_BotonBajo)
        Me.Q_FrameAcciones.Controls.Add(Me.Q_BotonNormal)
        Me.Q_FrameAcciones.Controls.Add(Me.Q_BotonAlto)
        Me.Q_FrameAcciones.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Q_FrameAcciones.ForeColor = System.Drawing.Color.White
        Me.Q_FrameAcciones.Location = New System.Drawing.Point(388, 185)
        Me.Q_FrameAcciones.Name = "Q_FrameAcciones"
        Me.Q_FrameAcciones.Size = New System.Drawing.Size(206, 112)
        Me.Q_FrameAcciones.TabIndex = 7
        Me.Q_FrameAcciones.TabStop = False
        Me.Q_FrameAcciones.Text = "Acciones a ejecutar por alarma"
        '
        'Q_BotonBajo
        '
        Me.Q_BotonBajo.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.Q_BotonBajo.BackgroundImage = CType(resources.GetObject("Q_BotonBajo.BackgroundImage"), System.Drawing.Image)
        Me.Q_BotonBajo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Q_BotonBajo.FlatAppearance.BorderSize = 0
        Me.Q_BotonBajo.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.Q_BotonBajo.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.Q_BotonBajo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Q_BotonBajo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Q_BotonBajo.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Q_BotonBajo.Location = New System.Drawing.Point(22, 78)
        Me.Q_BotonBajo.Name = "Q_BotonBajo"
        Me.Q_BotonBajo.Size = New System.Drawing.Size(160, 23)
        Me.Q_BotonBajo.TabIndex = 127
        Me.Q_BotonBajo.Text = "Valor bajo"
        Me.Q_BotonBajo.UseVisualStyleBackColor = False
        '
        'Q_BotonNormal
        '
        Me.Q_BotonNormal.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.Q_BotonNormal.BackgroundImage = CType(resources.GetObject("Q_BotonNormal.BackgroundImage"), System.Drawing.Image)
        Me.Q_BotonNormal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Q_BotonNormal.FlatAppearance.BorderSize = 0
        Me.Q_BotonNormal.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.Q_BotonNormal.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.Q_BotonNormal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Q_BotonNormal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Q_BotonNormal.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Q_BotonNormal.Location = New System.Drawing.Point(22, 50)
        Me.Q_BotonNormal.Name = "Q_BotonNormal"
        Me.Q_BotonNormal.Size = New System.Drawing.Size(160, 23)
        Me.Q_BotonNormal.TabIndex = 126
        Me.Q_BotonNormal.Text = "Valor nominal"
        Me.Q_BotonNormal.UseVisualStyleBackColor = False
        '
        'Q_BotonAlto
        '
        Me.Q_BotonAlto.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.Q_BotonAlto.BackgroundImage = CType(resources.GetObject("Q_BotonAlto.BackgroundImage"), System.Drawing.Image)
        Me.Q_BotonAlto.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Q_BotonAlto.FlatAppearance.BorderSize = 0
        Me.Q_BotonAlto.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.Q_BotonAlto.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.Q_BotonAlto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Q_BotonAlto.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Q_BotonAlto.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Q_BotonAlto.Location = New System.Drawing.Point(22, 21)
        Me.Q_BotonAlto.Name = "Q_BotonAlto"
        Me.Q_BotonAlto.Size = New System.Drawing.Size(160, 23)
        Me.Q_BotonAlto.TabIndex = 125
        Me.Q_BotonAlto.Text = "Valor alto"
        Me.Q_BotonAlto.UseVisualStyleBackColor = False
        '
        'Q_FrameConsigna
        '
        Me.Q_FrameConsigna.BackColor = System.Drawing.Color.Transparent
        Me.Q_FrameConsigna.Controls.Add(Me.Q_Asterisk)
        Me.Q_FrameConsigna.Controls.Add(Me.Q_Label5)
        Me.Q_FrameConsigna.Controls.Add(Me.Q_Label100)
        Me.Q_FrameConsigna.Controls.Add(Me.Q_Label101)
        Me.Q_FrameConsigna.Controls.Add(Me.Q_Label7)
        Me.Q_FrameConsigna.Controls.Add(Me.Q_Persist)
        Me.Q_FrameConsigna.Controls.Add(Me.Q_Histeresis)
        Me.Q_FrameConsigna.Controls.Add(Me.Q_Minimo)
        Me.Q_FrameConsigna.Controls.Add(Me.Q_Maximo)
        Me.Q_FrameConsigna.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Q_FrameConsigna.ForeColor = System.Drawing.Color.White
        Me.Q_FrameConsigna.Location = New System.Drawing.Point(201, 185)
        Me.Q_FrameConsigna.Name = "Q_FrameConsigna"
        Me.Q_FrameConsigna.Size = New System.Drawing.Size(169, 112)
        Me.Q_FrameConsigna.TabIndex = 6
        Me.Q_FrameConsigna.TabStop = False
        Me.Q_FrameConsigna.Text = "Parámetros de consigna"
        '
        'Q_Asterisk
        '
        Me.Q_Asterisk.AutoSize = True
        Me.Q_Asterisk.Location = New System.Drawing.Point(9, 86)
        Me.Q_Asterisk.Name = "Q_Asterisk"
        Me.Q_Asterisk.Size = New System.Drawing.Size(12, 15)
        Me.Q_Asterisk.TabIndex = 15
        Me.Q_Asterisk.Text = "*"
        '
        'Q_Label5
        '
        Me.Q_Label5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Q_Label5.Location = New System.Drawing.Point(14, 83)
        Me.Q_Label5.Name = "Q_Label5"
        Me.Q_Label5.Size = New System.Drawing.Size(64, 15)
        Me.Q_Label5.TabIndex = 7
        Me.Q_Label5.Text = "Persisten:"
        Me.Q_Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Q_Label100
        '
        Me.Q_Label100.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Q_Label100.Location = New System.Drawing.Point(14, 62)
        Me.Q_Label100.Name = "Q_Label100"
        Me.Q_Label100.Size = New System.Drawing.Size(64, 15)
        Me.Q_Label100.TabIndex = 6
        Me.Q_Label100.Text = "Histéresis:"
        Me.Q_Label100.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Q_Label101
        '
        Me.Q_Label101.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Q_Label101.Location = New System.Drawing.Point(14, 41)
        Me.Q_Label101.Name = "Q_Label101"
        Me.Q_Label101.Size = New System.Drawing.Size(64, 15)
        Me.Q_Label101.TabIndex = 5
        Me.Q_Label101.Text = "Minimo:"
        Me.Q_Label101.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Q_Label7
        '
        Me.Q_Label7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Q_Label7.Location = New System.Drawing.Point(14, 20)
        Me.Q_Label7.Name = "Q_Label7"
        Me.Q_Label7.Size = New System.Drawing.Size(64, 15)
        Me.Q_Label7.TabIndex = 4
        Me.Q_Label7.Text = "Maximo:"
        Me.Q_Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Q_Persist
        '
        Me.Q_Persist.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Q_Persist.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Q_Persist.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Q_Persist.ForeColor = System.Drawing.Color.White
        Me.Q_Persist.Location = New System.Drawing.Point(84, 81)
        Me.Q_Persist.MaxLength = 12
        Me.Q_Persist.Name = "Q_Persist"
        Me.Q_Persist.Size = New System.Drawing.Size(67, 23)
        Me.Q_Persist.TabIndex = 124
        '
        'Q_Histeresis
        '
        Me.Q_Histeresis.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Q_Histeresis.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Q_Histeresis.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Q_Histeresis.ForeColor = System.Drawing.Color.White
        Me.Q_Histeresis.Location = New System.Drawing.Point(84, 60)
        Me.Q_Histeresis.MaxLength = 12
        Me.Q_Histeresis.Name = "Q_Histeresis"
        Me.Q_Histeresis.Size = New System.Drawing.Size(67, 23)
        Me.Q_Histeresis.TabIndex = 123
        '
        'Q_Minimo
        '
        Me.Q_Minimo.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Q_Minimo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Q_Minimo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Q_Minimo.ForeColor = System.Drawing.Color.White
        Me.Q_Minimo.Location = New System.Drawing.Point(84, 39)
        Me.Q_Minimo.MaxLength = 12
        Me.Q_Minimo.Name = "Q_Minimo"
        Me.Q_Minimo.Size = New System.Drawing.Size(67, 23)
        Me.Q_Minimo.TabIndex = 122
        '
        'Q_Maximo
        '
        Me.Q_Maximo.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Q_Maximo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Q_Maximo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Q_Maximo.ForeColor = System.Drawing.Color.White
        Me.Q_Maximo.Location = New System.Drawing.Point(84, 18)
        Me.Q_Maximo.MaxLength = 12
        Me.Q_Maximo.Name = "Q_Maximo"
        Me.Q_Maximo.Size = New System.Drawing.Size(67, 23)
        Me.Q_Maximo.TabIndex = 121
        '
        'Q_FrameTexto
        '
        Me.Q_FrameTexto.BackColor = System.Drawing.Color.Transparent
        Me.Q_FrameTexto.Controls.Add(Me.Q_TextoAlarma)
        Me.Q_FrameTexto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Q_FrameTexto.ForeColor = System.Drawing.Color.White
        Me.Q_FrameTexto.Location = New System.Drawing.Point(201, 111)
        Me.Q_FrameTexto.Name = "Q_FrameTexto"
        Me.Q_FrameTexto.Size = New System.Drawing.Size(493, 66)
        Me.Q_FrameTexto.TabIndex = 5
        Me.Q_FrameTexto.TabStop = False
        Me.Q_FrameTexto.Text = "Texto de alarma"
        '
        'Q_TextoAlarma
        '
        Me.Q_TextoAlarma.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Q_TextoAlarma.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Q_TextoAlarma.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Q_TextoAlarma.ForeColor = System.Drawing.Color.White
        Me.Q_TextoAlarma.Location = New System.Drawing.Point(17, 25)
        Me.Q_TextoAlarma.MaxLength = 49
        Me.Q_TextoAlarma.Name = "Q_TextoAlarma"
    End Sub


End Class
End Namespace
