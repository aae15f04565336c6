Namespace UniversalConfigTool
Partial Class T_Real
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(T_Real))
        TabPage3.BackColor = Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        TabPage3.Controls.Add(Me.FrameExpansiones)
        TabPage3.Location = New System.Drawing.Point(4, 4)
        TabPage3.Name = "TabPage3"
        TabPage3.Size = New System.Drawing.Size(1103, 302)
        TabPage3.TabIndex = 3
        TabPage3.Text = "Expansiones"
        FrameExpansiones.BackColor = System.Drawing.Color.Transparent
        FrameExpansiones.BackgroundImage = CType(resources.GetObject("FrameExpansiones.BackgroundImage"), System.Drawing.Image)
        FrameExpansiones.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        FrameExpansiones.Controls.Add(Me._UnitModulo_31)
        FrameExpansiones.Controls.Add(Me._DataModulo_31)
        FrameExpansiones.Controls.Add(Me._UnitModulo_30)
        FrameExpansiones.Controls.Add(Me._DataModulo_30)
        FrameExpansiones.Controls.Add(Me._UnitModulo_29)
        FrameExpansiones.Controls.Add(Me._UnitModulo_28)
        FrameExpansiones.Controls.Add(Me._UnitModulo_27)
        FrameExpansiones.Controls.Add(Me._DataModulo_29)
        FrameExpansiones.Controls.Add(Me._DataModulo_28)
        FrameExpansiones.Controls.Add(Me._DataModulo_27)
        FrameExpansiones.Controls.Add(Me._UnitModulo_26)
        FrameExpansiones.Controls.Add(Me._UnitModulo_25)
        FrameExpansiones.Controls.Add(Me._UnitModulo_24)
        FrameExpansiones.Controls.Add(Me._DataModulo_26)
        FrameExpansiones.Controls.Add(Me._DataModulo_25)
        FrameExpansiones.Controls.Add(Me._DataModulo_24)
        FrameExpansiones.Controls.Add(Me._UnitModulo_23)
        FrameExpansiones.Controls.Add(Me._UnitModulo_22)
        FrameExpansiones.Controls.Add(Me._UnitModulo_21)
        FrameExpansiones.Controls.Add(Me._DataModulo_23)
        FrameExpansiones.Controls.Add(Me._DataModulo_22)
        FrameExpansiones.Controls.Add(Me._DataModulo_21)
        FrameExpansiones.Controls.Add(Me._UnitModulo_20)
        FrameExpansiones.Controls.Add(Me._UnitModulo_19)
        FrameExpansiones.Controls.Add(Me._UnitModulo_18)
        FrameExpansiones.Controls.Add(Me._DataModulo_20)
        FrameExpansiones.Controls.Add(Me._DataModulo_19)
        FrameExpansiones.Controls.Add(Me._DataModulo_18)
        FrameExpansiones.Controls.Add(Me._UnitModulo_17)
        FrameExpansiones.Controls.Add(Me._UnitModulo_16)
        FrameExpansiones.Controls.Add(Me._UnitModulo_15)
        FrameExpansiones.Controls.Add(Me._DataModulo_17)
        FrameExpansiones.Controls.Add(Me._DataModulo_16)
        FrameExpansiones.Controls.Add(Me._DataModulo_15)
        FrameExpansiones.Controls.Add(Me._LabelModulo_15)
        FrameExpansiones.Controls.Add(Me._LabelModulo_16)
        FrameExpansiones.Controls.Add(Me._LabelModulo_17)
        FrameExpansiones.Controls.Add(Me._LabelModulo_18)
        FrameExpansiones.Controls.Add(Me._LabelModulo_19)
        FrameExpansiones.Controls.Add(Me._LabelModulo_20)
        FrameExpansiones.Controls.Add(Me._LabelModulo_21)
        FrameExpansiones.Controls.Add(Me._LabelModulo_22)
        FrameExpansiones.Controls.Add(Me._LabelModulo_23)
        FrameExpansiones.Controls.Add(Me._LabelModulo_24)
        FrameExpansiones.Controls.Add(Me._LabelModulo_25)
        FrameExpansiones.Controls.Add(Me._LabelModulo_26)
        FrameExpansiones.Controls.Add(Me._LabelModulo_27)
        FrameExpansiones.Controls.Add(Me._LabelModulo_28)
        FrameExpansiones.Controls.Add(Me._LabelModulo_29)
        FrameExpansiones.Controls.Add(Me._LabelModulo_30)
        FrameExpansiones.Controls.Add(Me._LabelModulo_31)
        FrameExpansiones.Controls.Add(Me._UnitModulo_63)
        FrameExpansiones.Controls.Add(Me._DataModulo_63)
        FrameExpansiones.Controls.Add(Me._UnitModulo_62)
        FrameExpansiones.Controls.Add(Me._DataModulo_62)
        FrameExpansiones.Controls.Add(Me._UnitModulo_61)
        FrameExpansiones.Controls.Add(Me._UnitModulo_60)
        FrameExpansiones.Controls.Add(Me._UnitModulo_59)
        FrameExpansiones.Controls.Add(Me._DataModulo_61)
        FrameExpansiones.Controls.Add(Me._DataModulo_60)
        FrameExpansiones.Controls.Add(Me._DataModulo_59)
        FrameExpansiones.Controls.Add(Me._UnitModulo_58)
        FrameExpansiones.Controls.Add(Me._UnitModulo_57)
        FrameExpansiones.Controls.Add(Me._UnitModulo_56)
        FrameExpansiones.Controls.Add(Me._DataModulo_58)
        FrameExpansiones.Controls.Add(Me._DataModulo_57)
        FrameExpansiones.Controls.Add(Me._DataModulo_56)
        FrameExpansiones.Controls.Add(Me._UnitModulo_55)
        FrameExpansiones.Controls.Add(Me._UnitModulo_54)
        FrameExpansiones.Controls.Add(Me._UnitModulo_53)
        FrameExpansiones.Controls.Add(Me._DataModulo_55)
        FrameExpansiones.Controls.Add(Me._DataModulo_54)
        FrameExpansiones.Controls.Add(Me._DataModulo_53)
        FrameExpansiones.Controls.Add(Me._UnitModulo_52)
        FrameExpansiones.Controls.Add(Me._UnitModulo_51)
        FrameExpansiones.Controls.Add(Me._UnitModulo_50)
        FrameExpansiones.Controls.Add(Me._DataModulo_52)
        FrameExpansiones.Controls.Add(Me._DataModulo_51)
        FrameExpansiones.Controls.Add(Me._DataModulo_50)
        FrameExpansiones.Controls.Add(Me._UnitModulo_49)
        FrameExpansiones.Controls.Add(Me._UnitModulo_48)
        FrameExpansiones.Controls.Add(Me._UnitModulo_47)
        FrameExpansiones.Controls.Add(Me._DataModulo_49)
        FrameExpansiones.Controls.Add(Me._DataModulo_48)
        FrameExpansiones.Controls.Add(Me._DataModulo_47)
        FrameExpansiones.Controls.Add(Me._UnitModulo_46)
        FrameExpansiones.Controls.Add(Me._UnitModulo_45)
        FrameExpansiones.Controls.Add(Me._UnitModulo_44)
        FrameExpansiones.Controls.Add(Me._DataModulo_46)
        FrameExpansiones.Controls.Add(Me._DataModulo_45)
        FrameExpansiones.Controls.Add(Me._DataModulo_44)
        FrameExpansiones.Controls.Add(Me._UnitModulo_43)
        FrameExpansiones.Controls.Add(Me._UnitModulo_42)
        FrameExpansiones.Controls.Add(Me._UnitModulo_41)
        FrameExpansiones.Controls.Add(Me._DataModulo_43)
        FrameExpansiones.Controls.Add(Me._DataModulo_42)
        FrameExpansiones.Controls.Add(Me._DataModulo_41)
        FrameExpansiones.Controls.Add(Me._UnitModulo_40)
        FrameExpansiones.Controls.Add(Me._UnitModulo_39)
        FrameExpansiones.Controls.Add(Me._UnitModulo_38)
        FrameExpansiones.Controls.Add(Me._DataModulo_40)
        FrameExpansiones.Controls.Add(Me._DataModulo_39)
        FrameExpansiones.Controls.Add(Me._DataModulo_38)
        FrameExpansiones.Controls.Add(Me._UnitModulo_37)
        FrameExpansiones.Controls.Add(Me._UnitModulo_36)
        FrameExpansiones.Controls.Add(Me._UnitModulo_35)
        FrameExpansiones.Controls.Add(Me._DataModulo_37)
        FrameExpansiones.Controls.Add(Me._DataModulo_36)
        FrameExpansiones.Controls.Add(Me._DataModulo_35)
        FrameExpansiones.Controls.Add(Me._UnitModulo_34)
        FrameExpansiones.Controls.Add(Me._UnitModulo_33)
        FrameExpansiones.Controls.Add(Me._UnitModulo_32)
        FrameExpansiones.Controls.Add(Me._DataModulo_34)
        FrameExpansiones.Controls.Add(Me._DataModulo_33)
        FrameExpansiones.Controls.Add(Me._DataModulo_32)
        FrameExpansiones.Controls.Add(Me._UnitModulo_14)
        FrameExpansiones.Controls.Add(Me._UnitModulo_13)
        FrameExpansiones.Controls.Add(Me._UnitModulo_12)
        FrameExpansiones.Controls.Add(Me._DataModulo_14)
        FrameExpansiones.Controls.Add(Me._DataModulo_13)
        FrameExpansiones.Controls.Add(Me._DataModulo_12)
        FrameExpansiones.Controls.Add(Me._UnitModulo_11)
        FrameExpansiones.Controls.Add(Me._UnitModulo_10)
        FrameExpansiones.Controls.Add(Me._UnitModulo_9)
        FrameExpansiones.Controls.Add(Me._DataModulo_11)
        FrameExpansiones.Controls.Add(Me._DataModulo_10)
        FrameExpansiones.Controls.Add(Me._DataModulo_9)
        FrameExpansiones.Controls.Add(Me._UnitModulo_8)
        FrameExpansiones.Controls.Add(Me._UnitModulo_7)
        FrameExpansiones.Controls.Add(Me._UnitModulo_6)
        FrameExpansiones.Controls.Add(Me._DataModulo_8)
        FrameExpansiones.Controls.Add(Me._DataModulo_7)
        FrameExpansiones.Controls.Add(Me._DataModulo_6)
        FrameExpansiones.Controls.Add(Me._UnitModulo_5)
        FrameExpansiones.Controls.Add(Me._UnitModulo_4)
        FrameExpansiones.Controls.Add(Me._UnitModulo_3)
        FrameExpansiones.Controls.Add(Me._DataModulo_5)
        FrameExpansiones.Controls.Add(Me._DataModulo_4)
        FrameExpansiones.Controls.Add(Me._DataModulo_3)
        FrameExpansiones.Controls.Add(Me._UnitModulo_2)
        FrameExpansiones.Controls.Add(Me._UnitModulo_1)
        FrameExpansiones.Controls.Add(Me._UnitModulo_0)
        FrameExpansiones.Controls.Add(Me._DataModulo_2)
        FrameExpansiones.Controls.Add(Me._DataModulo_1)
        FrameExpansiones.Controls.Add(Me._DataModulo_0)
        FrameExpansiones.Controls.Add(Me._LabelModulo_0)
        FrameExpansiones.Controls.Add(Me._LabelModulo_1)
        FrameExpansiones.Controls.Add(Me._LabelModulo_2)
        FrameExpansiones.Controls.Add(Me._LabelModulo_3)
        FrameExpansiones.Controls.Add(Me._LabelModulo_4)
        FrameExpansiones.Controls.Add(Me._LabelModulo_5)
        FrameExpansiones.Controls.Add(Me._LabelModulo_6)
        FrameExpansiones.Controls.Add(Me._LabelModulo_7)
        FrameExpansiones.Controls.Add(Me._LabelModulo_8)
        FrameExpansiones.Controls.Add(Me._LabelModulo_9)
        FrameExpansiones.Controls.Add(Me._LabelModulo_10)
        FrameExpansiones.Controls.Add(Me._LabelModulo_11)
        FrameExpansiones.Controls.Add(Me._LabelModulo_12)
        FrameExpansiones.Controls.Add(Me._LabelModulo_13)
        FrameExpansiones.Controls.Add(Me._LabelModulo_14)
        FrameExpansiones.Controls.Add(Me._LabelModulo_32)
        FrameExpansiones.Controls.Add(Me._LabelModulo_33)
        FrameExpansiones.Controls.Add(Me._LabelModulo_34)
        FrameExpansiones.Controls.Add(Me._LabelModulo_35)
        FrameExpansiones.Controls.Add(Me._LabelModulo_36)
        FrameExpansiones.Controls.Add(Me._LabelModulo_37)
        FrameExpansiones.Controls.Add(Me._LabelModulo_38)
        FrameExpansiones.Controls.Add(Me._LabelModulo_39)
        FrameExpansiones.Controls.Add(Me._LabelModulo_40)
        FrameExpansiones.Controls.Add(Me._LabelModulo_41)
        FrameExpansiones.Controls.Add(Me._LabelModulo_42)
        FrameExpansiones.Controls.Add(Me._LabelModulo_43)
        FrameExpansiones.Controls.Add(Me._LabelModulo_44)
        FrameExpansiones.Controls.Add(Me._LabelModulo_45)
        FrameExpansiones.Controls.Add(Me._LabelModulo_46)
        FrameExpansiones.Controls.Add(Me._LabelModulo_47)
        FrameExpansiones.Controls.Add(Me._LabelModulo_48)
        FrameExpansiones.Controls.Add(Me._LabelModulo_49)
        FrameExpansiones.Controls.Add(Me._LabelModulo_50)
        FrameExpansiones.Controls.Add(Me._LabelModulo_51)
        FrameExpansiones.Controls.Add(Me._LabelModulo_52)
        FrameExpansiones.Controls.Add(Me._LabelModulo_53)
        FrameExpansiones.Controls.Add(Me._LabelModulo_54)
        FrameExpansiones.Controls.Add(Me._LabelModulo_55)
        FrameExpansiones.Controls.Add(Me._LabelModulo_56)
        FrameExpansiones.Controls.Add(Me._LabelModulo_57)
        FrameExpansiones.Controls.Add(Me._LabelModulo_58)
        FrameExpansiones.Controls.Add(Me._LabelModulo_59)
        FrameExpansiones.Controls.Add(Me._LabelModulo_60)
        FrameExpansiones.Controls.Add(Me._LabelModulo_61)
        FrameExpansiones.Controls.Add(Me._LabelModulo_62)
        FrameExpansiones.Controls.Add(Me._LabelModulo_63)
        FrameExpansiones.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FrameExpansiones.ForeColor = System.Drawing.Color.White
        FrameExpansiones.Location = New System.Drawing.Point(12, 3)
        FrameExpansiones.Name = "FrameExpansiones"
        FrameExpansiones.Padding = New System.Windows.Forms.Padding(0)
        FrameExpansiones.RightToLeft = System.Windows.Forms.RightToLeft.No
        FrameExpansiones.Size = New System.Drawing.Size(1079, 290)
        FrameExpansiones.TabIndex = 103
        FrameExpansiones.TabStop = False
        FrameExpansiones.Text = "Expansiones"
        _UnitModulo_31.BackColor = System.Drawing.Color.Transparent
        _UnitModulo_31.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _UnitModulo_31.ForeColor = System.Drawing.Color.White
        _UnitModulo_31.Location = New System.Drawing.Point(454, 260)
        _UnitModulo_31.Name = "_UnitModulo_31"
        _UnitModulo_31.Size = New System.Drawing.Size(41, 17)
        _UnitModulo_31.TabIndex = 1128
        _UnitModulo_31.Text = "Waiting for data..."
        _DataModulo_31.BackColor = System.Drawing.Color.Black
        _DataModulo_31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _DataModulo_31.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _DataModulo_31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        _DataModulo_31.Location = New System.Drawing.Point(383, 260)
        _DataModulo_31.Name = "_DataModulo_31"
        _DataModulo_31.Size = New System.Drawing.Size(70, 17)
        _DataModulo_31.TabIndex = 1127
        _DataModulo_31.Text = "0.0"
        _DataModulo_31.TextAlign = System.Drawing.ContentAlignment.TopRight
        _UnitModulo_30.BackColor = System.Drawing.Color.Transparent
        _UnitModulo_30.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _UnitModulo_30.ForeColor = System.Drawing.Color.White
        _UnitModulo_30.Location = New System.Drawing.Point(454, 244)
        _UnitModulo_30.Name = "_UnitModulo_30"
        _UnitModulo_30.Size = New System.Drawing.Size(41, 17)
        _UnitModulo_30.TabIndex = 1126
        _UnitModulo_30.Text = "Waiting for data..."
        _DataModulo_30.BackColor = System.Drawing.Color.Black
        _DataModulo_30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _DataModulo_30.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _DataModulo_30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        _DataModulo_30.Location = New System.Drawing.Point(383, 244)
        _DataModulo_30.Name = "_DataModulo_30"
        _DataModulo_30.Size = New System.Drawing.Size(70, 17)
        _DataModulo_30.TabIndex = 1125
        _DataModulo_30.Text = "0.0"
        _DataModulo_30.TextAlign = System.Drawing.ContentAlignment.TopRight
        _UnitModulo_29.BackColor = System.Drawing.Color.Transparent
        _UnitModulo_29.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _UnitModulo_29.ForeColor = System.Drawing.Color.White
        _UnitModulo_29.Location = New System.Drawing.Point(454, 228)
        _UnitModulo_29.Name = "_UnitModulo_29"
        _UnitModulo_29.Size = New System.Drawing.Size(41, 17)
        _UnitModulo_29.TabIndex = 1124
        _UnitModulo_29.Text = "Waiting for data..."
        _UnitModulo_28.BackColor = System.Drawing.Color.Transparent
        _UnitModulo_28.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _UnitModulo_28.ForeColor = System.Drawing.Color.White
        _UnitModulo_28.Location = New System.Drawing.Point(454, 212)
        _UnitModulo_28.Name = "_UnitModulo_28"
        _UnitModulo_28.Size = New System.Drawing.Size(41, 17)
        _UnitModulo_28.TabIndex = 1123
        _UnitModulo_28.Text = "Waiting for data..."
        _UnitModulo_27.BackColor = System.Drawing.Color.Transparent
        _UnitModulo_27.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _UnitModulo_27.ForeColor = System.Drawing.Color.White
        _UnitModulo_27.Location = New System.Drawing.Point(454, 196)
        _UnitModulo_27.Name = "_UnitModulo_27"
        _UnitModulo_27.Size = New System.Drawing.Size(41, 17)
        _UnitModulo_27.TabIndex = 1122
        _UnitModulo_27.Text = "Waiting for data..."
        _DataModulo_29.BackColor = System.Drawing.Color.Black
        _DataModulo_29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _DataModulo_29.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _DataModulo_29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        _DataModulo_29.Location = New System.Drawing.Point(383, 228)
        _DataModulo_29.Name = "_DataModulo_29"
        _DataModulo_29.Size = New System.Drawing.Size(70, 17)
        _DataModulo_29.TabIndex = 1121
        _DataModulo_29.Text = "0.0"
        _DataModulo_29.TextAlign = System.Drawing.ContentAlignment.TopRight
        _DataModulo_28.BackColor = System.Drawing.Color.Black
        _DataModulo_28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _DataModulo_28.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _DataModulo_28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        _DataModulo_28.Location = New System.Drawing.Point(383, 212)
        _DataModulo_28.Name = "_DataModulo_28"
        _DataModulo_28.Size = New System.Drawing.Size(70, 17)
        _DataModulo_28.TabIndex = 1120
        _DataModulo_28.Text = "0.0"
        _DataModulo_28.TextAlign = System.Drawing.ContentAlignment.TopRight
        _DataModulo_27.BackColor = System.Drawing.Color.Black
        _DataModulo_27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _DataModulo_27.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _DataModulo_27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        _DataModulo_27.Location = New System.Drawing.Point(383, 196)
        _DataModulo_27.Name = "_DataModulo_27"
        _DataModulo_27.Size = New System.Drawing.Size(70, 17)
        _DataModulo_27.TabIndex = 1119
        _DataModulo_27.Text = "0.0"
        _DataModulo_27.TextAlign = System.Drawing.ContentAlignment.TopRight
        _UnitModulo_26.BackColor = System.Drawing.Color.Transparent
        _UnitModulo_26.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _UnitModulo_26.ForeColor = System.Drawing.Color.White
        _UnitModulo_26.Location = New System.Drawing.Point(454, 180)
        _UnitModulo_26.Name = "_UnitModulo_26"
        _UnitModulo_26.Size = New System.Drawing.Size(41, 17)
        _UnitModulo_26.TabIndex = 1118
        _UnitModulo_26.Text = "Waiting for data..."
        _UnitModulo_25.BackColor = System.Drawing.Color.Transparent
        _UnitModulo_25.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _UnitModulo_25.ForeColor = System.Drawing.Color.White
        _UnitModulo_25.Location = New System.Drawing.Point(454, 164)
        _UnitModulo_25.Name = "_UnitModulo_25"
        _UnitModulo_25.Size = New System.Drawing.Size(41, 17)
        _UnitModulo_25.TabIndex = 1117
        _UnitModulo_25.Text = "Waiting for data..."
        _UnitModulo_24.BackColor = System.Drawing.Color.Transparent
        _UnitModulo_24.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _UnitModulo_24.ForeColor = System.Drawing.Color.White
        _UnitModulo_24.Location = New System.Drawing.Point(454, 148)
        _UnitModulo_24.Name = "_UnitModulo_24"
        _UnitModulo_24.Size = New System.Drawing.Size(41, 17)
        _UnitModulo_24.TabIndex = 1116
        _UnitModulo_24.Text = "Waiting for data..."
        _DataModulo_26.BackColor = System.Drawing.Color.Black
        _DataModulo_26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _DataModulo_26.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _DataModulo_26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        _DataModulo_26.Location = New System.Drawing.Point(383, 180)
        _DataModulo_26.Name = "_DataModulo_26"
        _DataModulo_26.Size = New System.Drawing.Size(70, 17)
        _DataModulo_26.TabIndex = 1115
        _DataModulo_26.Text = "0.0"
        _DataModulo_26.TextAlign = System.Drawing.ContentAlignment.TopRight
        _DataModulo_25.BackColor = System.Drawing.Color.Black
        _DataModulo_25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _DataModulo_25.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _DataModulo_25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        _DataModulo_25.Location = New System.Drawing.Point(383, 164)
        _DataModulo_25.Name = "_DataModulo_25"
        _DataModulo_25.Size = New System.Drawing.Size(70, 17)
        _DataModulo_25.TabIndex = 1114
        _DataModulo_25.Text = "0.0"
        _DataModulo_25.TextAlign = System.Drawing.ContentAlignment.TopRight
        _DataModulo_24.BackColor = System.Drawing.Color.Black
        _DataModulo_24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _DataModulo_24.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _DataModulo_24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        _DataModulo_24.Location = New System.Drawing.Point(383, 148)
        _DataModulo_24.Name = "_DataModulo_24"
        _DataModulo_24.Size = New System.Drawing.Size(70, 17)
        _DataModulo_24.TabIndex = 1113
        _DataModulo_24.Text = "0.0"
        _DataModulo_24.TextAlign = System.Drawing.ContentAlignment.TopRight
        _UnitModulo_23.BackColor = System.Drawing.Color.Transparent
        _UnitModulo_23.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _UnitModulo_23.ForeColor = System.Drawing.Color.White
        _UnitModulo_23.Location = New System.Drawing.Point(454, 132)
        _UnitModulo_23.Name = "_UnitModulo_23"
        _UnitModulo_23.Size = New System.Drawing.Size(41, 17)
        _UnitModulo_23.TabIndex = 1112
        _UnitModulo_23.Text = "Waiting for data..."
        _UnitModulo_22.BackColor = System.Drawing.Color.Transparent
        _UnitModulo_22.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _UnitModulo_22.ForeColor = System.Drawing.Color.White
        _UnitModulo_22.Location = New System.Drawing.Point(454, 116)
        _UnitModulo_22.Name = "_UnitModulo_22"
        _UnitModulo_22.Size = New System.Drawing.Size(41, 17)
        _UnitModulo_22.TabIndex = 1111
        _UnitModulo_22.Text = "Waiting for data..."
        _UnitModulo_21.BackColor = System.Drawing.Color.Transparent
        _UnitModulo_21.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _UnitModulo_21.ForeColor = System.Drawing.Color.White
        _UnitModulo_21.Location = New System.Drawing.Point(454, 100)
        _UnitModulo_21.Name = "_UnitModulo_21"
        _UnitModulo_21.Size = New System.Drawing.Size(41, 17)
        _UnitModulo_21.TabIndex = 1110
        _UnitModulo_21.Text = "Waiting for data..."
        _DataModulo_23.BackColor = System.Drawing.Color.Black
        _DataModulo_23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _DataModulo_23.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _DataModulo_23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        _DataModulo_23.Location = New System.Drawing.Point(383, 132)
        _DataModulo_23.Name = "_DataModulo_23"
        _DataModulo_23.Size = New System.Drawing.Size(70, 17)
        _DataModulo_23.TabIndex = 1109
        _DataModulo_23.Text = "0.0"
        _DataModulo_23.TextAlign = System.Drawing.ContentAlignment.TopRight
        _DataModulo_22.BackColor = System.Drawing.Color.Black
        _DataModulo_22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _DataModulo_22.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _DataModulo_22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        _DataModulo_22.Location = New System.Drawing.Point(383, 116)
        _DataModulo_22.Name = "_DataModulo_22"
        _DataModulo_22.Size = New System.Drawing.Size(70, 17)
        _DataModulo_22.TabIndex = 1108
        _DataModulo_22.Text = "0.0"
        _DataModulo_22.TextAlign = System.Drawing.ContentAlignment.TopRight
        _DataModulo_21.BackColor = System.Drawing.Color.Black
        _DataModulo_21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _DataModulo_21.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _DataModulo_21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        _DataModulo_21.Location = New System.Drawing.Point(383, 100)
        _DataModulo_21.Name = "_DataModulo_21"
        _DataModulo_21.Size = New System.Drawing.Size(70, 17)
        _DataModulo_21.TabIndex = 1107
        _DataModulo_21.Text = "0.0"
        _DataModulo_21.TextAlign = System.Drawing.ContentAlignment.TopRight
        _UnitModulo_20.BackColor = System.Drawing.Color.Transparent
        _UnitModulo_20.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _UnitModulo_20.ForeColor = System.Drawing.Color.White
        _UnitModulo_20.Location = New System.Drawing.Point(454, 84)
        _UnitModulo_20.Name = "_UnitModulo_20"
        _UnitModulo_20.Size = New System.Drawing.Size(41, 17)
        _UnitModulo_20.TabIndex = 1106
        _UnitModulo_20.Text = "Waiting for data..."
        _UnitModulo_19.BackColor = System.Drawing.Color.Transparent
        _UnitModulo_19.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _UnitModulo_19.ForeColor = System.Drawing.Color.White
        _UnitModulo_19.Location = New System.Drawing.Point(454, 68)
        _UnitModulo_19.Name = "_UnitModulo_19"
        _UnitModulo_19.Size = New System.Drawing.Size(41, 17)
        _UnitModulo_19.TabIndex = 1105
        _UnitModulo_19.Text = "Waiting for data..."
        _UnitModulo_18.BackColor = System.Drawing.Color.Transparent
        _UnitModulo_18.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _UnitModulo_18.ForeColor = System.Drawing.Color.White
        _UnitModulo_18.Location = New System.Drawing.Point(454, 52)
        _UnitModulo_18.Name = "_UnitModulo_18"
        _UnitModulo_18.Size = New System.Drawing.Size(41, 17)
        _UnitModulo_18.TabIndex = 1104
        _UnitModulo_18.Text = "Waiting for data..."
        _DataModulo_20.BackColor = System.Drawing.Color.Black
        _DataModulo_20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _DataModulo_20.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _DataModulo_20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        _DataModulo_20.Location = New System.Drawing.Point(383, 84)
        _DataModulo_20.Name = "_DataModulo_20"
        _DataModulo_20.Size = New System.Drawing.Size(70, 17)
        _DataModulo_20.TabIndex = 1103
        _DataModulo_20.Text = "0.0"
        _DataModulo_20.TextAlign = System.Drawing.ContentAlignment.TopRight
        _DataModulo_19.BackColor = System.Drawing.Color.Black
        _DataModulo_19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _DataModulo_19.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _DataModulo_19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        _DataModulo_19.Location = New System.Drawing.Point(383, 68)
        _DataModulo_19.Name = "_DataModulo_19"
        _DataModulo_19.Size = New System.Drawing.Size(70, 17)
        _DataModulo_19.TabIndex = 1102
        _DataModulo_19.Text = "0.0"
        _DataModulo_19.TextAlign = System.Drawing.ContentAlignment.TopRight
        _DataModulo_18.BackColor = System.Drawing.Color.Black
        _DataModulo_18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _DataModulo_18.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _DataModulo_18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        _DataModulo_18.Location = New System.Drawing.Point(383, 52)
        _DataModulo_18.Name = "_DataModulo_18"
        _DataModulo_18.Size = New System.Drawing.Size(70, 17)
        _DataModulo_18.TabIndex = 1101
        _DataModulo_18.Text = "0.0"
        _DataModulo_18.TextAlign = System.Drawing.ContentAlignment.TopRight
        _UnitModulo_17.BackColor = System.Drawing.Color.Transparent
        _UnitModulo_17.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _UnitModulo_17.ForeColor = System.Drawing.Color.White
        _UnitModulo_17.Location = New System.Drawing.Point(454, 36)
        _UnitModulo_17.Name = "_UnitModulo_17"
        _UnitModulo_17.Size = New System.Drawing.Size(41, 17)
        _UnitModulo_17.TabIndex = 1100
        _UnitModulo_17.Text = "Waiting for data..."
        _UnitModulo_16.BackColor = System.Drawing.Color.Transparent
        _UnitModulo_16.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _UnitModulo_16.ForeColor = System.Drawing.Color.White
        _UnitModulo_16.Location = New System.Drawing.Point(454, 20)
        _UnitModulo_16.Name = "_UnitModulo_16"
        _UnitModulo_16.Size = New System.Drawing.Size(41, 17)
        _UnitModulo_16.TabIndex = 1099
        _UnitModulo_16.Text = "Waiting for data..."
        _UnitModulo_15.BackColor = System.Drawing.Color.Transparent
        _UnitModulo_15.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _UnitModulo_15.ForeColor = System.Drawing.Color.White
        _UnitModulo_15.Location = New System.Drawing.Point(193, 260)
        _UnitModulo_15.Name = "_UnitModulo_15"
        _UnitModulo_15.Size = New System.Drawing.Size(41, 17)
        _UnitModulo_15.TabIndex = 1098
        _UnitModulo_15.Text = "Waiting for data..."
        _DataModulo_17.BackColor = System.Drawing.Color.Black
        _DataModulo_17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _DataModulo_17.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _DataModulo_17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        _DataModulo_17.Location = New System.Drawing.Point(383, 36)
        _DataModulo_17.Name = "_DataModulo_17"
        _DataModulo_17.Size = New System.Drawing.Size(70, 17)
        _DataModulo_17.TabIndex = 1097
        _DataModulo_17.Text = "0.0"
        _DataModulo_17.TextAlign = System.Drawing.ContentAlignment.TopRight
        _DataModulo_16.BackColor = System.Drawing.Color.Black
        _DataModulo_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _DataModulo_16.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _DataModulo_16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        _DataModulo_16.Location = New System.Drawing.Point(383, 20)
        _DataModulo_16.Name = "_DataModulo_16"
        _DataModulo_16.Size = New System.Drawing.Size(70, 17)
        _DataModulo_16.TabIndex = 1096
        _DataModulo_16.Text = "0.0"
        _DataModulo_16.TextAlign = System.Drawing.ContentAlignment.TopRight
        _DataModulo_15.BackColor = System.Drawing.Color.Black
        _DataModulo_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _DataModulo_15.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _DataModulo_15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
        _DataModulo_15.Location = New System.Drawing.Point(122, 260)
        _DataModulo_15.Name = "_DataModulo_15"
        _DataModulo_15.Size = New System.Drawing.Size(70, 17)
        _DataModulo_15.TabIndex = 1095
        _DataModulo_15.Text = "0.0"
        _DataModulo_15.TextAlign = System.Drawing.ContentAlignment.TopRight
        _LabelModulo_15.BackColor = System.Drawing.Color.Transparent
        _LabelModulo_15.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _LabelModulo_15.Location = New System.Drawing.Point(2, 260)
        _LabelModulo_15.Name = "_LabelModulo_15"
        _LabelModulo_15.Size = New System.Drawing.Size(120, 17)
        _LabelModulo_15.TabIndex = 1078
        _LabelModulo_15.Text = "Waiting for data..."
        _LabelModulo_15.TextAlign = System.Drawing.ContentAlignment.TopRight
        _LabelModulo_16.BackColor = System.Drawing.Color.Transparent
        _LabelModulo_16.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _LabelModulo_16.Location = New System.Drawing.Point(263, 20)
        _LabelModulo_16.Name = "_LabelModulo_16"
        _LabelModulo_16.Size = New System.Drawing.Size(120, 17)
        _LabelModulo_16.TabIndex = 1079
        _LabelModulo_16.Text = "Waiting for data..."
        _LabelModulo_16.TextAlign = System.Drawing.ContentAlignment.TopRight
        _LabelModulo_17.BackColor = System.Drawing.Color.Transparent
        _LabelModulo_17.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _LabelModulo_17.Location = New System.Drawing.Point(263, 36)
        _LabelModulo_17.Name = "_LabelModulo_17"
        _LabelModulo_17.Size = New System.Drawing.Size(120, 17)
        _LabelModulo_17.TabIndex = 1080
        _LabelModulo_17.Text = "Waiting for data..."
        _LabelModulo_17.TextAlign = System.Drawing.ContentAlignment.TopRight
        _LabelModulo_18.BackColor = System.Drawing.Color.Transparent
        _LabelModulo_18.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _LabelModulo_18.Location = New System.Drawing.Point(263, 52)
        _LabelModulo_18.Name = "_LabelModulo_18"
        _LabelModulo_18.Size = New System.Drawing.Size(120, 17)
        _LabelModulo_18.TabIndex = 1081
        _LabelModulo_18.Text = "Waiting for data..."
        _LabelModulo_18.TextAlign = System.Drawing.ContentAlignment.TopRight
        _LabelModulo_19.BackColor = System.Drawing.Color.Transparent
        _LabelModulo_19.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _LabelModulo_19.Location = New System.Drawing.Point(263, 68)
        _LabelModulo_19.Name = "_LabelModulo_19"
        _LabelModulo_19.Size = New System.Drawing.Size(120, 17)
        _LabelModulo_19.TabIndex = 1082
        _LabelModulo_19.Text = "Waiting for data..."
        _LabelModulo_19.TextAlign = System.Drawing.ContentAlignment.TopRight
        _LabelModulo_20.BackColor = System.Drawing.Color.Transparent
        _LabelModulo_20.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _LabelModulo_20.Location = New System.Drawing.Point(263, 84)
        _LabelModulo_20.Name = "_LabelModulo_20"
        _LabelModulo_20.Size = New System.Drawing.Size(120, 17)
        _LabelModulo_20.TabIndex = 1083
        _LabelModulo_20.Text = "Waiting for data..."
        _LabelModulo_20.TextAlign = System.Drawing.ContentAlignment.TopRight
        _LabelModulo_21.BackColor = System.Drawing.Color.Transparent
        _LabelModulo_21.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _LabelModulo_21.Location = New System.Drawing.Point(263, 100)
        _LabelModulo_21.Name = "_LabelModulo_21"
        _LabelModulo_21.Size = New System.Drawing.Size(120, 17)
        _LabelModulo_21.TabIndex = 1084
        _LabelModulo_21.Text = "Waiting for data..."
        _LabelModulo_21.TextAlign = System.Drawing.ContentAlignment.TopRight
        _LabelModulo_22.BackColor = System.Drawing.Color.Transparent
        _LabelModulo_22.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _LabelModulo_22.Location = New System.Drawing.Point(263, 116)
        _LabelModulo_22.Name = "_LabelModulo_22"
        _LabelModulo_22.Size = New System.Drawing.Size(120, 17)
        _LabelModulo_22.TabIndex = 1085
        _LabelModulo_22.Text = "Waiting for data..."
        _LabelModulo_22.TextAlign = System.Drawing.ContentAlignment.TopRight
        _LabelModulo_23.BackColor = System.Drawing.Color.Transparent
        _LabelModulo_23.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _LabelModulo_23.Location = New System.Drawing.Point(263, 132)
        _LabelModulo_23.Name = "_LabelModulo_23"
        _LabelModulo_23.Size = New System.Drawing.Size(120, 17)
        _LabelModulo_23.TabIndex = 1086
        _LabelModulo_23.Text = "Waiting for data..."
        _LabelModulo_23.TextAlign = System.Drawing.ContentAlignment.TopRight
        _LabelModulo_24.BackColor = System.Drawing.Color.Transparent
        _LabelModulo_24.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _LabelModulo_24.Location = New System.Drawing.Point(263, 148)
        _LabelModulo_24.Name = "_LabelModulo_24"
        _LabelModulo_24.Size = New System.Drawing.Size(120, 17)
        _LabelModulo_24.TabIndex = 1087
        _LabelModulo_24.Text = "Waiting for data..."
        _LabelModulo_24.TextAlign = System.Drawing.ContentAlignment.TopRight
        _LabelModulo_25.BackColor = System.Drawing.Color.Transparent
        _LabelModulo_25.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _LabelModulo_25.Location = New System.Drawing.Point(263, 164)
        _LabelModulo_25.Name = "_LabelModulo_25"
        _LabelModulo_25.Size = New System.Drawing.Size(120, 17)
        _LabelModulo_25.TabIndex = 1088
        _LabelModulo_25.Text = "Waiting for data..."
        _LabelModulo_25.TextAlign = System.Drawing.ContentAlignment.TopRight
        _LabelModulo_26.BackColor = System.Drawing.Color.Transparent
        _LabelModulo_26.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _LabelModulo_26.Location = New System.Drawing.Point(263, 180)
        _LabelModulo_26.Name = "_LabelModulo_26"
        _LabelModulo_26.Size = New System.Drawing.Size(120, 17)
        _LabelModulo_26.TabIndex = 1089
        _LabelModulo_26.Text = "Waiting for data..."
        _LabelModulo_26.TextAlign = System.Drawing.ContentAlignment.TopRight
        _LabelModulo_27.BackColor = System.Drawing.Color.Transparent
        _LabelModulo_27.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _LabelModulo_27.Location = New System.Drawing.Point(263, 196)
        _LabelModulo_27.Name = "_LabelModulo_27"
        _LabelModulo_27.Size = New System.Drawing.Size(120, 17)
        _LabelModulo_27.TabIndex = 1090
        _LabelModulo_27.Text = "Waiting for data..."
        _LabelModulo_27.TextAlign = System.Drawing.ContentAlignment.TopRight
        _LabelModulo_28.BackColor = System.Drawing.Color.Transparent
        _LabelModulo_28.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _LabelModulo_28.Location = New System.Drawing.Point(263, 212)
        _LabelModulo_28.Name = "_LabelModulo_28"
        _LabelModulo_28.Size = New System.Drawing.Size(120, 17)
        _LabelModulo_28.TabIndex = 1091
        _LabelModulo_28.Text = "Waiting for data..."
        _LabelModulo_28.TextAlign = System.Drawing.ContentAlignment.TopRight
        _LabelModulo_29.BackColor = System.Drawing.Color.Transparent
        _LabelModulo_29.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _LabelModulo_29.Location = New System.Drawing.Point(263, 228)
        _LabelModulo_29.Name = "_LabelModulo_29"
        _LabelModulo_29.Size = New System.Drawing.Size(120, 17)
        _LabelModulo_29.TabIndex = 1092
        _LabelModulo_29.Text = "Waiting for data..."
        _LabelModulo_29.TextAlign = System.Drawing.ContentAlignment.TopRight
        _LabelModulo_30.BackColor = System.Drawing.Color.Transparent
        _LabelModulo_30.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _LabelModulo_30.Location = New System.Drawing.Point(263, 244)
        _LabelModulo_30.Name = "_LabelModulo_30"
        _LabelModulo_30.Size = New System.Drawing.Size(120, 17)
        _LabelModulo_30.TabIndex = 1093
        _LabelModulo_30.Text = "Waiting for data..."
        _LabelModulo_30.TextAlign = System.Drawing.ContentAlignment.TopRight
        _LabelModulo_31.BackColor = System.Drawing.Color.Transparent
        _LabelModulo_31.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _LabelModulo_31.Location = New System.Drawing.Point(263, 260)
        _LabelModulo_31.Name = "_LabelModulo_31"
        _LabelModulo_31.Size = New System.Drawing.Size(120, 17)
        _LabelModulo_31.TabIndex = 1094
        _LabelModulo_31.Text = "Waiting for data..."
        _LabelModulo_31.TextAlign = System.Drawing.ContentAlignment.TopRight
        _UnitModulo_63.BackColor = System.Drawing.Color.Transparent
        _UnitModulo_63.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _UnitModulo_63.ForeColor = System.Drawing.Color.White
        _UnitModulo_63.Location = New System.Drawing.Point(986, 260)
        _UnitModulo_63.Name = "_UnitModulo_63"
        _UnitModulo_63.Size = New System.Drawing.Size(41, 17)
        _UnitModulo_63.TabIndex = 949
        _UnitModulo_63.Text = "Waiting for data..."
        _DataModulo_63.BackColor = System.Drawing.Color.Black
        _DataModulo_63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _DataModulo_63.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        _DataModulo_63.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(9, Byte), Integer))
    End Sub
End Class
End Namespace
