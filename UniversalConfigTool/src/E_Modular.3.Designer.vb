Namespace UniversalConfigTool
Partial Class E_Modular
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(E_Modular))
        Q_TextoAlarma.Size = New System.Drawing.Size(462, 23)
        Q_TextoAlarma.TabIndex = 120
        Q_FrameNotificacion.BackColor = System.Drawing.Color.Transparent
        Q_FrameNotificacion.Controls.Add(Q_NotNone)
        Q_FrameNotificacion.Controls.Add(Q_NotGPRSVoz)
        Q_FrameNotificacion.Controls.Add(Q_NotGPRSSMS)
        Q_FrameNotificacion.Controls.Add(Q_NotGPRS)
        Q_FrameNotificacion.Controls.Add(Q_NotVoz)
        Q_FrameNotificacion.Controls.Add(Q_NotSMS)
        Q_FrameNotificacion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Q_FrameNotificacion.ForeColor = System.Drawing.Color.White
        Q_FrameNotificacion.Location = New System.Drawing.Point(22, 111)
        Q_FrameNotificacion.Name = "Q_FrameNotificacion"
        Q_FrameNotificacion.Size = New System.Drawing.Size(164, 186)
        Q_FrameNotificacion.TabIndex = 4
        Q_FrameNotificacion.TabStop = False
        Q_FrameNotificacion.Text = "Notificación por"
        Q_NotNone.BackColor = System.Drawing.Color.Transparent
        Q_NotNone.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Q_NotNone.FillImage = Nothing
        Q_NotNone.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Q_NotNone.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Q_NotNone.Location = New System.Drawing.Point(8, 148)
        Q_NotNone.Name = "Q_NotNone"
        Q_NotNone.Size = New System.Drawing.Size(114, 19)
        Q_NotNone.TabIndex = 108
        Q_NotNone.TabStop = True
        Q_NotNone.Text = "No enviar aviso"
        Q_NotNone.UseVisualStyleBackColor = True
        Q_NotGPRSVoz.BackColor = System.Drawing.Color.Transparent
        Q_NotGPRSVoz.Enabled = False
        Q_NotGPRSVoz.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Q_NotGPRSVoz.FillImage = Nothing
        Q_NotGPRSVoz.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Q_NotGPRSVoz.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Q_NotGPRSVoz.Location = New System.Drawing.Point(8, 92)
        Q_NotGPRSVoz.Name = "Q_NotGPRSVoz"
        Q_NotGPRSVoz.Size = New System.Drawing.Size(148, 19)
        Q_NotGPRSVoz.TabIndex = 107
        Q_NotGPRSVoz.TabStop = True
        Q_NotGPRSVoz.Text = "GPRS, SMS y llamada"
        Q_NotGPRSVoz.UseVisualStyleBackColor = True
        Q_NotGPRSSMS.AutoSize = True
        Q_NotGPRSSMS.BackColor = System.Drawing.Color.Transparent
        Q_NotGPRSSMS.Enabled = False
        Q_NotGPRSSMS.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Q_NotGPRSSMS.FillImage = Nothing
        Q_NotGPRSSMS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Q_NotGPRSSMS.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Q_NotGPRSSMS.Location = New System.Drawing.Point(8, 74)
        Q_NotGPRSSMS.Name = "Q_NotGPRSSMS"
        Q_NotGPRSSMS.Size = New System.Drawing.Size(87, 19)
        Q_NotGPRSSMS.TabIndex = 106
        Q_NotGPRSSMS.TabStop = True
        Q_NotGPRSSMS.Text = "GPRS y SMS"
        Q_NotGPRSSMS.UseVisualStyleBackColor = True
        Q_NotGPRS.AutoSize = True
        Q_NotGPRS.BackColor = System.Drawing.Color.Transparent
        Q_NotGPRS.Enabled = False
        Q_NotGPRS.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Q_NotGPRS.FillImage = Nothing
        Q_NotGPRS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Q_NotGPRS.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Q_NotGPRS.Location = New System.Drawing.Point(8, 55)
        Q_NotGPRS.Name = "Q_NotGPRS"
        Q_NotGPRS.Size = New System.Drawing.Size(52, 19)
        Q_NotGPRS.TabIndex = 105
        Q_NotGPRS.TabStop = True
        Q_NotGPRS.Text = "GPRS"
        Q_NotGPRS.UseVisualStyleBackColor = True
        Q_NotVoz.AutoSize = True
        Q_NotVoz.BackColor = System.Drawing.Color.Transparent
        Q_NotVoz.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Q_NotVoz.FillImage = Nothing
        Q_NotVoz.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Q_NotVoz.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Q_NotVoz.Location = New System.Drawing.Point(8, 37)
        Q_NotVoz.Name = "Q_NotVoz"
        Q_NotVoz.Size = New System.Drawing.Size(101, 19)
        Q_NotVoz.TabIndex = 104
        Q_NotVoz.TabStop = True
        Q_NotVoz.Text = "SMS y llamada"
        Q_NotVoz.UseVisualStyleBackColor = True
        Q_NotSMS.AutoSize = True
        Q_NotSMS.BackColor = System.Drawing.Color.Transparent
        Q_NotSMS.Checked = True
        Q_NotSMS.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Q_NotSMS.FillImage = Nothing
        Q_NotSMS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Q_NotSMS.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Q_NotSMS.Location = New System.Drawing.Point(8, 18)
        Q_NotSMS.Name = "Q_NotSMS"
        Q_NotSMS.Size = New System.Drawing.Size(47, 19)
        Q_NotSMS.TabIndex = 103
        Q_NotSMS.TabStop = True
        Q_NotSMS.Text = "SMS"
        Q_NotSMS.UseVisualStyleBackColor = True
        Q_Config3.AutoSize = True
        Q_Config3.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Q_Config3.Enabled = False
        Q_Config3.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Q_Config3.FillImage = Nothing
        Q_Config3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Q_Config3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Q_Config3.Location = New System.Drawing.Point(525, 0)
        Q_Config3.Name = "Q_Config3"
        Q_Config3.Size = New System.Drawing.Size(109, 19)
        Q_Config3.TabIndex = 0
        Q_Config3.Text = "Configuración 3"
        Q_Config3.UseVisualStyleBackColor = False
        Q_Config2.AutoSize = True
        Q_Config2.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Q_Config2.Enabled = False
        Q_Config2.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Q_Config2.FillImage = Nothing
        Q_Config2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Q_Config2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Q_Config2.Location = New System.Drawing.Point(385, 0)
        Q_Config2.Name = "Q_Config2"
        Q_Config2.Size = New System.Drawing.Size(109, 19)
        Q_Config2.TabIndex = 0
        Q_Config2.Text = "Configuración 2"
        Q_Config2.UseVisualStyleBackColor = False
        Q_Config1.AutoSize = True
        Q_Config1.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Q_Config1.Enabled = False
        Q_Config1.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Q_Config1.FillImage = Nothing
        Q_Config1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Q_Config1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Q_Config1.Location = New System.Drawing.Point(245, 0)
        Q_Config1.Name = "Q_Config1"
        Q_Config1.Size = New System.Drawing.Size(109, 19)
        Q_Config1.TabIndex = 0
        Q_Config1.Text = "Configuración 1"
        Q_Config1.UseVisualStyleBackColor = False
        Q_Config0.AutoSize = True
        Q_Config0.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Q_Config0.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Q_Config0.FillImage = Nothing
        Q_Config0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Q_Config0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Q_Config0.Location = New System.Drawing.Point(105, 0)
        Q_Config0.Name = "Q_Config0"
        Q_Config0.Size = New System.Drawing.Size(109, 19)
        Q_Config0.TabIndex = 0
        Q_Config0.Text = "Configuración 0"
        Q_Config0.UseVisualStyleBackColor = False
        Q_FrameConversion.BackColor = System.Drawing.Color.Transparent
        Q_FrameConversion.BackgroundImage = CType(resources.GetObject("Q_FrameConversion.BackgroundImage"), System.Drawing.Image)
        Q_FrameConversion.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Q_FrameConversion.Controls.Add(Q_LabelM3)
        Q_FrameConversion.Controls.Add(Q_ComboEq)
        Q_FrameConversion.Controls.Add(Q_LabelCaudalEn)
        Q_FrameConversion.Controls.Add(Q_LabelRatio)
        Q_FrameConversion.Controls.Add(Q_Ratio)
        Q_FrameConversion.Controls.Add(Q_TextPulsos)
        Q_FrameConversion.Controls.Add(Q_LabelPulsoPasan)
        Q_FrameConversion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Q_FrameConversion.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Q_FrameConversion.ForeColor = System.Drawing.Color.White
        Q_FrameConversion.Location = New System.Drawing.Point(181, 58)
        Q_FrameConversion.Name = "Q_FrameConversion"
        Q_FrameConversion.Size = New System.Drawing.Size(544, 84)
        Q_FrameConversion.TabIndex = 19
        Q_FrameConversion.TabStop = False
        Q_FrameConversion.Text = "Equivalencia pulsos - unidad de ingeniería"
        Q_LabelM3.AutoSize = True
        Q_LabelM3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Q_LabelM3.Location = New System.Drawing.Point(289, 23)
        Q_LabelM3.Name = "Q_LabelM3"
        Q_LabelM3.Size = New System.Drawing.Size(53, 15)
        Q_LabelM3.TabIndex = 6
        Q_LabelM3.Text = "m3 / KW"
        Q_ComboEq.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Q_ComboEq.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Q_ComboEq.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Q_ComboEq.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Q_ComboEq.ForeColor = System.Drawing.Color.White
        Q_ComboEq.FormattingEnabled = True
        Q_ComboEq.Location = New System.Drawing.Point(217, 46)
        Q_ComboEq.Name = "Q_ComboEq"
        Q_ComboEq.Size = New System.Drawing.Size(122, 23)
        Q_ComboEq.TabIndex = 8
        Q_LabelCaudalEn.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Q_LabelCaudalEn.Location = New System.Drawing.Point(48, 52)
        Q_LabelCaudalEn.Name = "Q_LabelCaudalEn"
        Q_LabelCaudalEn.Size = New System.Drawing.Size(163, 15)
        Q_LabelCaudalEn.TabIndex = 4
        Q_LabelCaudalEn.Text = "El caudal se debe expresar en:"
        Q_LabelCaudalEn.TextAlign = System.Drawing.ContentAlignment.TopRight
        Q_LabelRatio.AutoSize = True
        Q_LabelRatio.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Q_LabelRatio.Location = New System.Drawing.Point(401, 18)
        Q_LabelRatio.Name = "Q_LabelRatio"
        Q_LabelRatio.Size = New System.Drawing.Size(70, 15)
        Q_LabelRatio.TabIndex = 3
        Q_LabelRatio.Text = "Coeficiente:"
        Q_Ratio.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Q_Ratio.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Q_Ratio.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Q_Ratio.ForeColor = System.Drawing.Color.White
        Q_Ratio.Location = New System.Drawing.Point(401, 36)
        Q_Ratio.Name = "Q_Ratio"
        Q_Ratio.Size = New System.Drawing.Size(94, 23)
        Q_Ratio.TabIndex = 9
        Q_TextPulsos.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Q_TextPulsos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Q_TextPulsos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Q_TextPulsos.ForeColor = System.Drawing.Color.White
        Q_TextPulsos.Location = New System.Drawing.Point(217, 18)
        Q_TextPulsos.Name = "Q_TextPulsos"
        Q_TextPulsos.Size = New System.Drawing.Size(66, 23)
        Q_TextPulsos.TabIndex = 7
        Q_LabelPulsoPasan.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Q_LabelPulsoPasan.Location = New System.Drawing.Point(80, 23)
        Q_LabelPulsoPasan.Name = "Q_LabelPulsoPasan"
        Q_LabelPulsoPasan.Size = New System.Drawing.Size(132, 15)
        Q_LabelPulsoPasan.TabIndex = 2
        Q_LabelPulsoPasan.Text = "Por cada pulso pasan:"
        Q_LabelPulsoPasan.TextAlign = System.Drawing.ContentAlignment.TopRight
        Q_FrameTimeBase.BackColor = System.Drawing.Color.Transparent
        Q_FrameTimeBase.BackgroundImage = CType(resources.GetObject("Q_FrameTimeBase.BackgroundImage"), System.Drawing.Image)
        Q_FrameTimeBase.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Q_FrameTimeBase.Controls.Add(Q_ComboTimeBase)
        Q_FrameTimeBase.Controls.Add(Q_Label8)
        Q_FrameTimeBase.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Q_FrameTimeBase.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Q_FrameTimeBase.ForeColor = System.Drawing.Color.White
        Q_FrameTimeBase.Location = New System.Drawing.Point(610, 1)
        Q_FrameTimeBase.Name = "Q_FrameTimeBase"
        Q_FrameTimeBase.Size = New System.Drawing.Size(115, 57)
        Q_FrameTimeBase.TabIndex = 18
        Q_FrameTimeBase.TabStop = False
        Q_FrameTimeBase.Text = "Base de tiempo"
        Q_ComboTimeBase.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Q_ComboTimeBase.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Q_ComboTimeBase.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Q_ComboTimeBase.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Q_ComboTimeBase.ForeColor = System.Drawing.Color.White
        Q_ComboTimeBase.FormattingEnabled = True
        Q_ComboTimeBase.Items.AddRange(New Object() {"60", "300", "600", "900", "1800", "3600"})
        Q_ComboTimeBase.Location = New System.Drawing.Point(16, 21)
        Q_ComboTimeBase.Name = "Q_ComboTimeBase"
        Q_ComboTimeBase.Size = New System.Drawing.Size(54, 23)
        Q_ComboTimeBase.TabIndex = 6
        Q_Label8.AutoSize = True
        Q_Label8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Q_Label8.Location = New System.Drawing.Point(75, 25)
        Q_Label8.Name = "Q_Label8"
        Q_Label8.Size = New System.Drawing.Size(29, 15)
        Q_Label8.TabIndex = 6
        Q_Label8.Text = "Seg."
        Q_FrameUnidad.BackColor = System.Drawing.Color.Transparent
        Q_FrameUnidad.BackgroundImage = CType(resources.GetObject("Q_FrameUnidad.BackgroundImage"), System.Drawing.Image)
        Q_FrameUnidad.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Q_FrameUnidad.Controls.Add(Q_Unidad)
        Q_FrameUnidad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Q_FrameUnidad.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Q_FrameUnidad.ForeColor = System.Drawing.Color.White
        Q_FrameUnidad.Location = New System.Drawing.Point(461, 1)
        Q_FrameUnidad.Name = "Q_FrameUnidad"
        Q_FrameUnidad.Size = New System.Drawing.Size(132, 57)
        Q_FrameUnidad.TabIndex = 17
        Q_FrameUnidad.TabStop = False
        Q_FrameUnidad.Text = "Unidad"
        Q_Unidad.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Q_Unidad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Q_Unidad.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Q_Unidad.ForeColor = System.Drawing.Color.White
        Q_Unidad.Location = New System.Drawing.Point(28, 21)
        Q_Unidad.MaxLength = 9
        Q_Unidad.Name = "Q_Unidad"
        Q_Unidad.Size = New System.Drawing.Size(75, 23)
        Q_Unidad.TabIndex = 5
        Q_FrameNombre.BackColor = System.Drawing.Color.Transparent
        Q_FrameNombre.BackgroundImage = CType(resources.GetObject("Q_FrameNombre.BackgroundImage"), System.Drawing.Image)
        Q_FrameNombre.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Q_FrameNombre.Controls.Add(Q_Nombre)
        Q_FrameNombre.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Q_FrameNombre.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Q_FrameNombre.ForeColor = System.Drawing.Color.White
        Q_FrameNombre.Location = New System.Drawing.Point(181, 1)
        Q_FrameNombre.Name = "Q_FrameNombre"
        Q_FrameNombre.Size = New System.Drawing.Size(262, 57)
        Q_FrameNombre.TabIndex = 16
        Q_FrameNombre.TabStop = False
        Q_FrameNombre.Text = "Nombre"
        Q_Nombre.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Q_Nombre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Q_Nombre.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Q_Nombre.ForeColor = System.Drawing.Color.White
        Q_Nombre.Location = New System.Drawing.Point(28, 21)
        Q_Nombre.MaxLength = 31
        Q_Nombre.Name = "Q_Nombre"
        Q_Nombre.Size = New System.Drawing.Size(206, 23)
        Q_Nombre.TabIndex = 4
        TabPage4.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        TabPage4.Controls.Add(C_FrameTotal)
        TabPage4.Controls.Add(C_FrameConversion)
        TabPage4.Controls.Add(C_FrameUnidad)
        TabPage4.Controls.Add(C_FrameNombre)
        TabPage4.Location = New System.Drawing.Point(4, 4)
        TabPage4.Name = "TabPage4"
        TabPage4.Size = New System.Drawing.Size(770, 594)
        TabPage4.TabIndex = 3
        TabPage4.Text = "TabPage4"
        C_FrameTotal.BackColor = System.Drawing.Color.Transparent
        C_FrameTotal.BackgroundImage = CType(resources.GetObject("C_FrameTotal.BackgroundImage"), System.Drawing.Image)
        C_FrameTotal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        C_FrameTotal.Controls.Add(C_TotalText)
        C_FrameTotal.Controls.Add(C_BotonModificar)
        C_FrameTotal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        C_FrameTotal.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_FrameTotal.ForeColor = System.Drawing.Color.White
        C_FrameTotal.Location = New System.Drawing.Point(24, 76)
        C_FrameTotal.Name = "C_FrameTotal"
        C_FrameTotal.Size = New System.Drawing.Size(132, 84)
        C_FrameTotal.TabIndex = 22
        C_FrameTotal.TabStop = False
        C_FrameTotal.Text = "Totalizador"
        C_TotalText.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_TotalText.Location = New System.Drawing.Point(20, 19)
        C_TotalText.Name = "C_TotalText"
        C_TotalText.Size = New System.Drawing.Size(85, 20)
        C_TotalText.TabIndex = 23
        C_TotalText.Text = "0"
        C_TotalText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        C_BotonModificar.BackColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(81, Byte), Integer))
        C_BotonModificar.BackgroundImage = CType(resources.GetObject("C_BotonModificar.BackgroundImage"), System.Drawing.Image)
        C_BotonModificar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        C_BotonModificar.FlatAppearance.BorderSize = 0
        C_BotonModificar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        C_BotonModificar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        C_BotonModificar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        C_BotonModificar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_BotonModificar.Location = New System.Drawing.Point(19, 43)
        C_BotonModificar.Name = "C_BotonModificar"
        C_BotonModificar.Size = New System.Drawing.Size(85, 29)
        C_BotonModificar.TabIndex = 6
        C_BotonModificar.Text = "Modificar"
        C_BotonModificar.UseVisualStyleBackColor = False
        C_FrameConversion.BackColor = System.Drawing.Color.Transparent
        C_FrameConversion.BackgroundImage = CType(resources.GetObject("C_FrameConversion.BackgroundImage"), System.Drawing.Image)
        C_FrameConversion.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        C_FrameConversion.Controls.Add(C_Ratio)
        C_FrameConversion.Controls.Add(C_Label1)
        C_FrameConversion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        C_FrameConversion.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_FrameConversion.ForeColor = System.Drawing.Color.White
        C_FrameConversion.Location = New System.Drawing.Point(181, 76)
        C_FrameConversion.Name = "C_FrameConversion"
        C_FrameConversion.Size = New System.Drawing.Size(546, 84)
        C_FrameConversion.TabIndex = 22
        C_FrameConversion.TabStop = False
        C_FrameConversion.Text = "Equivalencia pulsos - unidad de ingeniería"
        C_Ratio.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        C_Ratio.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        C_Ratio.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_Ratio.ForeColor = System.Drawing.Color.White
        C_Ratio.Location = New System.Drawing.Point(224, 36)
        C_Ratio.Name = "C_Ratio"
        C_Ratio.Size = New System.Drawing.Size(94, 23)
        C_Ratio.TabIndex = 7
        C_Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_Label1.Location = New System.Drawing.Point(93, 37)
        C_Label1.Name = "C_Label1"
        C_Label1.Size = New System.Drawing.Size(121, 15)
        C_Label1.TabIndex = 2
        C_Label1.Text = "Un pulso equivale a:"
        C_Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        C_FrameUnidad.BackColor = System.Drawing.Color.Transparent
        C_FrameUnidad.BackgroundImage = CType(resources.GetObject("C_FrameUnidad.BackgroundImage"), System.Drawing.Image)
        C_FrameUnidad.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        C_FrameUnidad.Controls.Add(C_Unidad)
        C_FrameUnidad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        C_FrameUnidad.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_FrameUnidad.ForeColor = System.Drawing.Color.White
        C_FrameUnidad.Location = New System.Drawing.Point(461, 10)
        C_FrameUnidad.Name = "C_FrameUnidad"
        C_FrameUnidad.Size = New System.Drawing.Size(132, 57)
        C_FrameUnidad.TabIndex = 21
        C_FrameUnidad.TabStop = False
        C_FrameUnidad.Text = "Unidad"
        C_Unidad.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        C_Unidad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        C_Unidad.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_Unidad.ForeColor = System.Drawing.Color.White
        C_Unidad.Location = New System.Drawing.Point(28, 21)
        C_Unidad.MaxLength = 9
        C_Unidad.Name = "C_Unidad"
        C_Unidad.Size = New System.Drawing.Size(75, 23)
        C_Unidad.TabIndex = 5
        C_FrameNombre.BackColor = System.Drawing.Color.Transparent
        C_FrameNombre.BackgroundImage = CType(resources.GetObject("C_FrameNombre.BackgroundImage"), System.Drawing.Image)
        C_FrameNombre.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        C_FrameNombre.Controls.Add(C_Nombre)
        C_FrameNombre.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        C_FrameNombre.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_FrameNombre.ForeColor = System.Drawing.Color.White
        C_FrameNombre.Location = New System.Drawing.Point(181, 10)
        C_FrameNombre.Name = "C_FrameNombre"
        C_FrameNombre.Size = New System.Drawing.Size(262, 57)
        C_FrameNombre.TabIndex = 20
        C_FrameNombre.TabStop = False
        C_FrameNombre.Text = "Nombre"
        C_Nombre.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        C_Nombre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        C_Nombre.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        C_Nombre.ForeColor = System.Drawing.Color.White
        C_Nombre.Location = New System.Drawing.Point(28, 21)
        C_Nombre.MaxLength = 31
        C_Nombre.Name = "C_Nombre"
        C_Nombre.Size = New System.Drawing.Size(206, 23)
        C_Nombre.TabIndex = 4
        TabPage5.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        TabPage5.Controls.Add(A_FrameAlarma)
        TabPage5.Controls.Add(A_FrameInterface)
        TabPage5.Controls.Add(A_FrameNombre)
        TabPage5.Controls.Add(A_FrameUnidad)
        TabPage5.Controls.Add(A_FrameConversion)
        TabPage5.Location = New System.Drawing.Point(4, 4)
        TabPage5.Name = "TabPage5"
        TabPage5.Size = New System.Drawing.Size(770, 594)
        TabPage5.TabIndex = 4
        TabPage5.Text = "TabPage5"
        A_FrameAlarma.BackColor = System.Drawing.Color.Transparent
        A_FrameAlarma.BackgroundImage = CType(resources.GetObject("A_FrameAlarma.BackgroundImage"), System.Drawing.Image)
        A_FrameAlarma.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        A_FrameAlarma.Controls.Add(A_FrameFlag)
        A_FrameAlarma.Controls.Add(A_FrameHorario)
        A_FrameAlarma.Controls.Add(A_ImagenAlarmaConfigurada_3)
        A_FrameAlarma.Controls.Add(A_ImagenAlarmaConfigurada_2)
        A_FrameAlarma.Controls.Add(A_ImagenAlarmaConfigurada_1)
        A_FrameAlarma.Controls.Add(A_ImagenAlarmaConfigurada_0)
        A_FrameAlarma.Controls.Add(A_ReenvHabil)
        A_FrameAlarma.Controls.Add(A_RestHabil)
        A_FrameAlarma.Controls.Add(A_AlarmaHabil)
        A_FrameAlarma.Controls.Add(A_FrameAcciones)
        A_FrameAlarma.Controls.Add(A_FrameConsigna)
        A_FrameAlarma.Controls.Add(A_FrameTexto)
        A_FrameAlarma.Controls.Add(A_FrameNotificacion)
        A_FrameAlarma.Controls.Add(A_Config3)
        A_FrameAlarma.Controls.Add(A_Config2)
        A_FrameAlarma.Controls.Add(A_Config1)
        A_FrameAlarma.Controls.Add(A_Config0)
        A_FrameAlarma.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        A_FrameAlarma.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        A_FrameAlarma.ForeColor = System.Drawing.Color.White
        A_FrameAlarma.Location = New System.Drawing.Point(20, 180)
        A_FrameAlarma.Name = "A_FrameAlarma"
        A_FrameAlarma.Size = New System.Drawing.Size(705, 313)
        A_FrameAlarma.TabIndex = 28
        A_FrameAlarma.TabStop = False
        A_FrameAlarma.Text = "Alarmas"
        A_FrameFlag.BackColor = System.Drawing.Color.Transparent
        A_FrameFlag.Controls.Add(A_FlagCombo)
        A_FrameFlag.Controls.Add(A_LabelFlag)
        A_FrameFlag.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        A_FrameFlag.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        A_FrameFlag.ForeColor = System.Drawing.Color.White
        A_FrameFlag.Location = New System.Drawing.Point(570, 25)
        A_FrameFlag.Name = "A_FrameFlag"
        A_FrameFlag.Size = New System.Drawing.Size(124, 80)
        A_FrameFlag.TabIndex = 63
        A_FrameFlag.TabStop = False
        A_FrameFlag.Text = "Flag"
        A_FlagCombo.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        A_FlagCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        A_FlagCombo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        A_FlagCombo.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        A_FlagCombo.ForeColor = System.Drawing.Color.White
        A_FlagCombo.FormattingEnabled = True
        A_FlagCombo.Location = New System.Drawing.Point(16, 34)
        A_FlagCombo.Name = "A_FlagCombo"
        A_FlagCombo.Size = New System.Drawing.Size(94, 23)
        A_FlagCombo.TabIndex = 119
        A_LabelFlag.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        A_LabelFlag.Location = New System.Drawing.Point(8, 16)
        A_LabelFlag.Name = "A_LabelFlag"
        A_LabelFlag.Size = New System.Drawing.Size(72, 15)
        A_LabelFlag.TabIndex = 21
        A_LabelFlag.Text = "Habilitar si"
        A_LabelFlag.TextAlign = System.Drawing.ContentAlignment.TopCenter
        A_FrameHorario.BackColor = System.Drawing.Color.Transparent
        A_FrameHorario.Controls.Add(A_LabelFinal)
        A_FrameHorario.Controls.Add(A_HorarioHabil)
        A_FrameHorario.Controls.Add(A_CheckDom)
        A_FrameHorario.Controls.Add(A_CheckSab)
        A_FrameHorario.Controls.Add(A_HoraFinal)
        A_FrameHorario.Controls.Add(A_CheckVie)
        A_FrameHorario.Controls.Add(A_CheckJue)
        A_FrameHorario.Controls.Add(A_HoraInicio)
        A_FrameHorario.Controls.Add(A_CheckMie)
        A_FrameHorario.Controls.Add(A_CheckMar)
        A_FrameHorario.Controls.Add(A_LabelInicio)
        A_FrameHorario.Controls.Add(A_CheckLun)
        A_FrameHorario.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        A_FrameHorario.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        A_FrameHorario.ForeColor = System.Drawing.Color.White
        A_FrameHorario.Location = New System.Drawing.Point(201, 25)
        A_FrameHorario.Name = "A_FrameHorario"
        A_FrameHorario.Size = New System.Drawing.Size(360, 80)
        A_FrameHorario.TabIndex = 64
        A_FrameHorario.TabStop = False
        A_FrameHorario.Text = "Rango horario de habilitación"
        A_LabelFinal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        A_LabelFinal.Location = New System.Drawing.Point(183, 51)
        A_LabelFinal.Name = "A_LabelFinal"
        A_LabelFinal.Size = New System.Drawing.Size(48, 20)
        A_LabelFinal.TabIndex = 177
        A_LabelFinal.Text = "Final:"
        A_LabelFinal.TextAlign = System.Drawing.ContentAlignment.TopRight
        A_HorarioHabil.AutoSize = True
        A_HorarioHabil.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(31, Byte), Integer))
        A_HorarioHabil.Checked = True
        A_HorarioHabil.CheckState = System.Windows.Forms.CheckState.Checked
        A_HorarioHabil.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        A_HorarioHabil.FillImage = Nothing
        A_HorarioHabil.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        A_HorarioHabil.ForeColor = System.Drawing.Color.White
        A_HorarioHabil.Location = New System.Drawing.Point(220, 0)
        A_HorarioHabil.Name = "A_HorarioHabil"
        A_HorarioHabil.Size = New System.Drawing.Size(69, 19)
        A_HorarioHabil.TabIndex = 109
        A_HorarioHabil.Text = "Siempre"
        A_HorarioHabil.UseVisualStyleBackColor = False
        A_CheckDom.AutoSize = True
        A_CheckDom.BackColor = System.Drawing.Color.Transparent
        A_CheckDom.Checked = True
        A_CheckDom.CheckState = System.Windows.Forms.CheckState.Checked
        A_CheckDom.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        A_CheckDom.FillImage = Nothing
        A_CheckDom.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        A_CheckDom.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        A_CheckDom.Location = New System.Drawing.Point(299, 23)
        A_CheckDom.Name = "A_CheckDom"
        A_CheckDom.Size = New System.Drawing.Size(49, 19)
        A_CheckDom.TabIndex = 116
        A_CheckDom.Text = "Dom"
        A_CheckDom.UseVisualStyleBackColor = True
        A_CheckSab.AutoSize = True
        A_CheckSab.BackColor = System.Drawing.Color.Transparent
        A_CheckSab.Checked = True
        A_CheckSab.CheckState = System.Windows.Forms.CheckState.Checked
        A_CheckSab.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        A_CheckSab.FillImage = Nothing
        A_CheckSab.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        A_CheckSab.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        A_CheckSab.Location = New System.Drawing.Point(252, 23)
        A_CheckSab.Name = "A_CheckSab"
        A_CheckSab.Size = New System.Drawing.Size(42, 19)
        A_CheckSab.TabIndex = 115
        A_CheckSab.Text = "Sab"
        A_CheckSab.UseVisualStyleBackColor = True
        A_HoraFinal.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        A_HoraFinal.CalendarTitleBackColor = System.Drawing.SystemColors.Control
        A_HoraFinal.CalendarTitleForeColor = System.Drawing.SystemColors.ControlText
        A_HoraFinal.CustomFormat = "HH:mm"
        A_HoraFinal.Enabled = False
        A_HoraFinal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        A_HoraFinal.ForeColor = System.Drawing.Color.White
        A_HoraFinal.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        A_HoraFinal.Location = New System.Drawing.Point(232, 47)
        A_HoraFinal.Name = "A_HoraFinal"
        A_HoraFinal.ShowUpDown = True
        A_HoraFinal.Size = New System.Drawing.Size(55, 23)
        A_HoraFinal.TabIndex = 118
        A_HoraFinal.Value = New Date(2007, 8, 28, 0, 0, 0, 0)
        A_CheckVie.AutoSize = True
        A_CheckVie.BackColor = System.Drawing.Color.Transparent
        A_CheckVie.Checked = True
        A_CheckVie.CheckState = System.Windows.Forms.CheckState.Checked
        A_CheckVie.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        A_CheckVie.FillImage = Nothing
        A_CheckVie.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        A_CheckVie.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        A_CheckVie.Location = New System.Drawing.Point(206, 23)
        A_CheckVie.Name = "A_CheckVie"
        A_CheckVie.Size = New System.Drawing.Size(39, 19)
        A_CheckVie.TabIndex = 114
        A_CheckVie.Text = "Vie"
        A_CheckVie.UseVisualStyleBackColor = True
        A_CheckJue.AutoSize = True
        A_CheckJue.BackColor = System.Drawing.Color.Transparent
        A_CheckJue.Checked = True
        A_CheckJue.CheckState = System.Windows.Forms.CheckState.Checked
        A_CheckJue.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        A_CheckJue.FillImage = Nothing
        A_CheckJue.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        A_CheckJue.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        A_CheckJue.Location = New System.Drawing.Point(159, 23)
        A_CheckJue.Name = "A_CheckJue"
        A_CheckJue.Size = New System.Drawing.Size(40, 19)
        A_CheckJue.TabIndex = 113
        A_CheckJue.Text = "Jue"
        A_CheckJue.UseVisualStyleBackColor = True
        A_HoraInicio.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        A_HoraInicio.CalendarTitleBackColor = System.Drawing.SystemColors.Control
        A_HoraInicio.CalendarTitleForeColor = System.Drawing.SystemColors.ControlText
        A_HoraInicio.CustomFormat = "HH:mm"
        A_HoraInicio.Enabled = False
        A_HoraInicio.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        A_HoraInicio.ForeColor = System.Drawing.Color.White
        A_HoraInicio.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        A_HoraInicio.Location = New System.Drawing.Point(119, 47)
        A_HoraInicio.Name = "A_HoraInicio"
        A_HoraInicio.ShowUpDown = True
        A_HoraInicio.Size = New System.Drawing.Size(55, 23)
        A_HoraInicio.TabIndex = 117
        A_HoraInicio.Value = New Date(2007, 8, 28, 0, 0, 0, 0)
        A_CheckMie.AutoSize = True
        A_CheckMie.BackColor = System.Drawing.Color.Transparent
        A_CheckMie.Checked = True
        A_CheckMie.CheckState = System.Windows.Forms.CheckState.Checked
        A_CheckMie.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        A_CheckMie.FillImage = Nothing
        A_CheckMie.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        A_CheckMie.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        A_CheckMie.Location = New System.Drawing.Point(112, 23)
        A_CheckMie.Name = "A_CheckMie"
        A_CheckMie.Size = New System.Drawing.Size(43, 19)
        A_CheckMie.TabIndex = 112
        A_CheckMie.Text = "Mie"
        A_CheckMie.UseVisualStyleBackColor = True
        A_CheckMar.AutoSize = True
        A_CheckMar.BackColor = System.Drawing.Color.Transparent
        A_CheckMar.Checked = True
        A_CheckMar.CheckState = System.Windows.Forms.CheckState.Checked
        A_CheckMar.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        A_CheckMar.FillImage = Nothing
        A_CheckMar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        A_CheckMar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        A_CheckMar.Location = New System.Drawing.Point(66, 23)
        A_CheckMar.Name = "A_CheckMar"
        A_CheckMar.Size = New System.Drawing.Size(44, 19)
        A_CheckMar.TabIndex = 111
        A_CheckMar.Text = "Mar"
        A_CheckMar.UseVisualStyleBackColor = True
        A_LabelInicio.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        A_LabelInicio.Location = New System.Drawing.Point(70, 51)
        A_LabelInicio.Name = "A_LabelInicio"
        A_LabelInicio.Size = New System.Drawing.Size(48, 20)
        A_LabelInicio.TabIndex = 19
        A_LabelInicio.Text = "Inicio:"
        A_LabelInicio.TextAlign = System.Drawing.ContentAlignment.TopRight
        A_CheckLun.AutoSize = True
        A_CheckLun.BackColor = System.Drawing.Color.Transparent
        A_CheckLun.Checked = True
        A_CheckLun.CheckState = System.Windows.Forms.CheckState.Checked
        A_CheckLun.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        A_CheckLun.FillImage = Nothing
        A_CheckLun.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        A_CheckLun.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        A_CheckLun.Location = New System.Drawing.Point(19, 23)
        A_CheckLun.Name = "A_CheckLun"
        A_CheckLun.Size = New System.Drawing.Size(36, 19)
        A_CheckLun.TabIndex = 110
        A_CheckLun.Text = "Lu"
        A_CheckLun.UseVisualStyleBackColor = True
        A_ImagenAlarmaConfigurada_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        A_ImagenAlarmaConfigurada_3.Image = CType(resources.GetObject("A_ImagenAlarmaConfigurada_3.Image"), System.Drawing.Image)
        A_ImagenAlarmaConfigurada_3.Location = New System.Drawing.Point(509, 1)
        A_ImagenAlarmaConfigurada_3.Margin = New System.Windows.Forms.Padding(0)
        A_ImagenAlarmaConfigurada_3.Name = "A_ImagenAlarmaConfigurada_3"
        A_ImagenAlarmaConfigurada_3.Size = New System.Drawing.Size(14, 16)
        A_ImagenAlarmaConfigurada_3.TabIndex = 60
        A_ImagenAlarmaConfigurada_3.TabStop = False
        A_ImagenAlarmaConfigurada_3.Visible = False
        A_ImagenAlarmaConfigurada_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        A_ImagenAlarmaConfigurada_2.Image = CType(resources.GetObject("A_ImagenAlarmaConfigurada_2.Image"), System.Drawing.Image)
        A_ImagenAlarmaConfigurada_2.Location = New System.Drawing.Point(369, 1)
        A_ImagenAlarmaConfigurada_2.Margin = New System.Windows.Forms.Padding(0)
        A_ImagenAlarmaConfigurada_2.Name = "A_ImagenAlarmaConfigurada_2"
        A_ImagenAlarmaConfigurada_2.Size = New System.Drawing.Size(14, 16)
        A_ImagenAlarmaConfigurada_2.TabIndex = 59
        A_ImagenAlarmaConfigurada_2.TabStop = False
        A_ImagenAlarmaConfigurada_2.Visible = False
        A_ImagenAlarmaConfigurada_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        A_ImagenAlarmaConfigurada_1.Image = CType(resources.GetObject("A_ImagenAlarmaConfigurada_1.Image"), System.Drawing.Image)
        A_ImagenAlarmaConfigurada_1.Location = New System.Drawing.Point(229, 1)
        A_ImagenAlarmaConfigurada_1.Margin = New System.Windows.Forms.Padding(0)
        A_ImagenAlarmaConfigurada_1.Name = "A_ImagenAlarmaConfigurada_1"
        A_ImagenAlarmaConfigurada_1.Size = New System.Drawing.Size(14, 16)
        A_ImagenAlarmaConfigurada_1.TabIndex = 58
        A_ImagenAlarmaConfigurada_1.TabStop = False
        A_ImagenAlarmaConfigurada_1.Visible = False
        A_ImagenAlarmaConfigurada_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        A_ImagenAlarmaConfigurada_0.Image = CType(resources.GetObject("A_ImagenAlarmaConfigurada_0.Image"), System.Drawing.Image)
        A_ImagenAlarmaConfigurada_0.Location = New System.Drawing.Point(89, 1)
        A_ImagenAlarmaConfigurada_0.Margin = New System.Windows.Forms.Padding(0)
        A_ImagenAlarmaConfigurada_0.Name = "A_ImagenAlarmaConfigurada_0"
        A_ImagenAlarmaConfigurada_0.Size = New System.Drawing.Size(14, 16)
        A_ImagenAlarmaConfigurada_0.TabIndex = 57
        A_ImagenAlarmaConfigurada_0.TabStop = False
        A_ImagenAlarmaConfigurada_0.Visible = False
        A_ReenvHabil.BackColor = System.Drawing.Color.Transparent
        A_ReenvHabil.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        A_ReenvHabil.FillImage = Nothing
        A_ReenvHabil.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        A_ReenvHabil.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        A_ReenvHabil.Location = New System.Drawing.Point(31, 81)
        A_ReenvHabil.Name = "A_ReenvHabil"
        A_ReenvHabil.Size = New System.Drawing.Size(140, 20)
        A_ReenvHabil.TabIndex = 102
        A_ReenvHabil.Text = "Reenviar"
        A_ReenvHabil.UseVisualStyleBackColor = True
        A_RestHabil.BackColor = System.Drawing.Color.Transparent
        A_RestHabil.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        A_RestHabil.FillImage = Nothing
        A_RestHabil.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        A_RestHabil.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        A_RestHabil.Location = New System.Drawing.Point(31, 55)
        A_RestHabil.Name = "A_RestHabil"
        A_RestHabil.Size = New System.Drawing.Size(140, 20)
        A_RestHabil.TabIndex = 101
        A_RestHabil.Text = "Mensaje restauración"
        A_RestHabil.UseVisualStyleBackColor = True
        A_AlarmaHabil.BackColor = System.Drawing.Color.Transparent
        A_AlarmaHabil.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        A_AlarmaHabil.FillImage = Nothing
        A_AlarmaHabil.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        A_AlarmaHabil.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        A_AlarmaHabil.Location = New System.Drawing.Point(31, 28)
        A_AlarmaHabil.Name = "A_AlarmaHabil"
        A_AlarmaHabil.Size = New System.Drawing.Size(140, 20)
        A_AlarmaHabil.TabIndex = 100
        A_AlarmaHabil.Text = "Habilitar alarma"
        A_AlarmaHabil.UseVisualStyleBackColor = True
        A_FrameAcciones.BackColor = System.Drawing.Color.Transparent
        A_FrameAcciones.Controls.Add(A_BotonBajo)
        A_FrameAcciones.Controls.Add(A_BotonNormal)
        A_FrameAcciones.Controls.Add(A_BotonAlto)
        A_FrameAcciones.FlatStyle = System.Windows.Forms.FlatStyle.Flat

    End Sub

End Class
End Namespace
