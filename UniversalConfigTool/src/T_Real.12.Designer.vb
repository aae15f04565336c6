Namespace UniversalConfigTool
Partial Class T_Real
    Inherits System.Windows.Forms.Form


    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart12()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(T_Real))
        '
        '_Label_MAT_Unit_0
        '
        Me._Label_MAT_Unit_0.Size = New System.Drawing.Size(60, 17)
        Me._Label_MAT_Unit_0.TabIndex = 193
        '
        '_Label_MAT_Unit_1
        '
        Me._Label_MAT_Unit_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Unit_1.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MAT_Unit_1.Location = New System.Drawing.Point(205, 36)
        Me._Label_MAT_Unit_1.Name = "_Label_MAT_Unit_1"
        Me._Label_MAT_Unit_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Unit_1.Size = New System.Drawing.Size(60, 17)
        Me._Label_MAT_Unit_1.TabIndex = 192
        '
        '_Label_MAT_Unit_2
        '
        Me._Label_MAT_Unit_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Unit_2.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MAT_Unit_2.Location = New System.Drawing.Point(205, 52)
        Me._Label_MAT_Unit_2.Name = "_Label_MAT_Unit_2"
        Me._Label_MAT_Unit_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Unit_2.Size = New System.Drawing.Size(60, 17)
        Me._Label_MAT_Unit_2.TabIndex = 191
        '
        '_Label_MAT_Unit_3
        '
        Me._Label_MAT_Unit_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Unit_3.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MAT_Unit_3.Location = New System.Drawing.Point(205, 68)
        Me._Label_MAT_Unit_3.Name = "_Label_MAT_Unit_3"
        Me._Label_MAT_Unit_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Unit_3.Size = New System.Drawing.Size(60, 17)
        Me._Label_MAT_Unit_3.TabIndex = 190
        '
        '_Label_MAT_Unit_4
        '
        Me._Label_MAT_Unit_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Unit_4.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MAT_Unit_4.Location = New System.Drawing.Point(205, 84)
        Me._Label_MAT_Unit_4.Name = "_Label_MAT_Unit_4"
        Me._Label_MAT_Unit_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Unit_4.Size = New System.Drawing.Size(60, 17)
        Me._Label_MAT_Unit_4.TabIndex = 189
        '
        '_Label_MAT_Unit_5
        '
        Me._Label_MAT_Unit_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Unit_5.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MAT_Unit_5.Location = New System.Drawing.Point(205, 100)
        Me._Label_MAT_Unit_5.Name = "_Label_MAT_Unit_5"
        Me._Label_MAT_Unit_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Unit_5.Size = New System.Drawing.Size(60, 17)
        Me._Label_MAT_Unit_5.TabIndex = 188
        '
        '_Label_MAT_Unit_6
        '
        Me._Label_MAT_Unit_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Unit_6.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MAT_Unit_6.Location = New System.Drawing.Point(205, 116)
        Me._Label_MAT_Unit_6.Name = "_Label_MAT_Unit_6"
        Me._Label_MAT_Unit_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Unit_6.Size = New System.Drawing.Size(60, 17)
        Me._Label_MAT_Unit_6.TabIndex = 187
        '
        '_Label_MAT_Unit_7
        '
        Me._Label_MAT_Unit_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Unit_7.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MAT_Unit_7.Location = New System.Drawing.Point(205, 132)
        Me._Label_MAT_Unit_7.Name = "_Label_MAT_Unit_7"
        Me._Label_MAT_Unit_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Unit_7.Size = New System.Drawing.Size(60, 17)
        Me._Label_MAT_Unit_7.TabIndex = 186
        '
        '_Label_MAT_Unit_8
        '
        Me._Label_MAT_Unit_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Unit_8.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MAT_Unit_8.Location = New System.Drawing.Point(205, 148)
        Me._Label_MAT_Unit_8.Name = "_Label_MAT_Unit_8"
        Me._Label_MAT_Unit_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Unit_8.Size = New System.Drawing.Size(60, 17)
        Me._Label_MAT_Unit_8.TabIndex = 185
        '
        '_Label_MAT_Unit_9
        '
        Me._Label_MAT_Unit_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Unit_9.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MAT_Unit_9.Location = New System.Drawing.Point(205, 164)
        Me._Label_MAT_Unit_9.Name = "_Label_MAT_Unit_9"
        Me._Label_MAT_Unit_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Unit_9.Size = New System.Drawing.Size(60, 17)
        Me._Label_MAT_Unit_9.TabIndex = 184
        '
        '_Label_MAT_Unit_10
        '
        Me._Label_MAT_Unit_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Unit_10.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MAT_Unit_10.Location = New System.Drawing.Point(205, 180)
        Me._Label_MAT_Unit_10.Name = "_Label_MAT_Unit_10"
        Me._Label_MAT_Unit_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Unit_10.Size = New System.Drawing.Size(60, 17)
        Me._Label_MAT_Unit_10.TabIndex = 183
        '
        '_Label_MAT_Unit_11
        '
        Me._Label_MAT_Unit_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Unit_11.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MAT_Unit_11.Location = New System.Drawing.Point(205, 196)
        Me._Label_MAT_Unit_11.Name = "_Label_MAT_Unit_11"
        Me._Label_MAT_Unit_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Unit_11.Size = New System.Drawing.Size(60, 17)
        Me._Label_MAT_Unit_11.TabIndex = 182
        '
        '_Label_MAT_Unit_12
        '
        Me._Label_MAT_Unit_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Unit_12.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MAT_Unit_12.Location = New System.Drawing.Point(205, 212)
        Me._Label_MAT_Unit_12.Name = "_Label_MAT_Unit_12"
        Me._Label_MAT_Unit_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Unit_12.Size = New System.Drawing.Size(60, 17)
        Me._Label_MAT_Unit_12.TabIndex = 181
        '
        '_Label_MAT_Unit_13
        '
        Me._Label_MAT_Unit_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Unit_13.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MAT_Unit_13.Location = New System.Drawing.Point(205, 228)
        Me._Label_MAT_Unit_13.Name = "_Label_MAT_Unit_13"
        Me._Label_MAT_Unit_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Unit_13.Size = New System.Drawing.Size(60, 17)
        Me._Label_MAT_Unit_13.TabIndex = 180
        '
        '_Label_MAT_Unit_14
        '
        Me._Label_MAT_Unit_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Unit_14.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MAT_Unit_14.Location = New System.Drawing.Point(205, 244)
        Me._Label_MAT_Unit_14.Name = "_Label_MAT_Unit_14"
        Me._Label_MAT_Unit_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Unit_14.Size = New System.Drawing.Size(60, 17)
        Me._Label_MAT_Unit_14.TabIndex = 179
        '
        '_Label_MAT_Unit_15
        '
        Me._Label_MAT_Unit_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MAT_Unit_15.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MAT_Unit_15.Location = New System.Drawing.Point(205, 260)
        Me._Label_MAT_Unit_15.Name = "_Label_MAT_Unit_15"
        Me._Label_MAT_Unit_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MAT_Unit_15.Size = New System.Drawing.Size(60, 17)
        Me._Label_MAT_Unit_15.TabIndex = 178
        '
        '_Digit_MAT_14
        '
        Me._Digit_MAT_14.BackColor = System.Drawing.Color.Black
        Me._Digit_MAT_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MAT_14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MAT_14.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MAT_14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MAT_14.Location = New System.Drawing.Point(114, 244)
        Me._Digit_MAT_14.Name = "_Digit_MAT_14"
        Me._Digit_MAT_14.Size = New System.Drawing.Size(90, 17)
        Me._Digit_MAT_14.TabIndex = 225
        Me._Digit_MAT_14.Text = "0.0"
        Me._Digit_MAT_14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_MAT_13
        '
        Me._Digit_MAT_13.BackColor = System.Drawing.Color.Black
        Me._Digit_MAT_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MAT_13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MAT_13.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MAT_13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MAT_13.Location = New System.Drawing.Point(114, 228)
        Me._Digit_MAT_13.Name = "_Digit_MAT_13"
        Me._Digit_MAT_13.Size = New System.Drawing.Size(90, 17)
        Me._Digit_MAT_13.TabIndex = 223
        Me._Digit_MAT_13.Text = "0.0"
        Me._Digit_MAT_13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_MAT_12
        '
        Me._Digit_MAT_12.BackColor = System.Drawing.Color.Black
        Me._Digit_MAT_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MAT_12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MAT_12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MAT_12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MAT_12.Location = New System.Drawing.Point(114, 212)
        Me._Digit_MAT_12.Name = "_Digit_MAT_12"
        Me._Digit_MAT_12.Size = New System.Drawing.Size(90, 17)
        Me._Digit_MAT_12.TabIndex = 224
        Me._Digit_MAT_12.Text = "0.0"
        Me._Digit_MAT_12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_MAT_11
        '
        Me._Digit_MAT_11.BackColor = System.Drawing.Color.Black
        Me._Digit_MAT_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MAT_11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MAT_11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MAT_11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MAT_11.Location = New System.Drawing.Point(114, 196)
        Me._Digit_MAT_11.Name = "_Digit_MAT_11"
        Me._Digit_MAT_11.Size = New System.Drawing.Size(90, 17)
        Me._Digit_MAT_11.TabIndex = 222
        Me._Digit_MAT_11.Text = "0.0"
        Me._Digit_MAT_11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_MAT_10
        '
        Me._Digit_MAT_10.BackColor = System.Drawing.Color.Black
        Me._Digit_MAT_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MAT_10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MAT_10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MAT_10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MAT_10.Location = New System.Drawing.Point(114, 180)
        Me._Digit_MAT_10.Name = "_Digit_MAT_10"
        Me._Digit_MAT_10.Size = New System.Drawing.Size(90, 17)
        Me._Digit_MAT_10.TabIndex = 221
        Me._Digit_MAT_10.Text = "0.0"
        Me._Digit_MAT_10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_MAT_9
        '
        Me._Digit_MAT_9.BackColor = System.Drawing.Color.Black
        Me._Digit_MAT_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MAT_9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MAT_9.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MAT_9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MAT_9.Location = New System.Drawing.Point(114, 164)
        Me._Digit_MAT_9.Name = "_Digit_MAT_9"
        Me._Digit_MAT_9.Size = New System.Drawing.Size(90, 17)
        Me._Digit_MAT_9.TabIndex = 219
        Me._Digit_MAT_9.Text = "0.0"
        Me._Digit_MAT_9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_MAT_8
        '
        Me._Digit_MAT_8.BackColor = System.Drawing.Color.Black
        Me._Digit_MAT_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MAT_8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MAT_8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MAT_8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MAT_8.Location = New System.Drawing.Point(114, 148)
        Me._Digit_MAT_8.Name = "_Digit_MAT_8"
        Me._Digit_MAT_8.Size = New System.Drawing.Size(90, 17)
        Me._Digit_MAT_8.TabIndex = 220
        Me._Digit_MAT_8.Text = "0.0"
        Me._Digit_MAT_8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_MAT_7
        '
        Me._Digit_MAT_7.BackColor = System.Drawing.Color.Black
        Me._Digit_MAT_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MAT_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MAT_7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MAT_7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MAT_7.Location = New System.Drawing.Point(114, 132)
        Me._Digit_MAT_7.Name = "_Digit_MAT_7"
        Me._Digit_MAT_7.Size = New System.Drawing.Size(90, 17)
        Me._Digit_MAT_7.TabIndex = 218
        Me._Digit_MAT_7.Text = "0.0"
        Me._Digit_MAT_7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_MAT_6
        '
        Me._Digit_MAT_6.BackColor = System.Drawing.Color.Black
        Me._Digit_MAT_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MAT_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MAT_6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MAT_6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MAT_6.Location = New System.Drawing.Point(114, 116)
        Me._Digit_MAT_6.Name = "_Digit_MAT_6"
        Me._Digit_MAT_6.Size = New System.Drawing.Size(90, 17)
        Me._Digit_MAT_6.TabIndex = 217
        Me._Digit_MAT_6.Text = "0.0"
        Me._Digit_MAT_6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_MAT_5
        '
        Me._Digit_MAT_5.BackColor = System.Drawing.Color.Black
        Me._Digit_MAT_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MAT_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MAT_5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MAT_5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MAT_5.Location = New System.Drawing.Point(114, 100)
        Me._Digit_MAT_5.Name = "_Digit_MAT_5"
        Me._Digit_MAT_5.Size = New System.Drawing.Size(90, 17)
        Me._Digit_MAT_5.TabIndex = 215
        Me._Digit_MAT_5.Text = "0.0"
        Me._Digit_MAT_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_MAT_4
        '
        Me._Digit_MAT_4.BackColor = System.Drawing.Color.Black
        Me._Digit_MAT_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MAT_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MAT_4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MAT_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MAT_4.Location = New System.Drawing.Point(114, 84)
        Me._Digit_MAT_4.Name = "_Digit_MAT_4"
        Me._Digit_MAT_4.Size = New System.Drawing.Size(90, 17)
        Me._Digit_MAT_4.TabIndex = 216
        Me._Digit_MAT_4.Text = "0.0"
        Me._Digit_MAT_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_MAT_3
        '
        Me._Digit_MAT_3.BackColor = System.Drawing.Color.Black
        Me._Digit_MAT_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MAT_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MAT_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MAT_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MAT_3.Location = New System.Drawing.Point(114, 68)
        Me._Digit_MAT_3.Name = "_Digit_MAT_3"
        Me._Digit_MAT_3.Size = New System.Drawing.Size(90, 17)
        Me._Digit_MAT_3.TabIndex = 214
        Me._Digit_MAT_3.Text = "0.0"
        Me._Digit_MAT_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_MAT_2
        '
        Me._Digit_MAT_2.BackColor = System.Drawing.Color.Black
        Me._Digit_MAT_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MAT_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MAT_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MAT_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MAT_2.Location = New System.Drawing.Point(114, 52)
        Me._Digit_MAT_2.Name = "_Digit_MAT_2"
        Me._Digit_MAT_2.Size = New System.Drawing.Size(90, 17)
        Me._Digit_MAT_2.TabIndex = 213
        Me._Digit_MAT_2.Text = "0.0"
        Me._Digit_MAT_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_MAT_1
        '
        Me._Digit_MAT_1.BackColor = System.Drawing.Color.Black
        Me._Digit_MAT_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MAT_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MAT_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MAT_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MAT_1.Location = New System.Drawing.Point(114, 36)
        Me._Digit_MAT_1.Name = "_Digit_MAT_1"
        Me._Digit_MAT_1.Size = New System.Drawing.Size(90, 17)
        Me._Digit_MAT_1.TabIndex = 211
        Me._Digit_MAT_1.Text = "0.0"
        Me._Digit_MAT_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_MAT_0
        '
        Me._Digit_MAT_0.BackColor = System.Drawing.Color.Black
        Me._Digit_MAT_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MAT_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MAT_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MAT_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MAT_0.Location = New System.Drawing.Point(114, 20)
        Me._Digit_MAT_0.Name = "_Digit_MAT_0"
        Me._Digit_MAT_0.Size = New System.Drawing.Size(90, 17)
        Me._Digit_MAT_0.TabIndex = 212
        Me._Digit_MAT_0.Text = "0.0"
        Me._Digit_MAT_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PatronLedApagado
        '
        Me.PatronLedApagado.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.PatronLedApagado.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PatronLedApagado.Location = New System.Drawing.Point(1141, 540)
        Me.PatronLedApagado.Name = "PatronLedApagado"
        Me.PatronLedApagado.Size = New System.Drawing.Size(20, 15)
        Me.PatronLedApagado.TabIndex = 88
        Me.PatronLedApagado.Visible = False
        '
        'PatronLedEncendido
        '
        Me.PatronLedEncendido.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.PatronLedEncendido.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PatronLedEncendido.Location = New System.Drawing.Point(1141, 531)
        Me.PatronLedEncendido.Name = "PatronLedEncendido"
        Me.PatronLedEncendido.Size = New System.Drawing.Size(20, 15)
        Me.PatronLedEncendido.TabIndex = 87
        Me.PatronLedEncendido.Visible = False
        '
        'FrameDigitalOutputs
        '
        Me.FrameDigitalOutputs.BackColor = System.Drawing.Color.Transparent
        Me.FrameDigitalOutputs.BackgroundImage = CType(resources.GetObject("FrameDigitalOutputs.BackgroundImage"), System.Drawing.Image)
        Me.FrameDigitalOutputs.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FrameDigitalOutputs.Controls.Add(Me._Led_O_0)
        Me.FrameDigitalOutputs.Controls.Add(Me._Led_O_1)
        Me.FrameDigitalOutputs.Controls.Add(Me._Led_O_2)
        Me.FrameDigitalOutputs.Controls.Add(Me._Led_O_3)
        Me.FrameDigitalOutputs.Controls.Add(Me._Led_O_4)
        Me.FrameDigitalOutputs.Controls.Add(Me._Led_O_5)
        Me.FrameDigitalOutputs.Controls.Add(Me._Label_OUT_Name_0)
        Me.FrameDigitalOutputs.Controls.Add(Me._Label_OUT_Name_1)
        Me.FrameDigitalOutputs.Controls.Add(Me.Label3)
        Me.FrameDigitalOutputs.Controls.Add(Me._Label_OUT_Name_2)
        Me.FrameDigitalOutputs.Controls.Add(Me._CheckCambiarEstado_0)
        Me.FrameDigitalOutputs.Controls.Add(Me._CheckCambiarEstado_5)
        Me.FrameDigitalOutputs.Controls.Add(Me._CheckCambiarEstado_1)
        Me.FrameDigitalOutputs.Controls.Add(Me._CheckCambiarEstado_4)
        Me.FrameDigitalOutputs.Controls.Add(Me._CheckCambiarEstado_2)
        Me.FrameDigitalOutputs.Controls.Add(Me._CheckCambiarEstado_3)
        Me.FrameDigitalOutputs.Controls.Add(Me._Label_OUT_Name_5)
        Me.FrameDigitalOutputs.Controls.Add(Me._Label_OUT_Name_4)
        Me.FrameDigitalOutputs.Controls.Add(Me._Label_OUT_Name_3)
        Me.FrameDigitalOutputs.Controls.Add(Me.Linea1)
        Me.FrameDigitalOutputs.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameDigitalOutputs.ForeColor = System.Drawing.Color.White
        Me.FrameDigitalOutputs.Location = New System.Drawing.Point(740, 0)
        Me.FrameDigitalOutputs.Name = "FrameDigitalOutputs"
        Me.FrameDigitalOutputs.Padding = New System.Windows.Forms.Padding(0)
        Me.FrameDigitalOutputs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrameDigitalOutputs.Size = New System.Drawing.Size(104, 166)
        Me.FrameDigitalOutputs.TabIndex = 129
        Me.FrameDigitalOutputs.TabStop = False
        Me.FrameDigitalOutputs.Text = "Salidas digitales"
        '
        '_Led_O_0
        '
        Me._Led_O_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_O_0.Location = New System.Drawing.Point(37, 25)
        Me._Led_O_0.Name = "_Led_O_0"
        Me._Led_O_0.Size = New System.Drawing.Size(20, 8)
        Me._Led_O_0.TabIndex = 96
        '
        '_Led_O_1
        '
        Me._Led_O_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_O_1.Location = New System.Drawing.Point(37, 42)
        Me._Led_O_1.Name = "_Led_O_1"
        Me._Led_O_1.Size = New System.Drawing.Size(20, 8)
        Me._Led_O_1.TabIndex = 97
        '
        '_Led_O_2
        '
        Me._Led_O_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_O_2.Location = New System.Drawing.Point(37, 59)
        Me._Led_O_2.Name = "_Led_O_2"
        Me._Led_O_2.Size = New System.Drawing.Size(20, 8)
        Me._Led_O_2.TabIndex = 98
        '
        '_Led_O_3
        '
        Me._Led_O_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_O_3.Location = New System.Drawing.Point(37, 76)
        Me._Led_O_3.Name = "_Led_O_3"
        Me._Led_O_3.Size = New System.Drawing.Size(20, 8)
        Me._Led_O_3.TabIndex = 99
        '
        '_Led_O_4
        '
        Me._Led_O_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_O_4.Location = New System.Drawing.Point(37, 93)
        Me._Led_O_4.Name = "_Led_O_4"
        Me._Led_O_4.Size = New System.Drawing.Size(20, 8)
        Me._Led_O_4.TabIndex = 100
        '
        '_Led_O_5
        '
        Me._Led_O_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me._Led_O_5.Location = New System.Drawing.Point(37, 110)
        Me._Led_O_5.Name = "_Led_O_5"
        Me._Led_O_5.Size = New System.Drawing.Size(20, 8)
        Me._Led_O_5.TabIndex = 101
        '
        '_Label_OUT_Name_0
        '
        Me._Label_OUT_Name_0.AutoSize = True
        Me._Label_OUT_Name_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_OUT_Name_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_OUT_Name_0.Location = New System.Drawing.Point(8, 22)
        Me._Label_OUT_Name_0.Name = "_Label_OUT_Name_0"
        Me._Label_OUT_Name_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_OUT_Name_0.Size = New System.Drawing.Size(22, 15)
        Me._Label_OUT_Name_0.TabIndex = 56
        Me._Label_OUT_Name_0.Text = "O0"
        '
        '_Label_OUT_Name_1
        '
        Me._Label_OUT_Name_1.AutoSize = True
        Me._Label_OUT_Name_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_OUT_Name_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_OUT_Name_1.Location = New System.Drawing.Point(9, 39)
        Me._Label_OUT_Name_1.Name = "_Label_OUT_Name_1"
        Me._Label_OUT_Name_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_OUT_Name_1.Size = New System.Drawing.Size(22, 15)
        Me._Label_OUT_Name_1.TabIndex = 57
        Me._Label_OUT_Name_1.Text = "O1"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 137)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(90, 15)
        Me.Label3.TabIndex = 92
        Me.Label3.Text = "Cambiar estado"
        '
        '_Label_OUT_Name_2
        '
        Me._Label_OUT_Name_2.AutoSize = True
        Me._Label_OUT_Name_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_OUT_Name_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_OUT_Name_2.Location = New System.Drawing.Point(8, 56)
        Me._Label_OUT_Name_2.Name = "_Label_OUT_Name_2"
        Me._Label_OUT_Name_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_OUT_Name_2.Size = New System.Drawing.Size(22, 15)
        Me._Label_OUT_Name_2.TabIndex = 58
        Me._Label_OUT_Name_2.Text = "O2"
        '
        '_CheckCambiarEstado_0
        '
        Me._CheckCambiarEstado_0.BackColor = System.Drawing.Color.Transparent
        Me._CheckCambiarEstado_0.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._CheckCambiarEstado_0.FillImage = Nothing
        Me._CheckCambiarEstado_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._CheckCambiarEstado_0.Location = New System.Drawing.Point(70, 22)
        Me._CheckCambiarEstado_0.Name = "_CheckCambiarEstado_0"
        Me._CheckCambiarEstado_0.Size = New System.Drawing.Size(18, 18)
        Me._CheckCambiarEstado_0.TabIndex = 86
        Me._CheckCambiarEstado_0.UseVisualStyleBackColor = True
        '
        '_CheckCambiarEstado_5
        '
        Me._CheckCambiarEstado_5.BackColor = System.Drawing.Color.Transparent
        Me._CheckCambiarEstado_5.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._CheckCambiarEstado_5.FillImage = Nothing
        Me._CheckCambiarEstado_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._CheckCambiarEstado_5.Location = New System.Drawing.Point(70, 107)
        Me._CheckCambiarEstado_5.Name = "_CheckCambiarEstado_5"
        Me._CheckCambiarEstado_5.Size = New System.Drawing.Size(18, 18)
        Me._CheckCambiarEstado_5.TabIndex = 91
        Me._CheckCambiarEstado_5.UseVisualStyleBackColor = True
        Me._CheckCambiarEstado_5.Visible = False
        '
        '_CheckCambiarEstado_1
        '
        Me._CheckCambiarEstado_1.BackColor = System.Drawing.Color.Transparent
        Me._CheckCambiarEstado_1.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._CheckCambiarEstado_1.FillImage = Nothing
        Me._CheckCambiarEstado_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._CheckCambiarEstado_1.Location = New System.Drawing.Point(70, 39)
        Me._CheckCambiarEstado_1.Name = "_CheckCambiarEstado_1"
        Me._CheckCambiarEstado_1.Size = New System.Drawing.Size(18, 18)
        Me._CheckCambiarEstado_1.TabIndex = 87
        Me._CheckCambiarEstado_1.UseVisualStyleBackColor = True
        '
        '_CheckCambiarEstado_4
        '
        Me._CheckCambiarEstado_4.BackColor = System.Drawing.Color.Transparent
        Me._CheckCambiarEstado_4.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._CheckCambiarEstado_4.FillImage = Nothing
        Me._CheckCambiarEstado_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._CheckCambiarEstado_4.Location = New System.Drawing.Point(70, 90)
        Me._CheckCambiarEstado_4.Name = "_CheckCambiarEstado_4"
        Me._CheckCambiarEstado_4.Size = New System.Drawing.Size(18, 18)
        Me._CheckCambiarEstado_4.TabIndex = 90
        Me._CheckCambiarEstado_4.UseVisualStyleBackColor = True
        Me._CheckCambiarEstado_4.Visible = False
        '
        '_CheckCambiarEstado_2
        '
        Me._CheckCambiarEstado_2.BackColor = System.Drawing.Color.Transparent
        Me._CheckCambiarEstado_2.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._CheckCambiarEstado_2.FillImage = Nothing
        Me._CheckCambiarEstado_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._CheckCambiarEstado_2.Location = New System.Drawing.Point(70, 56)
        Me._CheckCambiarEstado_2.Name = "_CheckCambiarEstado_2"
        Me._CheckCambiarEstado_2.Size = New System.Drawing.Size(18, 18)
        Me._CheckCambiarEstado_2.TabIndex = 88
        Me._CheckCambiarEstado_2.UseVisualStyleBackColor = True
        '
        '_CheckCambiarEstado_3
        '
        Me._CheckCambiarEstado_3.BackColor = System.Drawing.Color.Transparent
        Me._CheckCambiarEstado_3.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(0, Byte), Integer))
        Me._CheckCambiarEstado_3.FillImage = Nothing
        Me._CheckCambiarEstado_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._CheckCambiarEstado_3.Location = New System.Drawing.Point(70, 73)
        Me._CheckCambiarEstado_3.Name = "_CheckCambiarEstado_3"
        Me._CheckCambiarEstado_3.Size = New System.Drawing.Size(18, 18)
        Me._CheckCambiarEstado_3.TabIndex = 89
        Me._CheckCambiarEstado_3.UseVisualStyleBackColor = True
        '
        '_Label_OUT_Name_5
        '
        Me._Label_OUT_Name_5.AutoSize = True
        Me._Label_OUT_Name_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_OUT_Name_5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_OUT_Name_5.Location = New System.Drawing.Point(8, 107)
        Me._Label_OUT_Name_5.Name = "_Label_OUT_Name_5"
        Me._Label_OUT_Name_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_OUT_Name_5.Size = New System.Drawing.Size(22, 15)
        Me._Label_OUT_Name_5.TabIndex = 61
        Me._Label_OUT_Name_5.Text = "O5"
        Me._Label_OUT_Name_5.Visible = False
        '
        '_Label_OUT_Name_4
        '
        Me._Label_OUT_Name_4.AutoSize = True
        Me._Label_OUT_Name_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_OUT_Name_4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_OUT_Name_4.Location = New System.Drawing.Point(8, 90)
        Me._Label_OUT_Name_4.Name = "_Label_OUT_Name_4"
        Me._Label_OUT_Name_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_OUT_Name_4.Size = New System.Drawing.Size(22, 15)
        Me._Label_OUT_Name_4.TabIndex = 60
        Me._Label_OUT_Name_4.Text = "O4"
        Me._Label_OUT_Name_4.Visible = False
        '
        '_Label_OUT_Name_3
        '
        Me._Label_OUT_Name_3.AutoSize = True
        Me._Label_OUT_Name_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_OUT_Name_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_OUT_Name_3.Location = New System.Drawing.Point(8, 73)
        Me._Label_OUT_Name_3.Name = "_Label_OUT_Name_3"
        Me._Label_OUT_Name_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_OUT_Name_3.Size = New System.Drawing.Size(22, 15)
        Me._Label_OUT_Name_3.TabIndex = 59
        Me._Label_OUT_Name_3.Text = "O3"
        '
        'Linea1
        '
        Me.Linea1.BackColor = System.Drawing.Color.White
        Me.Linea1.Location = New System.Drawing.Point(77, 34)
        Me.Linea1.Name = "Linea1"
        Me.Linea1.Size = New System.Drawing.Size(1, 100)
        Me.Linea1.TabIndex = 95
        '
        'FrameFlowTotalInputs
        '
        Me.FrameFlowTotalInputs.BackColor = System.Drawing.Color.Transparent
        Me.FrameFlowTotalInputs.BackgroundImage = CType(resources.GetObject("FrameFlowTotalInputs.BackgroundImage"), System.Drawing.Image)
        Me.FrameFlowTotalInputs.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FrameFlowTotalInputs.Controls.Add(Me.PatronLedVerde)
        Me.FrameFlowTotalInputs.Controls.Add(Me._Digit_FL_7)
        Me.FrameFlowTotalInputs.Controls.Add(Me._Digit_FL_6)
        Me.FrameFlowTotalInputs.Controls.Add(Me._Digit_FL_5)
        Me.FrameFlowTotalInputs.Controls.Add(Me._Digit_FL_4)
        Me.FrameFlowTotalInputs.Controls.Add(Me._Digit_FL_3)
        Me.FrameFlowTotalInputs.Controls.Add(Me._Digit_FL_2)
        Me.FrameFlowTotalInputs.Controls.Add(Me._Digit_FL_1)
        Me.FrameFlowTotalInputs.Controls.Add(Me._Digit_CNT_7)
        Me.FrameFlowTotalInputs.Controls.Add(Me._Digit_CNT_6)
        Me.FrameFlowTotalInputs.Controls.Add(Me._Digit_CNT_5)
        Me.FrameFlowTotalInputs.Controls.Add(Me._Digit_CNT_4)
        Me.FrameFlowTotalInputs.Controls.Add(Me._Digit_CNT_3)
        Me.FrameFlowTotalInputs.Controls.Add(Me._Digit_CNT_2)
        Me.FrameFlowTotalInputs.Controls.Add(Me._Digit_CNT_1)
        Me.FrameFlowTotalInputs.Controls.Add(Me._Digit_FL_0)
        Me.FrameFlowTotalInputs.Controls.Add(Me._Digit_CNT_0)
        Me.FrameFlowTotalInputs.Controls.Add(Me._Label_CNT_Name_0)
        Me.FrameFlowTotalInputs.Controls.Add(Me._Label_CNT_Name_1)
        Me.FrameFlowTotalInputs.Controls.Add(Me._Label_CNT_Name_2)
        Me.FrameFlowTotalInputs.Controls.Add(Me._Label_CNT_Name_3)
        Me.FrameFlowTotalInputs.Controls.Add(Me._Label_CNT_Name_4)
        Me.FrameFlowTotalInputs.Controls.Add(Me._Label_CNT_Name_5)
        Me.FrameFlowTotalInputs.Controls.Add(Me._Label_CNT_Name_6)
        Me.FrameFlowTotalInputs.Controls.Add(Me._Label_CNT_Name_7)
        Me.FrameFlowTotalInputs.Controls.Add(Me._Label_FL_Name_0)
        Me.FrameFlowTotalInputs.Controls.Add(Me._Label_FL_Name_1)
        Me.FrameFlowTotalInputs.Controls.Add(Me._Label_FL_Name_2)
        Me.FrameFlowTotalInputs.Controls.Add(Me._Label_FL_Name_3)
        Me.FrameFlowTotalInputs.Controls.Add(Me._Label_FL_Name_4)
        Me.FrameFlowTotalInputs.Controls.Add(Me._Label_FL_Name_5)
        Me.FrameFlowTotalInputs.Controls.Add(Me._Label_FL_Name_6)
        Me.FrameFlowTotalInputs.Controls.Add(Me._Label_FL_Name_7)
        Me.FrameFlowTotalInputs.Controls.Add(Me._Label_FL_Unit_0)
        Me.FrameFlowTotalInputs.Controls.Add(Me._Label_FL_Unit_1)
        Me.FrameFlowTotalInputs.Controls.Add(Me._Label_FL_Unit_2)
        Me.FrameFlowTotalInputs.Controls.Add(Me._Label_FL_Unit_3)
        Me.FrameFlowTotalInputs.Controls.Add(Me._Label_FL_Unit_4)
        Me.FrameFlowTotalInputs.Controls.Add(Me._Label_FL_Unit_5)
        Me.FrameFlowTotalInputs.Controls.Add(Me._Label_FL_Unit_6)
        Me.FrameFlowTotalInputs.Controls.Add(Me._Label_FL_Unit_7)
        Me.FrameFlowTotalInputs.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameFlowTotalInputs.ForeColor = System.Drawing.Color.White
        Me.FrameFlowTotalInputs.Location = New System.Drawing.Point(245, 0)
        Me.FrameFlowTotalInputs.Name = "FrameFlowTotalInputs"
        Me.FrameFlowTotalInputs.Padding = New System.Windows.Forms.Padding(0)
        Me.FrameFlowTotalInputs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrameFlowTotalInputs.Size = New System.Drawing.Size(489, 166)
        Me.FrameFlowTotalInputs.TabIndex = 128
        Me.FrameFlowTotalInputs.TabStop = False
        Me.FrameFlowTotalInputs.Text = "Contadores / Caudalímetros"
        '
        'PatronLedVerde
        '
        Me.PatronLedVerde.BackColor = System.Drawing.Color.FromArgb(CType(CType(39, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.PatronLedVerde.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PatronLedVerde.Location = New System.Drawing.Point(660, 34)
        Me.PatronLedVerde.Name = "PatronLedVerde"
        Me.PatronLedVerde.Size = New System.Drawing.Size(20, 8)
        Me.PatronLedVerde.TabIndex = 104
        Me.PatronLedVerde.Visible = False
        '
        '_Digit_FL_7
        '
        Me._Digit_FL_7.BackColor = System.Drawing.Color.Black
        Me._Digit_FL_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_FL_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_FL_7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_FL_7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_FL_7.Location = New System.Drawing.Point(345, 134)
        Me._Digit_FL_7.Name = "_Digit_FL_7"
        Me._Digit_FL_7.Size = New System.Drawing.Size(80, 17)
        Me._Digit_FL_7.TabIndex = 111
        Me._Digit_FL_7.Text = "0.0"
        Me._Digit_FL_7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_FL_6
        '
        Me._Digit_FL_6.BackColor = System.Drawing.Color.Black
        Me._Digit_FL_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_FL_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_FL_6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_FL_6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_FL_6.Location = New System.Drawing.Point(345, 118)
        Me._Digit_FL_6.Name = "_Digit_FL_6"
        Me._Digit_FL_6.Size = New System.Drawing.Size(80, 17)
        Me._Digit_FL_6.TabIndex = 110
        Me._Digit_FL_6.Text = "0.0"
        Me._Digit_FL_6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_FL_5
        '
        Me._Digit_FL_5.BackColor = System.Drawing.Color.Black
        Me._Digit_FL_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_FL_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_FL_5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_FL_5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_FL_5.Location = New System.Drawing.Point(345, 102)
        Me._Digit_FL_5.Name = "_Digit_FL_5"
        Me._Digit_FL_5.Size = New System.Drawing.Size(80, 17)
        Me._Digit_FL_5.TabIndex = 109
        Me._Digit_FL_5.Text = "0.0"
        Me._Digit_FL_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_FL_4
        '
        Me._Digit_FL_4.BackColor = System.Drawing.Color.Black
        Me._Digit_FL_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_FL_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_FL_4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_FL_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_FL_4.Location = New System.Drawing.Point(345, 86)
        Me._Digit_FL_4.Name = "_Digit_FL_4"
        Me._Digit_FL_4.Size = New System.Drawing.Size(80, 17)
        Me._Digit_FL_4.TabIndex = 108
        Me._Digit_FL_4.Text = "0.0"
        Me._Digit_FL_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_FL_3
        '
        Me._Digit_FL_3.BackColor = System.Drawing.Color.Black
        Me._Digit_FL_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_FL_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_FL_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_FL_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_FL_3.Location = New System.Drawing.Point(345, 70)
        Me._Digit_FL_3.Name = "_Digit_FL_3"
        Me._Digit_FL_3.Size = New System.Drawing.Size(80, 17)
        Me._Digit_FL_3.TabIndex = 107
        Me._Digit_FL_3.Text = "0.0"
        Me._Digit_FL_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_FL_2
        '
        Me._Digit_FL_2.BackColor = System.Drawing.Color.Black
        Me._Digit_FL_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_FL_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_FL_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_FL_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_FL_2.Location = New System.Drawing.Point(345, 54)
        Me._Digit_FL_2.Name = "_Digit_FL_2"
        Me._Digit_FL_2.Size = New System.Drawing.Size(80, 17)
        Me._Digit_FL_2.TabIndex = 106
        Me._Digit_FL_2.Text = "0.0"
        Me._Digit_FL_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_FL_1
        '
        Me._Digit_FL_1.BackColor = System.Drawing.Color.Black
        Me._Digit_FL_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_FL_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_FL_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_FL_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_FL_1.Location = New System.Drawing.Point(345, 38)
        Me._Digit_FL_1.Name = "_Digit_FL_1"
        Me._Digit_FL_1.Size = New System.Drawing.Size(80, 17)
        Me._Digit_FL_1.TabIndex = 105
        Me._Digit_FL_1.Text = "0.0"
        Me._Digit_FL_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_CNT_7
        '
        Me._Digit_CNT_7.BackColor = System.Drawing.Color.Black
        Me._Digit_CNT_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_CNT_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_CNT_7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_CNT_7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_CNT_7.Location = New System.Drawing.Point(123, 134)
        Me._Digit_CNT_7.Name = "_Digit_CNT_7"
        Me._Digit_CNT_7.Size = New System.Drawing.Size(100, 17)
        Me._Digit_CNT_7.TabIndex = 104
        Me._Digit_CNT_7.Text = "0"
        Me._Digit_CNT_7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_CNT_6
        '
        Me._Digit_CNT_6.BackColor = System.Drawing.Color.Black
        Me._Digit_CNT_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_CNT_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_CNT_6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_CNT_6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_CNT_6.Location = New System.Drawing.Point(123, 118)
        Me._Digit_CNT_6.Name = "_Digit_CNT_6"
        Me._Digit_CNT_6.Size = New System.Drawing.Size(100, 17)
        Me._Digit_CNT_6.TabIndex = 103
        Me._Digit_CNT_6.Text = "0"
        Me._Digit_CNT_6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_CNT_5
        '
        Me._Digit_CNT_5.BackColor = System.Drawing.Color.Black
        Me._Digit_CNT_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_CNT_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_CNT_5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_CNT_5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_CNT_5.Location = New System.Drawing.Point(123, 102)
        Me._Digit_CNT_5.Name = "_Digit_CNT_5"
        Me._Digit_CNT_5.Size = New System.Drawing.Size(100, 17)
        Me._Digit_CNT_5.TabIndex = 102
        Me._Digit_CNT_5.Text = "0"
        Me._Digit_CNT_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_CNT_4
        '
        Me._Digit_CNT_4.BackColor = System.Drawing.Color.Black
        Me._Digit_CNT_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_CNT_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_CNT_4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_CNT_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_CNT_4.Location = New System.Drawing.Point(123, 86)
        Me._Digit_CNT_4.Name = "_Digit_CNT_4"
        Me._Digit_CNT_4.Size = New System.Drawing.Size(100, 17)
        Me._Digit_CNT_4.TabIndex = 101
        Me._Digit_CNT_4.Text = "0"
        Me._Digit_CNT_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_CNT_3
        '
        Me._Digit_CNT_3.BackColor = System.Drawing.Color.Black
        Me._Digit_CNT_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_CNT_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_CNT_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_CNT_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_CNT_3.Location = New System.Drawing.Point(123, 70)
        Me._Digit_CNT_3.Name = "_Digit_CNT_3"
        Me._Digit_CNT_3.Size = New System.Drawing.Size(100, 17)
        Me._Digit_CNT_3.TabIndex = 100
        Me._Digit_CNT_3.Text = "0"
        Me._Digit_CNT_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_CNT_2
        '
        Me._Digit_CNT_2.BackColor = System.Drawing.Color.Black
        Me._Digit_CNT_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_CNT_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_CNT_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_CNT_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_CNT_2.Location = New System.Drawing.Point(123, 54)
        Me._Digit_CNT_2.Name = "_Digit_CNT_2"
    End Sub


End Class
End Namespace
