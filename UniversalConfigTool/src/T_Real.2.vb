Namespace UniversalConfigTool
Partial Public Class T_Real
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart13()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(T_Real))
        Me._Digit_CNT_2.Size = New System.Drawing.Size(100, 17)
        Me._Digit_CNT_2.TabIndex = 99
        Me._Digit_CNT_2.Text = "0"
        Me._Digit_CNT_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_CNT_1
        '
        Me._Digit_CNT_1.BackColor = System.Drawing.Color.Black
        Me._Digit_CNT_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_CNT_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_CNT_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_CNT_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_CNT_1.Location = New System.Drawing.Point(123, 38)
        Me._Digit_CNT_1.Name = "_Digit_CNT_1"
        Me._Digit_CNT_1.Size = New System.Drawing.Size(100, 17)
        Me._Digit_CNT_1.TabIndex = 98
        Me._Digit_CNT_1.Text = "0"
        Me._Digit_CNT_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_FL_0
        '
        Me._Digit_FL_0.BackColor = System.Drawing.Color.Black
        Me._Digit_FL_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_FL_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_FL_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_FL_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_FL_0.Location = New System.Drawing.Point(345, 22)
        Me._Digit_FL_0.Name = "_Digit_FL_0"
        Me._Digit_FL_0.Size = New System.Drawing.Size(80, 17)
        Me._Digit_FL_0.TabIndex = 97
        Me._Digit_FL_0.Text = "0.0"
        Me._Digit_FL_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_CNT_0
        '
        Me._Digit_CNT_0.BackColor = System.Drawing.Color.Black
        Me._Digit_CNT_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_CNT_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Digit_CNT_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_CNT_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_CNT_0.Location = New System.Drawing.Point(123, 22)
        Me._Digit_CNT_0.Name = "_Digit_CNT_0"
        Me._Digit_CNT_0.Size = New System.Drawing.Size(100, 17)
        Me._Digit_CNT_0.TabIndex = 96
        Me._Digit_CNT_0.Text = "0"
        Me._Digit_CNT_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Label_CNT_Name_0
        '
        Me._Label_CNT_Name_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_CNT_Name_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_CNT_Name_0.Location = New System.Drawing.Point(2, 22)
        Me._Label_CNT_Name_0.Name = "_Label_CNT_Name_0"
        Me._Label_CNT_Name_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_CNT_Name_0.Size = New System.Drawing.Size(120, 17)
        Me._Label_CNT_Name_0.TabIndex = 79
        Me._Label_CNT_Name_0.Text = "TOTAL 0:"
        Me._Label_CNT_Name_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_CNT_Name_1
        '
        Me._Label_CNT_Name_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_CNT_Name_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_CNT_Name_1.Location = New System.Drawing.Point(2, 38)
        Me._Label_CNT_Name_1.Name = "_Label_CNT_Name_1"
        Me._Label_CNT_Name_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_CNT_Name_1.Size = New System.Drawing.Size(120, 17)
        Me._Label_CNT_Name_1.TabIndex = 78
        Me._Label_CNT_Name_1.Text = "TOTAL 1:"
        Me._Label_CNT_Name_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_CNT_Name_2
        '
        Me._Label_CNT_Name_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_CNT_Name_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_CNT_Name_2.Location = New System.Drawing.Point(2, 54)
        Me._Label_CNT_Name_2.Name = "_Label_CNT_Name_2"
        Me._Label_CNT_Name_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_CNT_Name_2.Size = New System.Drawing.Size(120, 17)
        Me._Label_CNT_Name_2.TabIndex = 77
        Me._Label_CNT_Name_2.Text = "TOTAL 2:"
        Me._Label_CNT_Name_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_CNT_Name_3
        '
        Me._Label_CNT_Name_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_CNT_Name_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_CNT_Name_3.Location = New System.Drawing.Point(2, 70)
        Me._Label_CNT_Name_3.Name = "_Label_CNT_Name_3"
        Me._Label_CNT_Name_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_CNT_Name_3.Size = New System.Drawing.Size(120, 17)
        Me._Label_CNT_Name_3.TabIndex = 76
        Me._Label_CNT_Name_3.Text = "TOTAL 3:"
        Me._Label_CNT_Name_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_CNT_Name_4
        '
        Me._Label_CNT_Name_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_CNT_Name_4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_CNT_Name_4.Location = New System.Drawing.Point(2, 86)
        Me._Label_CNT_Name_4.Name = "_Label_CNT_Name_4"
        Me._Label_CNT_Name_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_CNT_Name_4.Size = New System.Drawing.Size(120, 17)
        Me._Label_CNT_Name_4.TabIndex = 75
        Me._Label_CNT_Name_4.Text = "TOTAL 4:"
        Me._Label_CNT_Name_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_CNT_Name_5
        '
        Me._Label_CNT_Name_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_CNT_Name_5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_CNT_Name_5.Location = New System.Drawing.Point(2, 102)
        Me._Label_CNT_Name_5.Name = "_Label_CNT_Name_5"
        Me._Label_CNT_Name_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_CNT_Name_5.Size = New System.Drawing.Size(120, 17)
        Me._Label_CNT_Name_5.TabIndex = 74
        Me._Label_CNT_Name_5.Text = "TOTAL 5:"
        Me._Label_CNT_Name_5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_CNT_Name_6
        '
        Me._Label_CNT_Name_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_CNT_Name_6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_CNT_Name_6.Location = New System.Drawing.Point(2, 118)
        Me._Label_CNT_Name_6.Name = "_Label_CNT_Name_6"
        Me._Label_CNT_Name_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_CNT_Name_6.Size = New System.Drawing.Size(120, 17)
        Me._Label_CNT_Name_6.TabIndex = 73
        Me._Label_CNT_Name_6.Text = "TOTAL 6:"
        Me._Label_CNT_Name_6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_CNT_Name_7
        '
        Me._Label_CNT_Name_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_CNT_Name_7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_CNT_Name_7.Location = New System.Drawing.Point(2, 134)
        Me._Label_CNT_Name_7.Name = "_Label_CNT_Name_7"
        Me._Label_CNT_Name_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_CNT_Name_7.Size = New System.Drawing.Size(120, 17)
        Me._Label_CNT_Name_7.TabIndex = 72
        Me._Label_CNT_Name_7.Text = "TOTAL 7:"
        Me._Label_CNT_Name_7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_FL_Name_0
        '
        Me._Label_FL_Name_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_FL_Name_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_FL_Name_0.Location = New System.Drawing.Point(224, 22)
        Me._Label_FL_Name_0.Name = "_Label_FL_Name_0"
        Me._Label_FL_Name_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_FL_Name_0.Size = New System.Drawing.Size(120, 17)
        Me._Label_FL_Name_0.TabIndex = 71
        Me._Label_FL_Name_0.Text = "FLOW 0:"
        Me._Label_FL_Name_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_FL_Name_1
        '
        Me._Label_FL_Name_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_FL_Name_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_FL_Name_1.Location = New System.Drawing.Point(224, 38)
        Me._Label_FL_Name_1.Name = "_Label_FL_Name_1"
        Me._Label_FL_Name_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_FL_Name_1.Size = New System.Drawing.Size(120, 17)
        Me._Label_FL_Name_1.TabIndex = 70
        Me._Label_FL_Name_1.Text = "FLOW 1:"
        Me._Label_FL_Name_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_FL_Name_2
        '
        Me._Label_FL_Name_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_FL_Name_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_FL_Name_2.Location = New System.Drawing.Point(224, 54)
        Me._Label_FL_Name_2.Name = "_Label_FL_Name_2"
        Me._Label_FL_Name_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_FL_Name_2.Size = New System.Drawing.Size(120, 17)
        Me._Label_FL_Name_2.TabIndex = 69
        Me._Label_FL_Name_2.Text = "FLOW 2:"
        Me._Label_FL_Name_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_FL_Name_3
        '
        Me._Label_FL_Name_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_FL_Name_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_FL_Name_3.Location = New System.Drawing.Point(224, 70)
        Me._Label_FL_Name_3.Name = "_Label_FL_Name_3"
        Me._Label_FL_Name_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_FL_Name_3.Size = New System.Drawing.Size(120, 17)
        Me._Label_FL_Name_3.TabIndex = 68
        Me._Label_FL_Name_3.Text = "FLOW 3:"
        Me._Label_FL_Name_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_FL_Name_4
        '
        Me._Label_FL_Name_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_FL_Name_4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_FL_Name_4.Location = New System.Drawing.Point(224, 86)
        Me._Label_FL_Name_4.Name = "_Label_FL_Name_4"
        Me._Label_FL_Name_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_FL_Name_4.Size = New System.Drawing.Size(120, 17)
        Me._Label_FL_Name_4.TabIndex = 67
        Me._Label_FL_Name_4.Text = "FLOW 4:"
        Me._Label_FL_Name_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_FL_Name_5
        '
        Me._Label_FL_Name_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_FL_Name_5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_FL_Name_5.Location = New System.Drawing.Point(224, 102)
        Me._Label_FL_Name_5.Name = "_Label_FL_Name_5"
        Me._Label_FL_Name_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_FL_Name_5.Size = New System.Drawing.Size(120, 17)
        Me._Label_FL_Name_5.TabIndex = 66
        Me._Label_FL_Name_5.Text = "FLOW 5:"
        Me._Label_FL_Name_5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_FL_Name_6
        '
        Me._Label_FL_Name_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_FL_Name_6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_FL_Name_6.Location = New System.Drawing.Point(224, 118)
        Me._Label_FL_Name_6.Name = "_Label_FL_Name_6"
        Me._Label_FL_Name_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_FL_Name_6.Size = New System.Drawing.Size(120, 17)
        Me._Label_FL_Name_6.TabIndex = 65
        Me._Label_FL_Name_6.Text = "FLOW 6:"
        Me._Label_FL_Name_6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_FL_Name_7
        '
        Me._Label_FL_Name_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_FL_Name_7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_FL_Name_7.Location = New System.Drawing.Point(224, 134)
        Me._Label_FL_Name_7.Name = "_Label_FL_Name_7"
        Me._Label_FL_Name_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_FL_Name_7.Size = New System.Drawing.Size(120, 17)
        Me._Label_FL_Name_7.TabIndex = 64
        Me._Label_FL_Name_7.Text = "FLOW 7:"
        Me._Label_FL_Name_7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_FL_Unit_0
        '
        Me._Label_FL_Unit_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_FL_Unit_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_FL_Unit_0.Location = New System.Drawing.Point(426, 22)
        Me._Label_FL_Unit_0.Name = "_Label_FL_Unit_0"
        Me._Label_FL_Unit_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_FL_Unit_0.Size = New System.Drawing.Size(60, 17)
        Me._Label_FL_Unit_0.TabIndex = 63
        Me._Label_FL_Unit_0.Text = "UNIT"
        '
        '_Label_FL_Unit_1
        '
        Me._Label_FL_Unit_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_FL_Unit_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_FL_Unit_1.Location = New System.Drawing.Point(426, 38)
        Me._Label_FL_Unit_1.Name = "_Label_FL_Unit_1"
        Me._Label_FL_Unit_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_FL_Unit_1.Size = New System.Drawing.Size(60, 17)
        Me._Label_FL_Unit_1.TabIndex = 62
        Me._Label_FL_Unit_1.Text = "UNIT"
        '
        '_Label_FL_Unit_2
        '
        Me._Label_FL_Unit_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_FL_Unit_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_FL_Unit_2.Location = New System.Drawing.Point(426, 54)
        Me._Label_FL_Unit_2.Name = "_Label_FL_Unit_2"
        Me._Label_FL_Unit_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_FL_Unit_2.Size = New System.Drawing.Size(60, 17)
        Me._Label_FL_Unit_2.TabIndex = 61
        Me._Label_FL_Unit_2.Text = "UNIT"
        '
        '_Label_FL_Unit_3
        '
        Me._Label_FL_Unit_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_FL_Unit_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_FL_Unit_3.Location = New System.Drawing.Point(426, 70)
        Me._Label_FL_Unit_3.Name = "_Label_FL_Unit_3"
        Me._Label_FL_Unit_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_FL_Unit_3.Size = New System.Drawing.Size(60, 17)
        Me._Label_FL_Unit_3.TabIndex = 60
        Me._Label_FL_Unit_3.Text = "UNIT"
        '
        '_Label_FL_Unit_4
        '
        Me._Label_FL_Unit_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_FL_Unit_4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_FL_Unit_4.Location = New System.Drawing.Point(426, 86)
        Me._Label_FL_Unit_4.Name = "_Label_FL_Unit_4"
        Me._Label_FL_Unit_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_FL_Unit_4.Size = New System.Drawing.Size(60, 17)
        Me._Label_FL_Unit_4.TabIndex = 59
        Me._Label_FL_Unit_4.Text = "UNIT"
        '
        '_Label_FL_Unit_5
        '
        Me._Label_FL_Unit_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_FL_Unit_5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_FL_Unit_5.Location = New System.Drawing.Point(426, 102)
        Me._Label_FL_Unit_5.Name = "_Label_FL_Unit_5"
        Me._Label_FL_Unit_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_FL_Unit_5.Size = New System.Drawing.Size(60, 17)
        Me._Label_FL_Unit_5.TabIndex = 58
        Me._Label_FL_Unit_5.Text = "UNIT"
        '
        '_Label_FL_Unit_6
        '
        Me._Label_FL_Unit_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_FL_Unit_6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_FL_Unit_6.Location = New System.Drawing.Point(426, 118)
        Me._Label_FL_Unit_6.Name = "_Label_FL_Unit_6"
        Me._Label_FL_Unit_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_FL_Unit_6.Size = New System.Drawing.Size(60, 17)
        Me._Label_FL_Unit_6.TabIndex = 57
        Me._Label_FL_Unit_6.Text = "UNIT"
        '
        '_Label_FL_Unit_7
        '
        Me._Label_FL_Unit_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_FL_Unit_7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_FL_Unit_7.Location = New System.Drawing.Point(427, 134)
        Me._Label_FL_Unit_7.Name = "_Label_FL_Unit_7"
        Me._Label_FL_Unit_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_FL_Unit_7.Size = New System.Drawing.Size(60, 17)
        Me._Label_FL_Unit_7.TabIndex = 56
        Me._Label_FL_Unit_7.Text = "UNIT"
        '
        'FrameOWInputs
        '
        Me.FrameOWInputs.BackColor = System.Drawing.Color.Transparent
        Me.FrameOWInputs.BackgroundImage = CType(resources.GetObject("FrameOWInputs.BackgroundImage"), System.Drawing.Image)
        Me.FrameOWInputs.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FrameOWInputs.Controls.Add(Me._Digit_PB_7)
        Me.FrameOWInputs.Controls.Add(Me._Digit_PB_6)
        Me.FrameOWInputs.Controls.Add(Me._Digit_PB_4)
        Me.FrameOWInputs.Controls.Add(Me._Digit_PB_5)
        Me.FrameOWInputs.Controls.Add(Me._Label_PB_Name_4)
        Me.FrameOWInputs.Controls.Add(Me._Label_PB_Name_5)
        Me.FrameOWInputs.Controls.Add(Me._Label_PB_Name_6)
        Me.FrameOWInputs.Controls.Add(Me._Label_PB_Name_7)
        Me.FrameOWInputs.Controls.Add(Me._Label_PB_Unit_4)
        Me.FrameOWInputs.Controls.Add(Me._Label_PB_Unit_5)
        Me.FrameOWInputs.Controls.Add(Me._Label_PB_Unit_6)
        Me.FrameOWInputs.Controls.Add(Me._Label_PB_Unit_7)
        Me.FrameOWInputs.Controls.Add(Me.Update1WBut)
        Me.FrameOWInputs.Controls.Add(Me._Digit_PB_3)
        Me.FrameOWInputs.Controls.Add(Me._Digit_PB_2)
        Me.FrameOWInputs.Controls.Add(Me._Digit_PB_0)
        Me.FrameOWInputs.Controls.Add(Me._Digit_PB_1)
        Me.FrameOWInputs.Controls.Add(Me._Label_PB_Name_0)
        Me.FrameOWInputs.Controls.Add(Me._Label_PB_Name_1)
        Me.FrameOWInputs.Controls.Add(Me._Label_PB_Name_2)
        Me.FrameOWInputs.Controls.Add(Me._Label_PB_Name_3)
        Me.FrameOWInputs.Controls.Add(Me._Label_PB_Unit_0)
        Me.FrameOWInputs.Controls.Add(Me._Label_PB_Unit_1)
        Me.FrameOWInputs.Controls.Add(Me._Label_PB_Unit_2)
        Me.FrameOWInputs.Controls.Add(Me._Label_PB_Unit_3)
        Me.FrameOWInputs.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameOWInputs.ForeColor = System.Drawing.Color.White
        Me.FrameOWInputs.Location = New System.Drawing.Point(12, 167)
        Me.FrameOWInputs.Name = "FrameOWInputs"
        Me.FrameOWInputs.Padding = New System.Windows.Forms.Padding(0)
        Me.FrameOWInputs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrameOWInputs.Size = New System.Drawing.Size(622, 105)
        Me.FrameOWInputs.TabIndex = 127
        Me.FrameOWInputs.TabStop = False
        Me.FrameOWInputs.Text = "Sondas"
        '
        '_Digit_PB_7
        '
        Me._Digit_PB_7.BackColor = System.Drawing.Color.Black
        Me._Digit_PB_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_PB_7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_PB_7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_PB_7.Location = New System.Drawing.Point(374, 70)
        Me._Digit_PB_7.Name = "_Digit_PB_7"
        Me._Digit_PB_7.Size = New System.Drawing.Size(80, 17)
        Me._Digit_PB_7.TabIndex = 117
        Me._Digit_PB_7.Text = "0.0"
        Me._Digit_PB_7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_PB_6
        '
        Me._Digit_PB_6.BackColor = System.Drawing.Color.Black
        Me._Digit_PB_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_PB_6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_PB_6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_PB_6.Location = New System.Drawing.Point(374, 54)
        Me._Digit_PB_6.Name = "_Digit_PB_6"
        Me._Digit_PB_6.Size = New System.Drawing.Size(80, 17)
        Me._Digit_PB_6.TabIndex = 116
        Me._Digit_PB_6.Text = "0.0"
        Me._Digit_PB_6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_PB_4
        '
        Me._Digit_PB_4.BackColor = System.Drawing.Color.Black
        Me._Digit_PB_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_PB_4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_PB_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_PB_4.Location = New System.Drawing.Point(374, 22)
        Me._Digit_PB_4.Name = "_Digit_PB_4"
        Me._Digit_PB_4.Size = New System.Drawing.Size(80, 17)
        Me._Digit_PB_4.TabIndex = 115
        Me._Digit_PB_4.Text = "0.0"
        Me._Digit_PB_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_PB_5
        '
        Me._Digit_PB_5.BackColor = System.Drawing.Color.Black
        Me._Digit_PB_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_PB_5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_PB_5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_PB_5.Location = New System.Drawing.Point(374, 38)
        Me._Digit_PB_5.Name = "_Digit_PB_5"
        Me._Digit_PB_5.Size = New System.Drawing.Size(80, 17)
        Me._Digit_PB_5.TabIndex = 114
        Me._Digit_PB_5.Text = "0.0"
        Me._Digit_PB_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Label_PB_Name_4
        '
        Me._Label_PB_Name_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_PB_Name_4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_PB_Name_4.Location = New System.Drawing.Point(253, 22)
        Me._Label_PB_Name_4.Name = "_Label_PB_Name_4"
        Me._Label_PB_Name_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_PB_Name_4.Size = New System.Drawing.Size(120, 17)
        Me._Label_PB_Name_4.TabIndex = 113
        Me._Label_PB_Name_4.Text = "PROBE 4:"
        Me._Label_PB_Name_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_PB_Name_5
        '
        Me._Label_PB_Name_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_PB_Name_5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_PB_Name_5.Location = New System.Drawing.Point(253, 38)
        Me._Label_PB_Name_5.Name = "_Label_PB_Name_5"
        Me._Label_PB_Name_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_PB_Name_5.Size = New System.Drawing.Size(120, 17)
        Me._Label_PB_Name_5.TabIndex = 112
        Me._Label_PB_Name_5.Text = "PROBE 5:"
        Me._Label_PB_Name_5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_PB_Name_6
        '
        Me._Label_PB_Name_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_PB_Name_6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_PB_Name_6.Location = New System.Drawing.Point(253, 54)
        Me._Label_PB_Name_6.Name = "_Label_PB_Name_6"
        Me._Label_PB_Name_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_PB_Name_6.Size = New System.Drawing.Size(120, 17)
        Me._Label_PB_Name_6.TabIndex = 111
        Me._Label_PB_Name_6.Text = "PROBE 6:"
        Me._Label_PB_Name_6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_PB_Name_7
        '
        Me._Label_PB_Name_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_PB_Name_7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_PB_Name_7.Location = New System.Drawing.Point(253, 70)
        Me._Label_PB_Name_7.Name = "_Label_PB_Name_7"
        Me._Label_PB_Name_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_PB_Name_7.Size = New System.Drawing.Size(120, 17)
        Me._Label_PB_Name_7.TabIndex = 110
        Me._Label_PB_Name_7.Text = "PROBE 7:"
        Me._Label_PB_Name_7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_PB_Unit_4
        '
        Me._Label_PB_Unit_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_PB_Unit_4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_PB_Unit_4.Location = New System.Drawing.Point(455, 22)
        Me._Label_PB_Unit_4.Name = "_Label_PB_Unit_4"
        Me._Label_PB_Unit_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_PB_Unit_4.Size = New System.Drawing.Size(64, 17)
        Me._Label_PB_Unit_4.TabIndex = 109
        Me._Label_PB_Unit_4.Text = "UNIT"
        '
        '_Label_PB_Unit_5
        '
        Me._Label_PB_Unit_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_PB_Unit_5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_PB_Unit_5.Location = New System.Drawing.Point(455, 38)
        Me._Label_PB_Unit_5.Name = "_Label_PB_Unit_5"
        Me._Label_PB_Unit_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_PB_Unit_5.Size = New System.Drawing.Size(64, 17)
        Me._Label_PB_Unit_5.TabIndex = 108
        Me._Label_PB_Unit_5.Text = "UNIT"
        '
        '_Label_PB_Unit_6
        '
        Me._Label_PB_Unit_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_PB_Unit_6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_PB_Unit_6.Location = New System.Drawing.Point(455, 54)
        Me._Label_PB_Unit_6.Name = "_Label_PB_Unit_6"
        Me._Label_PB_Unit_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_PB_Unit_6.Size = New System.Drawing.Size(64, 17)
        Me._Label_PB_Unit_6.TabIndex = 107
        Me._Label_PB_Unit_6.Text = "UNIT"
        '
        '_Label_PB_Unit_7
        '
        Me._Label_PB_Unit_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_PB_Unit_7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_PB_Unit_7.Location = New System.Drawing.Point(455, 70)
        Me._Label_PB_Unit_7.Name = "_Label_PB_Unit_7"
        Me._Label_PB_Unit_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_PB_Unit_7.Size = New System.Drawing.Size(64, 17)
        Me._Label_PB_Unit_7.TabIndex = 106
        Me._Label_PB_Unit_7.Text = "UNIT"
        '
        'Update1WBut
        '
        Me.Update1WBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.Update1WBut.BackgroundImage = CType(resources.GetObject("Update1WBut.BackgroundImage"), System.Drawing.Image)
        Me.Update1WBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Update1WBut.FlatAppearance.BorderSize = 0
        Me.Update1WBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.Update1WBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.Update1WBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Update1WBut.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Update1WBut.Location = New System.Drawing.Point(531, 38)
        Me.Update1WBut.Name = "Update1WBut"
        Me.Update1WBut.Size = New System.Drawing.Size(80, 33)
        Me.Update1WBut.TabIndex = 105
        Me.Update1WBut.Text = "Actualizar"
        Me.Update1WBut.UseVisualStyleBackColor = False
        '
        '_Digit_PB_3
        '
        Me._Digit_PB_3.BackColor = System.Drawing.Color.Black
        Me._Digit_PB_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_PB_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_PB_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_PB_3.Location = New System.Drawing.Point(138, 70)
        Me._Digit_PB_3.Name = "_Digit_PB_3"
        Me._Digit_PB_3.Size = New System.Drawing.Size(80, 17)
        Me._Digit_PB_3.TabIndex = 26
        Me._Digit_PB_3.Text = "0.0"
        Me._Digit_PB_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_PB_2
        '
        Me._Digit_PB_2.BackColor = System.Drawing.Color.Black
        Me._Digit_PB_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_PB_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_PB_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_PB_2.Location = New System.Drawing.Point(138, 54)
        Me._Digit_PB_2.Name = "_Digit_PB_2"
        Me._Digit_PB_2.Size = New System.Drawing.Size(80, 17)
        Me._Digit_PB_2.TabIndex = 25
        Me._Digit_PB_2.Text = "0.0"
        Me._Digit_PB_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_PB_0
        '
        Me._Digit_PB_0.BackColor = System.Drawing.Color.Black
        Me._Digit_PB_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_PB_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_PB_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_PB_0.Location = New System.Drawing.Point(138, 22)
        Me._Digit_PB_0.Name = "_Digit_PB_0"
        Me._Digit_PB_0.Size = New System.Drawing.Size(80, 17)
        Me._Digit_PB_0.TabIndex = 24
        Me._Digit_PB_0.Text = "0.0"
        Me._Digit_PB_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_PB_1
        '
        Me._Digit_PB_1.BackColor = System.Drawing.Color.Black
        Me._Digit_PB_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_PB_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_PB_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_PB_1.Location = New System.Drawing.Point(138, 38)
        Me._Digit_PB_1.Name = "_Digit_PB_1"
        Me._Digit_PB_1.Size = New System.Drawing.Size(80, 17)
        Me._Digit_PB_1.TabIndex = 23
        Me._Digit_PB_1.Text = "0.0"
        Me._Digit_PB_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Label_PB_Name_0
        '
        Me._Label_PB_Name_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_PB_Name_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_PB_Name_0.Location = New System.Drawing.Point(17, 22)
        Me._Label_PB_Name_0.Name = "_Label_PB_Name_0"
        Me._Label_PB_Name_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_PB_Name_0.Size = New System.Drawing.Size(120, 17)
        Me._Label_PB_Name_0.TabIndex = 21
        Me._Label_PB_Name_0.Text = "PROBE 0:"
        Me._Label_PB_Name_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_PB_Name_1
        '
        Me._Label_PB_Name_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_PB_Name_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_PB_Name_1.Location = New System.Drawing.Point(17, 38)
        Me._Label_PB_Name_1.Name = "_Label_PB_Name_1"
        Me._Label_PB_Name_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_PB_Name_1.Size = New System.Drawing.Size(120, 17)
        Me._Label_PB_Name_1.TabIndex = 20
        Me._Label_PB_Name_1.Text = "PROBE 1:"
        Me._Label_PB_Name_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_PB_Name_2
        '
        Me._Label_PB_Name_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_PB_Name_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_PB_Name_2.Location = New System.Drawing.Point(17, 54)
        Me._Label_PB_Name_2.Name = "_Label_PB_Name_2"
        Me._Label_PB_Name_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_PB_Name_2.Size = New System.Drawing.Size(120, 17)
        Me._Label_PB_Name_2.TabIndex = 19
        Me._Label_PB_Name_2.Text = "PROBE 2:"
        Me._Label_PB_Name_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_PB_Name_3
        '
        Me._Label_PB_Name_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_PB_Name_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_PB_Name_3.Location = New System.Drawing.Point(17, 70)
        Me._Label_PB_Name_3.Name = "_Label_PB_Name_3"
        Me._Label_PB_Name_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_PB_Name_3.Size = New System.Drawing.Size(120, 17)
        Me._Label_PB_Name_3.TabIndex = 18
        Me._Label_PB_Name_3.Text = "PROBE 3:"
        Me._Label_PB_Name_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_PB_Unit_0
        '
        Me._Label_PB_Unit_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_PB_Unit_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_PB_Unit_0.Location = New System.Drawing.Point(219, 22)
        Me._Label_PB_Unit_0.Name = "_Label_PB_Unit_0"
        Me._Label_PB_Unit_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_PB_Unit_0.Size = New System.Drawing.Size(64, 17)
        Me._Label_PB_Unit_0.TabIndex = 17
        Me._Label_PB_Unit_0.Text = "UNIT"
        '
        '_Label_PB_Unit_1
        '
        Me._Label_PB_Unit_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_PB_Unit_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_PB_Unit_1.Location = New System.Drawing.Point(219, 38)
        Me._Label_PB_Unit_1.Name = "_Label_PB_Unit_1"
        Me._Label_PB_Unit_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_PB_Unit_1.Size = New System.Drawing.Size(64, 17)
        Me._Label_PB_Unit_1.TabIndex = 16
        Me._Label_PB_Unit_1.Text = "UNIT"
        '
        '_Label_PB_Unit_2
        '
        Me._Label_PB_Unit_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_PB_Unit_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_PB_Unit_2.Location = New System.Drawing.Point(219, 54)
        Me._Label_PB_Unit_2.Name = "_Label_PB_Unit_2"
        Me._Label_PB_Unit_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_PB_Unit_2.Size = New System.Drawing.Size(64, 17)
        Me._Label_PB_Unit_2.TabIndex = 15
        Me._Label_PB_Unit_2.Text = "UNIT"
        '
        '_Label_PB_Unit_3
        '
        Me._Label_PB_Unit_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_PB_Unit_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_PB_Unit_3.Location = New System.Drawing.Point(219, 70)
        Me._Label_PB_Unit_3.Name = "_Label_PB_Unit_3"
        Me._Label_PB_Unit_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_PB_Unit_3.Size = New System.Drawing.Size(64, 17)
        Me._Label_PB_Unit_3.TabIndex = 14
        Me._Label_PB_Unit_3.Text = "UNIT"
        '
        'FrameAnalogInputs
        '
        Me.FrameAnalogInputs.BackColor = System.Drawing.Color.Transparent
        Me.FrameAnalogInputs.BackgroundImage = CType(resources.GetObject("FrameAnalogInputs.BackgroundImage"), System.Drawing.Image)
        Me.FrameAnalogInputs.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FrameAnalogInputs.Controls.Add(Me.UpdateANBut)
        Me.FrameAnalogInputs.Controls.Add(Me._Digit_AN_3)
        Me.FrameAnalogInputs.Controls.Add(Me._Digit_AN_2)
        Me.FrameAnalogInputs.Controls.Add(Me._Digit_AN_0)
        Me.FrameAnalogInputs.Controls.Add(Me._Digit_AN_1)
        Me.FrameAnalogInputs.Controls.Add(Me._Label_AN_Name_0)
        Me.FrameAnalogInputs.Controls.Add(Me._Label_AN_Name_1)
        Me.FrameAnalogInputs.Controls.Add(Me._Label_AN_Name_2)
        Me.FrameAnalogInputs.Controls.Add(Me._Label_AN_Name_3)
        Me.FrameAnalogInputs.Controls.Add(Me._Label_AN_Unit_0)
        Me.FrameAnalogInputs.Controls.Add(Me._Label_AN_Unit_1)
        Me.FrameAnalogInputs.Controls.Add(Me._Label_AN_Unit_2)
        Me.FrameAnalogInputs.Controls.Add(Me._Label_AN_Unit_3)
        Me.FrameAnalogInputs.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameAnalogInputs.ForeColor = System.Drawing.Color.White
        Me.FrameAnalogInputs.Location = New System.Drawing.Point(645, 167)
        Me.FrameAnalogInputs.Name = "FrameAnalogInputs"
        Me.FrameAnalogInputs.Padding = New System.Windows.Forms.Padding(0)
        Me.FrameAnalogInputs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrameAnalogInputs.Size = New System.Drawing.Size(446, 105)
        Me.FrameAnalogInputs.TabIndex = 126
        Me.FrameAnalogInputs.TabStop = False
        Me.FrameAnalogInputs.Text = "Entradas analógicas"
        '
        'UpdateANBut
        '
        Me.UpdateANBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.UpdateANBut.BackgroundImage = CType(resources.GetObject("UpdateANBut.BackgroundImage"), System.Drawing.Image)
        Me.UpdateANBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.UpdateANBut.FlatAppearance.BorderSize = 0
        Me.UpdateANBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.UpdateANBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me.UpdateANBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UpdateANBut.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpdateANBut.Location = New System.Drawing.Point(304, 38)
        Me.UpdateANBut.Name = "UpdateANBut"
        Me.UpdateANBut.Size = New System.Drawing.Size(80, 33)
        Me.UpdateANBut.TabIndex = 104
        Me.UpdateANBut.Text = "Actualizar"
        Me.UpdateANBut.UseVisualStyleBackColor = False
        '
        '_Digit_AN_3
        '
        Me._Digit_AN_3.BackColor = System.Drawing.Color.Black
        Me._Digit_AN_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_AN_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_AN_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_AN_3.Location = New System.Drawing.Point(134, 70)
        Me._Digit_AN_3.Name = "_Digit_AN_3"
        Me._Digit_AN_3.Size = New System.Drawing.Size(80, 17)
        Me._Digit_AN_3.TabIndex = 26
        Me._Digit_AN_3.Text = "0.0"
        Me._Digit_AN_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_AN_2
        '
        Me._Digit_AN_2.BackColor = System.Drawing.Color.Black
        Me._Digit_AN_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_AN_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_AN_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_AN_2.Location = New System.Drawing.Point(134, 54)
        Me._Digit_AN_2.Name = "_Digit_AN_2"
        Me._Digit_AN_2.Size = New System.Drawing.Size(80, 17)
        Me._Digit_AN_2.TabIndex = 25
        Me._Digit_AN_2.Text = "0.0"
        Me._Digit_AN_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_AN_0
        '
        Me._Digit_AN_0.BackColor = System.Drawing.Color.Black
        Me._Digit_AN_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_AN_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_AN_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_AN_0.Location = New System.Drawing.Point(134, 22)
        Me._Digit_AN_0.Name = "_Digit_AN_0"
        Me._Digit_AN_0.Size = New System.Drawing.Size(80, 17)
        Me._Digit_AN_0.TabIndex = 24
        Me._Digit_AN_0.Text = "0.0"
        Me._Digit_AN_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Digit_AN_1
        '
        Me._Digit_AN_1.BackColor = System.Drawing.Color.Black
        Me._Digit_AN_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Digit_AN_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Digit_AN_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._Digit_AN_1.Location = New System.Drawing.Point(134, 38)
        Me._Digit_AN_1.Name = "_Digit_AN_1"
        Me._Digit_AN_1.Size = New System.Drawing.Size(80, 17)
        Me._Digit_AN_1.TabIndex = 23
        Me._Digit_AN_1.Text = "0.0"
        Me._Digit_AN_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Label_AN_Name_0
        '
        Me._Label_AN_Name_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_AN_Name_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_AN_Name_0.Location = New System.Drawing.Point(13, 22)
        Me._Label_AN_Name_0.Name = "_Label_AN_Name_0"
        Me._Label_AN_Name_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_AN_Name_0.Size = New System.Drawing.Size(120, 17)
        Me._Label_AN_Name_0.TabIndex = 21
        Me._Label_AN_Name_0.Text = "ANALOG 0:"
        Me._Label_AN_Name_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_AN_Name_1
        '
        Me._Label_AN_Name_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_AN_Name_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_AN_Name_1.Location = New System.Drawing.Point(13, 38)
        Me._Label_AN_Name_1.Name = "_Label_AN_Name_1"
        Me._Label_AN_Name_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_AN_Name_1.Size = New System.Drawing.Size(120, 17)
        Me._Label_AN_Name_1.TabIndex = 20
        Me._Label_AN_Name_1.Text = "ANALOG 1:"
        Me._Label_AN_Name_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_AN_Name_2
        '
        Me._Label_AN_Name_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_AN_Name_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_AN_Name_2.Location = New System.Drawing.Point(13, 54)
        Me._Label_AN_Name_2.Name = "_Label_AN_Name_2"
        Me._Label_AN_Name_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_AN_Name_2.Size = New System.Drawing.Size(120, 17)
        Me._Label_AN_Name_2.TabIndex = 19
        Me._Label_AN_Name_2.Text = "ANALOG 2:"
        Me._Label_AN_Name_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_AN_Name_3
        '
        Me._Label_AN_Name_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_AN_Name_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_AN_Name_3.Location = New System.Drawing.Point(13, 70)
        Me._Label_AN_Name_3.Name = "_Label_AN_Name_3"
        Me._Label_AN_Name_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_AN_Name_3.Size = New System.Drawing.Size(120, 17)
        Me._Label_AN_Name_3.TabIndex = 18
        Me._Label_AN_Name_3.Text = "ANALOG 3:"
        Me._Label_AN_Name_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label_AN_Unit_0
        '
        Me._Label_AN_Unit_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_AN_Unit_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_AN_Unit_0.Location = New System.Drawing.Point(215, 22)
        Me._Label_AN_Unit_0.Name = "_Label_AN_Unit_0"
        Me._Label_AN_Unit_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_AN_Unit_0.Size = New System.Drawing.Size(64, 17)
        Me._Label_AN_Unit_0.TabIndex = 17
        Me._Label_AN_Unit_0.Text = "UNIT"
        '
        '_Label_AN_Unit_1
        '
        Me._Label_AN_Unit_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_AN_Unit_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_AN_Unit_1.Location = New System.Drawing.Point(215, 38)
        Me._Label_AN_Unit_1.Name = "_Label_AN_Unit_1"
        Me._Label_AN_Unit_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_AN_Unit_1.Size = New System.Drawing.Size(64, 17)
        Me._Label_AN_Unit_1.TabIndex = 16
        Me._Label_AN_Unit_1.Text = "UNIT"
        '
        '_Label_AN_Unit_2
        '
        Me._Label_AN_Unit_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_AN_Unit_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_AN_Unit_2.Location = New System.Drawing.Point(215, 54)
        Me._Label_AN_Unit_2.Name = "_Label_AN_Unit_2"
        Me._Label_AN_Unit_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_AN_Unit_2.Size = New System.Drawing.Size(64, 17)
        Me._Label_AN_Unit_2.TabIndex = 15
        Me._Label_AN_Unit_2.Text = "UNIT"
        '
        '_Label_AN_Unit_3
        '
        Me._Label_AN_Unit_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_AN_Unit_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_AN_Unit_3.Location = New System.Drawing.Point(215, 70)
        Me._Label_AN_Unit_3.Name = "_Label_AN_Unit_3"
        Me._Label_AN_Unit_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_AN_Unit_3.Size = New System.Drawing.Size(64, 17)
        Me._Label_AN_Unit_3.TabIndex = 14
        Me._Label_AN_Unit_3.Text = "UNIT"
        '
        'FrameDigitalInputs
        '
        Me.FrameDigitalInputs.BackColor = System.Drawing.Color.Transparent
        Me.FrameDigitalInputs.BackgroundImage = CType(resources.GetObject("FrameDigitalInputs.BackgroundImage"), System.Drawing.Image)
        Me.FrameDigitalInputs.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FrameDigitalInputs.Controls.Add(Me._Label_DIG_Name_0)
        Me.FrameDigitalInputs.Controls.Add(Me._Label_DIG_Name_1)
        Me.FrameDigitalInputs.Controls.Add(Me._Label_DIG_Name_2)
    End Sub

End Class
End Namespace
