Namespace UniversalConfigTool
Partial Class T_Real
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart14()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(T_Real))
        Me.FrameDigitalInputs.Controls.Add(Me._Label_DIG_Name_3)
        Me.FrameDigitalInputs.Controls.Add(Me._Label_DIG_Name_4)
        Me.FrameDigitalInputs.Controls.Add(Me._Label_DIG_Name_5)
        Me.FrameDigitalInputs.Controls.Add(Me._Label_DIG_Name_6)
        Me.FrameDigitalInputs.Controls.Add(Me._Label_DIG_Name_7)
        Me.FrameDigitalInputs.Controls.Add(Me._Led_D_8)
        Me.FrameDigitalInputs.Controls.Add(Me._Led_D_0)
        Me.FrameDigitalInputs.Controls.Add(Me._Led_D_1)
        Me.FrameDigitalInputs.Controls.Add(Me._Led_D_2)
        Me.FrameDigitalInputs.Controls.Add(Me._Led_D_3)
        Me.FrameDigitalInputs.Controls.Add(Me._Led_D_4)
        Me.FrameDigitalInputs.Controls.Add(Me._Led_D_5)
        Me.FrameDigitalInputs.Controls.Add(Me._Led_D_7)
        Me.FrameDigitalInputs.Controls.Add(Me._Led_D_6)
        Me.FrameDigitalInputs.Controls.Add(Me._Label_DIG_Name_8)
        Me.FrameDigitalInputs.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameDigitalInputs.ForeColor = System.Drawing.Color.White
        Me.FrameDigitalInputs.Location = New System.Drawing.Point(12, 0)
        Me.FrameDigitalInputs.Name = "FrameDigitalInputs"
        Me.FrameDigitalInputs.Padding = New System.Windows.Forms.Padding(0)
        Me.FrameDigitalInputs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrameDigitalInputs.Size = New System.Drawing.Size(227, 166)
        Me.FrameDigitalInputs.TabIndex = 125
        Me.FrameDigitalInputs.TabStop = False
        Me.FrameDigitalInputs.Text = "Entradas digitales"
        '
        '_Label_DIG_Name_0
        '
        Me._Label_DIG_Name_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_DIG_Name_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_DIG_Name_0.Location = New System.Drawing.Point(3, 22)
        Me._Label_DIG_Name_0.Name = "_Label_DIG_Name_0"
        Me._Label_DIG_Name_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_DIG_Name_0.Size = New System.Drawing.Size(120, 17)
        Me._Label_DIG_Name_0.TabIndex = 118
        Me._Label_DIG_Name_0.Text = "DIGITAL 0:"
        Me._Label_DIG_Name_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_DIG_Name_1
        '
        Me._Label_DIG_Name_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_DIG_Name_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_DIG_Name_1.Location = New System.Drawing.Point(3, 38)
        Me._Label_DIG_Name_1.Name = "_Label_DIG_Name_1"
        Me._Label_DIG_Name_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_DIG_Name_1.Size = New System.Drawing.Size(120, 17)
        Me._Label_DIG_Name_1.TabIndex = 117
        Me._Label_DIG_Name_1.Text = "DIGITAL 1:"
        Me._Label_DIG_Name_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_DIG_Name_2
        '
        Me._Label_DIG_Name_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_DIG_Name_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_DIG_Name_2.Location = New System.Drawing.Point(3, 54)
        Me._Label_DIG_Name_2.Name = "_Label_DIG_Name_2"
        Me._Label_DIG_Name_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_DIG_Name_2.Size = New System.Drawing.Size(120, 17)
        Me._Label_DIG_Name_2.TabIndex = 116
        Me._Label_DIG_Name_2.Text = "DIGITAL 2:"
        Me._Label_DIG_Name_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_DIG_Name_3
        '
        Me._Label_DIG_Name_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_DIG_Name_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_DIG_Name_3.Location = New System.Drawing.Point(3, 70)
        Me._Label_DIG_Name_3.Name = "_Label_DIG_Name_3"
        Me._Label_DIG_Name_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_DIG_Name_3.Size = New System.Drawing.Size(120, 17)
        Me._Label_DIG_Name_3.TabIndex = 115
        Me._Label_DIG_Name_3.Text = "DIGITAL 3:"
        Me._Label_DIG_Name_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_DIG_Name_4
        '
        Me._Label_DIG_Name_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_DIG_Name_4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_DIG_Name_4.Location = New System.Drawing.Point(3, 86)
        Me._Label_DIG_Name_4.Name = "_Label_DIG_Name_4"
        Me._Label_DIG_Name_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_DIG_Name_4.Size = New System.Drawing.Size(120, 17)
        Me._Label_DIG_Name_4.TabIndex = 114
        Me._Label_DIG_Name_4.Text = "DIGITAL 4:"
        Me._Label_DIG_Name_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_DIG_Name_5
        '
        Me._Label_DIG_Name_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_DIG_Name_5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_DIG_Name_5.Location = New System.Drawing.Point(3, 102)
        Me._Label_DIG_Name_5.Name = "_Label_DIG_Name_5"
        Me._Label_DIG_Name_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_DIG_Name_5.Size = New System.Drawing.Size(120, 17)
        Me._Label_DIG_Name_5.TabIndex = 113
        Me._Label_DIG_Name_5.Text = "DIGITAL 5:"
        Me._Label_DIG_Name_5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_DIG_Name_6
        '
        Me._Label_DIG_Name_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_DIG_Name_6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_DIG_Name_6.Location = New System.Drawing.Point(3, 118)
        Me._Label_DIG_Name_6.Name = "_Label_DIG_Name_6"
        Me._Label_DIG_Name_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_DIG_Name_6.Size = New System.Drawing.Size(120, 17)
        Me._Label_DIG_Name_6.TabIndex = 112
        Me._Label_DIG_Name_6.Text = "DIGITAL 6:"
        Me._Label_DIG_Name_6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_DIG_Name_7
        '
        Me._Label_DIG_Name_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_DIG_Name_7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_DIG_Name_7.Location = New System.Drawing.Point(3, 134)
        Me._Label_DIG_Name_7.Name = "_Label_DIG_Name_7"
        Me._Label_DIG_Name_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_DIG_Name_7.Size = New System.Drawing.Size(120, 17)
        Me._Label_DIG_Name_7.TabIndex = 111
        Me._Label_DIG_Name_7.Text = "DIGITAL 7:"
        Me._Label_DIG_Name_7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Led_D_8
        '
        Me._Led_D_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_D_8.Location = New System.Drawing.Point(192, 25)
        Me._Led_D_8.Name = "_Led_D_8"
        Me._Led_D_8.Size = New System.Drawing.Size(20, 8)
        Me._Led_D_8.TabIndex = 110
        '
        '_Led_D_0
        '
        Me._Led_D_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_D_0.Location = New System.Drawing.Point(128, 25)
        Me._Led_D_0.Name = "_Led_D_0"
        Me._Led_D_0.Size = New System.Drawing.Size(20, 8)
        Me._Led_D_0.TabIndex = 102
        '
        '_Led_D_1
        '
        Me._Led_D_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_D_1.Location = New System.Drawing.Point(128, 41)
        Me._Led_D_1.Name = "_Led_D_1"
        Me._Led_D_1.Size = New System.Drawing.Size(20, 8)
        Me._Led_D_1.TabIndex = 103
        '
        '_Led_D_2
        '
        Me._Led_D_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_D_2.Location = New System.Drawing.Point(128, 57)
        Me._Led_D_2.Name = "_Led_D_2"
        Me._Led_D_2.Size = New System.Drawing.Size(20, 8)
        Me._Led_D_2.TabIndex = 104
        '
        '_Led_D_3
        '
        Me._Led_D_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_D_3.Location = New System.Drawing.Point(128, 73)
        Me._Led_D_3.Name = "_Led_D_3"
        Me._Led_D_3.Size = New System.Drawing.Size(20, 8)
        Me._Led_D_3.TabIndex = 105
        '
        '_Led_D_4
        '
        Me._Led_D_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_D_4.Location = New System.Drawing.Point(128, 89)
        Me._Led_D_4.Name = "_Led_D_4"
        Me._Led_D_4.Size = New System.Drawing.Size(20, 8)
        Me._Led_D_4.TabIndex = 106
        '
        '_Led_D_5
        '
        Me._Led_D_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_D_5.Location = New System.Drawing.Point(128, 105)
        Me._Led_D_5.Name = "_Led_D_5"
        Me._Led_D_5.Size = New System.Drawing.Size(20, 8)
        Me._Led_D_5.TabIndex = 107
        '
        '_Led_D_7
        '
        Me._Led_D_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_D_7.Location = New System.Drawing.Point(128, 137)
        Me._Led_D_7.Name = "_Led_D_7"
        Me._Led_D_7.Size = New System.Drawing.Size(20, 8)
        Me._Led_D_7.TabIndex = 108
        '
        '_Led_D_6
        '
        Me._Led_D_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_D_6.Location = New System.Drawing.Point(128, 121)
        Me._Led_D_6.Name = "_Led_D_6"
        Me._Led_D_6.Size = New System.Drawing.Size(20, 8)
        Me._Led_D_6.TabIndex = 109
        '
        '_Label_DIG_Name_8
        '
        Me._Label_DIG_Name_8.AutoSize = True
        Me._Label_DIG_Name_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_DIG_Name_8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_DIG_Name_8.Location = New System.Drawing.Point(162, 22)
        Me._Label_DIG_Name_8.Name = "_Label_DIG_Name_8"
        Me._Label_DIG_Name_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_DIG_Name_8.Size = New System.Drawing.Size(28, 15)
        Me._Label_DIG_Name_8.TabIndex = 93
        Me._Label_DIG_Name_8.Text = "UPS"
        Me._Label_DIG_Name_8.Visible = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.Panel4.Location = New System.Drawing.Point(0, 257)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1103, 15)
        Me.Panel4.TabIndex = 132
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.Panel5.Location = New System.Drawing.Point(1099, 244)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(10, 342)
        Me.Panel5.TabIndex = 94
        '
        'GroupBoxInfo
        '
        Me.GroupBoxInfo.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxInfo.BackgroundImage = CType(resources.GetObject("GroupBoxInfo.BackgroundImage"), System.Drawing.Image)
        Me.GroupBoxInfo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBoxInfo.Controls.Add(Me.ButtonMAC)
        Me.GroupBoxInfo.Controls.Add(Me.LabelWifi)
        Me.GroupBoxInfo.Controls.Add(Me.ImagenWifi3)
        Me.GroupBoxInfo.Controls.Add(Me.ImagenWifi1)
        Me.GroupBoxInfo.Controls.Add(Me.ImagenWifi2)
        Me.GroupBoxInfo.Controls.Add(Me.ImagenWifi0)
        Me.GroupBoxInfo.Controls.Add(Me.WfIpText)
        Me.GroupBoxInfo.Controls.Add(Me.EthIpText)
        Me.GroupBoxInfo.Controls.Add(Me.LabelWfIp)
        Me.GroupBoxInfo.Controls.Add(Me.LabelEthIp)
        Me.GroupBoxInfo.Controls.Add(Me.LabelStop)
        Me.GroupBoxInfo.Controls.Add(Me.LabelRun)
        Me.GroupBoxInfo.Controls.Add(Me.LabelZenrilin)
        Me.GroupBoxInfo.Controls.Add(Me.ImagenBateriaAgotada)
        Me.GroupBoxInfo.Controls.Add(Me.SerialText)
        Me.GroupBoxInfo.Controls.Add(Me.LabelSerialNum)
        Me.GroupBoxInfo.Controls.Add(Me.LabelOper)
        Me.GroupBoxInfo.Controls.Add(Me.RTCText)
        Me.GroupBoxInfo.Controls.Add(Me.LabelRTC)
        Me.GroupBoxInfo.Controls.Add(Me.ImagenBateriaRojo)
        Me.GroupBoxInfo.Controls.Add(Me.ImagenBateriaVerde)
        Me.GroupBoxInfo.Controls.Add(Me.ImagenBateriaNaranja)
        Me.GroupBoxInfo.Controls.Add(Me.ModemStatusText)
        Me.GroupBoxInfo.Controls.Add(Me.LabelModemStatus)
        Me.GroupBoxInfo.Controls.Add(Me.ImagenGSM)
        Me.GroupBoxInfo.Controls.Add(Me.ImagenBateriaBlanco)
        Me.GroupBoxInfo.Controls.Add(Me.LabelRSSI)
        Me.GroupBoxInfo.Controls.Add(Me.BarraCobertura_4)
        Me.GroupBoxInfo.Controls.Add(Me.BarraCobertura_3)
        Me.GroupBoxInfo.Controls.Add(Me.BarraCobertura_2)
        Me.GroupBoxInfo.Controls.Add(Me.BarraCobertura_1)
        Me.GroupBoxInfo.Controls.Add(Me.BarraCobertura_0)
        Me.GroupBoxInfo.Controls.Add(Me.UsedHText)
        Me.GroupBoxInfo.Controls.Add(Me.LabelRecords)
        Me.GroupBoxInfo.Controls.Add(Me.VBatText)
        Me.GroupBoxInfo.Controls.Add(Me.FirmText)
        Me.GroupBoxInfo.Controls.Add(Me.LabelFirmV)
        Me.GroupBoxInfo.Controls.Add(Me.LabelGPRS)
        Me.GroupBoxInfo.Controls.Add(Me.LabelDenied)
        Me.GroupBoxInfo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBoxInfo.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxInfo.ForeColor = System.Drawing.Color.White
        Me.GroupBoxInfo.Location = New System.Drawing.Point(852, 1)
        Me.GroupBoxInfo.Name = "GroupBoxInfo"
        Me.GroupBoxInfo.Size = New System.Drawing.Size(340, 165)
        Me.GroupBoxInfo.TabIndex = 108
        Me.GroupBoxInfo.TabStop = False
        Me.GroupBoxInfo.Text = "Informacion del dispositivo"
        '
        'ButtonMAC
        '
        Me.ButtonMAC.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.ButtonMAC.BackgroundImage = CType(resources.GetObject("ButtonMAC.BackgroundImage"), System.Drawing.Image)
        Me.ButtonMAC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonMAC.FlatAppearance.BorderSize = 0
        Me.ButtonMAC.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonMAC.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.ButtonMAC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonMAC.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMAC.Location = New System.Drawing.Point(268, 120)
        Me.ButtonMAC.Name = "ButtonMAC"
        Me.ButtonMAC.Size = New System.Drawing.Size(64, 26)
        Me.ButtonMAC.TabIndex = 105
        Me.ButtonMAC.Text = "MAC"
        Me.ButtonMAC.UseVisualStyleBackColor = False
        Me.ButtonMAC.Visible = False
        '
        'LabelWifi
        '
        Me.LabelWifi.AutoSize = True
        Me.LabelWifi.Font = New System.Drawing.Font("Segoe UI Semilight", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWifi.Location = New System.Drawing.Point(33, 41)
        Me.LabelWifi.Name = "LabelWifi"
        Me.LabelWifi.Size = New System.Drawing.Size(15, 12)
        Me.LabelWifi.TabIndex = 81
        Me.LabelWifi.Text = "99"
        Me.LabelWifi.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.LabelWifi.Visible = False
        '
        'ImagenWifi3
        '
        Me.ImagenWifi3.BackColor = System.Drawing.Color.Transparent
        Me.ImagenWifi3.Image = CType(resources.GetObject("ImagenWifi3.Image"), System.Drawing.Image)
        Me.ImagenWifi3.Location = New System.Drawing.Point(8, 35)
        Me.ImagenWifi3.Name = "ImagenWifi3"
        Me.ImagenWifi3.Size = New System.Drawing.Size(22, 22)
        Me.ImagenWifi3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImagenWifi3.TabIndex = 78
        Me.ImagenWifi3.TabStop = False
        Me.ImagenWifi3.Visible = False
        '
        'ImagenWifi1
        '
        Me.ImagenWifi1.BackColor = System.Drawing.Color.Transparent
        Me.ImagenWifi1.Image = CType(resources.GetObject("ImagenWifi1.Image"), System.Drawing.Image)
        Me.ImagenWifi1.Location = New System.Drawing.Point(8, 35)
        Me.ImagenWifi1.Name = "ImagenWifi1"
        Me.ImagenWifi1.Size = New System.Drawing.Size(22, 22)
        Me.ImagenWifi1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImagenWifi1.TabIndex = 80
        Me.ImagenWifi1.TabStop = False
        Me.ImagenWifi1.Visible = False
        '
        'ImagenWifi2
        '
        Me.ImagenWifi2.BackColor = System.Drawing.Color.Transparent
        Me.ImagenWifi2.Image = CType(resources.GetObject("ImagenWifi2.Image"), System.Drawing.Image)
        Me.ImagenWifi2.Location = New System.Drawing.Point(8, 35)
        Me.ImagenWifi2.Name = "ImagenWifi2"
        Me.ImagenWifi2.Size = New System.Drawing.Size(22, 22)
        Me.ImagenWifi2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImagenWifi2.TabIndex = 79
        Me.ImagenWifi2.TabStop = False
        Me.ImagenWifi2.Visible = False
        '
        'ImagenWifi0
        '
        Me.ImagenWifi0.BackColor = System.Drawing.Color.Transparent
        Me.ImagenWifi0.Image = CType(resources.GetObject("ImagenWifi0.Image"), System.Drawing.Image)
        Me.ImagenWifi0.Location = New System.Drawing.Point(8, 35)
        Me.ImagenWifi0.Name = "ImagenWifi0"
        Me.ImagenWifi0.Size = New System.Drawing.Size(22, 22)
        Me.ImagenWifi0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImagenWifi0.TabIndex = 82
        Me.ImagenWifi0.TabStop = False
        Me.ImagenWifi0.Visible = False
        '
        'WfIpText
        '
        Me.WfIpText.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WfIpText.Location = New System.Drawing.Point(162, 134)
        Me.WfIpText.Name = "WfIpText"
        Me.WfIpText.Size = New System.Drawing.Size(100, 15)
        Me.WfIpText.TabIndex = 75
        '
        'EthIpText
        '
        Me.EthIpText.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EthIpText.Location = New System.Drawing.Point(162, 118)
        Me.EthIpText.Name = "EthIpText"
        Me.EthIpText.Size = New System.Drawing.Size(100, 15)
        Me.EthIpText.TabIndex = 74
        '
        'LabelWfIp
        '
        Me.LabelWfIp.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWfIp.Location = New System.Drawing.Point(57, 134)
        Me.LabelWfIp.Name = "LabelWfIp"
        Me.LabelWfIp.Size = New System.Drawing.Size(104, 15)
        Me.LabelWfIp.TabIndex = 73
        Me.LabelWfIp.Text = "Wifi IP:"
        Me.LabelWfIp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelEthIp
        '
        Me.LabelEthIp.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEthIp.Location = New System.Drawing.Point(57, 118)
        Me.LabelEthIp.Name = "LabelEthIp"
        Me.LabelEthIp.Size = New System.Drawing.Size(104, 15)
        Me.LabelEthIp.TabIndex = 72
        Me.LabelEthIp.Text = "Ethernet IP:"
        Me.LabelEthIp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelStop
        '
        Me.LabelStop.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelStop.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelStop.Location = New System.Drawing.Point(296, 89)
        Me.LabelStop.Name = "LabelStop"
        Me.LabelStop.Size = New System.Drawing.Size(36, 16)
        Me.LabelStop.TabIndex = 71
        Me.LabelStop.Text = "STOP"
        Me.LabelStop.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LabelStop.Visible = False
        '
        'LabelRun
        '
        Me.LabelRun.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelRun.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRun.Location = New System.Drawing.Point(296, 72)
        Me.LabelRun.Name = "LabelRun"
        Me.LabelRun.Size = New System.Drawing.Size(36, 16)
        Me.LabelRun.TabIndex = 70
        Me.LabelRun.Text = "RUN"
        Me.LabelRun.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LabelRun.Visible = False
        '
        'LabelZenrilin
        '
        Me.LabelZenrilin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelZenrilin.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelZenrilin.Location = New System.Drawing.Point(296, 55)
        Me.LabelZenrilin.Name = "LabelZenrilin"
        Me.LabelZenrilin.Size = New System.Drawing.Size(36, 16)
        Me.LabelZenrilin.TabIndex = 69
        Me.LabelZenrilin.Text = "ZENRILIN"
        Me.LabelZenrilin.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LabelZenrilin.Visible = False
        '
        'ImagenBateriaAgotada
        '
        Me.ImagenBateriaAgotada.BackColor = System.Drawing.Color.Transparent
        Me.ImagenBateriaAgotada.Image = CType(resources.GetObject("ImagenBateriaAgotada.Image"), System.Drawing.Image)
        Me.ImagenBateriaAgotada.Location = New System.Drawing.Point(9, 20)
        Me.ImagenBateriaAgotada.Name = "ImagenBateriaAgotada"
        Me.ImagenBateriaAgotada.Size = New System.Drawing.Size(22, 11)
        Me.ImagenBateriaAgotada.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImagenBateriaAgotada.TabIndex = 68
        Me.ImagenBateriaAgotada.TabStop = False
        Me.ImagenBateriaAgotada.Visible = False
        '
        'SerialText
        '
        Me.SerialText.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SerialText.Location = New System.Drawing.Point(162, 54)
        Me.SerialText.Name = "SerialText"
        Me.SerialText.Size = New System.Drawing.Size(100, 15)
        Me.SerialText.TabIndex = 67
        '
        'LabelSerialNum
        '
        Me.LabelSerialNum.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSerialNum.Location = New System.Drawing.Point(57, 54)
        Me.LabelSerialNum.Name = "LabelSerialNum"
        Me.LabelSerialNum.Size = New System.Drawing.Size(104, 15)
        Me.LabelSerialNum.TabIndex = 66
        Me.LabelSerialNum.Text = "Serial number:"
        Me.LabelSerialNum.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelOper
        '
        Me.LabelOper.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelOper.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelOper.Location = New System.Drawing.Point(85, 16)
        Me.LabelOper.Name = "LabelOper"
        Me.LabelOper.Size = New System.Drawing.Size(160, 17)
        Me.LabelOper.TabIndex = 65
        Me.LabelOper.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'RTCText
        '
        Me.RTCText.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RTCText.Location = New System.Drawing.Point(162, 86)
        Me.RTCText.Name = "RTCText"
        Me.RTCText.Size = New System.Drawing.Size(128, 15)
        Me.RTCText.TabIndex = 64
        '
        'LabelRTC
        '
        Me.LabelRTC.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRTC.Location = New System.Drawing.Point(57, 86)
        Me.LabelRTC.Name = "LabelRTC"
        Me.LabelRTC.Size = New System.Drawing.Size(104, 15)
        Me.LabelRTC.TabIndex = 63
        Me.LabelRTC.Text = "Hora interna:"
        Me.LabelRTC.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ImagenBateriaRojo
        '
        Me.ImagenBateriaRojo.BackColor = System.Drawing.Color.Transparent
        Me.ImagenBateriaRojo.Image = CType(resources.GetObject("ImagenBateriaRojo.Image"), System.Drawing.Image)
        Me.ImagenBateriaRojo.Location = New System.Drawing.Point(9, 20)
        Me.ImagenBateriaRojo.Name = "ImagenBateriaRojo"
        Me.ImagenBateriaRojo.Size = New System.Drawing.Size(22, 11)
        Me.ImagenBateriaRojo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImagenBateriaRojo.TabIndex = 62
        Me.ImagenBateriaRojo.TabStop = False
        Me.ImagenBateriaRojo.Visible = False
        '
        'ImagenBateriaVerde
        '
        Me.ImagenBateriaVerde.BackColor = System.Drawing.Color.Transparent
        Me.ImagenBateriaVerde.Image = CType(resources.GetObject("ImagenBateriaVerde.Image"), System.Drawing.Image)
        Me.ImagenBateriaVerde.Location = New System.Drawing.Point(9, 20)
        Me.ImagenBateriaVerde.Name = "ImagenBateriaVerde"
        Me.ImagenBateriaVerde.Size = New System.Drawing.Size(22, 11)
        Me.ImagenBateriaVerde.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImagenBateriaVerde.TabIndex = 61
        Me.ImagenBateriaVerde.TabStop = False
        Me.ImagenBateriaVerde.Visible = False
        '
        'ImagenBateriaNaranja
        '
        Me.ImagenBateriaNaranja.BackColor = System.Drawing.Color.Transparent
        Me.ImagenBateriaNaranja.Image = CType(resources.GetObject("ImagenBateriaNaranja.Image"), System.Drawing.Image)
        Me.ImagenBateriaNaranja.Location = New System.Drawing.Point(9, 20)
        Me.ImagenBateriaNaranja.Name = "ImagenBateriaNaranja"
        Me.ImagenBateriaNaranja.Size = New System.Drawing.Size(22, 11)
        Me.ImagenBateriaNaranja.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImagenBateriaNaranja.TabIndex = 60
        Me.ImagenBateriaNaranja.TabStop = False
        Me.ImagenBateriaNaranja.Visible = False
        '
        'ModemStatusText
        '
        Me.ModemStatusText.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModemStatusText.Location = New System.Drawing.Point(162, 70)
        Me.ModemStatusText.Name = "ModemStatusText"
        Me.ModemStatusText.Size = New System.Drawing.Size(100, 15)
        Me.ModemStatusText.TabIndex = 56
        '
        'LabelModemStatus
        '
        Me.LabelModemStatus.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelModemStatus.Location = New System.Drawing.Point(57, 70)
        Me.LabelModemStatus.Name = "LabelModemStatus"
        Me.LabelModemStatus.Size = New System.Drawing.Size(104, 15)
        Me.LabelModemStatus.TabIndex = 55
        Me.LabelModemStatus.Text = "Estado módem:"
        Me.LabelModemStatus.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ImagenGSM
        '
        Me.ImagenGSM.BackColor = System.Drawing.Color.Transparent
        Me.ImagenGSM.Image = CType(resources.GetObject("ImagenGSM.Image"), System.Drawing.Image)
        Me.ImagenGSM.Location = New System.Drawing.Point(290, 15)
        Me.ImagenGSM.Name = "ImagenGSM"
        Me.ImagenGSM.Size = New System.Drawing.Size(12, 20)
        Me.ImagenGSM.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ImagenGSM.TabIndex = 54
        Me.ImagenGSM.TabStop = False
        Me.ImagenGSM.Visible = False
        '
        'ImagenBateriaBlanco
        '
        Me.ImagenBateriaBlanco.BackColor = System.Drawing.Color.Transparent
        Me.ImagenBateriaBlanco.Image = CType(resources.GetObject("ImagenBateriaBlanco.Image"), System.Drawing.Image)
        Me.ImagenBateriaBlanco.Location = New System.Drawing.Point(9, 20)
        Me.ImagenBateriaBlanco.Name = "ImagenBateriaBlanco"
        Me.ImagenBateriaBlanco.Size = New System.Drawing.Size(22, 11)
        Me.ImagenBateriaBlanco.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImagenBateriaBlanco.TabIndex = 53
        Me.ImagenBateriaBlanco.TabStop = False
        Me.ImagenBateriaBlanco.Visible = False
        '
        'LabelRSSI
        '
        Me.LabelRSSI.AutoSize = True
        Me.LabelRSSI.Font = New System.Drawing.Font("Segoe UI Semilight", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRSSI.Location = New System.Drawing.Point(304, 12)
        Me.LabelRSSI.Name = "LabelRSSI"
        Me.LabelRSSI.Size = New System.Drawing.Size(0, 12)
        Me.LabelRSSI.TabIndex = 40
        Me.LabelRSSI.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BarraCobertura_4
        '
        Me.BarraCobertura_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.BarraCobertura_4.Location = New System.Drawing.Point(326, 15)
        Me.BarraCobertura_4.Name = "BarraCobertura_4"
        Me.BarraCobertura_4.Size = New System.Drawing.Size(5, 20)
        Me.BarraCobertura_4.TabIndex = 36
        '
        'BarraCobertura_3
        '
        Me.BarraCobertura_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.BarraCobertura_3.Location = New System.Drawing.Point(320, 21)
        Me.BarraCobertura_3.Name = "BarraCobertura_3"
        Me.BarraCobertura_3.Size = New System.Drawing.Size(5, 14)
        Me.BarraCobertura_3.TabIndex = 35
        '
        'BarraCobertura_2
        '
        Me.BarraCobertura_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.BarraCobertura_2.Location = New System.Drawing.Point(314, 26)
        Me.BarraCobertura_2.Name = "BarraCobertura_2"
        Me.BarraCobertura_2.Size = New System.Drawing.Size(5, 9)
        Me.BarraCobertura_2.TabIndex = 34
        '
        'BarraCobertura_1
        '
        Me.BarraCobertura_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.BarraCobertura_1.Location = New System.Drawing.Point(308, 30)
        Me.BarraCobertura_1.Name = "BarraCobertura_1"
        Me.BarraCobertura_1.Size = New System.Drawing.Size(5, 5)
        Me.BarraCobertura_1.TabIndex = 33
        '
        'BarraCobertura_0
        '
        Me.BarraCobertura_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.BarraCobertura_0.Location = New System.Drawing.Point(302, 33)
        Me.BarraCobertura_0.Name = "BarraCobertura_0"
        Me.BarraCobertura_0.Size = New System.Drawing.Size(5, 2)
        Me.BarraCobertura_0.TabIndex = 32
        '
        'UsedHText
        '
        Me.UsedHText.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UsedHText.Location = New System.Drawing.Point(162, 102)
        Me.UsedHText.Name = "UsedHText"
        Me.UsedHText.Size = New System.Drawing.Size(100, 15)
        Me.UsedHText.TabIndex = 30
        '
        'LabelRecords
        '
        Me.LabelRecords.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRecords.Location = New System.Drawing.Point(57, 102)
        Me.LabelRecords.Name = "LabelRecords"
        Me.LabelRecords.Size = New System.Drawing.Size(104, 15)
        Me.LabelRecords.TabIndex = 29
        Me.LabelRecords.Text = "Registros:"
        Me.LabelRecords.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'VBatText
        '
        Me.VBatText.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VBatText.Location = New System.Drawing.Point(34, 16)
        Me.VBatText.Name = "VBatText"
        Me.VBatText.Size = New System.Drawing.Size(40, 20)
        Me.VBatText.TabIndex = 26
        '
        'FirmText
        '
        Me.FirmText.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirmText.Location = New System.Drawing.Point(162, 38)
        Me.FirmText.Name = "FirmText"
        Me.FirmText.Size = New System.Drawing.Size(100, 15)
        Me.FirmText.TabIndex = 22
        '
        'LabelFirmV
        '
        Me.LabelFirmV.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFirmV.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelFirmV.Location = New System.Drawing.Point(57, 38)
        Me.LabelFirmV.Name = "LabelFirmV"
        Me.LabelFirmV.Size = New System.Drawing.Size(104, 15)
        Me.LabelFirmV.TabIndex = 21
        Me.LabelFirmV.Text = "Firm. Version:"
        Me.LabelFirmV.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelGPRS
        '
        Me.LabelGPRS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelGPRS.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGPRS.Location = New System.Drawing.Point(296, 38)
        Me.LabelGPRS.Name = "LabelGPRS"
        Me.LabelGPRS.Size = New System.Drawing.Size(36, 16)
        Me.LabelGPRS.TabIndex = 58
        Me.LabelGPRS.Text = "GPRS"
        Me.LabelGPRS.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LabelGPRS.Visible = False
        '
        'LabelDenied
        '
        Me.LabelDenied.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelDenied.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Strikeout), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDenied.Location = New System.Drawing.Point(296, 38)
        Me.LabelDenied.Name = "LabelDenied"
        Me.LabelDenied.Size = New System.Drawing.Size(36, 16)
        Me.LabelDenied.TabIndex = 59
        Me.LabelDenied.Text = "GPRS"
        Me.LabelDenied.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.LabelDenied.Visible = False
        '
        'PatronBarraGSMEncendidaAmarillo
        '
        Me.PatronBarraGSMEncendidaAmarillo.BackColor = System.Drawing.Color.Yellow
        Me.PatronBarraGSMEncendidaAmarillo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PatronBarraGSMEncendidaAmarillo.Location = New System.Drawing.Point(1154, 515)
        Me.PatronBarraGSMEncendidaAmarillo.Name = "PatronBarraGSMEncendidaAmarillo"
        Me.PatronBarraGSMEncendidaAmarillo.Size = New System.Drawing.Size(10, 10)
        Me.PatronBarraGSMEncendidaAmarillo.TabIndex = 57
        Me.PatronBarraGSMEncendidaAmarillo.Visible = False
        '
        'PatronBarraGSMApagada
        '
        Me.PatronBarraGSMApagada.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.PatronBarraGSMApagada.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PatronBarraGSMApagada.Location = New System.Drawing.Point(1154, 503)
        Me.PatronBarraGSMApagada.Name = "PatronBarraGSMApagada"
        Me.PatronBarraGSMApagada.Size = New System.Drawing.Size(10, 10)
        Me.PatronBarraGSMApagada.TabIndex = 39
        Me.PatronBarraGSMApagada.Visible = False
        '
        'PatronBarraGSMEncendidaRojo
        '
        Me.PatronBarraGSMEncendidaRojo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PatronBarraGSMEncendidaRojo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PatronBarraGSMEncendidaRojo.Location = New System.Drawing.Point(1141, 515)
        Me.PatronBarraGSMEncendidaRojo.Name = "PatronBarraGSMEncendidaRojo"
        Me.PatronBarraGSMEncendidaRojo.Size = New System.Drawing.Size(10, 10)
        Me.PatronBarraGSMEncendidaRojo.TabIndex = 38
        Me.PatronBarraGSMEncendidaRojo.Visible = False
        '
        'PatronBarraGSMEncendida
        '
        Me.PatronBarraGSMEncendida.BackColor = System.Drawing.Color.FromArgb(CType(CType(39, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.PatronBarraGSMEncendida.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PatronBarraGSMEncendida.Location = New System.Drawing.Point(1141, 503)
        Me.PatronBarraGSMEncendida.Name = "PatronBarraGSMEncendida"
        Me.PatronBarraGSMEncendida.Size = New System.Drawing.Size(10, 10)
        Me.PatronBarraGSMEncendida.TabIndex = 37
        Me.PatronBarraGSMEncendida.Visible = False
        '
        'FrameVO
        '
        Me.FrameVO.BackColor = System.Drawing.Color.Transparent
        Me.FrameVO.BackgroundImage = CType(resources.GetObject("FrameVO.BackgroundImage"), System.Drawing.Image)
        Me.FrameVO.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FrameVO.Controls.Add(Me._Digit_VO_3)
        Me.FrameVO.Controls.Add(Me._Label_VO_Name_3)
        Me.FrameVO.Controls.Add(Me._Digit_VO_2)
        Me.FrameVO.Controls.Add(Me._Label_VO_Name_2)
        Me.FrameVO.Controls.Add(Me._Digit_VO_1)
        Me.FrameVO.Controls.Add(Me._Label_VO_Name_1)
        Me.FrameVO.Controls.Add(Me._Digit_VO_0)
        Me.FrameVO.Controls.Add(Me._Label_VO_Name_0)
        Me.FrameVO.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameVO.ForeColor = System.Drawing.Color.White
        Me.FrameVO.Location = New System.Drawing.Point(1102, 167)
        Me.FrameVO.Name = "FrameVO"
        Me.FrameVO.Padding = New System.Windows.Forms.Padding(0)
        Me.FrameVO.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrameVO.Size = New System.Drawing.Size(90, 105)
        Me.FrameVO.TabIndex = 133
        Me.FrameVO.TabStop = False
        Me.FrameVO.Text = "VO"
        '
        '_Digit_VO_3
        '
        Me._Digit_VO_3.BackColor = System.Drawing.Color.Black
        Me._Digit_VO_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_VO_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_VO_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_VO_3.Location = New System.Drawing.Point(41, 69)
        Me._Digit_VO_3.Name = "_Digit_VO_3"
        Me._Digit_VO_3.Size = New System.Drawing.Size(40, 17)
        Me._Digit_VO_3.TabIndex = 32
        Me._Digit_VO_3.Text = "0.0"
        Me._Digit_VO_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Label_VO_Name_3
        '
        Me._Label_VO_Name_3.AutoSize = True
        Me._Label_VO_Name_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_VO_Name_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_VO_Name_3.Location = New System.Drawing.Point(7, 69)
        Me._Label_VO_Name_3.Name = "_Label_VO_Name_3"
        Me._Label_VO_Name_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_VO_Name_3.Size = New System.Drawing.Size(32, 15)
        Me._Label_VO_Name_3.TabIndex = 31
        Me._Label_VO_Name_3.Text = "VO3:"
        Me._Label_VO_Name_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Digit_VO_2
        '
        Me._Digit_VO_2.BackColor = System.Drawing.Color.Black
        Me._Digit_VO_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_VO_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_VO_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_VO_2.Location = New System.Drawing.Point(41, 53)
        Me._Digit_VO_2.Name = "_Digit_VO_2"
        Me._Digit_VO_2.Size = New System.Drawing.Size(40, 17)
        Me._Digit_VO_2.TabIndex = 30
        Me._Digit_VO_2.Text = "0.0"
        Me._Digit_VO_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Label_VO_Name_2
        '
        Me._Label_VO_Name_2.AutoSize = True
        Me._Label_VO_Name_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_VO_Name_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_VO_Name_2.Location = New System.Drawing.Point(7, 53)
        Me._Label_VO_Name_2.Name = "_Label_VO_Name_2"
        Me._Label_VO_Name_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_VO_Name_2.Size = New System.Drawing.Size(32, 15)
        Me._Label_VO_Name_2.TabIndex = 29
        Me._Label_VO_Name_2.Text = "VO2:"
        Me._Label_VO_Name_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Digit_VO_1
        '
        Me._Digit_VO_1.BackColor = System.Drawing.Color.Black
        Me._Digit_VO_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_VO_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_VO_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_VO_1.Location = New System.Drawing.Point(41, 38)
        Me._Digit_VO_1.Name = "_Digit_VO_1"
        Me._Digit_VO_1.Size = New System.Drawing.Size(40, 17)
        Me._Digit_VO_1.TabIndex = 28
        Me._Digit_VO_1.Text = "0.0"
        Me._Digit_VO_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Label_VO_Name_1
        '
        Me._Label_VO_Name_1.AutoSize = True
        Me._Label_VO_Name_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_VO_Name_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_VO_Name_1.Location = New System.Drawing.Point(7, 38)
        Me._Label_VO_Name_1.Name = "_Label_VO_Name_1"
        Me._Label_VO_Name_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_VO_Name_1.Size = New System.Drawing.Size(32, 15)
        Me._Label_VO_Name_1.TabIndex = 27
        Me._Label_VO_Name_1.Text = "VO1:"
        Me._Label_VO_Name_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Digit_VO_0
        '
        Me._Digit_VO_0.BackColor = System.Drawing.Color.Black
        Me._Digit_VO_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_VO_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_VO_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_VO_0.Location = New System.Drawing.Point(41, 22)
        Me._Digit_VO_0.Name = "_Digit_VO_0"
        Me._Digit_VO_0.Size = New System.Drawing.Size(40, 17)
        Me._Digit_VO_0.TabIndex = 26
        Me._Digit_VO_0.Text = "0.0"
        Me._Digit_VO_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Label_VO_Name_0
        '
        Me._Label_VO_Name_0.AutoSize = True
        Me._Label_VO_Name_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_VO_Name_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_VO_Name_0.Location = New System.Drawing.Point(7, 22)
        Me._Label_VO_Name_0.Name = "_Label_VO_Name_0"
        Me._Label_VO_Name_0.RightToLeft = System.Windows.Forms.RightToLeft.No
    End Sub

End Class
End Namespace
