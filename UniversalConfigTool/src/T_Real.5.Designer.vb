Namespace UniversalConfigTool
Partial Class T_Real
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Me.FrameExpansiones2.Controls.Add(Me._DataModulo_89)
        Me.FrameExpansiones2.Controls.Add(Me._DataModulo_88)
        Me.FrameExpansiones2.Controls.Add(Me._UnitModulo_87)
        Me.FrameExpansiones2.Controls.Add(Me._UnitModulo_86)
        Me.FrameExpansiones2.Controls.Add(Me._UnitModulo_85)
        Me.FrameExpansiones2.Controls.Add(Me._DataModulo_87)
        Me.FrameExpansiones2.Controls.Add(Me._DataModulo_86)
        Me.FrameExpansiones2.Controls.Add(Me._DataModulo_85)
        Me.FrameExpansiones2.Controls.Add(Me._UnitModulo_84)
        Me.FrameExpansiones2.Controls.Add(Me._UnitModulo_83)
        Me.FrameExpansiones2.Controls.Add(Me._UnitModulo_82)
        Me.FrameExpansiones2.Controls.Add(Me._DataModulo_84)
        Me.FrameExpansiones2.Controls.Add(Me._DataModulo_83)
        Me.FrameExpansiones2.Controls.Add(Me._DataModulo_82)
        Me.FrameExpansiones2.Controls.Add(Me._UnitModulo_81)
        Me.FrameExpansiones2.Controls.Add(Me._DataModulo_81)
        Me.FrameExpansiones2.Controls.Add(Me._LabelModulo_81)
        Me.FrameExpansiones2.Controls.Add(Me._LabelModulo_82)
        Me.FrameExpansiones2.Controls.Add(Me._LabelModulo_83)
        Me.FrameExpansiones2.Controls.Add(Me._LabelModulo_84)
        Me.FrameExpansiones2.Controls.Add(Me._LabelModulo_85)
        Me.FrameExpansiones2.Controls.Add(Me._LabelModulo_86)
        Me.FrameExpansiones2.Controls.Add(Me._LabelModulo_87)
        Me.FrameExpansiones2.Controls.Add(Me._LabelModulo_88)
        Me.FrameExpansiones2.Controls.Add(Me._LabelModulo_89)
        Me.FrameExpansiones2.Controls.Add(Me._LabelModulo_90)
        Me.FrameExpansiones2.Controls.Add(Me._LabelModulo_91)
        Me.FrameExpansiones2.Controls.Add(Me._UnitModulo_80)
        Me.FrameExpansiones2.Controls.Add(Me._UnitModulo_79)
        Me.FrameExpansiones2.Controls.Add(Me._DataModulo_80)
        Me.FrameExpansiones2.Controls.Add(Me._DataModulo_79)
        Me.FrameExpansiones2.Controls.Add(Me._UnitModulo_78)
        Me.FrameExpansiones2.Controls.Add(Me._UnitModulo_77)
        Me.FrameExpansiones2.Controls.Add(Me._UnitModulo_76)
        Me.FrameExpansiones2.Controls.Add(Me._DataModulo_78)
        Me.FrameExpansiones2.Controls.Add(Me._DataModulo_77)
        Me.FrameExpansiones2.Controls.Add(Me._DataModulo_76)
        Me.FrameExpansiones2.Controls.Add(Me._UnitModulo_75)
        Me.FrameExpansiones2.Controls.Add(Me._UnitModulo_74)
        Me.FrameExpansiones2.Controls.Add(Me._UnitModulo_73)
        Me.FrameExpansiones2.Controls.Add(Me._DataModulo_75)
        Me.FrameExpansiones2.Controls.Add(Me._DataModulo_74)
        Me.FrameExpansiones2.Controls.Add(Me._DataModulo_73)
        Me.FrameExpansiones2.Controls.Add(Me._UnitModulo_72)
        Me.FrameExpansiones2.Controls.Add(Me._UnitModulo_71)
        Me.FrameExpansiones2.Controls.Add(Me._UnitModulo_70)
        Me.FrameExpansiones2.Controls.Add(Me._DataModulo_72)
        Me.FrameExpansiones2.Controls.Add(Me._DataModulo_71)
        Me.FrameExpansiones2.Controls.Add(Me._DataModulo_70)
        Me.FrameExpansiones2.Controls.Add(Me._UnitModulo_69)
        Me.FrameExpansiones2.Controls.Add(Me._UnitModulo_68)
        Me.FrameExpansiones2.Controls.Add(Me._UnitModulo_67)
        Me.FrameExpansiones2.Controls.Add(Me._DataModulo_69)
        Me.FrameExpansiones2.Controls.Add(Me._DataModulo_68)
        Me.FrameExpansiones2.Controls.Add(Me._DataModulo_67)
        Me.FrameExpansiones2.Controls.Add(Me._UnitModulo_66)
        Me.FrameExpansiones2.Controls.Add(Me._UnitModulo_65)
        Me.FrameExpansiones2.Controls.Add(Me._UnitModulo_64)
        Me.FrameExpansiones2.Controls.Add(Me._DataModulo_66)
        Me.FrameExpansiones2.Controls.Add(Me._DataModulo_65)
        Me.FrameExpansiones2.Controls.Add(Me._DataModulo_64)
        Me.FrameExpansiones2.Controls.Add(Me._LabelModulo_64)
        Me.FrameExpansiones2.Controls.Add(Me._LabelModulo_65)
        Me.FrameExpansiones2.Controls.Add(Me._LabelModulo_66)
        Me.FrameExpansiones2.Controls.Add(Me._LabelModulo_67)
        Me.FrameExpansiones2.Controls.Add(Me._LabelModulo_68)
        Me.FrameExpansiones2.Controls.Add(Me._LabelModulo_69)
        Me.FrameExpansiones2.Controls.Add(Me._LabelModulo_70)
        Me.FrameExpansiones2.Controls.Add(Me._LabelModulo_71)
        Me.FrameExpansiones2.Controls.Add(Me._LabelModulo_72)
        Me.FrameExpansiones2.Controls.Add(Me._LabelModulo_73)
        Me.FrameExpansiones2.Controls.Add(Me._LabelModulo_74)
        Me.FrameExpansiones2.Controls.Add(Me._LabelModulo_75)
        Me.FrameExpansiones2.Controls.Add(Me._LabelModulo_76)
        Me.FrameExpansiones2.Controls.Add(Me._LabelModulo_77)
        Me.FrameExpansiones2.Controls.Add(Me._LabelModulo_78)
        Me.FrameExpansiones2.Controls.Add(Me._LabelModulo_79)
        Me.FrameExpansiones2.Controls.Add(Me._LabelModulo_80)
        Me.FrameExpansiones2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameExpansiones2.ForeColor = System.Drawing.Color.White
        Me.FrameExpansiones2.Location = New System.Drawing.Point(12, 3)
        Me.FrameExpansiones2.Name = "FrameExpansiones2"
        Me.FrameExpansiones2.Padding = New System.Windows.Forms.Padding(0)
        Me.FrameExpansiones2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FrameExpansiones2.Size = New System.Drawing.Size(1079, 290)
        Me.FrameExpansiones2.TabIndex = 104
        Me.FrameExpansiones2.TabStop = False
        Me.FrameExpansiones2.Text = "Expansiones"
        '
        '_UnitModulo_95
        '
        Me._UnitModulo_95.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_95.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_95.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_95.Location = New System.Drawing.Point(454, 260)
        Me._UnitModulo_95.Name = "_UnitModulo_95"
        Me._UnitModulo_95.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_95.TabIndex = 1408
        Me._UnitModulo_95.Text = "Waiting for data..."
        '
        '_DataModulo_95
        '
        Me._DataModulo_95.BackColor = System.Drawing.Color.Black
        Me._DataModulo_95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_95.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_95.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_95.Location = New System.Drawing.Point(383, 260)
        Me._DataModulo_95.Name = "_DataModulo_95"
        Me._DataModulo_95.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_95.TabIndex = 1407
        Me._DataModulo_95.Text = "0.0"
        Me._DataModulo_95.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_UnitModulo_94
        '
        Me._UnitModulo_94.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_94.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_94.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_94.Location = New System.Drawing.Point(454, 244)
        Me._UnitModulo_94.Name = "_UnitModulo_94"
        Me._UnitModulo_94.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_94.TabIndex = 1406
        Me._UnitModulo_94.Text = "Waiting for data..."
        '
        '_DataModulo_94
        '
        Me._DataModulo_94.BackColor = System.Drawing.Color.Black
        Me._DataModulo_94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_94.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_94.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_94.Location = New System.Drawing.Point(383, 244)
        Me._DataModulo_94.Name = "_DataModulo_94"
        Me._DataModulo_94.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_94.TabIndex = 1405
        Me._DataModulo_94.Text = "0.0"
        Me._DataModulo_94.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_UnitModulo_93
        '
        Me._UnitModulo_93.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_93.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_93.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_93.Location = New System.Drawing.Point(454, 228)
        Me._UnitModulo_93.Name = "_UnitModulo_93"
        Me._UnitModulo_93.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_93.TabIndex = 1404
        Me._UnitModulo_93.Text = "Waiting for data..."
        '
        '_UnitModulo_92
        '
        Me._UnitModulo_92.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_92.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_92.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_92.Location = New System.Drawing.Point(454, 212)
        Me._UnitModulo_92.Name = "_UnitModulo_92"
        Me._UnitModulo_92.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_92.TabIndex = 1403
        Me._UnitModulo_92.Text = "Waiting for data..."
        '
        '_DataModulo_93
        '
        Me._DataModulo_93.BackColor = System.Drawing.Color.Black
        Me._DataModulo_93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_93.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_93.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_93.Location = New System.Drawing.Point(383, 228)
        Me._DataModulo_93.Name = "_DataModulo_93"
        Me._DataModulo_93.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_93.TabIndex = 1402
        Me._DataModulo_93.Text = "0.0"
        Me._DataModulo_93.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_92
        '
        Me._DataModulo_92.BackColor = System.Drawing.Color.Black
        Me._DataModulo_92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_92.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_92.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_92.Location = New System.Drawing.Point(383, 212)
        Me._DataModulo_92.Name = "_DataModulo_92"
        Me._DataModulo_92.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_92.TabIndex = 1401
        Me._DataModulo_92.Text = "0.0"
        Me._DataModulo_92.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_92
        '
        Me._LabelModulo_92.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_92.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_92.Location = New System.Drawing.Point(263, 212)
        Me._LabelModulo_92.Name = "_LabelModulo_92"
        Me._LabelModulo_92.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_92.TabIndex = 1397
        Me._LabelModulo_92.Text = "Waiting for data..."
        Me._LabelModulo_92.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_93
        '
        Me._LabelModulo_93.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_93.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_93.Location = New System.Drawing.Point(263, 228)
        Me._LabelModulo_93.Name = "_LabelModulo_93"
        Me._LabelModulo_93.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_93.TabIndex = 1398
        Me._LabelModulo_93.Text = "Waiting for data..."
        Me._LabelModulo_93.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_94
        '
        Me._LabelModulo_94.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_94.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_94.Location = New System.Drawing.Point(263, 244)
        Me._LabelModulo_94.Name = "_LabelModulo_94"
        Me._LabelModulo_94.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_94.TabIndex = 1399
        Me._LabelModulo_94.Text = "Waiting for data..."
        Me._LabelModulo_94.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_95
        '
        Me._LabelModulo_95.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_95.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_95.Location = New System.Drawing.Point(263, 260)
        Me._LabelModulo_95.Name = "_LabelModulo_95"
        Me._LabelModulo_95.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_95.TabIndex = 1400
        Me._LabelModulo_95.Text = "Waiting for data..."
        Me._LabelModulo_95.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_127
        '
        Me._LabelModulo_127.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_127.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_127.Location = New System.Drawing.Point(795, 260)
        Me._LabelModulo_127.Name = "_LabelModulo_127"
        Me._LabelModulo_127.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_127.TabIndex = 1388
        Me._LabelModulo_127.Text = "Waiting for data..."
        Me._LabelModulo_127.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_126
        '
        Me._LabelModulo_126.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_126.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_126.Location = New System.Drawing.Point(795, 244)
        Me._LabelModulo_126.Name = "_LabelModulo_126"
        Me._LabelModulo_126.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_126.TabIndex = 1387
        Me._LabelModulo_126.Text = "Waiting for data..."
        Me._LabelModulo_126.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_UnitModulo_127
        '
        Me._UnitModulo_127.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_127.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_127.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_127.Location = New System.Drawing.Point(986, 260)
        Me._UnitModulo_127.Name = "_UnitModulo_127"
        Me._UnitModulo_127.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_127.TabIndex = 1396
        Me._UnitModulo_127.Text = "Waiting for data..."
        '
        '_DataModulo_127
        '
        Me._DataModulo_127.BackColor = System.Drawing.Color.Black
        Me._DataModulo_127.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_127.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_127.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_127.Location = New System.Drawing.Point(915, 260)
        Me._DataModulo_127.Name = "_DataModulo_127"
        Me._DataModulo_127.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_127.TabIndex = 1395
        Me._DataModulo_127.Text = "0.0"
        Me._DataModulo_127.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_UnitModulo_126
        '
        Me._UnitModulo_126.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_126.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_126.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_126.Location = New System.Drawing.Point(986, 244)
        Me._UnitModulo_126.Name = "_UnitModulo_126"
        Me._UnitModulo_126.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_126.TabIndex = 1394
        Me._UnitModulo_126.Text = "Waiting for data..."
        '
        '_DataModulo_126
        '
        Me._DataModulo_126.BackColor = System.Drawing.Color.Black
        Me._DataModulo_126.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_126.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_126.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_126.Location = New System.Drawing.Point(915, 244)
        Me._DataModulo_126.Name = "_DataModulo_126"
        Me._DataModulo_126.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_126.TabIndex = 1393
        Me._DataModulo_126.Text = "0.0"
        Me._DataModulo_126.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_UnitModulo_125
        '
        Me._UnitModulo_125.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_125.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_125.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_125.Location = New System.Drawing.Point(986, 228)
        Me._UnitModulo_125.Name = "_UnitModulo_125"
        Me._UnitModulo_125.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_125.TabIndex = 1392
        Me._UnitModulo_125.Text = "Waiting for data..."
        '
        '_UnitModulo_124
        '
        Me._UnitModulo_124.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_124.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_124.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_124.Location = New System.Drawing.Point(986, 212)
        Me._UnitModulo_124.Name = "_UnitModulo_124"
        Me._UnitModulo_124.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_124.TabIndex = 1391
        Me._UnitModulo_124.Text = "Waiting for data..."
        '
        '_DataModulo_125
        '
        Me._DataModulo_125.BackColor = System.Drawing.Color.Black
        Me._DataModulo_125.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_125.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_125.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_125.Location = New System.Drawing.Point(915, 228)
        Me._DataModulo_125.Name = "_DataModulo_125"
        Me._DataModulo_125.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_125.TabIndex = 1390
        Me._DataModulo_125.Text = "0.0"
        Me._DataModulo_125.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_124
        '
        Me._DataModulo_124.BackColor = System.Drawing.Color.Black
        Me._DataModulo_124.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_124.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_124.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_124.Location = New System.Drawing.Point(915, 212)
        Me._DataModulo_124.Name = "_DataModulo_124"
        Me._DataModulo_124.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_124.TabIndex = 1389
        Me._DataModulo_124.Text = "0.0"
        Me._DataModulo_124.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_124
        '
        Me._LabelModulo_124.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_124.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_124.Location = New System.Drawing.Point(795, 212)
        Me._LabelModulo_124.Name = "_LabelModulo_124"
        Me._LabelModulo_124.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_124.TabIndex = 1385
        Me._LabelModulo_124.Text = "Waiting for data..."
        Me._LabelModulo_124.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_125
        '
        Me._LabelModulo_125.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_125.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_125.Location = New System.Drawing.Point(795, 228)
        Me._LabelModulo_125.Name = "_LabelModulo_125"
        Me._LabelModulo_125.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_125.TabIndex = 1386
        Me._LabelModulo_125.Text = "Waiting for data..."
        Me._LabelModulo_125.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_UnitModulo_123
        '
        Me._UnitModulo_123.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_123.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_123.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_123.Location = New System.Drawing.Point(986, 196)
        Me._UnitModulo_123.Name = "_UnitModulo_123"
        Me._UnitModulo_123.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_123.TabIndex = 1384
        Me._UnitModulo_123.Text = "Waiting for data..."
        '
        '_DataModulo_123
        '
        Me._DataModulo_123.BackColor = System.Drawing.Color.Black
        Me._DataModulo_123.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_123.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_123.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_123.Location = New System.Drawing.Point(915, 196)
        Me._DataModulo_123.Name = "_DataModulo_123"
        Me._DataModulo_123.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_123.TabIndex = 1383
        Me._DataModulo_123.Text = "0.0"
        Me._DataModulo_123.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_UnitModulo_122
        '
        Me._UnitModulo_122.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_122.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_122.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_122.Location = New System.Drawing.Point(986, 180)
        Me._UnitModulo_122.Name = "_UnitModulo_122"
        Me._UnitModulo_122.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_122.TabIndex = 1382
        Me._UnitModulo_122.Text = "Waiting for data..."
        '
        '_UnitModulo_121
        '
        Me._UnitModulo_121.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_121.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_121.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_121.Location = New System.Drawing.Point(986, 164)
        Me._UnitModulo_121.Name = "_UnitModulo_121"
        Me._UnitModulo_121.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_121.TabIndex = 1381
        Me._UnitModulo_121.Text = "Waiting for data..."
        '
        '_UnitModulo_120
        '
        Me._UnitModulo_120.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_120.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_120.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_120.Location = New System.Drawing.Point(986, 148)
        Me._UnitModulo_120.Name = "_UnitModulo_120"
        Me._UnitModulo_120.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_120.TabIndex = 1380
        Me._UnitModulo_120.Text = "Waiting for data..."
        '
        '_DataModulo_122
        '
        Me._DataModulo_122.BackColor = System.Drawing.Color.Black
        Me._DataModulo_122.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_122.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_122.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_122.Location = New System.Drawing.Point(915, 180)
        Me._DataModulo_122.Name = "_DataModulo_122"
        Me._DataModulo_122.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_122.TabIndex = 1379
        Me._DataModulo_122.Text = "0.0"
        Me._DataModulo_122.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_121
        '
        Me._DataModulo_121.BackColor = System.Drawing.Color.Black
        Me._DataModulo_121.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_121.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_121.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_121.Location = New System.Drawing.Point(915, 164)
        Me._DataModulo_121.Name = "_DataModulo_121"
        Me._DataModulo_121.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_121.TabIndex = 1378
        Me._DataModulo_121.Text = "0.0"
        Me._DataModulo_121.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_120
        '
        Me._DataModulo_120.BackColor = System.Drawing.Color.Black
        Me._DataModulo_120.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_120.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_120.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_120.Location = New System.Drawing.Point(915, 148)
        Me._DataModulo_120.Name = "_DataModulo_120"
        Me._DataModulo_120.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_120.TabIndex = 1377
        Me._DataModulo_120.Text = "0.0"
        Me._DataModulo_120.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_UnitModulo_119
        '
        Me._UnitModulo_119.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_119.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_119.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_119.Location = New System.Drawing.Point(986, 132)
        Me._UnitModulo_119.Name = "_UnitModulo_119"
        Me._UnitModulo_119.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_119.TabIndex = 1376
        Me._UnitModulo_119.Text = "Waiting for data..."
        '
        '_UnitModulo_118
        '
        Me._UnitModulo_118.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_118.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_118.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_118.Location = New System.Drawing.Point(986, 116)
        Me._UnitModulo_118.Name = "_UnitModulo_118"
        Me._UnitModulo_118.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_118.TabIndex = 1375
        Me._UnitModulo_118.Text = "Waiting for data..."
        '
        '_UnitModulo_117
        '
        Me._UnitModulo_117.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_117.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_117.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_117.Location = New System.Drawing.Point(986, 100)
        Me._UnitModulo_117.Name = "_UnitModulo_117"
        Me._UnitModulo_117.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_117.TabIndex = 1374
        Me._UnitModulo_117.Text = "Waiting for data..."
        '
        '_DataModulo_119
        '
        Me._DataModulo_119.BackColor = System.Drawing.Color.Black
        Me._DataModulo_119.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_119.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_119.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_119.Location = New System.Drawing.Point(915, 132)
        Me._DataModulo_119.Name = "_DataModulo_119"
        Me._DataModulo_119.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_119.TabIndex = 1373
        Me._DataModulo_119.Text = "0.0"
        Me._DataModulo_119.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_118
        '
        Me._DataModulo_118.BackColor = System.Drawing.Color.Black
        Me._DataModulo_118.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_118.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_118.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_118.Location = New System.Drawing.Point(915, 116)
        Me._DataModulo_118.Name = "_DataModulo_118"
        Me._DataModulo_118.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_118.TabIndex = 1372
        Me._DataModulo_118.Text = "0.0"
        Me._DataModulo_118.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_117
        '
        Me._DataModulo_117.BackColor = System.Drawing.Color.Black
        Me._DataModulo_117.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_117.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_117.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_117.Location = New System.Drawing.Point(915, 100)
        Me._DataModulo_117.Name = "_DataModulo_117"
        Me._DataModulo_117.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_117.TabIndex = 1371
        Me._DataModulo_117.Text = "0.0"
        Me._DataModulo_117.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_UnitModulo_116
        '
        Me._UnitModulo_116.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_116.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_116.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_116.Location = New System.Drawing.Point(986, 84)
        Me._UnitModulo_116.Name = "_UnitModulo_116"
        Me._UnitModulo_116.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_116.TabIndex = 1370
        Me._UnitModulo_116.Text = "Waiting for data..."
        '
        '_UnitModulo_115
        '
        Me._UnitModulo_115.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_115.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_115.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_115.Location = New System.Drawing.Point(986, 68)
        Me._UnitModulo_115.Name = "_UnitModulo_115"
        Me._UnitModulo_115.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_115.TabIndex = 1369
        Me._UnitModulo_115.Text = "Waiting for data..."
        '
        '_UnitModulo_114
        '
        Me._UnitModulo_114.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_114.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_114.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_114.Location = New System.Drawing.Point(986, 52)
        Me._UnitModulo_114.Name = "_UnitModulo_114"
        Me._UnitModulo_114.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_114.TabIndex = 1368
        Me._UnitModulo_114.Text = "Waiting for data..."
        '
        '_DataModulo_116
        '
        Me._DataModulo_116.BackColor = System.Drawing.Color.Black
        Me._DataModulo_116.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_116.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_116.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_116.Location = New System.Drawing.Point(915, 84)
        Me._DataModulo_116.Name = "_DataModulo_116"
        Me._DataModulo_116.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_116.TabIndex = 1367
        Me._DataModulo_116.Text = "0.0"
        Me._DataModulo_116.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_115
        '
        Me._DataModulo_115.BackColor = System.Drawing.Color.Black
        Me._DataModulo_115.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_115.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_115.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_115.Location = New System.Drawing.Point(915, 68)
        Me._DataModulo_115.Name = "_DataModulo_115"
        Me._DataModulo_115.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_115.TabIndex = 1366
        Me._DataModulo_115.Text = "0.0"
        Me._DataModulo_115.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_114
        '
        Me._DataModulo_114.BackColor = System.Drawing.Color.Black
        Me._DataModulo_114.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_114.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_114.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_114.Location = New System.Drawing.Point(915, 52)
        Me._DataModulo_114.Name = "_DataModulo_114"
        Me._DataModulo_114.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_114.TabIndex = 1365
        Me._DataModulo_114.Text = "0.0"
        Me._DataModulo_114.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_UnitModulo_113
        '
        Me._UnitModulo_113.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_113.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_113.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_113.Location = New System.Drawing.Point(986, 36)
        Me._UnitModulo_113.Name = "_UnitModulo_113"
        Me._UnitModulo_113.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_113.TabIndex = 1364
        Me._UnitModulo_113.Text = "Waiting for data..."
        '
        '_UnitModulo_112
        '
        Me._UnitModulo_112.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_112.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_112.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_112.Location = New System.Drawing.Point(986, 20)
        Me._UnitModulo_112.Name = "_UnitModulo_112"
        Me._UnitModulo_112.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_112.TabIndex = 1363
        Me._UnitModulo_112.Text = "Waiting for data..."
        '
        '_DataModulo_113
        '
        Me._DataModulo_113.BackColor = System.Drawing.Color.Black
        Me._DataModulo_113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_113.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_113.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_113.Location = New System.Drawing.Point(915, 36)
        Me._DataModulo_113.Name = "_DataModulo_113"
        Me._DataModulo_113.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_113.TabIndex = 1362
        Me._DataModulo_113.Text = "0.0"
        Me._DataModulo_113.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_112
        '
        Me._DataModulo_112.BackColor = System.Drawing.Color.Black
        Me._DataModulo_112.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_112.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_112.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_112.Location = New System.Drawing.Point(915, 20)
        Me._DataModulo_112.Name = "_DataModulo_112"
        Me._DataModulo_112.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_112.TabIndex = 1361
        Me._DataModulo_112.Text = "0.0"
        Me._DataModulo_112.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_112
        '
        Me._LabelModulo_112.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_112.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_112.Location = New System.Drawing.Point(795, 20)
        Me._LabelModulo_112.Name = "_LabelModulo_112"
        Me._LabelModulo_112.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_112.TabIndex = 1349
        Me._LabelModulo_112.Text = "Waiting for data..."
        Me._LabelModulo_112.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_113
        '
        Me._LabelModulo_113.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_113.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_113.Location = New System.Drawing.Point(795, 36)
        Me._LabelModulo_113.Name = "_LabelModulo_113"
        Me._LabelModulo_113.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_113.TabIndex = 1350
        Me._LabelModulo_113.Text = "Waiting for data..."
        Me._LabelModulo_113.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_114
        '
        Me._LabelModulo_114.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_114.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_114.Location = New System.Drawing.Point(795, 52)
        Me._LabelModulo_114.Name = "_LabelModulo_114"
        Me._LabelModulo_114.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_114.TabIndex = 1351
        Me._LabelModulo_114.Text = "Waiting for data..."
        Me._LabelModulo_114.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_115
        '
        Me._LabelModulo_115.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_115.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_115.Location = New System.Drawing.Point(795, 68)
        Me._LabelModulo_115.Name = "_LabelModulo_115"
        Me._LabelModulo_115.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_115.TabIndex = 1352
        Me._LabelModulo_115.Text = "Waiting for data..."
        Me._LabelModulo_115.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_116
        '
        Me._LabelModulo_116.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_116.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_116.Location = New System.Drawing.Point(795, 84)
        Me._LabelModulo_116.Name = "_LabelModulo_116"
        Me._LabelModulo_116.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_116.TabIndex = 1353
        Me._LabelModulo_116.Text = "Waiting for data..."
        Me._LabelModulo_116.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_117
        '
        Me._LabelModulo_117.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_117.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_117.Location = New System.Drawing.Point(795, 100)
        Me._LabelModulo_117.Name = "_LabelModulo_117"
        Me._LabelModulo_117.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_117.TabIndex = 1354
        Me._LabelModulo_117.Text = "Waiting for data..."
        Me._LabelModulo_117.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_118
        '
        Me._LabelModulo_118.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_118.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_118.Location = New System.Drawing.Point(795, 116)
        Me._LabelModulo_118.Name = "_LabelModulo_118"
        Me._LabelModulo_118.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_118.TabIndex = 1355
        Me._LabelModulo_118.Text = "Waiting for data..."
        Me._LabelModulo_118.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_119
        '
        Me._LabelModulo_119.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_119.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_119.Location = New System.Drawing.Point(795, 132)
        Me._LabelModulo_119.Name = "_LabelModulo_119"
        Me._LabelModulo_119.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_119.TabIndex = 1356
        Me._LabelModulo_119.Text = "Waiting for data..."
        Me._LabelModulo_119.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_120
        '
        Me._LabelModulo_120.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_120.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_120.Location = New System.Drawing.Point(795, 148)
        Me._LabelModulo_120.Name = "_LabelModulo_120"
        Me._LabelModulo_120.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_120.TabIndex = 1357
        Me._LabelModulo_120.Text = "Waiting for data..."
        Me._LabelModulo_120.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_121
        '
        Me._LabelModulo_121.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_121.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_121.Location = New System.Drawing.Point(795, 164)
        Me._LabelModulo_121.Name = "_LabelModulo_121"
        Me._LabelModulo_121.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_121.TabIndex = 1358
        Me._LabelModulo_121.Text = "Waiting for data..."
        Me._LabelModulo_121.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_122
        '
        Me._LabelModulo_122.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_122.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_122.Location = New System.Drawing.Point(795, 180)
        Me._LabelModulo_122.Name = "_LabelModulo_122"
        Me._LabelModulo_122.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_122.TabIndex = 1359
        Me._LabelModulo_122.Text = "Waiting for data..."
        Me._LabelModulo_122.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_123
        '
        Me._LabelModulo_123.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_123.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_123.Location = New System.Drawing.Point(795, 196)
        Me._LabelModulo_123.Name = "_LabelModulo_123"
        Me._LabelModulo_123.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_123.TabIndex = 1360
        Me._LabelModulo_123.Text = "Waiting for data..."
        Me._LabelModulo_123.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_UnitModulo_111
        '
        Me._UnitModulo_111.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_111.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_111.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_111.Location = New System.Drawing.Point(704, 260)
        Me._UnitModulo_111.Name = "_UnitModulo_111"
        Me._UnitModulo_111.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_111.TabIndex = 1348
        Me._UnitModulo_111.Text = "Waiting for data..."
        '
        '_DataModulo_111
        '
        Me._DataModulo_111.BackColor = System.Drawing.Color.Black
        Me._DataModulo_111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_111.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_111.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_111.Location = New System.Drawing.Point(633, 260)
        Me._DataModulo_111.Name = "_DataModulo_111"
        Me._DataModulo_111.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_111.TabIndex = 1347
        Me._DataModulo_111.Text = "0.0"
        Me._DataModulo_111.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_UnitModulo_110
        '
        Me._UnitModulo_110.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_110.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_110.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_110.Location = New System.Drawing.Point(704, 244)
        Me._UnitModulo_110.Name = "_UnitModulo_110"
        Me._UnitModulo_110.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_110.TabIndex = 1346
        Me._UnitModulo_110.Text = "Waiting for data..."
        '
        '_UnitModulo_109
        '
        Me._UnitModulo_109.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_109.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_109.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_109.Location = New System.Drawing.Point(704, 228)
        Me._UnitModulo_109.Name = "_UnitModulo_109"
        Me._UnitModulo_109.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_109.TabIndex = 1345
        Me._UnitModulo_109.Text = "Waiting for data..."
        '
        '_UnitModulo_108
        '
        Me._UnitModulo_108.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_108.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_108.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_108.Location = New System.Drawing.Point(704, 212)
        Me._UnitModulo_108.Name = "_UnitModulo_108"
        Me._UnitModulo_108.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_108.TabIndex = 1344
        Me._UnitModulo_108.Text = "Waiting for data..."
        '
        '_DataModulo_110
        '
        Me._DataModulo_110.BackColor = System.Drawing.Color.Black
        Me._DataModulo_110.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_110.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_110.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_110.Location = New System.Drawing.Point(633, 244)
        Me._DataModulo_110.Name = "_DataModulo_110"
        Me._DataModulo_110.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_110.TabIndex = 1343
        Me._DataModulo_110.Text = "0.0"
    End Sub

End Class
End Namespace
