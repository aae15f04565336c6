Namespace UniversalConfigTool
Partial Class T_Real
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(T_Real))
        Me._UnitModulo_8.Location = New System.Drawing.Point(193, 148)
        Me._UnitModulo_8.Name = "_UnitModulo_8"
        Me._UnitModulo_8.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_8.TabIndex = 839
        Me._UnitModulo_8.Text = "Waiting for data..."
        '
        '_UnitModulo_7
        '
        Me._UnitModulo_7.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_7.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_7.Location = New System.Drawing.Point(193, 132)
        Me._UnitModulo_7.Name = "_UnitModulo_7"
        Me._UnitModulo_7.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_7.TabIndex = 838
        Me._UnitModulo_7.Text = "Waiting for data..."
        '
        '_UnitModulo_6
        '
        Me._UnitModulo_6.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_6.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_6.Location = New System.Drawing.Point(193, 116)
        Me._UnitModulo_6.Name = "_UnitModulo_6"
        Me._UnitModulo_6.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_6.TabIndex = 837
        Me._UnitModulo_6.Text = "Waiting for data..."
        '
        '_DataModulo_8
        '
        Me._DataModulo_8.BackColor = System.Drawing.Color.Black
        Me._DataModulo_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_8.Location = New System.Drawing.Point(122, 148)
        Me._DataModulo_8.Name = "_DataModulo_8"
        Me._DataModulo_8.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_8.TabIndex = 836
        Me._DataModulo_8.Text = "0.0"
        Me._DataModulo_8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_7
        '
        Me._DataModulo_7.BackColor = System.Drawing.Color.Black
        Me._DataModulo_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_7.Location = New System.Drawing.Point(122, 132)
        Me._DataModulo_7.Name = "_DataModulo_7"
        Me._DataModulo_7.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_7.TabIndex = 835
        Me._DataModulo_7.Text = "0.0"
        Me._DataModulo_7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_6
        '
        Me._DataModulo_6.BackColor = System.Drawing.Color.Black
        Me._DataModulo_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_6.Location = New System.Drawing.Point(122, 116)
        Me._DataModulo_6.Name = "_DataModulo_6"
        Me._DataModulo_6.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_6.TabIndex = 834
        Me._DataModulo_6.Text = "0.0"
        Me._DataModulo_6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_UnitModulo_5
        '
        Me._UnitModulo_5.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_5.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_5.Location = New System.Drawing.Point(193, 100)
        Me._UnitModulo_5.Name = "_UnitModulo_5"
        Me._UnitModulo_5.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_5.TabIndex = 833
        Me._UnitModulo_5.Text = "Waiting for data..."
        '
        '_UnitModulo_4
        '
        Me._UnitModulo_4.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_4.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_4.Location = New System.Drawing.Point(193, 84)
        Me._UnitModulo_4.Name = "_UnitModulo_4"
        Me._UnitModulo_4.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_4.TabIndex = 832
        Me._UnitModulo_4.Text = "Waiting for data..."
        '
        '_UnitModulo_3
        '
        Me._UnitModulo_3.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_3.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_3.Location = New System.Drawing.Point(193, 68)
        Me._UnitModulo_3.Name = "_UnitModulo_3"
        Me._UnitModulo_3.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_3.TabIndex = 831
        Me._UnitModulo_3.Text = "Waiting for data..."
        '
        '_DataModulo_5
        '
        Me._DataModulo_5.BackColor = System.Drawing.Color.Black
        Me._DataModulo_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_5.Location = New System.Drawing.Point(122, 100)
        Me._DataModulo_5.Name = "_DataModulo_5"
        Me._DataModulo_5.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_5.TabIndex = 830
        Me._DataModulo_5.Text = "0.0"
        Me._DataModulo_5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_4
        '
        Me._DataModulo_4.BackColor = System.Drawing.Color.Black
        Me._DataModulo_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_4.Location = New System.Drawing.Point(122, 84)
        Me._DataModulo_4.Name = "_DataModulo_4"
        Me._DataModulo_4.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_4.TabIndex = 829
        Me._DataModulo_4.Text = "0.0"
        Me._DataModulo_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_3
        '
        Me._DataModulo_3.BackColor = System.Drawing.Color.Black
        Me._DataModulo_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_3.Location = New System.Drawing.Point(122, 68)
        Me._DataModulo_3.Name = "_DataModulo_3"
        Me._DataModulo_3.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_3.TabIndex = 828
        Me._DataModulo_3.Text = "0.0"
        Me._DataModulo_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_UnitModulo_2
        '
        Me._UnitModulo_2.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_2.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_2.Location = New System.Drawing.Point(193, 52)
        Me._UnitModulo_2.Name = "_UnitModulo_2"
        Me._UnitModulo_2.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_2.TabIndex = 827
        Me._UnitModulo_2.Text = "Waiting for data..."
        '
        '_UnitModulo_1
        '
        Me._UnitModulo_1.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_1.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_1.Location = New System.Drawing.Point(193, 36)
        Me._UnitModulo_1.Name = "_UnitModulo_1"
        Me._UnitModulo_1.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_1.TabIndex = 826
        Me._UnitModulo_1.Text = "Waiting for data..."
        '
        '_UnitModulo_0
        '
        Me._UnitModulo_0.BackColor = System.Drawing.Color.Transparent
        Me._UnitModulo_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._UnitModulo_0.ForeColor = System.Drawing.Color.White
        Me._UnitModulo_0.Location = New System.Drawing.Point(193, 20)
        Me._UnitModulo_0.Name = "_UnitModulo_0"
        Me._UnitModulo_0.Size = New System.Drawing.Size(41, 17)
        Me._UnitModulo_0.TabIndex = 825
        Me._UnitModulo_0.Text = "Waiting for data..."
        '
        '_DataModulo_2
        '
        Me._DataModulo_2.BackColor = System.Drawing.Color.Black
        Me._DataModulo_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_2.Location = New System.Drawing.Point(122, 52)
        Me._DataModulo_2.Name = "_DataModulo_2"
        Me._DataModulo_2.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_2.TabIndex = 824
        Me._DataModulo_2.Text = "0.0"
        Me._DataModulo_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_1
        '
        Me._DataModulo_1.BackColor = System.Drawing.Color.Black
        Me._DataModulo_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_1.Location = New System.Drawing.Point(122, 36)
        Me._DataModulo_1.Name = "_DataModulo_1"
        Me._DataModulo_1.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_1.TabIndex = 823
        Me._DataModulo_1.Text = "0.0"
        Me._DataModulo_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_DataModulo_0
        '
        Me._DataModulo_0.BackColor = System.Drawing.Color.Black
        Me._DataModulo_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._DataModulo_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._DataModulo_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        Me._DataModulo_0.Location = New System.Drawing.Point(122, 20)
        Me._DataModulo_0.Name = "_DataModulo_0"
        Me._DataModulo_0.Size = New System.Drawing.Size(70, 17)
        Me._DataModulo_0.TabIndex = 822
        Me._DataModulo_0.Text = "0.0"
        Me._DataModulo_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_0
        '
        Me._LabelModulo_0.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_0.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_0.ForeColor = System.Drawing.Color.White
        Me._LabelModulo_0.Location = New System.Drawing.Point(2, 20)
        Me._LabelModulo_0.Name = "_LabelModulo_0"
        Me._LabelModulo_0.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_0.TabIndex = 694
        Me._LabelModulo_0.Text = "Waiting for data..."
        Me._LabelModulo_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_1
        '
        Me._LabelModulo_1.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_1.ForeColor = System.Drawing.Color.White
        Me._LabelModulo_1.Location = New System.Drawing.Point(2, 36)
        Me._LabelModulo_1.Name = "_LabelModulo_1"
        Me._LabelModulo_1.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_1.TabIndex = 695
        Me._LabelModulo_1.Text = "Waiting for data..."
        Me._LabelModulo_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_2
        '
        Me._LabelModulo_2.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_2.Location = New System.Drawing.Point(2, 52)
        Me._LabelModulo_2.Name = "_LabelModulo_2"
        Me._LabelModulo_2.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_2.TabIndex = 696
        Me._LabelModulo_2.Text = "Waiting for data..."
        Me._LabelModulo_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_3
        '
        Me._LabelModulo_3.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_3.Location = New System.Drawing.Point(2, 68)
        Me._LabelModulo_3.Name = "_LabelModulo_3"
        Me._LabelModulo_3.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_3.TabIndex = 697
        Me._LabelModulo_3.Text = "Waiting for data..."
        Me._LabelModulo_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_4
        '
        Me._LabelModulo_4.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_4.Location = New System.Drawing.Point(2, 84)
        Me._LabelModulo_4.Name = "_LabelModulo_4"
        Me._LabelModulo_4.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_4.TabIndex = 698
        Me._LabelModulo_4.Text = "Waiting for data..."
        Me._LabelModulo_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_5
        '
        Me._LabelModulo_5.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_5.Location = New System.Drawing.Point(2, 100)
        Me._LabelModulo_5.Name = "_LabelModulo_5"
        Me._LabelModulo_5.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_5.TabIndex = 699
        Me._LabelModulo_5.Text = "Waiting for data..."
        Me._LabelModulo_5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_6
        '
        Me._LabelModulo_6.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_6.Location = New System.Drawing.Point(2, 116)
        Me._LabelModulo_6.Name = "_LabelModulo_6"
        Me._LabelModulo_6.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_6.TabIndex = 700
        Me._LabelModulo_6.Text = "Waiting for data..."
        Me._LabelModulo_6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_7
        '
        Me._LabelModulo_7.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_7.Location = New System.Drawing.Point(2, 132)
        Me._LabelModulo_7.Name = "_LabelModulo_7"
        Me._LabelModulo_7.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_7.TabIndex = 701
        Me._LabelModulo_7.Text = "Waiting for data..."
        Me._LabelModulo_7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_8
        '
        Me._LabelModulo_8.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_8.Location = New System.Drawing.Point(2, 148)
        Me._LabelModulo_8.Name = "_LabelModulo_8"
        Me._LabelModulo_8.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_8.TabIndex = 702
        Me._LabelModulo_8.Text = "Waiting for data..."
        Me._LabelModulo_8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_9
        '
        Me._LabelModulo_9.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_9.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_9.Location = New System.Drawing.Point(2, 164)
        Me._LabelModulo_9.Name = "_LabelModulo_9"
        Me._LabelModulo_9.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_9.TabIndex = 703
        Me._LabelModulo_9.Text = "Waiting for data..."
        Me._LabelModulo_9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_10
        '
        Me._LabelModulo_10.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_10.Location = New System.Drawing.Point(2, 180)
        Me._LabelModulo_10.Name = "_LabelModulo_10"
        Me._LabelModulo_10.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_10.TabIndex = 704
        Me._LabelModulo_10.Text = "Waiting for data..."
        Me._LabelModulo_10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_11
        '
        Me._LabelModulo_11.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_11.Location = New System.Drawing.Point(2, 196)
        Me._LabelModulo_11.Name = "_LabelModulo_11"
        Me._LabelModulo_11.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_11.TabIndex = 705
        Me._LabelModulo_11.Text = "Waiting for data..."
        Me._LabelModulo_11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_12
        '
        Me._LabelModulo_12.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_12.Location = New System.Drawing.Point(2, 212)
        Me._LabelModulo_12.Name = "_LabelModulo_12"
        Me._LabelModulo_12.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_12.TabIndex = 706
        Me._LabelModulo_12.Text = "Waiting for data..."
        Me._LabelModulo_12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_13
        '
        Me._LabelModulo_13.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_13.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_13.Location = New System.Drawing.Point(2, 228)
        Me._LabelModulo_13.Name = "_LabelModulo_13"
        Me._LabelModulo_13.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_13.TabIndex = 707
        Me._LabelModulo_13.Text = "Waiting for data..."
        Me._LabelModulo_13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_14
        '
        Me._LabelModulo_14.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_14.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_14.Location = New System.Drawing.Point(2, 244)
        Me._LabelModulo_14.Name = "_LabelModulo_14"
        Me._LabelModulo_14.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_14.TabIndex = 708
        Me._LabelModulo_14.Text = "Waiting for data..."
        Me._LabelModulo_14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_32
        '
        Me._LabelModulo_32.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_32.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_32.Location = New System.Drawing.Point(513, 20)
        Me._LabelModulo_32.Name = "_LabelModulo_32"
        Me._LabelModulo_32.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_32.TabIndex = 726
        Me._LabelModulo_32.Text = "Waiting for data..."
        Me._LabelModulo_32.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_33
        '
        Me._LabelModulo_33.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_33.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_33.Location = New System.Drawing.Point(513, 36)
        Me._LabelModulo_33.Name = "_LabelModulo_33"
        Me._LabelModulo_33.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_33.TabIndex = 727
        Me._LabelModulo_33.Text = "Waiting for data..."
        Me._LabelModulo_33.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_34
        '
        Me._LabelModulo_34.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_34.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_34.Location = New System.Drawing.Point(513, 52)
        Me._LabelModulo_34.Name = "_LabelModulo_34"
        Me._LabelModulo_34.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_34.TabIndex = 728
        Me._LabelModulo_34.Text = "Waiting for data..."
        Me._LabelModulo_34.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_35
        '
        Me._LabelModulo_35.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_35.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_35.Location = New System.Drawing.Point(513, 68)
        Me._LabelModulo_35.Name = "_LabelModulo_35"
        Me._LabelModulo_35.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_35.TabIndex = 729
        Me._LabelModulo_35.Text = "Waiting for data..."
        Me._LabelModulo_35.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_36
        '
        Me._LabelModulo_36.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_36.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_36.Location = New System.Drawing.Point(513, 84)
        Me._LabelModulo_36.Name = "_LabelModulo_36"
        Me._LabelModulo_36.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_36.TabIndex = 730
        Me._LabelModulo_36.Text = "Waiting for data..."
        Me._LabelModulo_36.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_37
        '
        Me._LabelModulo_37.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_37.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_37.Location = New System.Drawing.Point(513, 100)
        Me._LabelModulo_37.Name = "_LabelModulo_37"
        Me._LabelModulo_37.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_37.TabIndex = 731
        Me._LabelModulo_37.Text = "Waiting for data..."
        Me._LabelModulo_37.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_38
        '
        Me._LabelModulo_38.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_38.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_38.Location = New System.Drawing.Point(513, 116)
        Me._LabelModulo_38.Name = "_LabelModulo_38"
        Me._LabelModulo_38.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_38.TabIndex = 732
        Me._LabelModulo_38.Text = "Waiting for data..."
        Me._LabelModulo_38.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_39
        '
        Me._LabelModulo_39.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_39.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_39.Location = New System.Drawing.Point(513, 132)
        Me._LabelModulo_39.Name = "_LabelModulo_39"
        Me._LabelModulo_39.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_39.TabIndex = 733
        Me._LabelModulo_39.Text = "Waiting for data..."
        Me._LabelModulo_39.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_40
        '
        Me._LabelModulo_40.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_40.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_40.Location = New System.Drawing.Point(513, 148)
        Me._LabelModulo_40.Name = "_LabelModulo_40"
        Me._LabelModulo_40.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_40.TabIndex = 734
        Me._LabelModulo_40.Text = "Waiting for data..."
        Me._LabelModulo_40.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_41
        '
        Me._LabelModulo_41.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_41.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_41.Location = New System.Drawing.Point(513, 164)
        Me._LabelModulo_41.Name = "_LabelModulo_41"
        Me._LabelModulo_41.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_41.TabIndex = 735
        Me._LabelModulo_41.Text = "Waiting for data..."
        Me._LabelModulo_41.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_42
        '
        Me._LabelModulo_42.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_42.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_42.Location = New System.Drawing.Point(513, 180)
        Me._LabelModulo_42.Name = "_LabelModulo_42"
        Me._LabelModulo_42.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_42.TabIndex = 736
        Me._LabelModulo_42.Text = "Waiting for data..."
        Me._LabelModulo_42.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_43
        '
        Me._LabelModulo_43.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_43.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_43.Location = New System.Drawing.Point(513, 196)
        Me._LabelModulo_43.Name = "_LabelModulo_43"
        Me._LabelModulo_43.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_43.TabIndex = 737
        Me._LabelModulo_43.Text = "Waiting for data..."
        Me._LabelModulo_43.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_44
        '
        Me._LabelModulo_44.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_44.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_44.Location = New System.Drawing.Point(513, 212)
        Me._LabelModulo_44.Name = "_LabelModulo_44"
        Me._LabelModulo_44.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_44.TabIndex = 738
        Me._LabelModulo_44.Text = "Waiting for data..."
        Me._LabelModulo_44.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_45
        '
        Me._LabelModulo_45.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_45.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_45.Location = New System.Drawing.Point(513, 228)
        Me._LabelModulo_45.Name = "_LabelModulo_45"
        Me._LabelModulo_45.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_45.TabIndex = 739
        Me._LabelModulo_45.Text = "Waiting for data..."
        Me._LabelModulo_45.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_46
        '
        Me._LabelModulo_46.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_46.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_46.Location = New System.Drawing.Point(513, 244)
        Me._LabelModulo_46.Name = "_LabelModulo_46"
        Me._LabelModulo_46.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_46.TabIndex = 740
        Me._LabelModulo_46.Text = "Waiting for data..."
        Me._LabelModulo_46.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_47
        '
        Me._LabelModulo_47.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_47.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_47.Location = New System.Drawing.Point(513, 260)
        Me._LabelModulo_47.Name = "_LabelModulo_47"
        Me._LabelModulo_47.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_47.TabIndex = 741
        Me._LabelModulo_47.Text = "Waiting for data..."
        Me._LabelModulo_47.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_48
        '
        Me._LabelModulo_48.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_48.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_48.Location = New System.Drawing.Point(795, 20)
        Me._LabelModulo_48.Name = "_LabelModulo_48"
        Me._LabelModulo_48.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_48.TabIndex = 742
        Me._LabelModulo_48.Text = "Waiting for data..."
        Me._LabelModulo_48.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_49
        '
        Me._LabelModulo_49.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_49.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_49.Location = New System.Drawing.Point(795, 36)
        Me._LabelModulo_49.Name = "_LabelModulo_49"
        Me._LabelModulo_49.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_49.TabIndex = 743
        Me._LabelModulo_49.Text = "Waiting for data..."
        Me._LabelModulo_49.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_50
        '
        Me._LabelModulo_50.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_50.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_50.Location = New System.Drawing.Point(795, 52)
        Me._LabelModulo_50.Name = "_LabelModulo_50"
        Me._LabelModulo_50.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_50.TabIndex = 744
        Me._LabelModulo_50.Text = "Waiting for data..."
        Me._LabelModulo_50.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_51
        '
        Me._LabelModulo_51.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_51.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_51.Location = New System.Drawing.Point(795, 68)
        Me._LabelModulo_51.Name = "_LabelModulo_51"
        Me._LabelModulo_51.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_51.TabIndex = 745
        Me._LabelModulo_51.Text = "Waiting for data..."
        Me._LabelModulo_51.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_52
        '
        Me._LabelModulo_52.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_52.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_52.Location = New System.Drawing.Point(795, 84)
        Me._LabelModulo_52.Name = "_LabelModulo_52"
        Me._LabelModulo_52.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_52.TabIndex = 746
        Me._LabelModulo_52.Text = "Waiting for data..."
        Me._LabelModulo_52.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_53
        '
        Me._LabelModulo_53.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_53.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_53.Location = New System.Drawing.Point(795, 100)
        Me._LabelModulo_53.Name = "_LabelModulo_53"
        Me._LabelModulo_53.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_53.TabIndex = 747
        Me._LabelModulo_53.Text = "Waiting for data..."
        Me._LabelModulo_53.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_54
        '
        Me._LabelModulo_54.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_54.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_54.Location = New System.Drawing.Point(795, 116)
        Me._LabelModulo_54.Name = "_LabelModulo_54"
        Me._LabelModulo_54.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_54.TabIndex = 748
        Me._LabelModulo_54.Text = "Waiting for data..."
        Me._LabelModulo_54.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_55
        '
        Me._LabelModulo_55.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_55.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_55.Location = New System.Drawing.Point(795, 132)
        Me._LabelModulo_55.Name = "_LabelModulo_55"
        Me._LabelModulo_55.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_55.TabIndex = 749
        Me._LabelModulo_55.Text = "Waiting for data..."
        Me._LabelModulo_55.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_56
        '
        Me._LabelModulo_56.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_56.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_56.Location = New System.Drawing.Point(795, 148)
        Me._LabelModulo_56.Name = "_LabelModulo_56"
        Me._LabelModulo_56.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_56.TabIndex = 750
        Me._LabelModulo_56.Text = "Waiting for data..."
        Me._LabelModulo_56.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_57
        '
        Me._LabelModulo_57.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_57.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_57.Location = New System.Drawing.Point(795, 164)
        Me._LabelModulo_57.Name = "_LabelModulo_57"
        Me._LabelModulo_57.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_57.TabIndex = 751
        Me._LabelModulo_57.Text = "Waiting for data..."
        Me._LabelModulo_57.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_58
        '
        Me._LabelModulo_58.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_58.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_58.Location = New System.Drawing.Point(795, 180)
        Me._LabelModulo_58.Name = "_LabelModulo_58"
        Me._LabelModulo_58.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_58.TabIndex = 752
        Me._LabelModulo_58.Text = "Waiting for data..."
        Me._LabelModulo_58.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_59
        '
        Me._LabelModulo_59.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_59.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_59.Location = New System.Drawing.Point(795, 196)
        Me._LabelModulo_59.Name = "_LabelModulo_59"
        Me._LabelModulo_59.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_59.TabIndex = 753
        Me._LabelModulo_59.Text = "Waiting for data..."
        Me._LabelModulo_59.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_60
        '
        Me._LabelModulo_60.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_60.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_60.Location = New System.Drawing.Point(795, 212)
        Me._LabelModulo_60.Name = "_LabelModulo_60"
        Me._LabelModulo_60.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_60.TabIndex = 754
        Me._LabelModulo_60.Text = "Waiting for data..."
        Me._LabelModulo_60.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_61
        '
        Me._LabelModulo_61.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_61.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_61.Location = New System.Drawing.Point(795, 228)
        Me._LabelModulo_61.Name = "_LabelModulo_61"
        Me._LabelModulo_61.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_61.TabIndex = 755
        Me._LabelModulo_61.Text = "Waiting for data..."
        Me._LabelModulo_61.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_62
        '
        Me._LabelModulo_62.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_62.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_62.Location = New System.Drawing.Point(795, 244)
        Me._LabelModulo_62.Name = "_LabelModulo_62"
        Me._LabelModulo_62.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_62.TabIndex = 756
        Me._LabelModulo_62.Text = "Waiting for data..."
        Me._LabelModulo_62.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_LabelModulo_63
        '
        Me._LabelModulo_63.BackColor = System.Drawing.Color.Transparent
        Me._LabelModulo_63.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelModulo_63.Location = New System.Drawing.Point(795, 260)
        Me._LabelModulo_63.Name = "_LabelModulo_63"
        Me._LabelModulo_63.Size = New System.Drawing.Size(120, 17)
        Me._LabelModulo_63.TabIndex = 757
        Me._LabelModulo_63.Text = "Waiting for data..."
        Me._LabelModulo_63.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.TabPage4.Controls.Add(Me.FrameExpansiones2)
        Me.TabPage4.Location = New System.Drawing.Point(4, 4)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(1103, 302)
        Me.TabPage4.TabIndex = 4
        Me.TabPage4.Text = "C. Matematicos"
        '
        'FrameExpansiones2
        '
        Me.FrameExpansiones2.BackColor = System.Drawing.Color.Transparent
        Me.FrameExpansiones2.BackgroundImage = CType(resources.GetObject("FrameExpansiones2.BackgroundImage"), System.Drawing.Image)
        Me.FrameExpansiones2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FrameExpansiones2.Controls.Add(Me._UnitModulo_95)
        Me.FrameExpansiones2.Controls.Add(Me._DataModulo_95)
        Me.FrameExpansiones2.Controls.Add(Me._UnitModulo_94)
        Me.FrameExpansiones2.Controls.Add(Me._DataModulo_94)
        Me.FrameExpansiones2.Controls.Add(Me._UnitModulo_93)
        Me.FrameExpansiones2.Controls.Add(Me._UnitModulo_92)
        Me.FrameExpansiones2.Controls.Add(Me._DataModulo_93)
        Me.FrameExpansiones2.Controls.Add(Me._DataModulo_92)
        Me.FrameExpansiones2.Controls.Add(Me._LabelModulo_92)
        Me.FrameExpansiones2.Controls.Add(Me._LabelModulo_93)
        Me.FrameExpansiones2.Controls.Add(Me._LabelModulo_94)
        Me.FrameExpansiones2.Controls.Add(Me._LabelModulo_95)
        Me.FrameExpansiones2.Controls.Add(Me._LabelModulo_127)
        Me.FrameExpansiones2.Controls.Add(Me._LabelModulo_126)
        Me.FrameExpansiones2.Controls.Add(Me._UnitModulo_127)
        Me.FrameExpansiones2.Controls.Add(Me._DataModulo_127)
        Me.FrameExpansiones2.Controls.Add(Me._UnitModulo_126)
        Me.FrameExpansiones2.Controls.Add(Me._DataModulo_126)
        Me.FrameExpansiones2.Controls.Add(Me._UnitModulo_125)
        Me.FrameExpansiones2.Controls.Add(Me._UnitModulo_124)
        Me.FrameExpansiones2.Controls.Add(Me._DataModulo_125)
        Me.FrameExpansiones2.Controls.Add(Me._DataModulo_124)
        Me.FrameExpansiones2.Controls.Add(Me._LabelModulo_124)
        Me.FrameExpansiones2.Controls.Add(Me._LabelModulo_125)
        Me.FrameExpansiones2.Controls.Add(Me._UnitModulo_123)
        Me.FrameExpansiones2.Controls.Add(Me._DataModulo_123)
        Me.FrameExpansiones2.Controls.Add(Me._UnitModulo_122)
        Me.FrameExpansiones2.Controls.Add(Me._UnitModulo_121)
        Me.FrameExpansiones2.Controls.Add(Me._UnitModulo_120)
        Me.FrameExpansiones2.Controls.Add(Me._DataModulo_122)
        Me.FrameExpansiones2.Controls.Add(Me._DataModulo_121)
        Me.FrameExpansiones2.Controls.Add(Me._DataModulo_120)
        Me.FrameExpansiones2.Controls.Add(Me._UnitModulo_119)
        Me.FrameExpansiones2.Controls.Add(Me._UnitModulo_118)
        Me.FrameExpansiones2.Controls.Add(Me._UnitModulo_117)
        Me.FrameExpansiones2.Controls.Add(Me._DataModulo_119)
        Me.FrameExpansiones2.Controls.Add(Me._DataModulo_118)
        Me.FrameExpansiones2.Controls.Add(Me._DataModulo_117)
        Me.FrameExpansiones2.Controls.Add(Me._UnitModulo_116)
        Me.FrameExpansiones2.Controls.Add(Me._UnitModulo_115)
        Me.FrameExpansiones2.Controls.Add(Me._UnitModulo_114)
        Me.FrameExpansiones2.Controls.Add(Me._DataModulo_116)
        Me.FrameExpansiones2.Controls.Add(Me._DataModulo_115)
        Me.FrameExpansiones2.Controls.Add(Me._DataModulo_114)
        Me.FrameExpansiones2.Controls.Add(Me._UnitModulo_113)
        Me.FrameExpansiones2.Controls.Add(Me._UnitModulo_112)
        Me.FrameExpansiones2.Controls.Add(Me._DataModulo_113)
        Me.FrameExpansiones2.Controls.Add(Me._DataModulo_112)
        Me.FrameExpansiones2.Controls.Add(Me._LabelModulo_112)
        Me.FrameExpansiones2.Controls.Add(Me._LabelModulo_113)
        Me.FrameExpansiones2.Controls.Add(Me._LabelModulo_114)
        Me.FrameExpansiones2.Controls.Add(Me._LabelModulo_115)
        Me.FrameExpansiones2.Controls.Add(Me._LabelModulo_116)
        Me.FrameExpansiones2.Controls.Add(Me._LabelModulo_117)
        Me.FrameExpansiones2.Controls.Add(Me._LabelModulo_118)
        Me.FrameExpansiones2.Controls.Add(Me._LabelModulo_119)
        Me.FrameExpansiones2.Controls.Add(Me._LabelModulo_120)
        Me.FrameExpansiones2.Controls.Add(Me._LabelModulo_121)
        Me.FrameExpansiones2.Controls.Add(Me._LabelModulo_122)
        Me.FrameExpansiones2.Controls.Add(Me._LabelModulo_123)
        Me.FrameExpansiones2.Controls.Add(Me._UnitModulo_111)
        Me.FrameExpansiones2.Controls.Add(Me._DataModulo_111)
        Me.FrameExpansiones2.Controls.Add(Me._UnitModulo_110)
        Me.FrameExpansiones2.Controls.Add(Me._UnitModulo_109)
        Me.FrameExpansiones2.Controls.Add(Me._UnitModulo_108)
        Me.FrameExpansiones2.Controls.Add(Me._DataModulo_110)
        Me.FrameExpansiones2.Controls.Add(Me._DataModulo_109)
        Me.FrameExpansiones2.Controls.Add(Me._DataModulo_108)
        Me.FrameExpansiones2.Controls.Add(Me._UnitModulo_107)
        Me.FrameExpansiones2.Controls.Add(Me._UnitModulo_106)
        Me.FrameExpansiones2.Controls.Add(Me._UnitModulo_105)
        Me.FrameExpansiones2.Controls.Add(Me._DataModulo_107)
        Me.FrameExpansiones2.Controls.Add(Me._DataModulo_106)
        Me.FrameExpansiones2.Controls.Add(Me._DataModulo_105)
        Me.FrameExpansiones2.Controls.Add(Me._UnitModulo_104)
        Me.FrameExpansiones2.Controls.Add(Me._UnitModulo_103)
        Me.FrameExpansiones2.Controls.Add(Me._UnitModulo_102)
        Me.FrameExpansiones2.Controls.Add(Me._DataModulo_104)
        Me.FrameExpansiones2.Controls.Add(Me._DataModulo_103)
        Me.FrameExpansiones2.Controls.Add(Me._DataModulo_102)
        Me.FrameExpansiones2.Controls.Add(Me._UnitModulo_101)
        Me.FrameExpansiones2.Controls.Add(Me._UnitModulo_100)
        Me.FrameExpansiones2.Controls.Add(Me._UnitModulo_99)
        Me.FrameExpansiones2.Controls.Add(Me._DataModulo_101)
        Me.FrameExpansiones2.Controls.Add(Me._DataModulo_100)
        Me.FrameExpansiones2.Controls.Add(Me._DataModulo_99)
        Me.FrameExpansiones2.Controls.Add(Me._UnitModulo_98)
        Me.FrameExpansiones2.Controls.Add(Me._UnitModulo_97)
        Me.FrameExpansiones2.Controls.Add(Me._UnitModulo_96)
        Me.FrameExpansiones2.Controls.Add(Me._DataModulo_98)
        Me.FrameExpansiones2.Controls.Add(Me._DataModulo_97)
        Me.FrameExpansiones2.Controls.Add(Me._DataModulo_96)
        Me.FrameExpansiones2.Controls.Add(Me._LabelModulo_96)
        Me.FrameExpansiones2.Controls.Add(Me._LabelModulo_97)
        Me.FrameExpansiones2.Controls.Add(Me._LabelModulo_98)
        Me.FrameExpansiones2.Controls.Add(Me._LabelModulo_99)
        Me.FrameExpansiones2.Controls.Add(Me._LabelModulo_100)
        Me.FrameExpansiones2.Controls.Add(Me._LabelModulo_101)
        Me.FrameExpansiones2.Controls.Add(Me._LabelModulo_102)
        Me.FrameExpansiones2.Controls.Add(Me._LabelModulo_103)
        Me.FrameExpansiones2.Controls.Add(Me._LabelModulo_104)
        Me.FrameExpansiones2.Controls.Add(Me._LabelModulo_105)
        Me.FrameExpansiones2.Controls.Add(Me._LabelModulo_106)
        Me.FrameExpansiones2.Controls.Add(Me._LabelModulo_107)
        Me.FrameExpansiones2.Controls.Add(Me._LabelModulo_108)
        Me.FrameExpansiones2.Controls.Add(Me._LabelModulo_109)
        Me.FrameExpansiones2.Controls.Add(Me._LabelModulo_110)
        Me.FrameExpansiones2.Controls.Add(Me._LabelModulo_111)
        Me.FrameExpansiones2.Controls.Add(Me._UnitModulo_91)
        Me.FrameExpansiones2.Controls.Add(Me._DataModulo_91)
        Me.FrameExpansiones2.Controls.Add(Me._UnitModulo_90)
        Me.FrameExpansiones2.Controls.Add(Me._UnitModulo_89)
        Me.FrameExpansiones2.Controls.Add(Me._UnitModulo_88)
        Me.FrameExpansiones2.Controls.Add(Me._DataModulo_90)
    End Sub
End Class
End Namespace
