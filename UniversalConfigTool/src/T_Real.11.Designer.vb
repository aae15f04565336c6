Namespace UniversalConfigTool
Partial Class T_Real
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart11()
        Me.FrameCMat.Controls.Add(Me._Label_MAT_Name_0)
        Me.FrameCMat.Controls.Add(Me._Label_MAT_Name_1)
        Me.FrameCMat.Controls.Add(Me._Label_MAT_Name_2)
        Me.FrameCMat.Controls.Add(Me._Label_MAT_Name_3)
        Me.FrameCMat.Controls.Add(Me._Label_MAT_Name_4)
        Me.FrameCMat.Controls.Add(Me._Label_MAT_Name_5)
        Me.FrameCMat.Controls.Add(Me._Label_MAT_Name_6)
        Me.FrameCMat.Controls.Add(Me._Label_MAT_Name_7)
        Me.FrameCMat.Controls.Add(Me._Label_MAT_Name_8)
        Me.FrameCMat.Controls.Add(Me._Label_MAT_Name_9)
        Me.FrameCMat.Controls.Add(Me._Label_MAT_Name_10)
        Me.FrameCMat.Controls.Add(Me._Label_MAT_Name_11)
        Me.FrameCMat.Controls.Add(Me._Label_MAT_Name_12)
        Me.FrameCMat.Controls.Add(Me._Label_MAT_Name_13)
        Me.FrameCMat.Controls.Add(Me._Label_MAT_Name_14)
        Me.FrameCMat.Controls.Add(Me._Label_MAT_Name_15)
        Me.FrameCMat.Controls.Add(Me._Label_MAT_Unit_0)
        Me.FrameCMat.Controls.Add(Me._Label_MAT_Unit_1)
        Me.FrameCMat.Controls.Add(Me._Label_MAT_Unit_2)
        Me.FrameCMat.Controls.Add(Me._Label_MAT_Unit_3)
        Me.FrameCMat.Controls.Add(Me._Label_MAT_Unit_4)
        Me.FrameCMat.Controls.Add(Me._Label_MAT_Unit_5)
        Me.FrameCMat.Controls.Add(Me._Label_MAT_Unit_6)
        Me.FrameCMat.Controls.Add(Me._Label_MAT_Unit_7)
        Me.FrameCMat.Controls.Add(Me._Label_MAT_Unit_8)
        Me.FrameCMat.Controls.Add(Me._Label_MAT_Unit_9)
        Me.FrameCMat.Controls.Add(Me._Label_MAT_Unit_10)
        Me.FrameCMat.Controls.Add(Me._Label_MAT_Unit_11)
        Me.FrameCMat.Controls.Add(Me._Label_MAT_Unit_12)
        Me.FrameCMat.Controls.Add(Me._Label_MAT_Unit_13)
        Me.FrameCMat.Controls.Add(Me._Label_MAT_Unit_14)
        Me.FrameCMat.Controls.Add(Me._Label_MAT_Unit_15)
        Me.FrameCMat.Controls.Add(Me._Digit_MAT_14)
        Me.FrameCMat.Controls.Add(Me._Digit_MAT_13)
        Me.FrameCMat.Controls.Add(Me._Digit_MAT_12)
        Me.FrameCMat.Controls.Add(Me._Digit_MAT_11)
        Me.FrameCMat.Controls.Add(Me._Digit_MAT_10)
        Me.FrameCMat.Controls.Add(Me._Digit_MAT_9)
        Me.FrameCMat.Controls.Add(Me._Digit_MAT_8)
        Me.FrameCMat.Controls.Add(Me._Digit_MAT_7)
        Me.FrameCMat.Controls.Add(Me._Digit_MAT_6)
        Me.FrameCMat.Controls.Add(Me._Digit_MAT_5)
        Me.FrameCMat.Controls.Add(Me._Digit_MAT_4)
        Me.FrameCMat.Controls.Add(Me._Digit_MAT_3)
        Me.FrameCMat.Controls.Add(Me._Digit_MAT_2)
        Me.FrameCMat.Controls.Add(Me._Digit_MAT_1)
        Me.FrameCMat.Controls.Add(Me._Digit_MAT_0)
        Me.FrameCMat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FrameCMat.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameCMat.ForeColor = System.Drawing.Color.White
        Me.FrameCMat.Location = New System.Drawing.Point(544, 3)
        Me.FrameCMat.Name = "FrameCMat"
        Me.FrameCMat.Padding = New System.Windows.Forms.Padding(0)
        Me.FrameCMat.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrameCMat.Size = New System.Drawing.Size(547, 290)
        Me.FrameCMat.TabIndex = 131
        Me.FrameCMat.TabStop = False
        Me.FrameCMat.Text = "Canales matemáticos"
        '
        '_Digit_MAT_31
        '
        Me._Digit_MAT_31.BackColor = System.Drawing.Color.Black
        Me._Digit_MAT_31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MAT_31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MAT_31.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MAT_31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MAT_31.Location = New System.Drawing.Point(391, 260)
        Me._Digit_MAT_31.Name = "_Digit_MAT_31"
        Me._Digit_MAT_31.Size = New System.Drawing.Size(90, 17)
        Me._Digit_MAT_31.TabIndex = 274
        Me._Digit_MAT_31.Text = "0.0"
        Me._Digit_MAT_31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Label_MAT_Name_16
        '
        Me._Label_MAT_Name_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Name_16.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MAT_Name_16.Location = New System.Drawing.Point(280, 20)
        Me._Label_MAT_Name_16.Name = "_Label_MAT_Name_16"
        Me._Label_MAT_Name_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Name_16.Size = New System.Drawing.Size(110, 17)
        Me._Label_MAT_Name_16.TabIndex = 258
        Me._Label_MAT_Name_16.Text = "MATH 16:"
        Me._Label_MAT_Name_16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MAT_Name_17
        '
        Me._Label_MAT_Name_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Name_17.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MAT_Name_17.Location = New System.Drawing.Point(280, 36)
        Me._Label_MAT_Name_17.Name = "_Label_MAT_Name_17"
        Me._Label_MAT_Name_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Name_17.Size = New System.Drawing.Size(110, 17)
        Me._Label_MAT_Name_17.TabIndex = 257
        Me._Label_MAT_Name_17.Text = "MATH 17:"
        Me._Label_MAT_Name_17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MAT_Name_18
        '
        Me._Label_MAT_Name_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Name_18.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MAT_Name_18.Location = New System.Drawing.Point(280, 52)
        Me._Label_MAT_Name_18.Name = "_Label_MAT_Name_18"
        Me._Label_MAT_Name_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Name_18.Size = New System.Drawing.Size(110, 17)
        Me._Label_MAT_Name_18.TabIndex = 256
        Me._Label_MAT_Name_18.Text = "MATH 18:"
        Me._Label_MAT_Name_18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MAT_Name_19
        '
        Me._Label_MAT_Name_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Name_19.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MAT_Name_19.Location = New System.Drawing.Point(280, 68)
        Me._Label_MAT_Name_19.Name = "_Label_MAT_Name_19"
        Me._Label_MAT_Name_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Name_19.Size = New System.Drawing.Size(110, 17)
        Me._Label_MAT_Name_19.TabIndex = 255
        Me._Label_MAT_Name_19.Text = "MATH 19:"
        Me._Label_MAT_Name_19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MAT_Name_20
        '
        Me._Label_MAT_Name_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Name_20.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MAT_Name_20.Location = New System.Drawing.Point(280, 84)
        Me._Label_MAT_Name_20.Name = "_Label_MAT_Name_20"
        Me._Label_MAT_Name_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Name_20.Size = New System.Drawing.Size(110, 17)
        Me._Label_MAT_Name_20.TabIndex = 254
        Me._Label_MAT_Name_20.Text = "MATH 20:"
        Me._Label_MAT_Name_20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MAT_Name_21
        '
        Me._Label_MAT_Name_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Name_21.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MAT_Name_21.Location = New System.Drawing.Point(280, 100)
        Me._Label_MAT_Name_21.Name = "_Label_MAT_Name_21"
        Me._Label_MAT_Name_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Name_21.Size = New System.Drawing.Size(110, 17)
        Me._Label_MAT_Name_21.TabIndex = 253
        Me._Label_MAT_Name_21.Text = "MATH 21:"
        Me._Label_MAT_Name_21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MAT_Name_22
        '
        Me._Label_MAT_Name_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Name_22.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MAT_Name_22.Location = New System.Drawing.Point(280, 116)
        Me._Label_MAT_Name_22.Name = "_Label_MAT_Name_22"
        Me._Label_MAT_Name_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Name_22.Size = New System.Drawing.Size(110, 17)
        Me._Label_MAT_Name_22.TabIndex = 252
        Me._Label_MAT_Name_22.Text = "MATH 22:"
        Me._Label_MAT_Name_22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MAT_Name_23
        '
        Me._Label_MAT_Name_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Name_23.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MAT_Name_23.Location = New System.Drawing.Point(280, 132)
        Me._Label_MAT_Name_23.Name = "_Label_MAT_Name_23"
        Me._Label_MAT_Name_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Name_23.Size = New System.Drawing.Size(110, 17)
        Me._Label_MAT_Name_23.TabIndex = 251
        Me._Label_MAT_Name_23.Text = "MATH 23:"
        Me._Label_MAT_Name_23.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MAT_Name_24
        '
        Me._Label_MAT_Name_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Name_24.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MAT_Name_24.Location = New System.Drawing.Point(280, 148)
        Me._Label_MAT_Name_24.Name = "_Label_MAT_Name_24"
        Me._Label_MAT_Name_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Name_24.Size = New System.Drawing.Size(110, 17)
        Me._Label_MAT_Name_24.TabIndex = 250
        Me._Label_MAT_Name_24.Text = "MATH 24:"
        Me._Label_MAT_Name_24.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MAT_Name_25
        '
        Me._Label_MAT_Name_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Name_25.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MAT_Name_25.Location = New System.Drawing.Point(280, 164)
        Me._Label_MAT_Name_25.Name = "_Label_MAT_Name_25"
        Me._Label_MAT_Name_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Name_25.Size = New System.Drawing.Size(110, 17)
        Me._Label_MAT_Name_25.TabIndex = 249
        Me._Label_MAT_Name_25.Text = "MATH 25:"
        Me._Label_MAT_Name_25.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MAT_Name_26
        '
        Me._Label_MAT_Name_26.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Name_26.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MAT_Name_26.Location = New System.Drawing.Point(280, 180)
        Me._Label_MAT_Name_26.Name = "_Label_MAT_Name_26"
        Me._Label_MAT_Name_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Name_26.Size = New System.Drawing.Size(110, 17)
        Me._Label_MAT_Name_26.TabIndex = 248
        Me._Label_MAT_Name_26.Text = "MATH 26:"
        Me._Label_MAT_Name_26.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MAT_Name_27
        '
        Me._Label_MAT_Name_27.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Name_27.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MAT_Name_27.Location = New System.Drawing.Point(280, 196)
        Me._Label_MAT_Name_27.Name = "_Label_MAT_Name_27"
        Me._Label_MAT_Name_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Name_27.Size = New System.Drawing.Size(110, 17)
        Me._Label_MAT_Name_27.TabIndex = 247
        Me._Label_MAT_Name_27.Text = "MATH 27:"
        Me._Label_MAT_Name_27.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MAT_Name_28
        '
        Me._Label_MAT_Name_28.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Name_28.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MAT_Name_28.Location = New System.Drawing.Point(280, 212)
        Me._Label_MAT_Name_28.Name = "_Label_MAT_Name_28"
        Me._Label_MAT_Name_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Name_28.Size = New System.Drawing.Size(110, 17)
        Me._Label_MAT_Name_28.TabIndex = 246
        Me._Label_MAT_Name_28.Text = "MATH 28:"
        Me._Label_MAT_Name_28.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MAT_Name_29
        '
        Me._Label_MAT_Name_29.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Name_29.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MAT_Name_29.Location = New System.Drawing.Point(280, 228)
        Me._Label_MAT_Name_29.Name = "_Label_MAT_Name_29"
        Me._Label_MAT_Name_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Name_29.Size = New System.Drawing.Size(110, 17)
        Me._Label_MAT_Name_29.TabIndex = 245
        Me._Label_MAT_Name_29.Text = "MATH 29:"
        Me._Label_MAT_Name_29.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MAT_Name_30
        '
        Me._Label_MAT_Name_30.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Name_30.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MAT_Name_30.Location = New System.Drawing.Point(280, 244)
        Me._Label_MAT_Name_30.Name = "_Label_MAT_Name_30"
        Me._Label_MAT_Name_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Name_30.Size = New System.Drawing.Size(110, 17)
        Me._Label_MAT_Name_30.TabIndex = 244
        Me._Label_MAT_Name_30.Text = "MATH 30:"
        Me._Label_MAT_Name_30.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MAT_Name_31
        '
        Me._Label_MAT_Name_31.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Name_31.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MAT_Name_31.Location = New System.Drawing.Point(280, 260)
        Me._Label_MAT_Name_31.Name = "_Label_MAT_Name_31"
        Me._Label_MAT_Name_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Name_31.Size = New System.Drawing.Size(110, 17)
        Me._Label_MAT_Name_31.TabIndex = 243
        Me._Label_MAT_Name_31.Text = "MATH 31:"
        Me._Label_MAT_Name_31.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MAT_Unit_16
        '
        Me._Label_MAT_Unit_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Unit_16.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MAT_Unit_16.Location = New System.Drawing.Point(482, 20)
        Me._Label_MAT_Unit_16.Name = "_Label_MAT_Unit_16"
        Me._Label_MAT_Unit_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Unit_16.Size = New System.Drawing.Size(60, 17)
        Me._Label_MAT_Unit_16.TabIndex = 242
        '
        '_Label_MAT_Unit_17
        '
        Me._Label_MAT_Unit_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Unit_17.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MAT_Unit_17.Location = New System.Drawing.Point(482, 36)
        Me._Label_MAT_Unit_17.Name = "_Label_MAT_Unit_17"
        Me._Label_MAT_Unit_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Unit_17.Size = New System.Drawing.Size(60, 17)
        Me._Label_MAT_Unit_17.TabIndex = 241
        '
        '_Label_MAT_Unit_18
        '
        Me._Label_MAT_Unit_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Unit_18.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MAT_Unit_18.Location = New System.Drawing.Point(482, 52)
        Me._Label_MAT_Unit_18.Name = "_Label_MAT_Unit_18"
        Me._Label_MAT_Unit_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Unit_18.Size = New System.Drawing.Size(60, 17)
        Me._Label_MAT_Unit_18.TabIndex = 240
        '
        '_Label_MAT_Unit_19
        '
        Me._Label_MAT_Unit_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Unit_19.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MAT_Unit_19.Location = New System.Drawing.Point(482, 68)
        Me._Label_MAT_Unit_19.Name = "_Label_MAT_Unit_19"
        Me._Label_MAT_Unit_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Unit_19.Size = New System.Drawing.Size(60, 17)
        Me._Label_MAT_Unit_19.TabIndex = 239
        '
        '_Label_MAT_Unit_20
        '
        Me._Label_MAT_Unit_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Unit_20.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MAT_Unit_20.Location = New System.Drawing.Point(482, 84)
        Me._Label_MAT_Unit_20.Name = "_Label_MAT_Unit_20"
        Me._Label_MAT_Unit_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Unit_20.Size = New System.Drawing.Size(60, 17)
        Me._Label_MAT_Unit_20.TabIndex = 238
        '
        '_Label_MAT_Unit_21
        '
        Me._Label_MAT_Unit_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Unit_21.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MAT_Unit_21.Location = New System.Drawing.Point(482, 100)
        Me._Label_MAT_Unit_21.Name = "_Label_MAT_Unit_21"
        Me._Label_MAT_Unit_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Unit_21.Size = New System.Drawing.Size(60, 17)
        Me._Label_MAT_Unit_21.TabIndex = 237
        '
        '_Label_MAT_Unit_22
        '
        Me._Label_MAT_Unit_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Unit_22.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MAT_Unit_22.Location = New System.Drawing.Point(482, 116)
        Me._Label_MAT_Unit_22.Name = "_Label_MAT_Unit_22"
        Me._Label_MAT_Unit_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Unit_22.Size = New System.Drawing.Size(60, 17)
        Me._Label_MAT_Unit_22.TabIndex = 236
        '
        '_Label_MAT_Unit_23
        '
        Me._Label_MAT_Unit_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Unit_23.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MAT_Unit_23.Location = New System.Drawing.Point(482, 132)
        Me._Label_MAT_Unit_23.Name = "_Label_MAT_Unit_23"
        Me._Label_MAT_Unit_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Unit_23.Size = New System.Drawing.Size(60, 17)
        Me._Label_MAT_Unit_23.TabIndex = 235
        '
        '_Label_MAT_Unit_24
        '
        Me._Label_MAT_Unit_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Unit_24.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MAT_Unit_24.Location = New System.Drawing.Point(482, 148)
        Me._Label_MAT_Unit_24.Name = "_Label_MAT_Unit_24"
        Me._Label_MAT_Unit_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Unit_24.Size = New System.Drawing.Size(60, 17)
        Me._Label_MAT_Unit_24.TabIndex = 234
        '
        '_Label_MAT_Unit_25
        '
        Me._Label_MAT_Unit_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Unit_25.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MAT_Unit_25.Location = New System.Drawing.Point(482, 164)
        Me._Label_MAT_Unit_25.Name = "_Label_MAT_Unit_25"
        Me._Label_MAT_Unit_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Unit_25.Size = New System.Drawing.Size(60, 17)
        Me._Label_MAT_Unit_25.TabIndex = 233
        '
        '_Label_MAT_Unit_26
        '
        Me._Label_MAT_Unit_26.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Unit_26.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MAT_Unit_26.Location = New System.Drawing.Point(482, 180)
        Me._Label_MAT_Unit_26.Name = "_Label_MAT_Unit_26"
        Me._Label_MAT_Unit_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Unit_26.Size = New System.Drawing.Size(60, 17)
        Me._Label_MAT_Unit_26.TabIndex = 232
        '
        '_Label_MAT_Unit_27
        '
        Me._Label_MAT_Unit_27.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Unit_27.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MAT_Unit_27.Location = New System.Drawing.Point(482, 196)
        Me._Label_MAT_Unit_27.Name = "_Label_MAT_Unit_27"
        Me._Label_MAT_Unit_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Unit_27.Size = New System.Drawing.Size(60, 17)
        Me._Label_MAT_Unit_27.TabIndex = 231
        '
        '_Label_MAT_Unit_28
        '
        Me._Label_MAT_Unit_28.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Unit_28.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MAT_Unit_28.Location = New System.Drawing.Point(482, 212)
        Me._Label_MAT_Unit_28.Name = "_Label_MAT_Unit_28"
        Me._Label_MAT_Unit_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Unit_28.Size = New System.Drawing.Size(60, 17)
        Me._Label_MAT_Unit_28.TabIndex = 230
        '
        '_Label_MAT_Unit_29
        '
        Me._Label_MAT_Unit_29.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Unit_29.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MAT_Unit_29.Location = New System.Drawing.Point(482, 228)
        Me._Label_MAT_Unit_29.Name = "_Label_MAT_Unit_29"
        Me._Label_MAT_Unit_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Unit_29.Size = New System.Drawing.Size(60, 17)
        Me._Label_MAT_Unit_29.TabIndex = 229
        '
        '_Label_MAT_Unit_30
        '
        Me._Label_MAT_Unit_30.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Unit_30.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MAT_Unit_30.Location = New System.Drawing.Point(482, 244)
        Me._Label_MAT_Unit_30.Name = "_Label_MAT_Unit_30"
        Me._Label_MAT_Unit_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Unit_30.Size = New System.Drawing.Size(60, 17)
        Me._Label_MAT_Unit_30.TabIndex = 228
        '
        '_Label_MAT_Unit_31
        '
        Me._Label_MAT_Unit_31.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Unit_31.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MAT_Unit_31.Location = New System.Drawing.Point(482, 260)
        Me._Label_MAT_Unit_31.Name = "_Label_MAT_Unit_31"
        Me._Label_MAT_Unit_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Unit_31.Size = New System.Drawing.Size(60, 17)
        Me._Label_MAT_Unit_31.TabIndex = 227
        '
        '_Digit_MAT_30
        '
        Me._Digit_MAT_30.BackColor = System.Drawing.Color.Black
        Me._Digit_MAT_30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MAT_30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MAT_30.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MAT_30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MAT_30.Location = New System.Drawing.Point(391, 244)
        Me._Digit_MAT_30.Name = "_Digit_MAT_30"
        Me._Digit_MAT_30.Size = New System.Drawing.Size(90, 17)
        Me._Digit_MAT_30.TabIndex = 273
        Me._Digit_MAT_30.Text = "0.0"
        Me._Digit_MAT_30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_MAT_29
        '
        Me._Digit_MAT_29.BackColor = System.Drawing.Color.Black
        Me._Digit_MAT_29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MAT_29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MAT_29.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MAT_29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MAT_29.Location = New System.Drawing.Point(391, 228)
        Me._Digit_MAT_29.Name = "_Digit_MAT_29"
        Me._Digit_MAT_29.Size = New System.Drawing.Size(90, 17)
        Me._Digit_MAT_29.TabIndex = 271
        Me._Digit_MAT_29.Text = "0.0"
        Me._Digit_MAT_29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_MAT_28
        '
        Me._Digit_MAT_28.BackColor = System.Drawing.Color.Black
        Me._Digit_MAT_28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MAT_28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MAT_28.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MAT_28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MAT_28.Location = New System.Drawing.Point(391, 212)
        Me._Digit_MAT_28.Name = "_Digit_MAT_28"
        Me._Digit_MAT_28.Size = New System.Drawing.Size(90, 17)
        Me._Digit_MAT_28.TabIndex = 272
        Me._Digit_MAT_28.Text = "0.0"
        Me._Digit_MAT_28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_MAT_27
        '
        Me._Digit_MAT_27.BackColor = System.Drawing.Color.Black
        Me._Digit_MAT_27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MAT_27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MAT_27.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MAT_27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MAT_27.Location = New System.Drawing.Point(391, 196)
        Me._Digit_MAT_27.Name = "_Digit_MAT_27"
        Me._Digit_MAT_27.Size = New System.Drawing.Size(90, 17)
        Me._Digit_MAT_27.TabIndex = 270
        Me._Digit_MAT_27.Text = "0.0"
        Me._Digit_MAT_27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_MAT_26
        '
        Me._Digit_MAT_26.BackColor = System.Drawing.Color.Black
        Me._Digit_MAT_26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MAT_26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MAT_26.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MAT_26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MAT_26.Location = New System.Drawing.Point(391, 180)
        Me._Digit_MAT_26.Name = "_Digit_MAT_26"
        Me._Digit_MAT_26.Size = New System.Drawing.Size(90, 17)
        Me._Digit_MAT_26.TabIndex = 269
        Me._Digit_MAT_26.Text = "0.0"
        Me._Digit_MAT_26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_MAT_25
        '
        Me._Digit_MAT_25.BackColor = System.Drawing.Color.Black
        Me._Digit_MAT_25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MAT_25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MAT_25.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MAT_25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MAT_25.Location = New System.Drawing.Point(391, 164)
        Me._Digit_MAT_25.Name = "_Digit_MAT_25"
        Me._Digit_MAT_25.Size = New System.Drawing.Size(90, 17)
        Me._Digit_MAT_25.TabIndex = 267
        Me._Digit_MAT_25.Text = "0.0"
        Me._Digit_MAT_25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_MAT_24
        '
        Me._Digit_MAT_24.BackColor = System.Drawing.Color.Black
        Me._Digit_MAT_24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MAT_24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MAT_24.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MAT_24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MAT_24.Location = New System.Drawing.Point(391, 148)
        Me._Digit_MAT_24.Name = "_Digit_MAT_24"
        Me._Digit_MAT_24.Size = New System.Drawing.Size(90, 17)
        Me._Digit_MAT_24.TabIndex = 268
        Me._Digit_MAT_24.Text = "0.0"
        Me._Digit_MAT_24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_MAT_23
        '
        Me._Digit_MAT_23.BackColor = System.Drawing.Color.Black
        Me._Digit_MAT_23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MAT_23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MAT_23.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MAT_23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MAT_23.Location = New System.Drawing.Point(391, 132)
        Me._Digit_MAT_23.Name = "_Digit_MAT_23"
        Me._Digit_MAT_23.Size = New System.Drawing.Size(90, 17)
        Me._Digit_MAT_23.TabIndex = 266
        Me._Digit_MAT_23.Text = "0.0"
        Me._Digit_MAT_23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_MAT_22
        '
        Me._Digit_MAT_22.BackColor = System.Drawing.Color.Black
        Me._Digit_MAT_22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MAT_22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MAT_22.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MAT_22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MAT_22.Location = New System.Drawing.Point(391, 116)
        Me._Digit_MAT_22.Name = "_Digit_MAT_22"
        Me._Digit_MAT_22.Size = New System.Drawing.Size(90, 17)
        Me._Digit_MAT_22.TabIndex = 265
        Me._Digit_MAT_22.Text = "0.0"
        Me._Digit_MAT_22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_MAT_21
        '
        Me._Digit_MAT_21.BackColor = System.Drawing.Color.Black
        Me._Digit_MAT_21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MAT_21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MAT_21.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MAT_21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MAT_21.Location = New System.Drawing.Point(391, 100)
        Me._Digit_MAT_21.Name = "_Digit_MAT_21"
        Me._Digit_MAT_21.Size = New System.Drawing.Size(90, 17)
        Me._Digit_MAT_21.TabIndex = 263
        Me._Digit_MAT_21.Text = "0.0"
        Me._Digit_MAT_21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_MAT_20
        '
        Me._Digit_MAT_20.BackColor = System.Drawing.Color.Black
        Me._Digit_MAT_20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MAT_20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MAT_20.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MAT_20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MAT_20.Location = New System.Drawing.Point(391, 84)
        Me._Digit_MAT_20.Name = "_Digit_MAT_20"
        Me._Digit_MAT_20.Size = New System.Drawing.Size(90, 17)
        Me._Digit_MAT_20.TabIndex = 264
        Me._Digit_MAT_20.Text = "0.0"
        Me._Digit_MAT_20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_MAT_19
        '
        Me._Digit_MAT_19.BackColor = System.Drawing.Color.Black
        Me._Digit_MAT_19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MAT_19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MAT_19.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MAT_19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MAT_19.Location = New System.Drawing.Point(391, 68)
        Me._Digit_MAT_19.Name = "_Digit_MAT_19"
        Me._Digit_MAT_19.Size = New System.Drawing.Size(90, 17)
        Me._Digit_MAT_19.TabIndex = 262
        Me._Digit_MAT_19.Text = "0.0"
        Me._Digit_MAT_19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_MAT_18
        '
        Me._Digit_MAT_18.BackColor = System.Drawing.Color.Black
        Me._Digit_MAT_18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MAT_18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MAT_18.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MAT_18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MAT_18.Location = New System.Drawing.Point(391, 52)
        Me._Digit_MAT_18.Name = "_Digit_MAT_18"
        Me._Digit_MAT_18.Size = New System.Drawing.Size(90, 17)
        Me._Digit_MAT_18.TabIndex = 261
        Me._Digit_MAT_18.Text = "0.0"
        Me._Digit_MAT_18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_MAT_17
        '
        Me._Digit_MAT_17.BackColor = System.Drawing.Color.Black
        Me._Digit_MAT_17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MAT_17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MAT_17.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MAT_17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MAT_17.Location = New System.Drawing.Point(391, 36)
        Me._Digit_MAT_17.Name = "_Digit_MAT_17"
        Me._Digit_MAT_17.Size = New System.Drawing.Size(90, 17)
        Me._Digit_MAT_17.TabIndex = 259
        Me._Digit_MAT_17.Text = "0.0"
        Me._Digit_MAT_17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_MAT_16
        '
        Me._Digit_MAT_16.BackColor = System.Drawing.Color.Black
        Me._Digit_MAT_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MAT_16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MAT_16.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MAT_16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MAT_16.Location = New System.Drawing.Point(391, 20)
        Me._Digit_MAT_16.Name = "_Digit_MAT_16"
        Me._Digit_MAT_16.Size = New System.Drawing.Size(90, 17)
        Me._Digit_MAT_16.TabIndex = 260
        Me._Digit_MAT_16.Text = "0.0"
        Me._Digit_MAT_16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_MAT_15
        '
        Me._Digit_MAT_15.BackColor = System.Drawing.Color.Black
        Me._Digit_MAT_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MAT_15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MAT_15.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MAT_15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MAT_15.Location = New System.Drawing.Point(114, 260)
        Me._Digit_MAT_15.Name = "_Digit_MAT_15"
        Me._Digit_MAT_15.Size = New System.Drawing.Size(90, 17)
        Me._Digit_MAT_15.TabIndex = 226
        Me._Digit_MAT_15.Text = "0.0"
        Me._Digit_MAT_15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Label_MAT_Name_0
        '
        Me._Label_MAT_Name_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Name_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MAT_Name_0.Location = New System.Drawing.Point(3, 20)
        Me._Label_MAT_Name_0.Name = "_Label_MAT_Name_0"
        Me._Label_MAT_Name_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Name_0.Size = New System.Drawing.Size(110, 17)
        Me._Label_MAT_Name_0.TabIndex = 209
        Me._Label_MAT_Name_0.Text = "MATH 0:"
        Me._Label_MAT_Name_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MAT_Name_1
        '
        Me._Label_MAT_Name_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Name_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MAT_Name_1.Location = New System.Drawing.Point(3, 36)
        Me._Label_MAT_Name_1.Name = "_Label_MAT_Name_1"
        Me._Label_MAT_Name_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Name_1.Size = New System.Drawing.Size(110, 17)
        Me._Label_MAT_Name_1.TabIndex = 208
        Me._Label_MAT_Name_1.Text = "MATH 1:"
        Me._Label_MAT_Name_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MAT_Name_2
        '
        Me._Label_MAT_Name_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Name_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MAT_Name_2.Location = New System.Drawing.Point(3, 52)
        Me._Label_MAT_Name_2.Name = "_Label_MAT_Name_2"
        Me._Label_MAT_Name_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Name_2.Size = New System.Drawing.Size(110, 17)
        Me._Label_MAT_Name_2.TabIndex = 207
        Me._Label_MAT_Name_2.Text = "MATH 2:"
        Me._Label_MAT_Name_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MAT_Name_3
        '
        Me._Label_MAT_Name_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Name_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MAT_Name_3.Location = New System.Drawing.Point(3, 68)
        Me._Label_MAT_Name_3.Name = "_Label_MAT_Name_3"
        Me._Label_MAT_Name_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Name_3.Size = New System.Drawing.Size(110, 17)
        Me._Label_MAT_Name_3.TabIndex = 206
        Me._Label_MAT_Name_3.Text = "MATH 3:"
        Me._Label_MAT_Name_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MAT_Name_4
        '
        Me._Label_MAT_Name_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Name_4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MAT_Name_4.Location = New System.Drawing.Point(3, 84)
        Me._Label_MAT_Name_4.Name = "_Label_MAT_Name_4"
        Me._Label_MAT_Name_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Name_4.Size = New System.Drawing.Size(110, 17)
        Me._Label_MAT_Name_4.TabIndex = 205
        Me._Label_MAT_Name_4.Text = "MATH 4:"
        Me._Label_MAT_Name_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MAT_Name_5
        '
        Me._Label_MAT_Name_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Name_5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MAT_Name_5.Location = New System.Drawing.Point(3, 100)
        Me._Label_MAT_Name_5.Name = "_Label_MAT_Name_5"
        Me._Label_MAT_Name_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Name_5.Size = New System.Drawing.Size(110, 17)
        Me._Label_MAT_Name_5.TabIndex = 204
        Me._Label_MAT_Name_5.Text = "MATH 5:"
        Me._Label_MAT_Name_5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MAT_Name_6
        '
        Me._Label_MAT_Name_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Name_6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MAT_Name_6.Location = New System.Drawing.Point(3, 116)
        Me._Label_MAT_Name_6.Name = "_Label_MAT_Name_6"
        Me._Label_MAT_Name_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Name_6.Size = New System.Drawing.Size(110, 17)
        Me._Label_MAT_Name_6.TabIndex = 203
        Me._Label_MAT_Name_6.Text = "MATH 6:"
        Me._Label_MAT_Name_6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MAT_Name_7
        '
        Me._Label_MAT_Name_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Name_7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MAT_Name_7.Location = New System.Drawing.Point(3, 132)
        Me._Label_MAT_Name_7.Name = "_Label_MAT_Name_7"
        Me._Label_MAT_Name_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Name_7.Size = New System.Drawing.Size(110, 17)
        Me._Label_MAT_Name_7.TabIndex = 202
        Me._Label_MAT_Name_7.Text = "MATH 7:"
        Me._Label_MAT_Name_7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MAT_Name_8
        '
        Me._Label_MAT_Name_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Name_8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MAT_Name_8.Location = New System.Drawing.Point(3, 148)
        Me._Label_MAT_Name_8.Name = "_Label_MAT_Name_8"
        Me._Label_MAT_Name_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Name_8.Size = New System.Drawing.Size(110, 17)
        Me._Label_MAT_Name_8.TabIndex = 201
        Me._Label_MAT_Name_8.Text = "MATH 8:"
        Me._Label_MAT_Name_8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MAT_Name_9
        '
        Me._Label_MAT_Name_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Name_9.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MAT_Name_9.Location = New System.Drawing.Point(3, 164)
        Me._Label_MAT_Name_9.Name = "_Label_MAT_Name_9"
        Me._Label_MAT_Name_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Name_9.Size = New System.Drawing.Size(110, 17)
        Me._Label_MAT_Name_9.TabIndex = 200
        Me._Label_MAT_Name_9.Text = "MATH 9:"
        Me._Label_MAT_Name_9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MAT_Name_10
        '
        Me._Label_MAT_Name_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Name_10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MAT_Name_10.Location = New System.Drawing.Point(3, 180)
        Me._Label_MAT_Name_10.Name = "_Label_MAT_Name_10"
        Me._Label_MAT_Name_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Name_10.Size = New System.Drawing.Size(110, 17)
        Me._Label_MAT_Name_10.TabIndex = 199
        Me._Label_MAT_Name_10.Text = "MATH 10:"
        Me._Label_MAT_Name_10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MAT_Name_11
        '
        Me._Label_MAT_Name_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Name_11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MAT_Name_11.Location = New System.Drawing.Point(3, 196)
        Me._Label_MAT_Name_11.Name = "_Label_MAT_Name_11"
        Me._Label_MAT_Name_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Name_11.Size = New System.Drawing.Size(110, 17)
        Me._Label_MAT_Name_11.TabIndex = 198
        Me._Label_MAT_Name_11.Text = "MATH 11:"
        Me._Label_MAT_Name_11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MAT_Name_12
        '
        Me._Label_MAT_Name_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Name_12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MAT_Name_12.Location = New System.Drawing.Point(3, 212)
        Me._Label_MAT_Name_12.Name = "_Label_MAT_Name_12"
        Me._Label_MAT_Name_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Name_12.Size = New System.Drawing.Size(110, 17)
        Me._Label_MAT_Name_12.TabIndex = 197
        Me._Label_MAT_Name_12.Text = "MATH 12:"
        Me._Label_MAT_Name_12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MAT_Name_13
        '
        Me._Label_MAT_Name_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Name_13.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MAT_Name_13.Location = New System.Drawing.Point(3, 228)
        Me._Label_MAT_Name_13.Name = "_Label_MAT_Name_13"
        Me._Label_MAT_Name_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Name_13.Size = New System.Drawing.Size(110, 17)
        Me._Label_MAT_Name_13.TabIndex = 196
        Me._Label_MAT_Name_13.Text = "MATH 13:"
        Me._Label_MAT_Name_13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MAT_Name_14
        '
        Me._Label_MAT_Name_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Name_14.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MAT_Name_14.Location = New System.Drawing.Point(3, 244)
        Me._Label_MAT_Name_14.Name = "_Label_MAT_Name_14"
        Me._Label_MAT_Name_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Name_14.Size = New System.Drawing.Size(110, 17)
        Me._Label_MAT_Name_14.TabIndex = 195
        Me._Label_MAT_Name_14.Text = "MATH 14:"
        Me._Label_MAT_Name_14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MAT_Name_15
        '
        Me._Label_MAT_Name_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Name_15.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MAT_Name_15.Location = New System.Drawing.Point(3, 260)
        Me._Label_MAT_Name_15.Name = "_Label_MAT_Name_15"
        Me._Label_MAT_Name_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Name_15.Size = New System.Drawing.Size(110, 17)
        Me._Label_MAT_Name_15.TabIndex = 194
        Me._Label_MAT_Name_15.Text = "MATH 15:"
        Me._Label_MAT_Name_15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MAT_Unit_0
        '
        Me._Label_MAT_Unit_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Unit_0.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MAT_Unit_0.Location = New System.Drawing.Point(205, 20)
        Me._Label_MAT_Unit_0.Name = "_Label_MAT_Unit_0"
        Me._Label_MAT_Unit_0.RightToLeft = System.Windows.Forms.RightToLeft.No

    End Sub

End Class
End Namespace
