Namespace UniversalConfigTool
Partial Class T_Real
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(T_Real))
        _Digit_MB_10.Size = New System.Drawing.Size(90, 17)
        Me._Digit_MB_10.TabIndex = 221
        Me._Digit_MB_10.Text = "0.0"
        Me._Digit_MB_10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        _Digit_MB_9.BackColor = System.Drawing.Color.Black
        Me._Digit_MB_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MB_9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MB_9.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MB_9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MB_9.Location = New System.Drawing.Point(113, 164)
        Me._Digit_MB_9.Name = "_Digit_MB_9"
        _Digit_MB_9.Size = New System.Drawing.Size(90, 17)
        Me._Digit_MB_9.TabIndex = 219
        Me._Digit_MB_9.Text = "0.0"
        Me._Digit_MB_9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        _Digit_MB_8.BackColor = System.Drawing.Color.Black
        Me._Digit_MB_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MB_8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MB_8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MB_8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MB_8.Location = New System.Drawing.Point(113, 148)
        Me._Digit_MB_8.Name = "_Digit_MB_8"
        _Digit_MB_8.Size = New System.Drawing.Size(90, 17)
        Me._Digit_MB_8.TabIndex = 220
        Me._Digit_MB_8.Text = "0.0"
        Me._Digit_MB_8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        _Digit_MB_7.BackColor = System.Drawing.Color.Black
        Me._Digit_MB_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MB_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MB_7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MB_7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MB_7.Location = New System.Drawing.Point(113, 132)
        Me._Digit_MB_7.Name = "_Digit_MB_7"
        _Digit_MB_7.Size = New System.Drawing.Size(90, 17)
        Me._Digit_MB_7.TabIndex = 218
        Me._Digit_MB_7.Text = "0.0"
        Me._Digit_MB_7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        _Digit_MB_6.BackColor = System.Drawing.Color.Black
        Me._Digit_MB_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MB_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MB_6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MB_6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MB_6.Location = New System.Drawing.Point(113, 116)
        Me._Digit_MB_6.Name = "_Digit_MB_6"
        _Digit_MB_6.Size = New System.Drawing.Size(90, 17)
        Me._Digit_MB_6.TabIndex = 217
        Me._Digit_MB_6.Text = "0.0"
        Me._Digit_MB_6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        _Digit_MB_5.BackColor = System.Drawing.Color.Black
        Me._Digit_MB_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MB_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MB_5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MB_5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MB_5.Location = New System.Drawing.Point(113, 100)
        Me._Digit_MB_5.Name = "_Digit_MB_5"
        _Digit_MB_5.Size = New System.Drawing.Size(90, 17)
        Me._Digit_MB_5.TabIndex = 215
        Me._Digit_MB_5.Text = "0.0"
        Me._Digit_MB_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        _Digit_MB_4.BackColor = System.Drawing.Color.Black
        Me._Digit_MB_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MB_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MB_4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MB_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MB_4.Location = New System.Drawing.Point(113, 84)
        Me._Digit_MB_4.Name = "_Digit_MB_4"
        _Digit_MB_4.Size = New System.Drawing.Size(90, 17)
        Me._Digit_MB_4.TabIndex = 216
        Me._Digit_MB_4.Text = "0.0"
        Me._Digit_MB_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        _Digit_MB_3.BackColor = System.Drawing.Color.Black
        Me._Digit_MB_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MB_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MB_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MB_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MB_3.Location = New System.Drawing.Point(113, 68)
        Me._Digit_MB_3.Name = "_Digit_MB_3"
        _Digit_MB_3.Size = New System.Drawing.Size(90, 17)
        Me._Digit_MB_3.TabIndex = 214
        Me._Digit_MB_3.Text = "0.0"
        Me._Digit_MB_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        _Digit_MB_2.BackColor = System.Drawing.Color.Black
        Me._Digit_MB_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MB_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MB_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MB_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MB_2.Location = New System.Drawing.Point(113, 52)
        Me._Digit_MB_2.Name = "_Digit_MB_2"
        _Digit_MB_2.Size = New System.Drawing.Size(90, 17)
        Me._Digit_MB_2.TabIndex = 213
        Me._Digit_MB_2.Text = "0.0"
        Me._Digit_MB_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        _Digit_MB_1.BackColor = System.Drawing.Color.Black
        Me._Digit_MB_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MB_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MB_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MB_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MB_1.Location = New System.Drawing.Point(113, 36)
        Me._Digit_MB_1.Name = "_Digit_MB_1"
        _Digit_MB_1.Size = New System.Drawing.Size(90, 17)
        Me._Digit_MB_1.TabIndex = 211
        Me._Digit_MB_1.Text = "0.0"
        Me._Digit_MB_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        _Digit_MB_0.BackColor = System.Drawing.Color.Black
        Me._Digit_MB_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MB_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MB_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MB_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MB_0.Location = New System.Drawing.Point(113, 20)
        Me._Digit_MB_0.Name = "_Digit_MB_0"
        _Digit_MB_0.Size = New System.Drawing.Size(90, 17)
        Me._Digit_MB_0.TabIndex = 212
        Me._Digit_MB_0.Text = "0.0"
        Me._Digit_MB_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.TabPage1.Controls.Add(Me.FrameFlags)
        Me.TabPage1.Controls.Add(Me.FrameRMat)
        Me.TabPage1.Controls.Add(Me.FrameCMat)
        Me.TabPage1.ForeColor = System.Drawing.Color.White
        Me.TabPage1.Location = New System.Drawing.Point(4, 4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1103, 302)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "General"
        Me.FrameFlags.BackColor = System.Drawing.Color.Transparent
        Me.FrameFlags.BackgroundImage = CType(resources.GetObject("FrameFlags.BackgroundImage"), System.Drawing.Image)
        Me.FrameFlags.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FrameFlags.Controls.Add(Me._Led_F_16)
        Me.FrameFlags.Controls.Add(Me._Led_F_0)
        Me.FrameFlags.Controls.Add(Me._Led_F_17)
        Me.FrameFlags.Controls.Add(Me._Led_F_1)
        Me.FrameFlags.Controls.Add(Me._Led_F_18)
        Me.FrameFlags.Controls.Add(Me._Led_F_2)
        Me.FrameFlags.Controls.Add(Me._Led_F_19)
        Me.FrameFlags.Controls.Add(Me._Led_F_3)
        Me.FrameFlags.Controls.Add(Me._Led_F_20)
        Me.FrameFlags.Controls.Add(Me._Led_F_4)
        Me.FrameFlags.Controls.Add(Me._Led_F_21)
        Me.FrameFlags.Controls.Add(Me._Led_F_5)
        Me.FrameFlags.Controls.Add(Me._Led_F_23)
        Me.FrameFlags.Controls.Add(Me._Led_F_7)
        Me.FrameFlags.Controls.Add(Me._Led_F_22)
        Me.FrameFlags.Controls.Add(Me._Led_F_6)
        Me.FrameFlags.Controls.Add(Me._Led_F_24)
        Me.FrameFlags.Controls.Add(Me._Led_F_8)
        Me.FrameFlags.Controls.Add(Me._Led_F_25)
        Me.FrameFlags.Controls.Add(Me._Led_F_9)
        Me.FrameFlags.Controls.Add(Me._Led_F_26)
        Me.FrameFlags.Controls.Add(Me._Led_F_10)
        Me.FrameFlags.Controls.Add(Me._Led_F_27)
        Me.FrameFlags.Controls.Add(Me._Led_F_11)
        Me.FrameFlags.Controls.Add(Me._Led_F_28)
        Me.FrameFlags.Controls.Add(Me._Led_F_12)
        Me.FrameFlags.Controls.Add(Me._Led_F_29)
        Me.FrameFlags.Controls.Add(Me._Led_F_30)
        Me.FrameFlags.Controls.Add(Me._Led_F_13)
        Me.FrameFlags.Controls.Add(Me._Led_F_31)
        Me.FrameFlags.Controls.Add(Me._Led_F_14)
        Me.FrameFlags.Controls.Add(Me.LabelF16)
        Me.FrameFlags.Controls.Add(Me._Led_F_15)
        Me.FrameFlags.Controls.Add(Me.LabelF17)
        Me.FrameFlags.Controls.Add(Me._Label4_0)
        Me.FrameFlags.Controls.Add(Me.LabelF18)
        Me.FrameFlags.Controls.Add(Me._Label4_1)
        Me.FrameFlags.Controls.Add(Me.LabelF19)
        Me.FrameFlags.Controls.Add(Me._Label4_2)
        Me.FrameFlags.Controls.Add(Me.LabelF20)
        Me.FrameFlags.Controls.Add(Me._Label4_3)
        Me.FrameFlags.Controls.Add(Me.LabelF21)
        Me.FrameFlags.Controls.Add(Me._Label4_4)
        Me.FrameFlags.Controls.Add(Me.LabelF22)
        Me.FrameFlags.Controls.Add(Me._Label4_5)
        Me.FrameFlags.Controls.Add(Me.LabelF23)
        Me.FrameFlags.Controls.Add(Me._Label4_6)
        Me.FrameFlags.Controls.Add(Me.LabelF24)
        Me.FrameFlags.Controls.Add(Me._Label4_7)
        Me.FrameFlags.Controls.Add(Me.LabelF25)
        Me.FrameFlags.Controls.Add(Me._Label4_8)
        Me.FrameFlags.Controls.Add(Me.LabelF26)
        Me.FrameFlags.Controls.Add(Me._Label4_9)
        Me.FrameFlags.Controls.Add(Me.LabelF27)
        Me.FrameFlags.Controls.Add(Me._Label4_10)
        Me.FrameFlags.Controls.Add(Me.LabelF28)
        Me.FrameFlags.Controls.Add(Me._Label4_11)
        Me.FrameFlags.Controls.Add(Me.LabelF29)
        Me.FrameFlags.Controls.Add(Me._Label4_12)
        Me.FrameFlags.Controls.Add(Me.LabelF30)
        Me.FrameFlags.Controls.Add(Me._Label4_13)
        Me.FrameFlags.Controls.Add(Me.LabelF31)
        Me.FrameFlags.Controls.Add(Me._Label4_14)
        Me.FrameFlags.Controls.Add(Me._Label4_15)
        Me.FrameFlags.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameFlags.ForeColor = System.Drawing.Color.White
        Me.FrameFlags.Location = New System.Drawing.Point(12, 3)
        Me.FrameFlags.Name = "FrameFlags"
        Me.FrameFlags.Padding = New System.Windows.Forms.Padding(0)
        Me.FrameFlags.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrameFlags.Size = New System.Drawing.Size(128, 290)
        Me.FrameFlags.TabIndex = 133
        Me.FrameFlags.TabStop = False
        Me.FrameFlags.Text = "Flags"
        Me._Led_F_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_F_16.Location = New System.Drawing.Point(94, 25)
        Me._Led_F_16.Name = "_Led_F_16"
        Me._Led_F_16.Size = New System.Drawing.Size(20, 8)
        Me._Led_F_16.TabIndex = 121
        Me._Led_F_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_F_0.Location = New System.Drawing.Point(35, 25)
        Me._Led_F_0.Name = "_Led_F_0"
        Me._Led_F_0.Size = New System.Drawing.Size(20, 8)
        Me._Led_F_0.TabIndex = 86
        Me._Led_F_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_F_17.Location = New System.Drawing.Point(94, 41)
        Me._Led_F_17.Name = "_Led_F_17"
        Me._Led_F_17.Size = New System.Drawing.Size(20, 8)
        Me._Led_F_17.TabIndex = 127
        Me._Led_F_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_F_1.Location = New System.Drawing.Point(35, 41)
        Me._Led_F_1.Name = "_Led_F_1"
        Me._Led_F_1.Size = New System.Drawing.Size(20, 8)
        Me._Led_F_1.TabIndex = 86
        Me._Led_F_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_F_18.Location = New System.Drawing.Point(94, 57)
        Me._Led_F_18.Name = "_Led_F_18"
        Me._Led_F_18.Size = New System.Drawing.Size(20, 8)
        Me._Led_F_18.TabIndex = 126
        Me._Led_F_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_F_2.Location = New System.Drawing.Point(35, 57)
        Me._Led_F_2.Name = "_Led_F_2"
        Me._Led_F_2.Size = New System.Drawing.Size(20, 8)
        Me._Led_F_2.TabIndex = 86
        Me._Led_F_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_F_19.Location = New System.Drawing.Point(94, 73)
        Me._Led_F_19.Name = "_Led_F_19"
        Me._Led_F_19.Size = New System.Drawing.Size(20, 8)
        Me._Led_F_19.TabIndex = 125
        Me._Led_F_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_F_3.Location = New System.Drawing.Point(35, 73)
        Me._Led_F_3.Name = "_Led_F_3"
        Me._Led_F_3.Size = New System.Drawing.Size(20, 8)
        Me._Led_F_3.TabIndex = 86
        Me._Led_F_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_F_20.Location = New System.Drawing.Point(94, 89)
        Me._Led_F_20.Name = "_Led_F_20"
        Me._Led_F_20.Size = New System.Drawing.Size(20, 8)
        Me._Led_F_20.TabIndex = 124
        Me._Led_F_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_F_4.Location = New System.Drawing.Point(35, 89)
        Me._Led_F_4.Name = "_Led_F_4"
        Me._Led_F_4.Size = New System.Drawing.Size(20, 8)
        Me._Led_F_4.TabIndex = 86
        Me._Led_F_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_F_21.Location = New System.Drawing.Point(95, 105)
        Me._Led_F_21.Name = "_Led_F_21"
        Me._Led_F_21.Size = New System.Drawing.Size(20, 8)
        Me._Led_F_21.TabIndex = 123
        Me._Led_F_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_F_5.Location = New System.Drawing.Point(35, 105)
        Me._Led_F_5.Name = "_Led_F_5"
        Me._Led_F_5.Size = New System.Drawing.Size(20, 8)
        Me._Led_F_5.TabIndex = 86
        Me._Led_F_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_F_23.Location = New System.Drawing.Point(94, 137)
        Me._Led_F_23.Name = "_Led_F_23"
        Me._Led_F_23.Size = New System.Drawing.Size(20, 8)
        Me._Led_F_23.TabIndex = 122
        Me._Led_F_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_F_7.Location = New System.Drawing.Point(35, 137)
        Me._Led_F_7.Name = "_Led_F_7"
        Me._Led_F_7.Size = New System.Drawing.Size(20, 8)
        Me._Led_F_7.TabIndex = 86
        Me._Led_F_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_F_22.Location = New System.Drawing.Point(94, 121)
        Me._Led_F_22.Name = "_Led_F_22"
        Me._Led_F_22.Size = New System.Drawing.Size(20, 8)
        Me._Led_F_22.TabIndex = 128
        Me._Led_F_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_F_6.Location = New System.Drawing.Point(35, 121)
        Me._Led_F_6.Name = "_Led_F_6"
        Me._Led_F_6.Size = New System.Drawing.Size(20, 8)
        Me._Led_F_6.TabIndex = 86
        Me._Led_F_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_F_24.Location = New System.Drawing.Point(94, 153)
        Me._Led_F_24.Name = "_Led_F_24"
        Me._Led_F_24.Size = New System.Drawing.Size(20, 8)
        Me._Led_F_24.TabIndex = 120
        Me._Led_F_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_F_8.Location = New System.Drawing.Point(35, 153)
        Me._Led_F_8.Name = "_Led_F_8"
        Me._Led_F_8.Size = New System.Drawing.Size(20, 8)
        Me._Led_F_8.TabIndex = 86
        Me._Led_F_25.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_F_25.Location = New System.Drawing.Point(94, 169)
        Me._Led_F_25.Name = "_Led_F_25"
        Me._Led_F_25.Size = New System.Drawing.Size(20, 8)
        Me._Led_F_25.TabIndex = 119
        Me._Led_F_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_F_9.Location = New System.Drawing.Point(35, 169)
        Me._Led_F_9.Name = "_Led_F_9"
        Me._Led_F_9.Size = New System.Drawing.Size(20, 8)
        Me._Led_F_9.TabIndex = 86
        Me._Led_F_26.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_F_26.Location = New System.Drawing.Point(94, 185)
        Me._Led_F_26.Name = "_Led_F_26"
        Me._Led_F_26.Size = New System.Drawing.Size(20, 8)
        Me._Led_F_26.TabIndex = 118
        Me._Led_F_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_F_10.Location = New System.Drawing.Point(35, 185)
        Me._Led_F_10.Name = "_Led_F_10"
        Me._Led_F_10.Size = New System.Drawing.Size(20, 8)
        Me._Led_F_10.TabIndex = 86
        Me._Led_F_27.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_F_27.Location = New System.Drawing.Point(94, 201)
        Me._Led_F_27.Name = "_Led_F_27"
        Me._Led_F_27.Size = New System.Drawing.Size(20, 8)
        Me._Led_F_27.TabIndex = 117
        Me._Led_F_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_F_11.Location = New System.Drawing.Point(35, 201)
        Me._Led_F_11.Name = "_Led_F_11"
        Me._Led_F_11.Size = New System.Drawing.Size(20, 8)
        Me._Led_F_11.TabIndex = 86
        Me._Led_F_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_F_28.Location = New System.Drawing.Point(94, 217)
        Me._Led_F_28.Name = "_Led_F_28"
        Me._Led_F_28.Size = New System.Drawing.Size(20, 8)
        Me._Led_F_28.TabIndex = 116
        Me._Led_F_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_F_12.Location = New System.Drawing.Point(35, 217)
        Me._Led_F_12.Name = "_Led_F_12"
        Me._Led_F_12.Size = New System.Drawing.Size(20, 8)
        Me._Led_F_12.TabIndex = 86
        Me._Led_F_29.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_F_29.Location = New System.Drawing.Point(94, 233)
        Me._Led_F_29.Name = "_Led_F_29"
        Me._Led_F_29.Size = New System.Drawing.Size(20, 8)
        Me._Led_F_29.TabIndex = 115
        Me._Led_F_30.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_F_30.Location = New System.Drawing.Point(94, 249)
        Me._Led_F_30.Name = "_Led_F_30"
        Me._Led_F_30.Size = New System.Drawing.Size(20, 8)
        Me._Led_F_30.TabIndex = 145
        Me._Led_F_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_F_13.Location = New System.Drawing.Point(35, 233)
        Me._Led_F_13.Name = "_Led_F_13"
        Me._Led_F_13.Size = New System.Drawing.Size(20, 8)
        Me._Led_F_13.TabIndex = 86
        Me._Led_F_31.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_F_31.Location = New System.Drawing.Point(94, 265)
        Me._Led_F_31.Name = "_Led_F_31"
        Me._Led_F_31.Size = New System.Drawing.Size(20, 8)
        Me._Led_F_31.TabIndex = 114
        Me._Led_F_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_F_14.Location = New System.Drawing.Point(35, 249)
        Me._Led_F_14.Name = "_Led_F_14"
        Me._Led_F_14.Size = New System.Drawing.Size(20, 8)
        Me._Led_F_14.TabIndex = 113
        Me.LabelF16.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelF16.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelF16.Location = New System.Drawing.Point(67, 22)
        Me.LabelF16.Name = "LabelF16"
        Me.LabelF16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelF16.Size = New System.Drawing.Size(26, 15)
        Me.LabelF16.TabIndex = 144
        Me.LabelF16.Text = "F16"
        Me._Led_F_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_F_15.Location = New System.Drawing.Point(35, 265)
        Me._Led_F_15.Name = "_Led_F_15"
        Me._Led_F_15.Size = New System.Drawing.Size(20, 8)
        Me._Led_F_15.TabIndex = 85
        Me.LabelF17.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelF17.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelF17.Location = New System.Drawing.Point(67, 38)
        Me.LabelF17.Name = "LabelF17"
        Me.LabelF17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelF17.Size = New System.Drawing.Size(26, 15)
        Me.LabelF17.TabIndex = 143
        Me.LabelF17.Text = "F17"
        Me._Label4_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_0.Location = New System.Drawing.Point(8, 22)
        Me._Label4_0.Name = "_Label4_0"
        Me._Label4_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_0.Size = New System.Drawing.Size(26, 15)
        Me._Label4_0.TabIndex = 112
        Me._Label4_0.Text = "F0"
        Me.LabelF18.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelF18.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelF18.Location = New System.Drawing.Point(67, 54)
        Me.LabelF18.Name = "LabelF18"
        Me.LabelF18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelF18.Size = New System.Drawing.Size(26, 15)
        Me.LabelF18.TabIndex = 142
        Me.LabelF18.Text = "F18"
        Me._Label4_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_1.Location = New System.Drawing.Point(8, 38)
        Me._Label4_1.Name = "_Label4_1"
        Me._Label4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_1.Size = New System.Drawing.Size(26, 15)
        Me._Label4_1.TabIndex = 111
        Me._Label4_1.Text = "F1"
        Me.LabelF19.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelF19.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelF19.Location = New System.Drawing.Point(67, 70)
        Me.LabelF19.Name = "LabelF19"
        Me.LabelF19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelF19.Size = New System.Drawing.Size(26, 15)
        Me.LabelF19.TabIndex = 141
        Me.LabelF19.Text = "F19"
        Me._Label4_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_2.Location = New System.Drawing.Point(8, 54)
        Me._Label4_2.Name = "_Label4_2"
        Me._Label4_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_2.Size = New System.Drawing.Size(26, 15)
        Me._Label4_2.TabIndex = 110
        Me._Label4_2.Text = "F2"
        Me.LabelF20.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelF20.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelF20.Location = New System.Drawing.Point(67, 86)
        Me.LabelF20.Name = "LabelF20"
        Me.LabelF20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelF20.Size = New System.Drawing.Size(26, 15)
        Me.LabelF20.TabIndex = 140
        Me.LabelF20.Text = "F20"
        Me._Label4_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_3.Location = New System.Drawing.Point(8, 70)
        Me._Label4_3.Name = "_Label4_3"
        Me._Label4_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_3.Size = New System.Drawing.Size(26, 15)
        Me._Label4_3.TabIndex = 109
        Me._Label4_3.Text = "F3"
        Me.LabelF21.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelF21.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelF21.Location = New System.Drawing.Point(67, 102)
        Me.LabelF21.Name = "LabelF21"
        Me.LabelF21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelF21.Size = New System.Drawing.Size(26, 15)
        Me.LabelF21.TabIndex = 139
        Me.LabelF21.Text = "F21"
        Me._Label4_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_4.Location = New System.Drawing.Point(8, 86)
        Me._Label4_4.Name = "_Label4_4"
        Me._Label4_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_4.Size = New System.Drawing.Size(26, 15)
        Me._Label4_4.TabIndex = 108
        Me._Label4_4.Text = "F4"
        Me.LabelF22.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelF22.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelF22.Location = New System.Drawing.Point(67, 118)
        Me.LabelF22.Name = "LabelF22"
        Me.LabelF22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelF22.Size = New System.Drawing.Size(26, 15)
        Me.LabelF22.TabIndex = 138
        Me.LabelF22.Text = "F22"
        Me._Label4_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_5.Location = New System.Drawing.Point(8, 102)
        Me._Label4_5.Name = "_Label4_5"
        Me._Label4_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_5.Size = New System.Drawing.Size(26, 15)
        Me._Label4_5.TabIndex = 107
        Me._Label4_5.Text = "F5"
        Me.LabelF23.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelF23.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelF23.Location = New System.Drawing.Point(67, 134)
        Me.LabelF23.Name = "LabelF23"
        Me.LabelF23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelF23.Size = New System.Drawing.Size(26, 15)
        Me.LabelF23.TabIndex = 137
        Me.LabelF23.Text = "F23"
        Me._Label4_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_6.Location = New System.Drawing.Point(8, 118)
        Me._Label4_6.Name = "_Label4_6"
        Me._Label4_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_6.Size = New System.Drawing.Size(26, 15)
        Me._Label4_6.TabIndex = 106
        Me._Label4_6.Text = "F6"
        Me.LabelF24.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelF24.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelF24.Location = New System.Drawing.Point(67, 150)
        Me.LabelF24.Name = "LabelF24"
        Me.LabelF24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelF24.Size = New System.Drawing.Size(26, 15)
        Me.LabelF24.TabIndex = 136
        Me.LabelF24.Text = "F24"
        Me._Label4_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_7.Location = New System.Drawing.Point(8, 134)
        Me._Label4_7.Name = "_Label4_7"
        Me._Label4_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_7.Size = New System.Drawing.Size(26, 15)
        Me._Label4_7.TabIndex = 105
        Me._Label4_7.Text = "F7"
        Me.LabelF25.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelF25.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelF25.Location = New System.Drawing.Point(67, 166)
        Me.LabelF25.Name = "LabelF25"
        Me.LabelF25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelF25.Size = New System.Drawing.Size(26, 15)
        Me.LabelF25.TabIndex = 135
        Me.LabelF25.Text = "F25"
        Me._Label4_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_8.Location = New System.Drawing.Point(8, 150)
        Me._Label4_8.Name = "_Label4_8"
        Me._Label4_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_8.Size = New System.Drawing.Size(26, 15)
        Me._Label4_8.TabIndex = 104
        Me._Label4_8.Text = "F8"
        Me.LabelF26.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelF26.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelF26.Location = New System.Drawing.Point(67, 182)
        Me.LabelF26.Name = "LabelF26"
        Me.LabelF26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelF26.Size = New System.Drawing.Size(26, 15)
        Me.LabelF26.TabIndex = 134
        Me.LabelF26.Text = "F26"
        Me._Label4_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_9.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_9.Location = New System.Drawing.Point(8, 166)
        Me._Label4_9.Name = "_Label4_9"
        Me._Label4_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_9.Size = New System.Drawing.Size(26, 15)
        Me._Label4_9.TabIndex = 103
        Me._Label4_9.Text = "F9"
        Me.LabelF27.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelF27.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelF27.Location = New System.Drawing.Point(67, 198)
        Me.LabelF27.Name = "LabelF27"
        Me.LabelF27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelF27.Size = New System.Drawing.Size(26, 15)
        Me.LabelF27.TabIndex = 133
        Me.LabelF27.Text = "F27"
        Me._Label4_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_10.Location = New System.Drawing.Point(8, 182)
        Me._Label4_10.Name = "_Label4_10"
        Me._Label4_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_10.Size = New System.Drawing.Size(26, 15)
        Me._Label4_10.TabIndex = 102
        Me._Label4_10.Text = "F10"
        Me.LabelF28.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelF28.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelF28.Location = New System.Drawing.Point(67, 214)
        Me.LabelF28.Name = "LabelF28"
        Me.LabelF28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelF28.Size = New System.Drawing.Size(26, 15)
        Me.LabelF28.TabIndex = 132
        Me.LabelF28.Text = "F28"
        Me._Label4_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_11.Location = New System.Drawing.Point(8, 198)
        Me._Label4_11.Name = "_Label4_11"
        Me._Label4_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_11.Size = New System.Drawing.Size(26, 15)
        Me._Label4_11.TabIndex = 101
        Me._Label4_11.Text = "F11"
        Me.LabelF29.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelF29.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelF29.Location = New System.Drawing.Point(67, 230)
        Me.LabelF29.Name = "LabelF29"
        Me.LabelF29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelF29.Size = New System.Drawing.Size(26, 15)
        Me.LabelF29.TabIndex = 131
        Me.LabelF29.Text = "F29"
        Me._Label4_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_12.Location = New System.Drawing.Point(8, 214)
        Me._Label4_12.Name = "_Label4_12"
        Me._Label4_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_12.Size = New System.Drawing.Size(26, 15)
        Me._Label4_12.TabIndex = 100
        Me._Label4_12.Text = "F12"
        Me.LabelF30.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelF30.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelF30.Location = New System.Drawing.Point(67, 246)
        Me.LabelF30.Name = "LabelF30"
        Me.LabelF30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelF30.Size = New System.Drawing.Size(26, 15)
        Me.LabelF30.TabIndex = 130
        Me.LabelF30.Text = "F30"
        Me._Label4_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_13.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_13.Location = New System.Drawing.Point(8, 230)
        Me._Label4_13.Name = "_Label4_13"
        Me._Label4_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_13.Size = New System.Drawing.Size(26, 15)
        Me._Label4_13.TabIndex = 99
        Me._Label4_13.Text = "F13"
        Me.LabelF31.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelF31.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelF31.Location = New System.Drawing.Point(67, 262)
        Me.LabelF31.Name = "LabelF31"
        Me.LabelF31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelF31.Size = New System.Drawing.Size(26, 15)
        Me.LabelF31.TabIndex = 129
        Me.LabelF31.Text = "F31"
        Me._Label4_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_14.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_14.Location = New System.Drawing.Point(8, 246)
        Me._Label4_14.Name = "_Label4_14"
        Me._Label4_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_14.Size = New System.Drawing.Size(26, 15)
        Me._Label4_14.TabIndex = 98
        Me._Label4_14.Text = "F14"
        Me._Label4_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_15.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_15.Location = New System.Drawing.Point(8, 262)
        Me._Label4_15.Name = "_Label4_15"
        Me._Label4_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_15.Size = New System.Drawing.Size(26, 15)
        Me._Label4_15.TabIndex = 97
        Me._Label4_15.Text = "F15"
        Me.FrameRMat.BackColor = System.Drawing.Color.Transparent
        Me.FrameRMat.BackgroundImage = CType(resources.GetObject("FrameRMat.BackgroundImage"), System.Drawing.Image)
        Me.FrameRMat.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FrameRMat.Controls.Add(Me._Digit_RMAT_31)
        Me.FrameRMat.Controls.Add(Me._Label_RMAT_Name_31)
        Me.FrameRMat.Controls.Add(Me._Digit_RMAT_30)
        Me.FrameRMat.Controls.Add(Me._Label_RMAT_Name_30)
        Me.FrameRMat.Controls.Add(Me._Digit_RMAT_29)
        Me.FrameRMat.Controls.Add(Me._Label_RMAT_Name_29)
        Me.FrameRMat.Controls.Add(Me._Digit_RMAT_28)
        Me.FrameRMat.Controls.Add(Me._Label_RMAT_Name_28)
        Me.FrameRMat.Controls.Add(Me._Digit_RMAT_27)
        Me.FrameRMat.Controls.Add(Me._Label_RMAT_Name_27)
        Me.FrameRMat.Controls.Add(Me._Digit_RMAT_26)
        Me.FrameRMat.Controls.Add(Me._Label_RMAT_Name_26)
        Me.FrameRMat.Controls.Add(Me._Digit_RMAT_25)
        Me.FrameRMat.Controls.Add(Me._Label_RMAT_Name_25)
        Me.FrameRMat.Controls.Add(Me._Digit_RMAT_24)
        Me.FrameRMat.Controls.Add(Me._Label_RMAT_Name_24)
        Me.FrameRMat.Controls.Add(Me._Digit_RMAT_23)
        Me.FrameRMat.Controls.Add(Me._Label_RMAT_Name_23)
        Me.FrameRMat.Controls.Add(Me._Digit_RMAT_22)
        Me.FrameRMat.Controls.Add(Me._Label_RMAT_Name_22)
        Me.FrameRMat.Controls.Add(Me._Digit_RMAT_21)
        Me.FrameRMat.Controls.Add(Me._Label_RMAT_Name_21)
        Me.FrameRMat.Controls.Add(Me._Digit_RMAT_20)
        Me.FrameRMat.Controls.Add(Me._Label_RMAT_Name_20)
        Me.FrameRMat.Controls.Add(Me._Digit_RMAT_19)
        Me.FrameRMat.Controls.Add(Me._Label_RMAT_Name_19)
        Me.FrameRMat.Controls.Add(Me._Digit_RMAT_18)
        Me.FrameRMat.Controls.Add(Me._Label_RMAT_Name_18)
        Me.FrameRMat.Controls.Add(Me._Digit_RMAT_17)
        Me.FrameRMat.Controls.Add(Me._Label_RMAT_Name_17)
        Me.FrameRMat.Controls.Add(Me._Digit_RMAT_16)
        Me.FrameRMat.Controls.Add(Me._Label_RMAT_Name_16)
        Me.FrameRMat.Controls.Add(Me._Digit_RMAT_15)
        Me.FrameRMat.Controls.Add(Me._Digit_RMAT_14)
        Me.FrameRMat.Controls.Add(Me._Digit_RMAT_13)
        Me.FrameRMat.Controls.Add(Me._Digit_RMAT_12)
        Me.FrameRMat.Controls.Add(Me._Digit_RMAT_11)
        Me.FrameRMat.Controls.Add(Me._Digit_RMAT_10)
        Me.FrameRMat.Controls.Add(Me._Digit_RMAT_9)
        Me.FrameRMat.Controls.Add(Me._Digit_RMAT_8)
        Me.FrameRMat.Controls.Add(Me._Digit_RMAT_7)
        Me.FrameRMat.Controls.Add(Me._Digit_RMAT_6)
        Me.FrameRMat.Controls.Add(Me._Digit_RMAT_5)
        Me.FrameRMat.Controls.Add(Me._Digit_RMAT_4)
        Me.FrameRMat.Controls.Add(Me._Digit_RMAT_3)
        Me.FrameRMat.Controls.Add(Me._Digit_RMAT_2)
        Me.FrameRMat.Controls.Add(Me._Digit_RMAT_1)
        Me.FrameRMat.Controls.Add(Me._Digit_RMAT_0)
        Me.FrameRMat.Controls.Add(Me._Label_RMAT_Name_0)
        Me.FrameRMat.Controls.Add(Me._Label_RMAT_Name_1)
        Me.FrameRMat.Controls.Add(Me._Label_RMAT_Name_2)
        Me.FrameRMat.Controls.Add(Me._Label_RMAT_Name_3)
        Me.FrameRMat.Controls.Add(Me._Label_RMAT_Name_4)
        Me.FrameRMat.Controls.Add(Me._Label_RMAT_Name_5)
        Me.FrameRMat.Controls.Add(Me._Label_RMAT_Name_6)
        Me.FrameRMat.Controls.Add(Me._Label_RMAT_Name_7)
        Me.FrameRMat.Controls.Add(Me._Label_RMAT_Name_8)
        Me.FrameRMat.Controls.Add(Me._Label_RMAT_Name_9)
        Me.FrameRMat.Controls.Add(Me._Label_RMAT_Name_10)
        Me.FrameRMat.Controls.Add(Me._Label_RMAT_Name_11)
        Me.FrameRMat.Controls.Add(Me._Label_RMAT_Name_12)
        Me.FrameRMat.Controls.Add(Me._Label_RMAT_Name_13)
        Me.FrameRMat.Controls.Add(Me._Label_RMAT_Name_14)
        Me.FrameRMat.Controls.Add(Me._Label_RMAT_Name_15)
        Me.FrameRMat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameRMat.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameRMat.ForeColor = System.Drawing.Color.White
        Me.FrameRMat.Location = New System.Drawing.Point(151, 3)
        Me.FrameRMat.Name = "FrameRMat"
        Me.FrameRMat.Size = New System.Drawing.Size(382, 290)
        Me.FrameRMat.TabIndex = 132
        Me.FrameRMat.TabStop = False
        Me.FrameRMat.Text = "Registros matemáticos"
        Me._Digit_RMAT_31.BackColor = System.Drawing.Color.Black
        Me._Digit_RMAT_31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_RMAT_31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_RMAT_31.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_RMAT_31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_RMAT_31.Location = New System.Drawing.Point(234, 260)
        Me._Digit_RMAT_31.Name = "_Digit_RMAT_31"
        Me._Digit_RMAT_31.Size = New System.Drawing.Size(130, 17)
        Me._Digit_RMAT_31.TabIndex = 322
        Me._Digit_RMAT_31.Text = "0.0"
        Me._Digit_RMAT_31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me._Label_RMAT_Name_31.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_RMAT_Name_31.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_RMAT_Name_31.Location = New System.Drawing.Point(200, 260)
        Me._Label_RMAT_Name_31.Name = "_Label_RMAT_Name_31"
        Me._Label_RMAT_Name_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_RMAT_Name_31.Size = New System.Drawing.Size(33, 17)
        Me._Label_RMAT_Name_31.TabIndex = 321
        Me._Label_RMAT_Name_31.Text = "M31:"
        Me._Label_RMAT_Name_31.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._Digit_RMAT_30.BackColor = System.Drawing.Color.Black
        Me._Digit_RMAT_30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_RMAT_30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_RMAT_30.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub
End Class
End Namespace
