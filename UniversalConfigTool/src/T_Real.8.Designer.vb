Namespace UniversalConfigTool
Partial Class T_Real
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        '_Digit_MB_21
        '
        Me._Digit_MB_21.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MB_21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MB_21.Location = New System.Drawing.Point(379, 100)
        Me._Digit_MB_21.Name = "_Digit_MB_21"
        Me._Digit_MB_21.Size = New System.Drawing.Size(90, 17)
        Me._Digit_MB_21.TabIndex = 231
        Me._Digit_MB_21.Text = "0.0"
        Me._Digit_MB_21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_MB_20
        '
        Me._Digit_MB_20.BackColor = System.Drawing.Color.Black
        Me._Digit_MB_20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MB_20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MB_20.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MB_20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MB_20.Location = New System.Drawing.Point(379, 84)
        Me._Digit_MB_20.Name = "_Digit_MB_20"
        Me._Digit_MB_20.Size = New System.Drawing.Size(90, 17)
        Me._Digit_MB_20.TabIndex = 232
        Me._Digit_MB_20.Text = "0.0"
        Me._Digit_MB_20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_MB_19
        '
        Me._Digit_MB_19.BackColor = System.Drawing.Color.Black
        Me._Digit_MB_19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MB_19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MB_19.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MB_19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MB_19.Location = New System.Drawing.Point(379, 68)
        Me._Digit_MB_19.Name = "_Digit_MB_19"
        Me._Digit_MB_19.Size = New System.Drawing.Size(90, 17)
        Me._Digit_MB_19.TabIndex = 230
        Me._Digit_MB_19.Text = "0.0"
        Me._Digit_MB_19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_MB_18
        '
        Me._Digit_MB_18.BackColor = System.Drawing.Color.Black
        Me._Digit_MB_18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MB_18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MB_18.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MB_18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MB_18.Location = New System.Drawing.Point(379, 52)
        Me._Digit_MB_18.Name = "_Digit_MB_18"
        Me._Digit_MB_18.Size = New System.Drawing.Size(90, 17)
        Me._Digit_MB_18.TabIndex = 229
        Me._Digit_MB_18.Text = "0.0"
        Me._Digit_MB_18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_MB_17
        '
        Me._Digit_MB_17.BackColor = System.Drawing.Color.Black
        Me._Digit_MB_17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MB_17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MB_17.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MB_17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MB_17.Location = New System.Drawing.Point(379, 36)
        Me._Digit_MB_17.Name = "_Digit_MB_17"
        Me._Digit_MB_17.Size = New System.Drawing.Size(90, 17)
        Me._Digit_MB_17.TabIndex = 227
        Me._Digit_MB_17.Text = "0.0"
        Me._Digit_MB_17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_MB_16
        '
        Me._Digit_MB_16.BackColor = System.Drawing.Color.Black
        Me._Digit_MB_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MB_16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MB_16.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MB_16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MB_16.Location = New System.Drawing.Point(379, 20)
        Me._Digit_MB_16.Name = "_Digit_MB_16"
        Me._Digit_MB_16.Size = New System.Drawing.Size(90, 17)
        Me._Digit_MB_16.TabIndex = 228
        Me._Digit_MB_16.Text = "0.0"
        Me._Digit_MB_16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_MB_15
        '
        Me._Digit_MB_15.BackColor = System.Drawing.Color.Black
        Me._Digit_MB_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MB_15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MB_15.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MB_15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MB_15.Location = New System.Drawing.Point(113, 260)
        Me._Digit_MB_15.Name = "_Digit_MB_15"
        Me._Digit_MB_15.Size = New System.Drawing.Size(90, 17)
        Me._Digit_MB_15.TabIndex = 226
        Me._Digit_MB_15.Text = "0.0"
        Me._Digit_MB_15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Label_MB_Name_0
        '
        Me._Label_MB_Name_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MB_Name_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MB_Name_0.Location = New System.Drawing.Point(2, 20)
        Me._Label_MB_Name_0.Name = "_Label_MB_Name_0"
        Me._Label_MB_Name_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MB_Name_0.Size = New System.Drawing.Size(110, 17)
        Me._Label_MB_Name_0.TabIndex = 209
        Me._Label_MB_Name_0.Text = "MODBUS 0:"
        Me._Label_MB_Name_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MB_Name_1
        '
        Me._Label_MB_Name_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MB_Name_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MB_Name_1.Location = New System.Drawing.Point(2, 36)
        Me._Label_MB_Name_1.Name = "_Label_MB_Name_1"
        Me._Label_MB_Name_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MB_Name_1.Size = New System.Drawing.Size(110, 17)
        Me._Label_MB_Name_1.TabIndex = 208
        Me._Label_MB_Name_1.Text = "MODBUS 1:"
        Me._Label_MB_Name_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MB_Name_2
        '
        Me._Label_MB_Name_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MB_Name_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MB_Name_2.Location = New System.Drawing.Point(2, 52)
        Me._Label_MB_Name_2.Name = "_Label_MB_Name_2"
        Me._Label_MB_Name_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MB_Name_2.Size = New System.Drawing.Size(110, 17)
        Me._Label_MB_Name_2.TabIndex = 207
        Me._Label_MB_Name_2.Text = "MODBUS 2:"
        Me._Label_MB_Name_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MB_Name_3
        '
        Me._Label_MB_Name_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MB_Name_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MB_Name_3.Location = New System.Drawing.Point(2, 68)
        Me._Label_MB_Name_3.Name = "_Label_MB_Name_3"
        Me._Label_MB_Name_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MB_Name_3.Size = New System.Drawing.Size(110, 17)
        Me._Label_MB_Name_3.TabIndex = 206
        Me._Label_MB_Name_3.Text = "MODBUS 3:"
        Me._Label_MB_Name_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MB_Name_4
        '
        Me._Label_MB_Name_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MB_Name_4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MB_Name_4.Location = New System.Drawing.Point(2, 84)
        Me._Label_MB_Name_4.Name = "_Label_MB_Name_4"
        Me._Label_MB_Name_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MB_Name_4.Size = New System.Drawing.Size(110, 17)
        Me._Label_MB_Name_4.TabIndex = 205
        Me._Label_MB_Name_4.Text = "MODBUS 4:"
        Me._Label_MB_Name_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MB_Name_5
        '
        Me._Label_MB_Name_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MB_Name_5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MB_Name_5.Location = New System.Drawing.Point(2, 100)
        Me._Label_MB_Name_5.Name = "_Label_MB_Name_5"
        Me._Label_MB_Name_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MB_Name_5.Size = New System.Drawing.Size(110, 17)
        Me._Label_MB_Name_5.TabIndex = 204
        Me._Label_MB_Name_5.Text = "MODBUS 5:"
        Me._Label_MB_Name_5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MB_Name_6
        '
        Me._Label_MB_Name_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MB_Name_6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MB_Name_6.Location = New System.Drawing.Point(2, 116)
        Me._Label_MB_Name_6.Name = "_Label_MB_Name_6"
        Me._Label_MB_Name_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MB_Name_6.Size = New System.Drawing.Size(110, 17)
        Me._Label_MB_Name_6.TabIndex = 203
        Me._Label_MB_Name_6.Text = "MODBUS 6:"
        Me._Label_MB_Name_6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MB_Name_7
        '
        Me._Label_MB_Name_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MB_Name_7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MB_Name_7.Location = New System.Drawing.Point(2, 132)
        Me._Label_MB_Name_7.Name = "_Label_MB_Name_7"
        Me._Label_MB_Name_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MB_Name_7.Size = New System.Drawing.Size(110, 17)
        Me._Label_MB_Name_7.TabIndex = 202
        Me._Label_MB_Name_7.Text = "MODBUS 7:"
        Me._Label_MB_Name_7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MB_Name_8
        '
        Me._Label_MB_Name_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MB_Name_8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MB_Name_8.Location = New System.Drawing.Point(2, 148)
        Me._Label_MB_Name_8.Name = "_Label_MB_Name_8"
        Me._Label_MB_Name_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MB_Name_8.Size = New System.Drawing.Size(110, 17)
        Me._Label_MB_Name_8.TabIndex = 201
        Me._Label_MB_Name_8.Text = "MODBUS 8:"
        Me._Label_MB_Name_8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MB_Name_9
        '
        Me._Label_MB_Name_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MB_Name_9.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MB_Name_9.Location = New System.Drawing.Point(2, 164)
        Me._Label_MB_Name_9.Name = "_Label_MB_Name_9"
        Me._Label_MB_Name_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MB_Name_9.Size = New System.Drawing.Size(110, 17)
        Me._Label_MB_Name_9.TabIndex = 200
        Me._Label_MB_Name_9.Text = "MODBUS 9:"
        Me._Label_MB_Name_9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MB_Name_10
        '
        Me._Label_MB_Name_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MB_Name_10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MB_Name_10.Location = New System.Drawing.Point(2, 180)
        Me._Label_MB_Name_10.Name = "_Label_MB_Name_10"
        Me._Label_MB_Name_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MB_Name_10.Size = New System.Drawing.Size(110, 17)
        Me._Label_MB_Name_10.TabIndex = 199
        Me._Label_MB_Name_10.Text = "MODBUS 10:"
        Me._Label_MB_Name_10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MB_Name_11
        '
        Me._Label_MB_Name_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MB_Name_11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MB_Name_11.Location = New System.Drawing.Point(2, 196)
        Me._Label_MB_Name_11.Name = "_Label_MB_Name_11"
        Me._Label_MB_Name_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MB_Name_11.Size = New System.Drawing.Size(110, 17)
        Me._Label_MB_Name_11.TabIndex = 198
        Me._Label_MB_Name_11.Text = "MODBUS 11:"
        Me._Label_MB_Name_11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MB_Name_12
        '
        Me._Label_MB_Name_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MB_Name_12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MB_Name_12.Location = New System.Drawing.Point(2, 212)
        Me._Label_MB_Name_12.Name = "_Label_MB_Name_12"
        Me._Label_MB_Name_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MB_Name_12.Size = New System.Drawing.Size(110, 17)
        Me._Label_MB_Name_12.TabIndex = 197
        Me._Label_MB_Name_12.Text = "MODBUS 12:"
        Me._Label_MB_Name_12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MB_Name_13
        '
        Me._Label_MB_Name_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MB_Name_13.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MB_Name_13.Location = New System.Drawing.Point(2, 228)
        Me._Label_MB_Name_13.Name = "_Label_MB_Name_13"
        Me._Label_MB_Name_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MB_Name_13.Size = New System.Drawing.Size(110, 17)
        Me._Label_MB_Name_13.TabIndex = 196
        Me._Label_MB_Name_13.Text = "MODBUS 13:"
        Me._Label_MB_Name_13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MB_Name_14
        '
        Me._Label_MB_Name_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MB_Name_14.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MB_Name_14.Location = New System.Drawing.Point(2, 244)
        Me._Label_MB_Name_14.Name = "_Label_MB_Name_14"
        Me._Label_MB_Name_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MB_Name_14.Size = New System.Drawing.Size(110, 17)
        Me._Label_MB_Name_14.TabIndex = 195
        Me._Label_MB_Name_14.Text = "MODBUS 14:"
        Me._Label_MB_Name_14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MB_Name_15
        '
        Me._Label_MB_Name_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MB_Name_15.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MB_Name_15.Location = New System.Drawing.Point(2, 260)
        Me._Label_MB_Name_15.Name = "_Label_MB_Name_15"
        Me._Label_MB_Name_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MB_Name_15.Size = New System.Drawing.Size(110, 17)
        Me._Label_MB_Name_15.TabIndex = 194
        Me._Label_MB_Name_15.Text = "MODBUS 15:"
        Me._Label_MB_Name_15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MB_Unit_0
        '
        Me._Label_MB_Unit_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MB_Unit_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MB_Unit_0.Location = New System.Drawing.Point(204, 20)
        Me._Label_MB_Unit_0.Name = "_Label_MB_Unit_0"
        Me._Label_MB_Unit_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MB_Unit_0.Size = New System.Drawing.Size(60, 17)
        Me._Label_MB_Unit_0.TabIndex = 193
        '
        '_Label_MB_Unit_1
        '
        Me._Label_MB_Unit_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MB_Unit_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MB_Unit_1.Location = New System.Drawing.Point(204, 36)
        Me._Label_MB_Unit_1.Name = "_Label_MB_Unit_1"
        Me._Label_MB_Unit_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MB_Unit_1.Size = New System.Drawing.Size(60, 17)
        Me._Label_MB_Unit_1.TabIndex = 192
        '
        '_Label_MB_Unit_2
        '
        Me._Label_MB_Unit_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MB_Unit_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MB_Unit_2.Location = New System.Drawing.Point(204, 52)
        Me._Label_MB_Unit_2.Name = "_Label_MB_Unit_2"
        Me._Label_MB_Unit_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MB_Unit_2.Size = New System.Drawing.Size(60, 17)
        Me._Label_MB_Unit_2.TabIndex = 191
        '
        '_Label_MB_Unit_3
        '
        Me._Label_MB_Unit_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MB_Unit_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MB_Unit_3.Location = New System.Drawing.Point(204, 68)
        Me._Label_MB_Unit_3.Name = "_Label_MB_Unit_3"
        Me._Label_MB_Unit_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MB_Unit_3.Size = New System.Drawing.Size(60, 17)
        Me._Label_MB_Unit_3.TabIndex = 190
        '
        '_Label_MB_Unit_4
        '
        Me._Label_MB_Unit_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MB_Unit_4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MB_Unit_4.Location = New System.Drawing.Point(204, 84)
        Me._Label_MB_Unit_4.Name = "_Label_MB_Unit_4"
        Me._Label_MB_Unit_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MB_Unit_4.Size = New System.Drawing.Size(60, 17)
        Me._Label_MB_Unit_4.TabIndex = 189
        '
        '_Label_MB_Unit_5
        '
        Me._Label_MB_Unit_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MB_Unit_5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MB_Unit_5.Location = New System.Drawing.Point(204, 100)
        Me._Label_MB_Unit_5.Name = "_Label_MB_Unit_5"
        Me._Label_MB_Unit_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MB_Unit_5.Size = New System.Drawing.Size(60, 17)
        Me._Label_MB_Unit_5.TabIndex = 188
        '
        '_Label_MB_Unit_6
        '
        Me._Label_MB_Unit_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MB_Unit_6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MB_Unit_6.Location = New System.Drawing.Point(204, 116)
        Me._Label_MB_Unit_6.Name = "_Label_MB_Unit_6"
        Me._Label_MB_Unit_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MB_Unit_6.Size = New System.Drawing.Size(60, 17)
        Me._Label_MB_Unit_6.TabIndex = 187
        '
        '_Label_MB_Unit_7
        '
        Me._Label_MB_Unit_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MB_Unit_7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MB_Unit_7.Location = New System.Drawing.Point(204, 132)
        Me._Label_MB_Unit_7.Name = "_Label_MB_Unit_7"
        Me._Label_MB_Unit_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MB_Unit_7.Size = New System.Drawing.Size(60, 17)
        Me._Label_MB_Unit_7.TabIndex = 186
        '
        '_Label_MB_Unit_8
        '
        Me._Label_MB_Unit_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MB_Unit_8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MB_Unit_8.Location = New System.Drawing.Point(204, 148)
        Me._Label_MB_Unit_8.Name = "_Label_MB_Unit_8"
        Me._Label_MB_Unit_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MB_Unit_8.Size = New System.Drawing.Size(60, 17)
        Me._Label_MB_Unit_8.TabIndex = 185
        '
        '_Label_MB_Unit_9
        '
        Me._Label_MB_Unit_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MB_Unit_9.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MB_Unit_9.Location = New System.Drawing.Point(204, 164)
        Me._Label_MB_Unit_9.Name = "_Label_MB_Unit_9"
        Me._Label_MB_Unit_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MB_Unit_9.Size = New System.Drawing.Size(60, 17)
        Me._Label_MB_Unit_9.TabIndex = 184
        '
        '_Label_MB_Unit_10
        '
        Me._Label_MB_Unit_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MB_Unit_10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MB_Unit_10.Location = New System.Drawing.Point(204, 180)
        Me._Label_MB_Unit_10.Name = "_Label_MB_Unit_10"
        Me._Label_MB_Unit_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MB_Unit_10.Size = New System.Drawing.Size(60, 17)
        Me._Label_MB_Unit_10.TabIndex = 183
        '
        '_Label_MB_Unit_11
        '
        Me._Label_MB_Unit_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MB_Unit_11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MB_Unit_11.Location = New System.Drawing.Point(204, 196)
        Me._Label_MB_Unit_11.Name = "_Label_MB_Unit_11"
        Me._Label_MB_Unit_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MB_Unit_11.Size = New System.Drawing.Size(60, 17)
        Me._Label_MB_Unit_11.TabIndex = 182
        '
        '_Label_MB_Unit_12
        '
        Me._Label_MB_Unit_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MB_Unit_12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MB_Unit_12.Location = New System.Drawing.Point(204, 212)
        Me._Label_MB_Unit_12.Name = "_Label_MB_Unit_12"
        Me._Label_MB_Unit_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MB_Unit_12.Size = New System.Drawing.Size(60, 17)
        Me._Label_MB_Unit_12.TabIndex = 181
        '
        '_Label_MB_Unit_13
        '
        Me._Label_MB_Unit_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MB_Unit_13.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MB_Unit_13.Location = New System.Drawing.Point(204, 228)
        Me._Label_MB_Unit_13.Name = "_Label_MB_Unit_13"
        Me._Label_MB_Unit_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MB_Unit_13.Size = New System.Drawing.Size(60, 17)
        Me._Label_MB_Unit_13.TabIndex = 180
        '
        '_Label_MB_Unit_14
        '
        Me._Label_MB_Unit_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MB_Unit_14.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MB_Unit_14.Location = New System.Drawing.Point(204, 244)
        Me._Label_MB_Unit_14.Name = "_Label_MB_Unit_14"
        Me._Label_MB_Unit_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MB_Unit_14.Size = New System.Drawing.Size(60, 17)
        Me._Label_MB_Unit_14.TabIndex = 179
        '
        '_Label_MB_Unit_15
        '
        Me._Label_MB_Unit_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MB_Unit_15.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MB_Unit_15.Location = New System.Drawing.Point(204, 260)
        Me._Label_MB_Unit_15.Name = "_Label_MB_Unit_15"
        Me._Label_MB_Unit_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MB_Unit_15.Size = New System.Drawing.Size(60, 17)
        Me._Label_MB_Unit_15.TabIndex = 178
        '
        '_Label_MB_Unit_16
        '
        Me._Label_MB_Unit_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MB_Unit_16.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MB_Unit_16.Location = New System.Drawing.Point(470, 20)
        Me._Label_MB_Unit_16.Name = "_Label_MB_Unit_16"
        Me._Label_MB_Unit_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MB_Unit_16.Size = New System.Drawing.Size(60, 17)
        Me._Label_MB_Unit_16.TabIndex = 177
        '
        '_Label_MB_Unit_17
        '
        Me._Label_MB_Unit_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MB_Unit_17.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MB_Unit_17.Location = New System.Drawing.Point(470, 36)
        Me._Label_MB_Unit_17.Name = "_Label_MB_Unit_17"
        Me._Label_MB_Unit_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MB_Unit_17.Size = New System.Drawing.Size(60, 17)
        Me._Label_MB_Unit_17.TabIndex = 176
        '
        '_Label_MB_Unit_18
        '
        Me._Label_MB_Unit_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MB_Unit_18.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MB_Unit_18.Location = New System.Drawing.Point(470, 52)
        Me._Label_MB_Unit_18.Name = "_Label_MB_Unit_18"
        Me._Label_MB_Unit_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MB_Unit_18.Size = New System.Drawing.Size(60, 17)
        Me._Label_MB_Unit_18.TabIndex = 175
        '
        '_Label_MB_Unit_19
        '
        Me._Label_MB_Unit_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MB_Unit_19.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MB_Unit_19.Location = New System.Drawing.Point(470, 68)
        Me._Label_MB_Unit_19.Name = "_Label_MB_Unit_19"
        Me._Label_MB_Unit_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MB_Unit_19.Size = New System.Drawing.Size(60, 17)
        Me._Label_MB_Unit_19.TabIndex = 174
        '
        '_Label_MB_Unit_20
        '
        Me._Label_MB_Unit_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MB_Unit_20.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MB_Unit_20.Location = New System.Drawing.Point(470, 84)
        Me._Label_MB_Unit_20.Name = "_Label_MB_Unit_20"
        Me._Label_MB_Unit_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MB_Unit_20.Size = New System.Drawing.Size(60, 17)
        Me._Label_MB_Unit_20.TabIndex = 173
        '
        '_Label_MB_Unit_21
        '
        Me._Label_MB_Unit_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MB_Unit_21.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MB_Unit_21.Location = New System.Drawing.Point(470, 100)
        Me._Label_MB_Unit_21.Name = "_Label_MB_Unit_21"
        Me._Label_MB_Unit_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MB_Unit_21.Size = New System.Drawing.Size(60, 17)
        Me._Label_MB_Unit_21.TabIndex = 172
        '
        '_Label_MB_Unit_22
        '
        Me._Label_MB_Unit_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MB_Unit_22.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MB_Unit_22.Location = New System.Drawing.Point(470, 116)
        Me._Label_MB_Unit_22.Name = "_Label_MB_Unit_22"
        Me._Label_MB_Unit_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MB_Unit_22.Size = New System.Drawing.Size(60, 17)
        Me._Label_MB_Unit_22.TabIndex = 171
        '
        '_Label_MB_Unit_23
        '
        Me._Label_MB_Unit_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MB_Unit_23.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MB_Unit_23.Location = New System.Drawing.Point(470, 132)
        Me._Label_MB_Unit_23.Name = "_Label_MB_Unit_23"
        Me._Label_MB_Unit_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MB_Unit_23.Size = New System.Drawing.Size(60, 17)
        Me._Label_MB_Unit_23.TabIndex = 170
        '
        '_Label_MB_Unit_24
        '
        Me._Label_MB_Unit_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MB_Unit_24.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MB_Unit_24.Location = New System.Drawing.Point(470, 148)
        Me._Label_MB_Unit_24.Name = "_Label_MB_Unit_24"
        Me._Label_MB_Unit_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MB_Unit_24.Size = New System.Drawing.Size(60, 17)
        Me._Label_MB_Unit_24.TabIndex = 169
        '
        '_Label_MB_Unit_25
        '
        Me._Label_MB_Unit_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MB_Unit_25.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MB_Unit_25.Location = New System.Drawing.Point(470, 164)
        Me._Label_MB_Unit_25.Name = "_Label_MB_Unit_25"
        Me._Label_MB_Unit_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MB_Unit_25.Size = New System.Drawing.Size(60, 17)
        Me._Label_MB_Unit_25.TabIndex = 168
        '
        '_Label_MB_Unit_26
        '
        Me._Label_MB_Unit_26.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MB_Unit_26.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MB_Unit_26.Location = New System.Drawing.Point(470, 180)
        Me._Label_MB_Unit_26.Name = "_Label_MB_Unit_26"
        Me._Label_MB_Unit_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MB_Unit_26.Size = New System.Drawing.Size(60, 17)
        Me._Label_MB_Unit_26.TabIndex = 167
        '
        '_Label_MB_Unit_27
        '
        Me._Label_MB_Unit_27.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MB_Unit_27.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MB_Unit_27.Location = New System.Drawing.Point(470, 196)
        Me._Label_MB_Unit_27.Name = "_Label_MB_Unit_27"
        Me._Label_MB_Unit_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MB_Unit_27.Size = New System.Drawing.Size(60, 17)
        Me._Label_MB_Unit_27.TabIndex = 166
        '
        '_Label_MB_Unit_28
        '
        Me._Label_MB_Unit_28.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MB_Unit_28.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MB_Unit_28.Location = New System.Drawing.Point(470, 212)
        Me._Label_MB_Unit_28.Name = "_Label_MB_Unit_28"
        Me._Label_MB_Unit_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MB_Unit_28.Size = New System.Drawing.Size(60, 17)
        Me._Label_MB_Unit_28.TabIndex = 165
        '
        '_Label_MB_Unit_29
        '
        Me._Label_MB_Unit_29.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MB_Unit_29.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MB_Unit_29.Location = New System.Drawing.Point(470, 228)
        Me._Label_MB_Unit_29.Name = "_Label_MB_Unit_29"
        Me._Label_MB_Unit_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MB_Unit_29.Size = New System.Drawing.Size(60, 17)
        Me._Label_MB_Unit_29.TabIndex = 164
        '
        '_Label_MB_Unit_30
        '
        Me._Label_MB_Unit_30.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MB_Unit_30.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MB_Unit_30.Location = New System.Drawing.Point(470, 244)
        Me._Label_MB_Unit_30.Name = "_Label_MB_Unit_30"
        Me._Label_MB_Unit_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MB_Unit_30.Size = New System.Drawing.Size(60, 17)
        Me._Label_MB_Unit_30.TabIndex = 163
        '
        '_Label_MB_Unit_31
        '
        Me._Label_MB_Unit_31.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MB_Unit_31.Font = New System.Drawing.Font("Segoe UI Semilight", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MB_Unit_31.Location = New System.Drawing.Point(470, 260)
        Me._Label_MB_Unit_31.Name = "_Label_MB_Unit_31"
        Me._Label_MB_Unit_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MB_Unit_31.Size = New System.Drawing.Size(60, 17)
        Me._Label_MB_Unit_31.TabIndex = 162
        '
        '_Label_MB_Name_16
        '
        Me._Label_MB_Name_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MB_Name_16.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MB_Name_16.Location = New System.Drawing.Point(268, 20)
        Me._Label_MB_Name_16.Name = "_Label_MB_Name_16"
        Me._Label_MB_Name_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MB_Name_16.Size = New System.Drawing.Size(110, 17)
        Me._Label_MB_Name_16.TabIndex = 161
        Me._Label_MB_Name_16.Text = "MODBUS 16:"
        Me._Label_MB_Name_16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MB_Name_17
        '
        Me._Label_MB_Name_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MB_Name_17.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MB_Name_17.Location = New System.Drawing.Point(268, 36)
        Me._Label_MB_Name_17.Name = "_Label_MB_Name_17"
        Me._Label_MB_Name_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MB_Name_17.Size = New System.Drawing.Size(110, 17)
        Me._Label_MB_Name_17.TabIndex = 160
        Me._Label_MB_Name_17.Text = "MODBUS 17:"
        Me._Label_MB_Name_17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MB_Name_18
        '
        Me._Label_MB_Name_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MB_Name_18.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MB_Name_18.Location = New System.Drawing.Point(268, 52)
        Me._Label_MB_Name_18.Name = "_Label_MB_Name_18"
        Me._Label_MB_Name_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MB_Name_18.Size = New System.Drawing.Size(110, 17)
        Me._Label_MB_Name_18.TabIndex = 159
        Me._Label_MB_Name_18.Text = "MODBUS 18:"
        Me._Label_MB_Name_18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MB_Name_19
        '
        Me._Label_MB_Name_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MB_Name_19.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MB_Name_19.Location = New System.Drawing.Point(268, 68)
        Me._Label_MB_Name_19.Name = "_Label_MB_Name_19"
        Me._Label_MB_Name_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MB_Name_19.Size = New System.Drawing.Size(110, 17)
        Me._Label_MB_Name_19.TabIndex = 158
        Me._Label_MB_Name_19.Text = "MODBUS 19:"
        Me._Label_MB_Name_19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MB_Name_20
        '
        Me._Label_MB_Name_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MB_Name_20.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MB_Name_20.Location = New System.Drawing.Point(268, 84)
        Me._Label_MB_Name_20.Name = "_Label_MB_Name_20"
        Me._Label_MB_Name_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MB_Name_20.Size = New System.Drawing.Size(110, 17)
        Me._Label_MB_Name_20.TabIndex = 157
        Me._Label_MB_Name_20.Text = "MODBUS 20:"
        Me._Label_MB_Name_20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MB_Name_21
        '
        Me._Label_MB_Name_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MB_Name_21.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MB_Name_21.Location = New System.Drawing.Point(268, 100)
        Me._Label_MB_Name_21.Name = "_Label_MB_Name_21"
        Me._Label_MB_Name_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MB_Name_21.Size = New System.Drawing.Size(110, 17)
        Me._Label_MB_Name_21.TabIndex = 156
        Me._Label_MB_Name_21.Text = "MODBUS 21:"
        Me._Label_MB_Name_21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MB_Name_22
        '
        Me._Label_MB_Name_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MB_Name_22.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MB_Name_22.Location = New System.Drawing.Point(268, 116)
        Me._Label_MB_Name_22.Name = "_Label_MB_Name_22"
        Me._Label_MB_Name_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MB_Name_22.Size = New System.Drawing.Size(110, 17)
        Me._Label_MB_Name_22.TabIndex = 155
        Me._Label_MB_Name_22.Text = "MODBUS 22:"
        Me._Label_MB_Name_22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MB_Name_23
        '
        Me._Label_MB_Name_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MB_Name_23.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MB_Name_23.Location = New System.Drawing.Point(268, 132)
        Me._Label_MB_Name_23.Name = "_Label_MB_Name_23"
        Me._Label_MB_Name_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MB_Name_23.Size = New System.Drawing.Size(110, 17)
        Me._Label_MB_Name_23.TabIndex = 154
        Me._Label_MB_Name_23.Text = "MODBUS 23:"
        Me._Label_MB_Name_23.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MB_Name_24
        '
        Me._Label_MB_Name_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MB_Name_24.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MB_Name_24.Location = New System.Drawing.Point(268, 148)
        Me._Label_MB_Name_24.Name = "_Label_MB_Name_24"
        Me._Label_MB_Name_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MB_Name_24.Size = New System.Drawing.Size(110, 17)
        Me._Label_MB_Name_24.TabIndex = 153
        Me._Label_MB_Name_24.Text = "MODBUS 24:"
        Me._Label_MB_Name_24.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MB_Name_25
        '
        Me._Label_MB_Name_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MB_Name_25.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MB_Name_25.Location = New System.Drawing.Point(268, 164)
        Me._Label_MB_Name_25.Name = "_Label_MB_Name_25"
        Me._Label_MB_Name_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MB_Name_25.Size = New System.Drawing.Size(110, 17)
        Me._Label_MB_Name_25.TabIndex = 152
        Me._Label_MB_Name_25.Text = "MODBUS 25:"
        Me._Label_MB_Name_25.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MB_Name_26
        '
        Me._Label_MB_Name_26.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MB_Name_26.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MB_Name_26.Location = New System.Drawing.Point(268, 180)
        Me._Label_MB_Name_26.Name = "_Label_MB_Name_26"
        Me._Label_MB_Name_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MB_Name_26.Size = New System.Drawing.Size(110, 17)
        Me._Label_MB_Name_26.TabIndex = 151
        Me._Label_MB_Name_26.Text = "MODBUS 26:"
        Me._Label_MB_Name_26.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MB_Name_27
        '
        Me._Label_MB_Name_27.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MB_Name_27.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MB_Name_27.Location = New System.Drawing.Point(268, 196)
        Me._Label_MB_Name_27.Name = "_Label_MB_Name_27"
        Me._Label_MB_Name_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MB_Name_27.Size = New System.Drawing.Size(110, 17)
        Me._Label_MB_Name_27.TabIndex = 150
        Me._Label_MB_Name_27.Text = "MODBUS 27:"
        Me._Label_MB_Name_27.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MB_Name_28
        '
        Me._Label_MB_Name_28.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MB_Name_28.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MB_Name_28.Location = New System.Drawing.Point(268, 212)
        Me._Label_MB_Name_28.Name = "_Label_MB_Name_28"
        Me._Label_MB_Name_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MB_Name_28.Size = New System.Drawing.Size(110, 17)
        Me._Label_MB_Name_28.TabIndex = 149
        Me._Label_MB_Name_28.Text = "MODBUS 28:"
        Me._Label_MB_Name_28.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MB_Name_29
        '
        Me._Label_MB_Name_29.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MB_Name_29.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MB_Name_29.Location = New System.Drawing.Point(268, 228)
        Me._Label_MB_Name_29.Name = "_Label_MB_Name_29"
        Me._Label_MB_Name_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MB_Name_29.Size = New System.Drawing.Size(110, 17)
        Me._Label_MB_Name_29.TabIndex = 148
        Me._Label_MB_Name_29.Text = "MODBUS 29:"
        Me._Label_MB_Name_29.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MB_Name_30
        '
        Me._Label_MB_Name_30.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MB_Name_30.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MB_Name_30.Location = New System.Drawing.Point(268, 244)
        Me._Label_MB_Name_30.Name = "_Label_MB_Name_30"
        Me._Label_MB_Name_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MB_Name_30.Size = New System.Drawing.Size(110, 17)
        Me._Label_MB_Name_30.TabIndex = 147
        Me._Label_MB_Name_30.Text = "MODBUS 30:"
        Me._Label_MB_Name_30.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_MB_Name_31
        '
        Me._Label_MB_Name_31.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_MB_Name_31.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_MB_Name_31.Location = New System.Drawing.Point(268, 260)
        Me._Label_MB_Name_31.Name = "_Label_MB_Name_31"
        Me._Label_MB_Name_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_MB_Name_31.Size = New System.Drawing.Size(110, 17)
        Me._Label_MB_Name_31.TabIndex = 146
        Me._Label_MB_Name_31.Text = "MODBUS 31:"
        Me._Label_MB_Name_31.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Digit_MB_14
        '
        Me._Digit_MB_14.BackColor = System.Drawing.Color.Black
        Me._Digit_MB_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MB_14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MB_14.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MB_14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MB_14.Location = New System.Drawing.Point(113, 244)
        Me._Digit_MB_14.Name = "_Digit_MB_14"
        Me._Digit_MB_14.Size = New System.Drawing.Size(90, 17)
        Me._Digit_MB_14.TabIndex = 225
        Me._Digit_MB_14.Text = "0.0"
        Me._Digit_MB_14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_MB_13
        '
        Me._Digit_MB_13.BackColor = System.Drawing.Color.Black
        Me._Digit_MB_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MB_13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MB_13.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MB_13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MB_13.Location = New System.Drawing.Point(113, 228)
        Me._Digit_MB_13.Name = "_Digit_MB_13"
        Me._Digit_MB_13.Size = New System.Drawing.Size(90, 17)
        Me._Digit_MB_13.TabIndex = 223
        Me._Digit_MB_13.Text = "0.0"
        Me._Digit_MB_13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_MB_12
        '
        Me._Digit_MB_12.BackColor = System.Drawing.Color.Black
        Me._Digit_MB_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MB_12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MB_12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MB_12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MB_12.Location = New System.Drawing.Point(113, 212)
        Me._Digit_MB_12.Name = "_Digit_MB_12"
        Me._Digit_MB_12.Size = New System.Drawing.Size(90, 17)
        Me._Digit_MB_12.TabIndex = 224
        Me._Digit_MB_12.Text = "0.0"
        Me._Digit_MB_12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_MB_11
        '
        Me._Digit_MB_11.BackColor = System.Drawing.Color.Black
        Me._Digit_MB_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MB_11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MB_11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MB_11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MB_11.Location = New System.Drawing.Point(113, 196)
        Me._Digit_MB_11.Name = "_Digit_MB_11"
        Me._Digit_MB_11.Size = New System.Drawing.Size(90, 17)
        Me._Digit_MB_11.TabIndex = 222
        Me._Digit_MB_11.Text = "0.0"
        Me._Digit_MB_11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_MB_10
        '
        Me._Digit_MB_10.BackColor = System.Drawing.Color.Black
        Me._Digit_MB_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_MB_10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_MB_10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_MB_10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_MB_10.Location = New System.Drawing.Point(113, 180)
        Me._Digit_MB_10.Name = "_Digit_MB_10"
    End Sub
End Class
End Namespace
